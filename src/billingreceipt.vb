' A WinForms screen for cash receipts: the DGV grid lists Cash rows for a date range, and the
' entry fields (LVNo, LDate, TCustomer, TReceipt, TNotes) edit one receipt at a time. Each date
' label holds its date twice: Tag has MM/dd/yyyy for SQL and the date picker, and Text has
' dd/MM/yyyy for display. LVNo.Tag carries the Cash ID being edited; an empty or zero value means
' a new receipt, so saving inserts, and otherwise it updates. Clicking a grid row loads it through
' TGetData, while a save or delete resets the fields with TClear and refills the grid with
' GetData. Customers are picked from the CGrid lookup, whose hidden ID column ends up in
' TCustomer.Tag.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Public Class billingreceipt
    ''' <summary>
    ''' Hosts frmNewbill inside Panel1 as a child control; TopLevel must be False before a Form can
    ''' be added to another control's Controls collection. Errors from Show are swallowed.
    ''' </summary>
    Private Sub ShowNewBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmNewbill
        frm.TopLevel = False
        Try
            frm.Show()
        Catch ex As Exception
        End Try

        frm.Width = Panel1.Width - 3
        frm.Height = Panel1.Height
        Panel1.Controls.Add(frm)
        frm.BringToFront()
    End Sub
    ''' <summary>
    ''' LVehicle receives product names and LExpenses receives names of customers whose Parent is
    ''' 'Expenses'; LoadVehicle fills both.
    ''' </summary>
    Dim LVehicle As New ArrayList, LExpenses As New ArrayList
    Dim DCList As New SortedList
    ''' <summary>
    ''' GetData with no condition reads FDate.Tag and TDate.Tag, so those must be set before this
    ''' runs, as the Load handler does.
    ''' </summary>
    Public Sub Reload()
        GetData()
        LoadVehicle()
    End Sub
    Private Sub billingreceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DGV.AllowUserToAddRows = True
            My.Settings.ConString = General_Class.GetConnectionString

            ' The date labels must be filled before Reload because its GetData builds the default
            ' range from FDate.Tag and TDate.Tag; all three start at today.
            LDate.Tag = Format(Now, "MM/dd/yyyy")
            LDate.Text = Format(Now, "dd/MM/yyyy")
            FDate.Tag = Format(Now, "MM/dd/yyyy")
            FDate.Text = Format(Now, "dd/MM/yyyy")
            TDate.Tag = Format(Now, "MM/dd/yyyy")
            TDate.Text = Format(Now, "dd/MM/yyyy")
            Call Reload()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each list is cleared before it is refilled so repeated calls do not duplicate names; column
    ''' 0 of each result is Name, in ID order.
    ''' </summary>
    Public Sub LoadVehicle()
        LVehicle.Clear()
        Dim DT As DataTable
        DT = General_Class.Get_Datatable("Select Name from Product Order bY ID")
        For i As Integer = 0 To DT.Rows.Count - 1
            LVehicle.Add(DT.Rows(i).Item(0))
        Next
        LExpenses.Clear()
        DT = General_Class.Get_Datatable("Select Name from Customer Where Parent='Expenses' Order bY ID")
        For i As Integer = 0 To DT.Rows.Count - 1
            LExpenses.Add(DT.Rows(i).Item(0))
        Next
    End Sub
    ''' <summary>
    ''' Locks every cell of row k; an index outside the grid throws, which GetData's handler
    ''' catches.
    ''' </summary>
    Public Sub Read_Only(ByVal k As Integer)
        Dim Col As Integer
        For Col = 0 To DGV.Columns.Count - 1
            DGV.Rows.Item(k).Cells(Col).ReadOnly = True
        Next Col
    End Sub
    ''' <summary>
    ''' Works on whole columns rather than cells: each column whose ToolTipText reads as 1 through
    ''' Val (for example "1" or "1x") becomes writable, and the other columns keep their current
    ''' ReadOnly state.
    ''' </summary>
    Public Sub Write_Only(ByVal k As Integer)
        Dim Col As Integer
        For Col = 0 To DGV.Columns.Count - 1
            If Val(DGV.Columns.Item(Col).ToolTipText) = 1 Then
                DGV.Columns.Item(Col).ReadOnly = False
            End If
        Next Col
    End Sub
    ''' <summary>
    ''' With no Condition, the grid shows Cash rows dated from FDate.Tag to TDate.Tag inclusive;
    ''' otherwise Condition is used verbatim as the WHERE clause. NULL Notes come back as '' and
    ''' NULL Receipt as 0, style 103 formats the shown date as dd/mm/yyyy, and correlated subselects
    ''' fetch the customer's name and phone.
    ''' </summary>
    Public Sub GetData(Optional ByVal Condition As String = "")
        Try
            DGV.Rows.Clear()
            Dim DT As DataTable
            Dim WCondition As String = ""
            If Condition = "" Then
                WCondition = " (DATE Between '" & FDate.Tag & "' and '" & TDate.Tag & "'  )  "
            Else
                WCondition = Condition
            End If
            DT = General_Class.Get_Datatable("Select ID,VNo,Date,IsNull(Notes,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Receipt,0) as Receipt,(Select Phone from Customer Where V.Customer=ID) as MCustomer,(Select Name from Customer Where V.Customer=ID) as VCustomer,Customer from Cash V  Where " & WCondition & " Order By ID")
            For i As Integer = 0 To DT.Rows.Count - 1
                ' The grid was just cleared and Rows.Add inserts above the new-row placeholder, so
                ' grid row i lines up with DT row i.
                DGV.Rows.Add()
                DGV.Rows.Item(i).Cells(VNo.Name).Value = DT.Rows(i)("VNo")
                DGV.Rows.Item(i).Cells(NDate.Name).Value = DT.Rows(i)("VDate")
                ' Tags keep the machine values: the date as MM/dd/yyyy, the customer ID on the
                ' Customer cell, and the Cash ID on the row, which DGV_CellClick uses for loading.
                DGV.Rows.Item(i).Cells(NDate.Name).Tag = Format(DT.Rows(i)("Date"), "MM/dd/yyyy")
                DGV.Rows.Item(i).Cells(Customer.Name).Tag = DT.Rows(i)("Customer")
                DGV.Rows.Item(i).Cells(Customer.Name).Value = DT.Rows(i)("VCustomer")
                DGV.Rows.Item(i).Cells(MobileNo.Name).Value = DT.Rows(i)("MCustomer")
                DGV.Rows.Item(i).Cells(Notes.Name).Value = DT.Rows(i)("Note")
                DGV.Rows.Item(i).Tag = DT.Rows(i)("ID")
                DGV.Rows.Item(i).Cells(Amount.Name).Value = DT.Rows(i)("Receipt")
                ' "Edit" with an empty tooltip marks a stored row that a click may load; the row
                ' is then locked against editing.
                DGV.Rows.Item(i).Cells(Save.Name).Value = "Edit"
                DGV.Rows.Item(i).Cells(Save.Name).ToolTipText = ""
                Read_Only(i)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the Cash row with this ID into the entry fields; with no match the fields keep their
    ''' values. Setting LVNo.Tag to the ID puts BTN_Save_Click into update mode.
    ''' </summary>
    Public Sub TGetData(ByVal id As Integer, Optional ByVal Condition As String = "")
        Try
            Dim DT As DataTable
            DT = General_Class.Get_Datatable("Select ID,VNo,Date,IsNull(Notes,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Receipt,0) as Receipt,(Select Phone from Customer Where V.Customer=ID) as MCustomer,(Select Name from Customer Where V.Customer=ID) as VCustomer,Customer from Cash V  Where ID='" & id & "' Order By ID")
            For i As Integer = 0 To DT.Rows.Count - 1
                LVNo.Text = DT.Rows(i)("VNo")
                LDate.Text = DT.Rows(i)("VDate")
                LDate.Tag = Format(DT.Rows(i)("Date"), "MM/dd/yyyy")
                ' Text must be set before Tag: changing Text fires TCustomer_TextChanged, which
                ' resets Tag to 0, so the customer ID is assigned afterwards.
                TCustomer.Text = DT.Rows(i)("VCustomer")
                TCustomer.Tag = DT.Rows(i)("Customer")
                TNotes.Text = DT.Rows(i)("Note")
                LVNo.Tag = DT.Rows(i)("ID")
                TReceipt.Text = DT.Rows(i)("Receipt")
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only rows loaded by GetData carry "Edit" with an empty tooltip, so the placeholder row is
    ''' ignored. A header click gives RowIndex -1, which throws and is swallowed.
    ''' </summary>
    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If DGV.Rows(e.RowIndex).Cells(Save.Name).Value = "Edit" Then
                If DGV.Rows(e.RowIndex).Cells(Save.Name).ToolTipText = "" Then
                    If MsgBox("Do You Want Edit?", vbYesNo) = vbYes Then
                        Call TGetData(DGV.Rows(e.RowIndex).Tag)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stamps "Save" on the new-row placeholder whenever rows are added; GetData then overwrites
    ''' each real row with "Edit", so only the placeholder keeps "Save".
    ''' </summary>
    Private Sub DGV_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        DGV.Rows(DGV.NewRowIndex).Cells(Save.Name).Value = "Save"
    End Sub
    ''' <summary>
    ''' One handler serves all three date labels; sender.Tag must already hold a MM/dd/yyyy date.
    ''' </summary>
    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click, LDate.Click, FDate.Click
        ' ParseExact with the invariant culture needs the Tag in exactly two-digit MM/dd/yyyy
        ' form, or it throws here uncaught. Cancelling the dialog leaves Tag and Text unchanged.
        Dim cld As New DATESEARCH
        cld.MCalender.SetDate(Date.ParseExact(sender.Tag, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture))
        If cld.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.Tag = Format(cld.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            sender.Text = Format(cld.MCalender.SelectionStart.Date, "dd/MM/yyyy")
        End If
    End Sub
    ''' <summary>
    ''' Inserts a product only when SingleInteger finds no ID for that exact name; an existing name
    ''' is passed over with no message. Names made only of spaces are rejected, and a non-numeric
    ''' rate is stored as 0 through Val.
    ''' </summary>
    Private Sub AddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FrmP As New frmProduct
            FrmP.Parent.Text = "Product"
            If FrmP.ShowDialog = Windows.Forms.DialogResult.OK Then
                If FrmP.TName.Text.Replace(" ", "") = "" Then
                    MsgBox("Invalid Name")
                Else
                    Dim ID As Integer = General_Class.SingleInteger("Select ID from Product Where Name='" & FrmP.TName.Text.Replace("'", "''") & "'")
                    If ID = 0 Then
                        If General_Class.Cmd_Execute("Insert Into Product(Name,Amount)Values('" & FrmP.TName.Text.Replace("'", "''") & "','" & Val(FrmP.TRate.Text) & "')") Then
                            MsgBox("Stored Successfully")
                        Else
                            MsgBox("Stored Failure")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The next voucher number takes the largest numeric part after 'C-' and adds one, comparing as
    ''' BigInt rather than text; for example, C-7 and C-12 give C-13. A Tag that is "" or 0 reads as
    ''' 0 through Val, which selects the insert path. After a successful save, TClear(True) keeps
    ''' LDate so consecutive receipts share a date, and the grid reloads. Any error is shown in a
    ''' message box.
    ''' </summary>
    Private Sub BTN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Save.Click
        Try
            Dim msg As String = TCheck()
            If msg <> "" Then
                MsgBox(msg)
                Exit Sub
            End If
            Dim NextVNo As String = General_Class.SingleString("select 'C-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'C-',''))),0)+1) from Cash")
            If Val(LVNo.Tag) = 0 Then LVNo.Text = NextVNo
            Dim Saved As Boolean = False
            If Val(LVNo.Tag) = 0 Then
                Saved = General_Class.Cmd_Execute("Insert Into Cash(VNo,Receipt,Customer,Notes,Date)Values('" & NextVNo & "','" & Val(TReceipt.Text) & "','" & Val(TCustomer.Tag) & "','" & TNotes.Text.Replace("'", "''") & "','" & LDate.Tag & "')")
            Else
                Saved = General_Class.Cmd_Execute("Update Cash Set Receipt='" & Val(TReceipt.Text) & "',Customer='" & Val(TCustomer.Tag) & "',Notes='" & TNotes.Text.Replace("'", "''") & "',Date='" & LDate.Tag & "' Where ID='" & Val(LVNo.Tag) & "'")
            End If
            If Saved Then
                Call TClear(True)
                GetData()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the entry fields to new-receipt mode by emptying LVNo.Tag and showing the next
    ''' voucher number. Passing b as True keeps the current LDate. Focusing TCustomer first fires
    ''' TCustomer_Enter, which refills CGrid.
    ''' </summary>
    Public Sub TClear(Optional ByVal b As Boolean = False)
        TCustomer.Focus()
        LVNo.Tag = ""
        If b = False Then
            LDate.Tag = Format(Now, "MM/dd/yyyy")
            LDate.Text = Format(Now, "dd/MM/yyyy")
        End If
        LVNo.Text = General_Class.SingleString("select 'C-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'C-',''))),0)+1) from Cash")
        TReceipt.Text = 0
        TCustomer.Tag = 0
        TCustomer.Text = ""
        TNotes.Text = ""
    End Sub
    ''' <summary>
    ''' Returns the names of the missing fields, each followed by a space, for example "Customer
    ''' Receipt "; an empty string means the entry passes. A receipt that is zero or non-numeric
    ''' counts as missing.
    ''' </summary>
    Function TCheck() As String
        Try
            Dim TMsg As String = ""
            If Val(TCustomer.Tag) = 0 Then TMsg += "Customer "
            If Val(TReceipt.Text) = 0 Then TMsg += "Receipt "
            Return TMsg
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Private Sub BTN_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_New.Click
        Call TClear()
    End Sub
    ''' <summary>
    ''' The search covers only Transaction_Body rows dated LDate.Tag; the ID the user picks is then
    ''' loaded through TGetData.
    ''' </summary>
    Private Sub BTN_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FS As New frmSEARCH
            FS.Query = "Select ID,VNo,Convert(NVarchar(20),Date,103) as Date,Type, (Case When B.Customer =0 Then B.LocalCustomer  Else (Select Name  from Customer Where B.Customer=ID) End) as Customer,Balance from Transaction_Body B Where (Case When B.Customer =0 Then B.LocalCustomer  Else (Select Name  from Customer Where B.Customer=ID) End) Like '%#values#%' And Date='" & LDate.Tag & "'"
            If FS.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call TGetData(FS.SelectedID)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        Try
            ' Gives the same date-range filter as calling GetData without a condition.
            Call GetData(" Date between '" & FDate.Tag & "' and '" & TDate.Tag & "'  ")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        Try
            ' Resets both range ends to today before reloading, so the grid shows only today's
            ' receipts.
            FDate.Tag = Format(Now, "MM/dd/yyyy")
            FDate.Text = Format(Now, "dd/MM/yyyy")
            TDate.Tag = Format(Now, "MM/dd/yyyy")
            TDate.Text = Format(Now, "dd/MM/yyyy")
            Call GetData()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TCustomer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TCustomer.TextChanged
        ' The branch is chosen by the sender's control name, and only TCustomer has a case.
        Select Case CType(sender, TextBox).Name
            Case TCustomer.Name
                ' Prefix match on Name, limited to 20 rows; the ID column feeds TCustomer.Tag on
                ' Enter. A typed name drops the customer picked before.
                TCustomer.Tag = 0
                Me.CGrid.DataSource = General_Class.Get_Datatable("select Top(20) ID,Name,City from Customer Where Name Like '" & TCustomer.Text.Replace("'", "''") & "%'")
        End Select
    End Sub
    Private Sub DGV_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    ''' <summary>
    ''' Up and Down move CGrid's current cell within its bounds, always on column 1 because the ID
    ''' column is hidden. Ctrl+S saves from here as from the other fields.
    ''' </summary>
    Private Sub TCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TCustomer.KeyDown
        Try
            Dim SName As String = CType(sender, TextBox).Name
            If e.KeyCode = Windows.Forms.Keys.Down Then
                Select Case SName
                    Case TCustomer.Name
                        Try
                            If CGrid.CurrentCell.RowIndex <> CGrid.RowCount - 1 Then
                                CGrid.CurrentCell = CGrid.Rows(CGrid.CurrentCell.RowIndex + 1).Cells(1)
                            End If
                        Catch ex As Exception
                        End Try
                End Select
            ElseIf e.KeyCode = Windows.Forms.Keys.Up Then
                Select Case SName
                    Case TCustomer.Name
                        Try
                            If CGrid.CurrentCell.RowIndex <> 0 Then
                                CGrid.CurrentCell = CGrid.Rows(CGrid.CurrentCell.RowIndex - 1).Cells(1)
                            End If
                        Catch ex As Exception
                        End Try
                End Select
            ElseIf e.KeyCode = Windows.Forms.Keys.Enter Then
                Select Case SName
                    Case TCustomer.Name
                        Try
                            ' The ID is read before Text is set, because setting Text fires
                            ' TextChanged, which rebinds CGrid and resets Tag; Tag is therefore
                            ' written last.
                            Dim Picked As Object = CGrid.CurrentRow.Cells(0).Value
                            TCustomer.Text = CGrid.CurrentRow.Cells(1).Value
                            TCustomer.Tag = Picked
                            ' Clearing the lookup grid and moving to TReceipt ends the pick;
                            ' TCustomer_Enter refills the grid on the next visit.
                            Me.CGrid.DataSource = Nothing
                            TReceipt.Focus()
                        Catch ex As Exception
                        End Try
                End Select
            End If
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.S Then
                    BTN_Save_Click(sender, e)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TCustomer_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TCustomer.Enter
        Try
            ' Shows the first 20 customers and selects the first Name cell; an empty table makes
            ' Rows(0) throw, and that error is swallowed.
            CGrid.DataSource = General_Class.Get_Datatable("Select Top(20)  ID,Name,City from Customer")
            CGrid.Columns("ID").Visible = False
            CGrid.CurrentCell = CGrid.Rows(0).Cells(1)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TReceipt.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter acts as Tab and moves focus to the next control.
                SendKeys.Send("{TAB}")
            End If
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.S Then
                    BTN_Save_Click(sender, e)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the Cash row whose ID is in LVNo.Tag; for an unsaved receipt Val gives 0. On success
    ''' the fields reset with the date kept and the grid reloads.
    ''' </summary>
    Private Sub BTN_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Delete.Click
        Try
            If MsgBox("Confirm To Delete " & Me.LVNo.Text & "?", vbYesNo) = MsgBoxResult.Yes Then
                Dim Success As Boolean = General_Class.Cmd_Execute("Delete from Cash Where ID='" & Val(LVNo.Tag) & "'")
                If Success Then
                    Call TClear(True)
                    Call GetData()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ctrl+S in the notes box saves just as it does in the customer and receipt boxes.
    ''' </summary>
    Private Sub TNotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TNotes.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.S Then
                BTN_Save_Click(sender, e)
            End If
        End If
    End Sub
End Class
