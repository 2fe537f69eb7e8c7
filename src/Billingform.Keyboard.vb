' Handles keyboard entry on the billing form's text fields, a view switch between the data grid
' and the report viewer, a few query launchers, and bill-number generation. In the lookup fields,
' Up and Down move the selection in C_Grid, and Enter copies the picked row (column 0 as Tag,
' column 1 as Text) into the field, clears the grid and moves focus on. The focus order is TType,
' TCustomer, TMobile, FromPlace, ToPlace, TGSTIN, ConSignee, ArticleValue, LRC, DD, then the first
' ProductName cell of CGV. Bill numbers are the highest numeric suffix in Transaction_Header for a
' prefix, plus one, and the TOPAY path relies on the shared pf value that TType_Leave refreshes.
Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    Private Sub BillField_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TNotes.KeyDown, TMobile.KeyDown, TCustomer.KeyDown, TType.KeyDown, ToPlace.KeyDown, FromPlace.KeyDown, ConSignee.KeyDown, LRC.KeyDown, ArticleValue.KeyDown, TGSTIN.KeyDown, DD.KeyDown
        Try
            ' The name of the sending box picks the branch below; every field listed in Handles is
            ' a TextBox.
            Dim nm As String = DirectCast(sender, TextBox).Name

            If e.KeyCode = Keys.Down Then
                Select Case nm
                    ' Only the lookup fields drive C_Grid; arrow keys in the other fields do
                    ' nothing here.
                    Case FromPlace.Name, ToPlace.Name, TCustomer.Name, TType.Name, ConSignee.Name
                        Try

                            ' On the last row the selection stays put and does not wrap.
                            If Not C_Grid.CurrentCell.RowIndex = C_Grid.RowCount - 1 Then
                                C_Grid.CurrentCell = C_Grid.Rows(C_Grid.CurrentCell.RowIndex + 1).Cells(1)
                            End If
                        Catch ex As Exception
                            ' Reached when the grid has no current cell; it starts at row 0, and
                            ' an empty grid is ignored.
                            Try
                                C_Grid.CurrentCell = C_Grid.Rows(0).Cells(1)
                            Catch exx As Exception

                            End Try

                        End Try
                End Select
            ElseIf e.KeyCode = Keys.Up Then
                Select Case nm
                    Case FromPlace.Name, ToPlace.Name, TCustomer.Name, TType.Name, ConSignee.Name
                        Try

                            If Not C_Grid.CurrentCell.RowIndex = 0 Then
                                C_Grid.CurrentCell = C_Grid.Rows(C_Grid.CurrentCell.RowIndex - 1).Cells(1)
                            End If

                        Catch ex As Exception

                        End Try
                End Select
            ElseIf e.KeyCode = Keys.Enter Then
                If TType.Name = nm Then
                    If TType.Text = "TOPAY" Then
                        ' A TOPAY number uses only pf, without the L_V_No text.
                        Dim cp As String = Replace(pf, "'", "''")

                        ' The query strips "pf-" from each matching VNo, casts the rest to BigInt
                        ' and adds one to the maximum, so the highest bill B-12 gives "B-13", and
                        ' no match gives 0+1, "B-1". This runs on TType's current text, before the
                        ' grid pick further down can replace it.
                        LVNo.Text = General_Class.SingleString("select N'" & cp & "-'" &
                       "+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,N'" & cp & "-',''))),0)+1) " &
                        "from Transaction_Header Where VNo Like N'" & cp & "-%'")
                    End If

                End If
                ' Enter on a field can match both this plain focus chain and the grid-pick chain
                ' further down, as ConSignee and TCustomer do, so the later focus call decides
                ' where focus ends.
                If TMobile.Name = nm Then
                    FromPlace.Focus()
                End If

                If TGSTIN.Name = nm Then
                    ConSignee.Focus()
                End If

                If ConSignee.Name = nm Then
                    ArticleValue.Focus()
                End If

                If ArticleValue.Name = nm Then
                    LRC.Focus()
                End If

                If LRC.Name = nm Then
                    DD.Focus()
                End If
                If DD.Name = nm Then

                    CGV.Focus()

                    ' CGV may have no rows yet, in which case focus goes to the grid without a
                    ' current cell.
                    Try
                        CGV.CurrentCell = CGV.Rows(0).Cells(ProductName.Name)
                    Catch ex As Exception

                    End Try
                End If

                If TCustomer.Name = nm Then
                    Try
                        ' Column 0 holds the customer ID kept in Tag, and column 1 the shown name.
                        Dim Picked As Object = C_Grid.CurrentRow.Cells(0).Value
                        TCustomer.Text = C_Grid.CurrentRow.Cells(1).Value
                        TCustomer.Tag = Picked

                        TMobile.Text = General_Class.SingleString("Select Phone from Customer Where ID='" & Val(TCustomer.Tag) & "'")
                        TGSTIN.Text = General_Class.SingleString("Select GSTIN from Customer Where ID='" & Val(TCustomer.Tag) & "'")
                        C_Grid.DataSource = Nothing
                        TMobile.Focus()
                    Catch ex As Exception

                    End Try
                    ' This runs even if the pick above failed, refilling phone and GSTIN by
                    ' matching the typed text against the Tamil column.
                    If TType.Text = "PAID" Or TType.Text = "TOPAY" Then
                        TMobile.Text = General_Class.SingleString("Select Phone from Customer Where Tamil=N'" & Replace(TCustomer.Text, "'", "''") & "'")
                        TGSTIN.Text = General_Class.SingleString("Select GSTIN from Customer Where  Tamil=N'" & Replace(TCustomer.Text, "'", "''") & "'")
                        TMobile.Focus()

                    End If

                Else

                    If FromPlace.Name = nm Then

                        Try
                            FromPlace.Tag = C_Grid.CurrentRow.Cells(0).Value
                            FromPlace.Text = C_Grid.CurrentRow.Cells(1).Value

                            C_Grid.DataSource = Nothing
                            ToPlace.Focus()
                        Catch ex As Exception

                        End Try

                    Else
                        If ToPlace.Name = nm Then

                            Try
                                ToPlace.Tag = C_Grid.CurrentRow.Cells(0).Value
                                ToPlace.Text = C_Grid.CurrentRow.Cells(1).Value

                                C_Grid.DataSource = Nothing
                                TGSTIN.Focus()
                            Catch ex As Exception

                            End Try

                        Else
                            If ConSignee.Name = nm Then

                                Try
                                    ConSignee.Tag = C_Grid.CurrentRow.Cells(0).Value
                                    ConSignee.Text = C_Grid.CurrentRow.Cells(1).Value

                                    C_Grid.DataSource = Nothing

                                    ' For TOPAY the phone and GSTIN come from the consignee rather
                                    ' than the customer. ArticleValue is focused last, so focus
                                    ' ends there.
                                    If TType.Text = "TOPAY" Then
                                        TMobile.Text = General_Class.SingleString("Select Phone from Customer Where Tamil=N'" & Replace(ConSignee.Text, "'", "''") & "'")
                                        TGSTIN.Text = General_Class.SingleString("Select GSTIN from Customer Where  Tamil=N'" & Replace(ConSignee.Text, "'", "''") & "'")
                                        TMobile.Focus()

                                    End If
                                    ArticleValue.Focus()
                                Catch ex As Exception

                                End Try

                            Else

                                If TType.Name = nm Then
                                    Try

                                        TType.Text = C_Grid.CurrentRow.Cells(1).Value

                                        C_Grid.DataSource = Nothing
                                        TCustomer.Focus()
                                        ' Cyan marks the customer field when the bill type is PAID
                                        ' or TOPAY.
                                        If TType.Text = "PAID" Or TType.Text = "TOPAY" Then
                                            TCustomer.BackColor = Color.Cyan
                                        Else
                                            TCustomer.BackColor = Color.White
                                        End If
                                    Catch ex As Exception

                                    End Try

                                End If
                            End If
                        End If
                    End If
                End If

            End If
        Catch ex As Exception

        End Try


        Try
            ' The shortcuts are checked after navigation for every listed field, and the key
            ' arguments are passed on as the button event arguments.
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.S Then
                    BTN_Save_Click(sender, e)
                End If
                If e.KeyCode = Keys.N Then
                    BTN_New_Click(sender, e)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' "d", the default, shows D_Grid. Any other value shows the report viewer and is read as a
    ''' report number, where Val turns non-numeric text into 0.
    ''' </summary>
    Public Sub Vis(Optional ByVal G As String = "d")
        If G = "d" Then
            Me.D_Grid.Visible = True
            Me.CrystalReportViewer1.Visible = False
            Me.D_Grid.Dock = DockStyle.Fill
        Else
            Me.D_Grid.Visible = False
            Me.CrystalReportViewer1.Visible = True
            Me.CrystalReportViewer1.Dock = DockStyle.Fill
            Me.CrystalReportViewer1.DisplayGroupTree = False
            LoadREPORT(CInt(Val(G)))

        End If
    End Sub

    Private Sub CreditPending_Click(sender As System.Object, e As System.EventArgs) Handles CreditPending.Click
        Try
            Vis()
            Dim str As String = ""
            ' The customer and CREDIT filters are added only when a customer name is entered;
            ' otherwise every bill in the date range is fetched.
            If Me.LCustomer.Text <> "" Then
                str = str & " And Customer in (Select ID from Customer where Name ='" & Replace(LCustomer.Text, "'", "''") & "') And Type='CREDIT'"
            End If

            ' FDate.Tag and TDate.Tag supply the range bounds as text placed straight into the
            ' query.
            GetData(" (Date Between '" & FDate.Tag & "' and '" & TDate.Tag & "') " & str, 0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub EnterBillNo_Click(sender As System.Object, e As System.EventArgs) Handles M_BNo.Click, Label2.Click
        Try

            ' Val turns a cancelled or non-numeric entry into 0, and the full number is M_BNo.Tag
            ' followed by that digit text.
            M_BNo.Text = Val(InputBox("Enter BillNo"))
            LVNo.Text = M_BNo.Tag & M_BNo.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CGV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGV.CellEndEdit
        ' Recalculates only the row whose cell was just edited.
        GRIDCAL(e.RowIndex)
    End Sub

    Private Sub LVNo_Click(sender As System.Object, e As System.EventArgs) Handles LVNo.Click

    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        Try
            Dim str As String = InputBox("Enter BillNo")

            ' The entered bill number is matched exactly against VNo, with quotes doubled, and the
            ' second argument is 1, unlike the 0 used for the date-range query.
            GetData(" (VNo='" & Replace(str, "'", "''") & "') ", 1)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Show_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Show.Click

    End Sub

    Private Sub M_BNo_Click(sender As System.Object, e As System.EventArgs) Handles M_BNo.Click

    End Sub

    Private Sub Panel11_Leave(sender As Object, e As System.EventArgs) Handles Panel11.Leave

    End Sub

    Private Sub TType_Leave(sender As Object, e As System.EventArgs) Handles TType.Leave

        ' This repeats the numbering from the Enter key handler, so leaving TType also refreshes
        ' LVNo.
        If TType.Text = "TOPAY" Then
            Dim cp As String = Replace(pf, "'", "''")

            LVNo.Text = General_Class.SingleString("select N'" & cp & "-'" &
           "+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,N'" & cp & "-',''))),0)+1) " &
            "from Transaction_Header Where VNo Like N'" & cp & "-%'")
        Else
            ' Non-TOPAY numbers start with the L_V_No text, or "KR" when it is empty, as the save
            ' numbers them.
            Dim pr As String = ""
            If L_V_No.Text = "" Then
                pr = "KR"
            Else
                pr = L_V_No.Text
            End If

            ' pf is reloaded only on this branch, so the TOPAY branch uses whatever value pf held
            ' before.
            pf = General_Class.SingleString("Select Prefix from Login where id=1")

            Dim pp As String = Replace(pr & pf, "'", "''")

            ' Example: L_V_No empty and Login prefix "A" give "KRA-"; with KRA-3 as the highest
            ' bill the next is "KRA-4".
            LVNo.Text = General_Class.SingleString("select N'" & pp & "-'" & "+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,N'" & pp & "-',''))),0)+1) " &
                "from Transaction_Header Where VNo Like N'" & pp & "-%'")
        End If
    End Sub
End Class
