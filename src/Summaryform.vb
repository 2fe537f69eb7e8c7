''' <summary>
''' A dashboard that fills four grids and a customer autocomplete list from database queries. On
''' load it runs LoadInform, Dash_CreditRec, Alert_View and LoadReminders in that order, and the
''' refresh button reruns the same load handler. Dash_CreditRec groups customers in PGV under
''' coloured parent header rows and records each customer row's index in DCList. Row and cell Tags
''' carry IDs and raw dates, so that click handlers can open Ledger or frmREMINDER for the clicked
''' record. Each loader catches and discards its own exceptions, so a grid can end up only partly
''' filled.
''' </summary>
Public Class Summaryform

    ''' <summary>
    ''' Maps a customer ID (as Integer) to the PGV row index showing that customer, and is rebuilt
    ''' by Dash_CreditRec. SortedList.Add throws on a repeated ID, and the per-row Catch then skips
    ''' the rest of that row's cells.
    ''' </summary>
    Dim DCList As New SortedList
    Private Sub PGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGV.CellClick
        Try
            ' Only the View column reacts. The row Tag holds the customer ID, and header rows have
            ' no Tag, so Val gives 0 for them.
            If PGV.Columns(e.ColumnIndex).Name = View.Name Then
                Dim obj As New Ledger
                obj.RefName = Val(PGV.Rows(e.RowIndex).Tag)
                obj.Customer.Text = PGV.Rows(e.RowIndex).Cells.Item(0).Value
                obj.Types = "Ledger"
                If obj.ShowDialog = Windows.Forms.DialogResult.OK Then

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Dash_CreditRec()
        Try
            PGV.Rows.Clear()
            DCList.Clear()
            Dim Customers As DataTable
            ' Sorting by Parent first keeps each parent's customers together, which the header
            ' check below depends on.
            Customers = Get_Datatable("Select ID,Parent, Name as  CName,Phone as  Contact, Balance, Debit as Credit, Credit as CreditRec,PreMonth From View_Ledger Order By Parent,Balance Desc")
            Dim GVIndex As Int16
            Dim tempP As String = ""
            GVIndex = 0
            For i As Integer = 0 To Customers.Rows.Count - 1
                Try
                    ' Zero-balance customers are skipped before any grid row is added, so they
                    ' take no row index.
                    If Val(Customers.Rows(i).Item("Balance")) = 0 Then Continue For
                    PGV.Rows.Add()
                    ' One row is always added for the customer, plus one here for a new parent
                    ' header. For example, at the first shown customer two rows are added: row 0
                    ' gets the parent name, GVIndex becomes 1 and the customer fills row 1.
                    If tempP <> Customers.Rows(i).Item("Parent") & "" Or i = 0 Then
                        PGV.Rows.Add()
                        PGV.Rows(GVIndex).DefaultCellStyle.BackColor = Drawing.Color.Green
                        PGV.Rows(GVIndex).DefaultCellStyle.ForeColor = Drawing.Color.Orange
                        PGV.Rows(GVIndex).Cells(CustomerName.Name).Value = Customers.Rows(i).Item("Parent")
                        PGV.Rows(GVIndex).Cells(CustomerName.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        GVIndex += 1
                    End If
                    tempP = Customers.Rows(i).Item("Parent") & ""
                    PGV.Rows(GVIndex).Tag = Customers.Rows(i).Item("ID")
                    ' The Tag is copied to an Integer so that DCList keys share one type.
                    Dim temp As Integer = PGV.Rows(GVIndex).Tag
                    DCList.Add(temp, GVIndex)
                    PGV.Rows(GVIndex).Cells(CustomerName.Name).Value = Customers.Rows(i).Item("CName")
                    PGV.Rows(GVIndex).Cells(Contact.Name).Value = Customers.Rows(i).Item("Contact")
                    PGV.Rows(GVIndex).Cells(PBalance.Name).Value = Customers.Rows(i).Item("Balance")
                    PGV.Rows(GVIndex).Cells(Credit.Name).Value = Customers.Rows(i).Item("Credit")
                    PGV.Rows(GVIndex).Cells(CreditRec.Name).Value = Customers.Rows(i).Item("CreditRec")
                    PGV.Rows(GVIndex).Cells(PreMonth.Name).Value = Customers.Rows(i).Item("PreMonth")
                    PGV.Rows(GVIndex).Cells(View.Name).Value = "Ok"

                    GVIndex += 1
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception

        End Try

        Try
            Dim Dc_Table As DataTable
            ' Lists PAID transactions that still have a positive balance, with dates formatted as
            ' dd/mm/yyyy by style 103. This runs in its own Try, so a failure while filling PGV
            ' does not stop it.
            Dc_Table = Get_Datatable("Select Convert(NVarchar(20),Date,103) as VDate,(Select Phone from Customer Where V.Customer=ID) as MCustomer,LocalCustomer as VCustomer,convert(Decimal(15,0),Amount) as Amount ,convert(Decimal(15,0),Balance) as Balance from Transaction_Body V  Where (Type='PAID' And Balance>0)")
            DC.Rows.Clear()
            For i As Integer = 0 To Dc_Table.Rows.Count - 1
                DC.Rows.Add()
                DC.Rows.Item(i).Cells(CSDate.Name).Value = Dc_Table.Rows(i).Item("VDate")
                DC.Rows.Item(i).Cells(CSCustomer.Name).Value = Dc_Table.Rows(i).Item("VCustomer")
                DC.Rows.Item(i).Cells(CSAmount.Name).Value = Dc_Table.Rows(i).Item("Amount")
                DC.Rows.Item(i).Cells(CSBalance.Name).Value = Dc_Table.Rows(i).Item("Balance")
            Next
        Catch ex As Exception

        End Try
    End Sub


    Public Sub Alert_View()

        Try
            Dim sqlWhere As String = ""

            ' User ID 1 sees every alert. Other users see their own alerts plus those whose
            ' Username is null or 0.
            If Val(Mainform.M_UserID) <> 1 Then
                sqlWhere = " Where Username=" & Val(Mainform.M_UserID) & " or IsNull(Username,0)=0"
            End If
            RDGV.DataSource = Get_Datatable("Select Info,Balance from Alert_List " & sqlWhere)

        Catch ex As Exception

        End Try

    End Sub
    Private Sub Summaryform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            LoadInform()
            Dash_CreditRec()
            Alert_View()
            LoadReminders()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub LoadReminders()
        Try
            DGV.Rows.Clear()
            Dim DT As DataTable
            ' The raw date is selected again beside the formatted text so that editing can work
            ' from a real date value.
            DT = Get_Datatable("Select ID,Convert(Nvarchar(20),Date,103) as VDate,Particular,date from Reminder Order By Date ")
            For i As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(i).Tag = Val(DT.Rows(i).Item(0))
                DGV.Rows(i).Cells(0).Value = DT.Rows(i).Item(1)
                DGV.Rows(i).Cells(1).Value = DT.Rows(i).Item(2)
                ' Holding the unformatted date in the cell Tag lets DGV_CellClick pass it straight
                ' to CDate instead of parsing the dd/mm/yyyy text.
                DGV.Rows(i).Cells(0).Tag = DT.Rows(i).Item(3)
                DGV.Rows(i).Cells(2).Value = "Edit"
            Next
        Catch ex As Exception

        End Try


    End Sub
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        ' Refresh reloads all four sections by reusing the load handler.
        Summaryform_Load(sender, e)
    End Sub

    Private Sub BTNReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReminder.Click
        Try
            Dim obj As New frmREMINDER
            ' A Tag of 0 here, against the reminder's ID in DGV_CellClick, is the only difference
            ' between these two ways of opening frmREMINDER.
            obj.Tag = 0
            If obj.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
            ' Reloads whatever the dialog returned, so the grid matches the table after any
            ' change.
            LoadReminders()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub LoadInform()
        Try
            LCustomer.AutoCompleteCustomSource.Clear()
            Dim Dt As DataTable
            Dt = Get_Datatable("Select Name from Customer")
            For i As Integer = 0 To Dt.Rows.Count - 1
                LCustomer.AutoCompleteCustomSource.Add(Dt.Rows(i).Item(0))
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            ' Column 2 is the one LoadReminders fills with "Edit".
            If e.ColumnIndex = 2 Then
                Dim obj As New frmREMINDER
                obj.Tag = Val(DGV.Rows(e.RowIndex).Tag)
                obj.DateTimePicker1.Value = CDate(DGV.Rows(e.RowIndex).Cells.Item(0).Tag)
                obj.TextBox1.Text = DGV.Rows(e.RowIndex).Cells.Item(1).Value

                If obj.ShowDialog() = Windows.Forms.DialogResult.OK Then
                End If
                LoadReminders()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LCustomer.KeyDown
        If e.KeyCode = Keys.Enter Then
            For i As Integer = 0 To PGV.Rows.Count - 1
                ' The comparison is exact but ignores case, and it also matches parent header
                ' rows. The loop does not stop, so the last matching row becomes current.
                If (PGV.Rows(i).Cells(CustomerName.Name).Value & "").ToLower = LCustomer.Text.ToLower Then
                    PGV.CurrentCell = PGV.Rows(i).Cells(CustomerName.Name)
                End If
            Next
        End If
    End Sub
End Class
