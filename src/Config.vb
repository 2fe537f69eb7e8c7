''' <summary>
''' Opens each setup screen as a child window inside the panel CPanel rather than as a separate
''' window. One list form, frmExpensesHead, serves five different lists, and its Tag and Text tell
''' it which list to show. The Label5 handler asks for a month and builds a summary grid of one row
''' per voucher and tax rate for that month, plus a total row, in a report form. Errors in every
''' handler except Label5's report step are caught and ignored.
''' </summary>
Public Class Config

    Private Sub BTNCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCustomers.Click
        Try
            Dim frm As New frmCustomer
            ' TopLevel must be False before the form is added to CPanel, because WinForms refuses
            ' to add a top-level form as a child control.
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNProduct.Click
        Try
            Dim frm As New frmProduct
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Try
            Dim frm As New frmExpensesHead
            frm.Tag = "EXPENSES"
            frm.Text = "EXPENSES"
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Try
            Dim frm As New frmExpensesHead
            frm.Tag = "PLACES"
            frm.Text = "PLACES"
            ' The PLACES list reuses the form's description field for a state, prefilled with a
            ' default value.
            frm.Label3.Text = "STATE"
            frm.DescriptionTxt.Text = "33-Tamil Nadu"
            frm.RouteLabel.Visible = True
            frm.RouteTxt.Visible = True

            Try
                ' The distinct Names stored under the ROUTE group become suggestions in the route
                ' box, so a place can be tied to a route that already exists.
                Dim DT As DataTable = General_Class.Get_Datatable("Select Name From GroupInfo Where GroupInfo='ROUTE'")
                frm.RouteTxt.AutoCompleteCustomSource.Clear()
                For VCount As Integer = 0 To DT.Rows.Count - 1
                    frm.RouteTxt.AutoCompleteCustomSource.Add(DT.Rows(VCount)(0))
                Next
            Catch ex As Exception

            End Try
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Try
            Dim frm As New frmExpensesHead
            frm.Tag = "LORRY"
            frm.Text = "LORRY"
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Try
            Dim frm As New frmExpensesHead
            frm.Tag = "DRIVER"
            frm.Text = "DRIVER"
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Try
            Dim frm As New frmExpensesHead
            frm.Tag = "ROUTE"
            frm.Text = "ROUTE"
            frm.TopLevel = False
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim DateFrom As String = "", DateTo As String = ""

        Dim ReportTitle As String = ""
        Try
            Using frm As New frmMonthSearch
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The first day of the chosen month is written in month/day/year order, for
                ' example a chosen March gives 03/01/yyyy.
                DateFrom = Format(frm.MCalender.Value, "MM/01/yyyy")
                ReportTitle = Format(frm.MCalender.Value, "MMMM-yyyy ") & "Annexure Report"
                ' The month's last day is placed into the format pattern as literal digits, so a
                ' February in a leap year gives 02/29/yyyy and otherwise 02/28/yyyy.
                DateTo = Format(frm.MCalender.Value, "MM/" & DateTime.DaysInMonth(frm.MCalender.Value.Year, frm.MCalender.Value.Month) & "/yyyy")
            Else
                ' Cancelling the month dialog ends the handler before any query runs.
                Exit Sub
            End If
            End Using
        Catch ex As Exception

        End Try


        Try
            Dim frm As New frmREPORTForm
            frm.Tag = "GSTR 1 B"
            frm.Text = "GSTR 1 B"
            frm.TopLevel = False
            frm.ReportTitle = ReportTitle
            ' This row totals NetAmount and Gross over the same month and voucher filter as the
            ' detail rows, with blank text columns and an ID of 0. Its fixed VDate literal decides
            ' where it falls under the final Order By VDate.
            Dim TotalRow As String = " Union All Select 0 as ID, 'Total ' as  GSTIN,'' as VNo,'' as  Date,'01/07/2090' as VDate,SUM(Netamount) as  InvoiceValue,'' as  Supply,'' as  ReverseCharge,'' as  InvoiceType,'' as ECommerceGSTIN,0 as Rate,Sum(Gross) as Taxable,0 as Cess  from Transaction_Body M Where (Select Date  from Transaction_Header Where M.VNo=VNo) Between '" & DateFrom & "' and '" & DateTo & "' AND vno not like 'KR%' "
            ' Each detail row is one voucher number and one combined rate STax+ITax, so a voucher
            ' with two rates gives two rows. Header fields come from Transaction_Header through
            ' subqueries on matching VNo. Vouchers whose VNo starts with KR are left out.
            frm.DGV.DataSource = General_Class.Get_Datatable(" Select   GSTIN, VNo,  Date, InvoiceValue,Supply,ReverseCharge,InvoiceType,ECommerceGSTIN, Rate, Taxable,Cess   from (Select (Select ID from Transaction_Header Where M.VNo=VNo) as ID, (Select GSTIn from Transaction_Header Where M.VNo=VNo) as GSTIN,VNo,(Select Replace(Convert(NVarchar(20),Date,6),' ','-')  from Transaction_Header Where M.VNo=VNo) as Date,(Select Date  from Transaction_Header Where M.VNo=VNo) as VDate,Sum(NetAmount) as InvoiceValue,(Select CASE WHEN LEFT(GSTIN,2)='34' THEN '34.PONDICHERY' ELSE '33.TAMILNADU' END  from Transaction_Header WHERE M.VNO=VNO) as Supply,'N' as ReverseCharge,'Regular' as InvoiceType,'' as ECommerceGSTIN,STax+ITax as Rate,Sum(Gross) as Taxable,0 as Cess  from Transaction_Body M Where (Select Date  from Transaction_Header Where M.VNo=VNo) Between '" & DateFrom & "' and '" & DateTo & "' AND vno not like 'KR%' Group By VNo ,sTax+itax " & TotalRow & " )T   Order By VDate,ID,VNo")
            For VCount As Integer = 0 To frm.DGV.Columns.Count - 1
                ' Sorting is turned off so that clicking a header cannot move the total row away
                ' from its place in the SQL order.
                frm.DGV.Columns(VCount).SortMode = DataGridViewColumnSortMode.NotSortable
                Select Case frm.DGV.Columns(VCount).Name
                    Case "GSTIN"
                        frm.DGV.Columns(VCount).FillWeight = 150
                End Select
                ' In the selected column order, indexes 3, 8 and 9 are InvoiceValue, Rate and
                ' Taxable, so these numeric columns are right-aligned.
                If VCount = 3 Or VCount = 8 Or VCount = 9 Then
                    frm.DGV.Columns(VCount).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                End If
            Next
            CPanel.Controls.Add(frm)
            frm.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' The report form opens without Tag, Text or a data source.
        Dim frm As New frmREPORTForm
        frm.TopLevel = False
        CPanel.Controls.Add(frm)
        frm.Show()
    End Sub
End Class
