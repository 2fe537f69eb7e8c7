''' <summary>
''' Fills two grids from database queries: SDGV shows the five newest daily sales rows, and DGV
''' shows ledger balances grouped under parent header rows. Each data row gets an "Ok" cell.
''' Clicking that cell opens a Ledger dialog, with Types and RefName taken from the clicked row. The
''' load handler fills both grids, and two label clicks refill one each. Every step swallows its
''' exceptions, so a failed query or row leaves the grid partly filled without any message.
''' </summary>
Public Class Punkdashboard

    ''' <summary>
    ''' Grid row i matches query row i because exactly one grid row is added per loop pass. Top(5)
    ''' with VDate descending puts the newest day first.
    ''' </summary>
    Sub Dash_Sales()
        Try
            SDGV.Rows.Clear()
            Dim dt_dash_Sale As DataTable
            dt_dash_Sale = General_Class.Get_Datatable("SELECT Top(5) [Date],VDate,[MS],[HSD],[Sales],[CreditRec] ,[Exp],[Payment],[Credit],MSDiff,HSDiff ,[Netamount],MSDSt,HSDSt FROM [dbo].[Dash_Bunk_Sales] Order By VDate Desc")
            For i As Integer = 0 To dt_dash_Sale.Rows.Count - 1
                Try
                    SDGV.Rows.Add()
                    If Not IsDBNull(dt_dash_Sale.Rows(i)("Date")) Then
                        SDGV.Rows(i).Cells(SDate.Name).Value = dt_dash_Sale.Rows(i)("Date")
                        ' The Tag keeps VDate as an MM/dd/yyyy string, which SDGV_Cellclick passes
                        ' on as RefName. When Date is null, the Tag stays unset.
                        SDGV.Rows(i).Cells(SDate.Name).Tag = Format(dt_dash_Sale.Rows(i)("VDate"), "MM/dd/yyyy")
                    End If
                    SDGV.Rows(i).Cells(MS.Name).Value = dt_dash_Sale.Rows(i)("MS")
                    SDGV.Rows(i).Cells(HSD.Name).Value = dt_dash_Sale.Rows(i)("HSD")
                    SDGV.Rows(i).Cells(MSDSt.Name).Value = dt_dash_Sale.Rows(i)("MSDSt")
                    SDGV.Rows(i).Cells(HSDSt.Name).Value = dt_dash_Sale.Rows(i)("HSDSt")
                    SDGV.Rows(i).Cells(Sales.Name).Value = dt_dash_Sale.Rows(i)("Sales")
                    SDGV.Rows(i).Cells(SReceipt.Name).Value = dt_dash_Sale.Rows(i)("CreditRec")
                    SDGV.Rows(i).Cells(Exp.Name).Value = dt_dash_Sale.Rows(i)("Exp")
                    SDGV.Rows(i).Cells(Netamount.Name).Value = dt_dash_Sale.Rows(i)("Netamount")
                    SDGV.Rows(i).Cells(MSDiff.Name).Value = dt_dash_Sale.Rows(i)("MSDiff")
                    SDGV.Rows(i).Cells(HSDDiff.Name).Value = dt_dash_Sale.Rows(i)("HSDiff")
                    SDGV.Rows(i).Cells(Payment.Name).Value = dt_dash_Sale.Rows(i)("Payment")
                    SDGV.Rows(i).Cells(SCredit.Name).Value = dt_dash_Sale.Rows(i)("Credit")
                    ' SDGV_Cellclick opens the ledger only for clicks in this column.
                    SDGV.Rows(i).Cells(DView.Name).Value = "Ok"
                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' p is the grid row being written and runs apart from i, because skipped zero-balance rows add
    ''' nothing and each new parent adds an extra header row. For query rows A/x, A/y, B/z, the grid
    ''' gets header A, x, y, header B, z.
    ''' </summary>
    Sub Dash_CreditRec()
        Try
            DGV.Rows.Clear()
            Dim dt_dash_CreditRec As DataTable
            dt_dash_CreditRec = General_Class.Get_Datatable("Select Parent, Name as  CName,Phone as  Contact, Balance, Debit as Credit, Credit as CreditRec,PreMonth From View_Ledger Order By Parent,Balance Desc")
            Dim pname As String = ""
            Dim p As Int16 = 0
            For i As Integer = 0 To dt_dash_CreditRec.Rows.Count - 1

                Try

                    ' This skip comes before any Rows.Add, so neither the grid nor p moves for
                    ' that row.
                    If Val(dt_dash_CreditRec.Rows(i)("Balance")) = 0 Then Continue For
                    Call DGV.Rows.Add()

                    ' The i = 0 test forces a header for the first query row. If that row was
                    ' skipped, a header still appears whenever the next Parent differs from the
                    ' empty starting pname.
                    If pname <> dt_dash_CreditRec.Rows(i)("Parent") & "" Or i = 0 Then
                        Call DGV.Rows.Add()
                        DGV.Rows(p).DefaultCellStyle.BackColor = Color.Green
                        DGV.Rows(p).DefaultCellStyle.ForeColor = Color.Orange
                        DGV.Rows(p).Cells(CustomerName.Name).Value = dt_dash_CreditRec.Rows(i)("Parent")

                        DGV.Rows(p).Cells(CustomerName.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                        ' After the header, the customer's values go into the row added at the
                        ' start of this pass.
                        p += 1
                    End If
                    ' Appending "" turns a null Parent into an empty string, so comparisons and
                    ' grouping treat it as blank.
                    pname = dt_dash_CreditRec.Rows(i)("Parent") & ""

                    DGV.Rows(p).Cells(CustomerName.Name).Value = dt_dash_CreditRec.Rows(i)("CName")
                    DGV.Rows(p).Cells(Contact.Name).Value = dt_dash_CreditRec.Rows(i)("Contact")
                    DGV.Rows(p).Cells(Balance.Name).Value = dt_dash_CreditRec.Rows(i)("Balance")
                    DGV.Rows(p).Cells(Credit.Name).Value = dt_dash_CreditRec.Rows(i)("Credit")
                    DGV.Rows(p).Cells(CreditRec.Name).Value = dt_dash_CreditRec.Rows(i)("CreditRec")
                    DGV.Rows(p).Cells(PreMonth.Name).Value = dt_dash_CreditRec.Rows(i)("PreMonth")
                    DGV.Rows(p).Cells(View.Name).Value = "Ok"
                    p += 1

                Catch ex As Exception

                End Try

            Next
        Catch ex As Exception

        End Try
    End Sub

    Sub Dash_Stock()

    End Sub

    ''' <summary>
    ''' Dash_Stock sits between the two fills and has an empty body.
    ''' </summary>
    Private Sub Punkdashboard_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call Dash_Sales()
        Call Dash_Stock()
        Call Dash_CreditRec()
    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label6.Click
        Call Dash_CreditRec()
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click
        Call Dash_Sales()
    End Sub

    Private Sub Label16_Click(ByVal sender As Object, ByVal e As EventArgs)
        Call Dash_Stock()
    End Sub
    ''' <summary>
    ''' The check looks only at the column, so a header row's View cell also opens the ledger, with
    ''' the parent name as RefName. A click on the column header gives RowIndex -1, and the lookup
    ''' that throws is caught.
    ''' </summary>
    Private Sub DGV_Cellclick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick

        Try
            If DGV.Columns(e.ColumnIndex).Name = View.Name Then
                Dim ledgerFrm As New Ledger
                ledgerFrm.Types = "Ledger"
                ledgerFrm.RefName = DGV.Rows(e.RowIndex).Cells(CustomerName.Name).Value
                If ledgerFrm.ShowDialog = Windows.Forms.DialogResult.OK Then

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Types "Daily" tells Ledger that RefName holds the MM/dd/yyyy date stored in the SDate cell's
    ''' Tag.
    ''' </summary>
    Private Sub SDGV_Cellclick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SDGV.CellClick

        Try
            If SDGV.Columns(e.ColumnIndex).Name = DView.Name Then
                Dim ledgerFrm As New Ledger
                ledgerFrm.Types = "Daily"
                ledgerFrm.RefName = SDGV.Rows(e.RowIndex).Cells(SDate.Name).Tag
                If ledgerFrm.ShowDialog = Windows.Forms.DialogResult.OK Then

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateCashsalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateCashsalesToolStripMenuItem.Click

    End Sub
End Class
