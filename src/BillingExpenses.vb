' Records expense vouchers: a grid lists rows of the Expenses table for one day, and a side panel
' of text boxes edits a single voucher. Load stores the connection string, sets both date labels
' to today and calls Reload, which fills the grid through GetData and then the name lists through
' LoadVehicle. Clicking Edit on a grid row passes the row's ID to TGetData, which fills the panel
' and keeps that ID in LVNo.Tag. BTN_Save inserts when LVNo.Tag is zero and updates otherwise,
' then TClear and GetData reset the panel and the grid. Each date label keeps a month-first string
' in Tag for SQL and a day-first string in Text for display.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class BillingExpenses
    ''' <summary>
    ''' Filled by LoadVehicle from Product names in ID order, and cleared first each time.
    ''' </summary>
    Dim LVehicle As New ArrayList
    ''' <summary>
    ''' Filled by LoadVehicle from names of Customer rows whose Parent is 'Expenses'.
    ''' </summary>
    Dim LExpenses As New ArrayList
    Dim DCList As New SortedList
    ''' <summary>
    ''' Embeds frmNewbill inside Panel1 instead of opening a separate window. TopLevel must be False
    ''' before the form can be added to another control's Controls.
    ''' </summary>
    Private Sub ShowNewBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmbill As New frmNewbill()
        frmbill.TopLevel = False
        Try
            frmbill.Show()
        Catch ex As Exception

        End Try

        frmbill.Width = Panel1.Width - 3
        frmbill.Height = Panel1.Height
        Panel1.Controls.Add(frmbill)
        frmbill.BringToFront()

    End Sub
    ''' <summary>
    ''' GetData runs with no condition, so the grid shows the day in FDate.Tag, and only after that
    ''' are the name lists reloaded.
    ''' </summary>
    Public Sub Reload()



        Call GetData()
        Call LoadVehicle()
    End Sub
    Private Sub BillingExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.DGV.AllowUserToAddRows = True
            My.Settings.ConString = GetConnectionString()
            ' Tag takes the month-first form used in SQL literals and by LDate_Click's ParseExact.
            ' Text takes the day-first form shown to the user.
            LDate.Tag = Format(Now, "MM/dd/yyyy") : LDate.Text = Format(Now, "dd/MM/yyyy")
            FDate.Tag = Format(Now, "MM/dd/yyyy") : FDate.Text = Format(Now, "dd/MM/yyyy")


            Reload()


        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Each query reads column 0 only, and the names are added in ID order.
    ''' </summary>
    Sub LoadVehicle()
        LVehicle.Clear()
        Dim Dt As DataTable
        Dt = Get_Datatable("Select Name from Product Order bY ID")
        For i = 0 To Dt.Rows.Count - 1
            LVehicle.Add(Dt.Rows(i).Item(0))
        Next

        Dt = Get_Datatable("Select Name from Customer Where Parent='Expenses' Order bY ID")
        For i = 0 To Dt.Rows.Count - 1
            LExpenses.Add(Dt.Rows(i).Item(0))
        Next

    End Sub


    ''' <summary>
    ''' Locks every cell of row k. GetData calls it for each loaded row, so changes go through the
    ''' side panel and not the grid.
    ''' </summary>
    Sub Read_Only(ByVal k As Integer)
        Dim i%

        For i = 0 To Me.DGV.Columns.Count - 1
            Me.DGV.Rows(k).Cells(i).ReadOnly = True
        Next
    End Sub
    Sub Write_Only(ByVal k As Integer)
        Dim i%

        For i = 0 To Me.DGV.Columns.Count - 1
            ' A ToolTipText of "1" marks a column as editable. Only ExpenseHead has it in the
            ' designer.
            If Val(Me.DGV.Columns(i).ToolTipText) = 1 Then
                Me.DGV.Columns(i).ReadOnly = False

            End If

        Next
    End Sub
    ''' <summary>
    ''' Condition is pasted verbatim after WHERE, so callers must quote their own literals, as
    ''' BTNSearch_Click does. An empty Condition means the day held in FDate.Tag.
    ''' </summary>
    Sub GetData(Optional ByVal Condition As String = "")
        Try

            ' Clearing first makes Rows(i) the row just added. Rows.Add inserts ahead of the
            ' new-row placeholder, so loaded rows take indexes 0, 1, 2 and so on.
            Me.DGV.Rows.Clear()
            Dim Dt As DataTable
            Dim sql$

            If Condition = "" Then
                sql = " (DATE='" & FDate.Tag & "' )  "
            Else
                sql$ = Condition
            End If

            ' Style 103 turns Date into day-first text for display, and a NULL Amount reads as 0.
            ' The head name comes from GroupInfo by the stored Expenses ID.
            Dt = Get_Datatable("Select ID,VNo,Date,IsNull(Narrations,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Amount,0) as Receipt,(Select Name from Product Where V.Vehicle=ID) as Motor,V.Vehicle,(Select Name from GroupInfo Where V.Expenses=ID) as Expenses,Expenses as ExPID from Expenses V  Where " & sql & " Order By ID")
            For i = 0 To Dt.Rows.Count - 1
                Me.DGV.Rows.Add()
                Me.DGV.Rows(i).Cells(VNo.Name).Value = Dt.Rows(i).Item("VNo")
                Me.DGV.Rows(i).Cells(NDate.Name).Value = Dt.Rows(i).Item("VDate") : Me.DGV.Rows(i).Cells(NDate.Name).Tag = Format(Dt.Rows(i).Item("Date"), "MM/dd/yyyy")
                ' The code reads "ExpID" while the query names the column ExPID. This works
                ' because DataTable column lookup ignores case.
                Me.DGV.Rows(i).Cells(ExpenseHead.Name).Value = Dt.Rows(i).Item("Expenses") : Me.DGV.Rows(i).Cells(ExpenseHead.Name).Tag = Dt.Rows(i).Item("ExpID")
                ' The row Tag keeps Expenses.ID, which DGV_CellClick passes to TGetData.
                Me.DGV.Rows(i).Tag = Dt.Rows(i).Item("ID")
                Me.DGV.Rows(i).Cells(Amount.Name).Value = Dt.Rows(i).Item("Receipt")

                ' "Edit" with an empty tooltip is the exact state DGV_CellClick tests before it
                ' offers to load the voucher.
                Me.DGV.Rows(i).Cells(Save.Name).Value = "Edit" : Me.DGV.Rows(i).Cells(Save.Name).ToolTipText = ""

                Call Read_Only(i)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one voucher by ID into the panel. Setting LVNo.Tag to that ID switches BTN_Save from
    ''' insert to update. Errors are swallowed, leaving whatever fields were already filled.
    ''' </summary>
    Sub TGetData(ByVal id%, Optional ByVal Condition As String = "")
        Try
            Dim Dt As DataTable

            Dt = Get_Datatable("Select ID,VNo,Date,IsNull(Narrations,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Amount,0) as Receipt,(Select Name from Product Where V.Vehicle=ID) as Motor,V.Vehicle,(Select Name from GroupInfo Where V.Expenses=ID) as Expenses,Expenses as ExPID from Expenses V  Where ID='" & id & "' Order By ID")
            For i = 0 To Dt.Rows.Count - 1
                Me.LVNo.Text = Dt.Rows(i).Item("VNo")
                ' LDate gets both forms, so saving an edited voucher writes back its own date
                ' rather than today's.
                LDate.Text = Dt.Rows(i).Item("VDate") : LDate.Tag = Format(Dt.Rows(i).Item("Date"), "MM/dd/yyyy")
                TExpenses.Text = Dt.Rows(i).Item("Expenses") : TExpenses.Tag = Dt.Rows(i).Item("ExpID")

                TNotes.Text = Dt.Rows(i).Item("Note")
                LVNo.Tag = Dt.Rows(i).Item("ID")
                TReceipt.Text = Dt.Rows(i).Item("Receipt")

            Next

        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' A header click has RowIndex -1, so Rows(-1) throws and the empty Catch ignores it.
    ''' </summary>
    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If Me.DGV.Columns(e.ColumnIndex).Name = Save.Name Then
                If Me.DGV.Rows(e.RowIndex).Cells(Save.Name).ToolTipText = "" Then
                    If MsgBox("Do You Want Edit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        TGetData(Me.DGV.Rows(e.RowIndex).Tag)
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        ' NewRowIndex is -1 unless AllowUserToAddRows is True, which BillingExpenses_Load turns on. Without
        ' it this line throws.
        Me.DGV.Rows(Me.DGV.NewRowIndex).Cells(Me.Save.Name).Value = "Save"


    End Sub

    ''' <summary>
    ''' One handler serves both date labels, and sender is the label clicked. ParseExact needs a Tag
    ''' in MM/dd/yyyy form, and nothing here catches a failure.
    ''' </summary>
    Private Sub LDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LDate.Click, FDate.Click
        Dim cld As New DATESEARCH

        cld.MCalender.SetDate(Date.ParseExact(sender.Tag, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture))
        If cld.ShowDialog() = DialogResult.OK Then
            ' The same two formats as BillingExpenses_Load, so searches use the chosen date.
            sender.Tag = Format(cld.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            sender.Text = Format(cld.MCalender.SelectionStart.Date, "dd/MM/yyyy")

        End If
    End Sub

    ''' <summary>
    ''' A name made only of spaces is rejected. The insert runs only when the lookup returns 0. If a
    ''' product with that exact name exists, nothing is stored and no message appears.
    ''' </summary>
    Private Sub AddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim frmpro As New frmProduct()
            frmpro.Parent.Text = "Product"
            If frmpro.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If frmpro.TName.Text.Replace(" ", "") = "" Then
                    MsgBox("Invalid Name") : Exit Sub
                End If

                Dim productid% = SingleInteger("Select ID from Product Where Name='" & frmpro.TName.Text.Replace("'", "''") & "'")
                If productid = 0 Then
                    If Cmd_Execute("Insert Into Product(Name,Amount)Values('" & frmpro.TName.Text.Replace("'", "''") & "','" & Val(frmpro.TRate.Text) & "')") Then
                        MsgBox("Stored Successfully")
                    Else
                        MsgBox("Stored Failure")
                    End If
                End If


            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' First TCheck validates, then the next voucher number is computed, then one insert or update
    ''' runs. The panel and grid refresh only if the command reports success.
    ''' </summary>
    Private Sub BTN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Save.Click
        Dim result As Boolean
        Try
            Dim msg$ = TCheck()
            If msg <> "" Then
                MsgBox(msg)
                Exit Sub
            End If


            ' Strips "E-", casts the rest to BigInt, takes the maximum plus one and adds the
            ' prefix back. With E-7 and E-12 stored, the result is E-13, and an empty table gives
            ' E-1.
            Dim NextVNo$ = SingleString("select 'E-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'E-',''))),0)+1) from Expenses")
            LVNo.Text = NextVNo$

            result = False
            ' Val treats both the blank Tag set by TClear and a zero as a new voucher.
            If Val(LVNo.Tag) = 0 Then
                ' Amount and head ID go through Val, so non-numeric text becomes 0, which TCheck
                ' has already rejected. Quotes in the notes are doubled for the SQL literal.
                result = Cmd_Execute("Insert Into Expenses(VNo,Amount,Expenses,Narrations,Date)Values('" & NextVNo$ & "','" & Val(Me.TReceipt.Text) & "','" & Val(TExpenses.Tag) & "','" & Me.TNotes.Text.Replace("'", "''") & "','" & Me.LDate.Tag & "')")
            Else
                ' The update leaves VNo as it was. The freshly computed number only appears in
                ' LVNo.Text.
                result = Cmd_Execute("Update Expenses Set Amount='" & Val(Me.TReceipt.Text) & "',Expenses='" & Val(TExpenses.Tag) & "',Narrations='" & Me.TNotes.Text.Replace("'", "''") & "',Date='" & Me.LDate.Tag & "' Where ID='" & Val(LVNo.Tag) & "'")
            End If
            ' On failure the panel keeps its values so the user can retry.
            If result Then
                Call TClear() : Call GetData()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the panel to new-voucher state. LDate is left alone, so consecutive entries keep the
    ''' chosen date.
    ''' </summary>
    Public Sub TClear()
        TExpenses.Focus()
        LVNo.Tag = ""
        LVNo.Text = SingleString("select 'E-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'E-',''))),0)+1) from Expenses")
        TReceipt.Text = 0
        TExpenses.Tag = 0
        TExpenses.Text = ""
        TNotes.Text = ""
    End Sub
    ''' <summary>
    ''' Returns the names of missing fields separated by spaces, or "" when valid. No head chosen
    ''' plus a receipt of "abc" gives "Expenses Receipt ".
    ''' </summary>
    Function TCheck() As String
        Try


            Dim str$ = ""
            If Val(TExpenses.Tag) = 0 Then str = str & "Expenses "
            If Val(TReceipt.Text) = 0 Then str = str & "Receipt "

            Return str
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function
    Private Sub BTN_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_New.Click
        TClear()

    End Sub

    Private Sub BTN_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Delete.Click
        ' As on the receipt form: the prompt shows the number in LVNo, the delete goes by the ID in LVNo.Tag.
        If MsgBox("Confirm To Delete " & Me.LVNo.Text & "?", vbYesNo) = MsgBoxResult.Yes Then
            ' The Hashtable key is the parameter name, including its @ sign.
            Dim HT As New Hashtable
            HT.Add("@ID", CInt(Val(LVNo.Tag)))
            Cmd_ExecuteParameter("Delete from Expenses Where ID=@ID", HT)
            Call TClear() : Call GetData()
        End If
    End Sub

    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        Try


            ' The date filter is built the same way as GetData's default, from FDate.Tag as chosen
            ' through LDate_Click.
            GetData(" Date='" & FDate.Tag & "' ")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        Try
            ' Resets the filter date to today in both formats before reloading.
            FDate.Tag = Format(Now, "MM/dd/yyyy") : FDate.Text = Format(Now, "dd/MM/yyyy")

            GetData()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TExpenses_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TExpenses.TextChanged
        Select Case CType(sender, TextBox).Name
            Case TExpenses.Name
                ' This is a prefix match capped at 20 rows, with quotes doubled for the SQL
                ' literal. A typed name drops the head picked before.
                Me.TExpenses.Tag = 0
                Me.CGrid.DataSource = Get_Datatable("select Top(20) ID,Name from GroupInfo Where GroupInfo='EXPENSES' And Name Like '" & Me.TExpenses.Text.Replace("'", "''") & "%'")
        End Select
    End Sub
    ''' <summary>
    ''' Up and Down move CGrid's current cell within its bounds on column 1, the visible Name
    ''' column. Enter takes the head from the current row.
    ''' </summary>
    Private Sub TExpenses_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TExpenses.KeyDown
        Try


            Select Case CType(sender, TextBox).Name
                Case TExpenses.Name

                    If e.KeyCode = Keys.Down Then

                        Try

                            If Me.CGrid.CurrentCell.RowIndex <> Me.CGrid.RowCount - 1 Then
                                Me.CGrid.CurrentCell = Me.CGrid.Rows(Me.CGrid.CurrentCell.RowIndex + 1).Cells(1)
                            End If
                        Catch ex As Exception
                        End Try
                    ElseIf e.KeyCode = Keys.Up Then

                        Try
                            If Me.CGrid.CurrentCell.RowIndex <> 0 Then
                                Me.CGrid.CurrentCell = Me.CGrid.Rows(Me.CGrid.CurrentCell.RowIndex - 1).Cells(1)

                            End If
                        Catch ex As Exception
                        End Try
                    ElseIf e.KeyCode = Keys.Enter Then
                        Try
                            ' The ID is read before Text is set, because setting Text fires
                            ' TExpenses_TextChanged, which zeroes the Tag and rebinds CGrid. The
                            ' Tag is therefore assigned last.
                            Dim Picked As Object = Me.CGrid.CurrentRow.Cells(0).Value
                            Me.TExpenses.Text = Me.CGrid.CurrentRow.Cells(1).Value
                            Me.TExpenses.Tag = Picked
                            ' Clearing DataSource empties the suggestion list once a head is
                            ' chosen.
                            Me.CGrid.DataSource = Nothing
                            Me.TReceipt.Focus()
                        Catch ex As Exception
                        End Try
                    End If

            End Select
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Shows up to 20 heads unfiltered, with the ID column hidden, and selects the first name. With
    ''' no heads, Rows(0) throws and the empty Catch ignores it.
    ''' </summary>
    Private Sub TExpenses_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TExpenses.Enter
        Try


            Select Case CType(sender, TextBox).Name

                Case TExpenses.Name

                    Me.CGrid.DataSource = Get_Datatable("Select Top(20)  ID,Name from GroupInfo Where GroupInfo='EXPENSES'")
                    Me.CGrid.Columns("ID").Visible = False

                    Me.CGrid.CurrentCell = Me.CGrid.Rows(0).Cells(1)
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TReceipt.KeyDown
        Try


            If (e.KeyCode = Keys.Enter) Then

                ' Enter in the amount box moves focus onward as Tab would.
                SendKeys.Send("{TAB}")

            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TMotor_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
