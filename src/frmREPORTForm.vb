' Builds a report of voucher rows for the calendar's date or month, shows it in the grid and can
' export the visible grid columns to an Excel workbook. Showdetails, run by Button2, turns
' MCalender and the customer button's Tag into one WHERE fragment that every subquery reuses, so
' the detail rows and the totals row cover the same vouchers. BTN_Filter_Customer sets that Tag
' and Button3 clears it. Showdetails also sets ReportTitle, so an export before the first run has
' an empty title row.
Imports CarlosAg.ExcelXmlWriter
Public Class frmREPORTForm
    Public ReportTitle As String = ""
    Private Filter As String = ""
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim S As New SaveFileDialog
            S.Filter = "Excel|*.xls;*.xlsx"


            If S.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim book As Workbook = New Workbook
                Dim sheet As Worksheet = book.Worksheets.Add("ELRETRO")
                Dim row As WorksheetRow = sheet.Table.Rows.Add()
                Dim cell As WorksheetCell = New WorksheetCell(ReportTitle)
                ' MergeAcross = 3 stretches the title over its own cell plus three more, four
                ' columns in all.
                cell.MergeAcross = 3

                ' Add the cell to the first row
                row.Cells.Add(cell)
                ' The second sheet row holds the headers, and grid rows start at the third sheet
                ' row.
                row = sheet.Table.Rows.Add()

                Dim i, j As Integer

                ' Hidden columns are skipped here and in the data loop alike, so each header stays
                ' above its values. Each Excel column takes its width from the grid column.
                For j = 0 To DGV.ColumnCount - 1
                    If DGV.Columns(j).Visible = True Then
                        Dim column = New WorksheetColumn
                        column.Width = DGV.Columns(j).Width
                        sheet.Table.Columns.Add(column)
                        row.Cells.Add(New WorksheetCell(DGV.Columns(j).HeaderText))
                    End If
                Next

                For i = 0 To DGV.RowCount - 1
                    row = sheet.Table.Rows.Add()
                    For j = 0 To DGV.ColumnCount - 1
                        If DGV.Columns(j).Visible = True Then
                            Dim Value As Object = DGV.Rows(i).Cells(j).Value
                            If IsDBNull(Value) = True Then
                                ' A Null is exported as "", the grid itself is left as it is (a
                                ' bound number column cannot take "").
                                Value = ""
                            End If
                            ' The "number" match ignores case. Only these columns are written as
                            ' Number, and all others use WorksheetCell's default type.
                            If DGV.Columns(j).ToolTipText.ToLower.Contains("number") = True Then
                                cell = New WorksheetCell(Value, DataType.Number)
                            Else
                                cell = New WorksheetCell(Value)
                            End If
                            row.Cells.Add(cell)
                        End If

                    Next
                Next
                ' Any error from building or saving the workbook goes to the Catch, which shows
                ' its message instead of "Exported".
                book.Save(S.FileName)
                MsgBox("Exported")
            Else
                MsgBox("Exported Cancelled")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BTN_Filter_Customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Filter_Customer.Click
        Dim S As New frmSEARCH
        ' The search lists at most 50 customers whose name matches.
        S.Query = "Select Top(50) ID,Name from Customer Where name like '%#values#%'"
        If S.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The name is only shown on the button. Showdetails reads the customer ID from Tag.
            BTN_Filter_Customer.Text = S.SelectedName
            ' A SelectedID that Val cannot parse becomes 0, which Showdetails treats as no filter.
            BTN_Filter_Customer.Tag = Val(S.SelectedID)
        End If
    End Sub

    Private Sub frmREPORTForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub Showdetails()
        ' These start empty, so if the formatting below fails the query filters on an empty date
        ' rather than stopping.
        Dim FilterFromDate As String = ""
        Dim MonthTitle As String = ""
        Dim LastDate As String = ""
        Try
            FilterFromDate = Format(MCalender.Value, "MM/dd/yyyy")
            MonthTitle = Format(MCalender.Value, "MMMM-yyyy ") & "Annexure Report"
            ' Digits in the pattern are literal, so for a 30-day month this gives "MM/30/yyyy",
            ' the month's last day.
            LastDate = Format(MCalender.Value, "MM/" & Date.DaysInMonth(MCalender.Value.Year, MCalender.Value.Month) & "/yyyy")


        Catch ex As Exception

        End Try
        Try
            Me.Tag = "Daily Report"
            Me.Text = "Daily Report"
            ' The export writes the report title in its first row.
            ReportTitle = MonthTitle
            Dim CQ As String = ""
            ' The default filter is the one chosen day for all customers.
            Dim Q As String = " Date ='" & FilterFromDate & "' "
            ' The one-day or month choice is offered only when a customer is selected. Without a
            ' customer the report is always one day.
            If Val(BTN_Filter_Customer.Tag) <> 0 Then
                CQ = " And Customer='" & Val(BTN_Filter_Customer.Tag) & "'"
                Q = " Date='" & FilterFromDate & "' " & CQ
                If MsgBox("Press Yes! for One Day,No! for Month", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    ' BETWEEN includes both ends, from the 1st through LastDate.
                    Q = " Date Between '" & Format(MCalender.Value, "MM/01/yyyy") & "' And  '" & LastDate & "' " & CQ
                End If
            End If

            ' The outer select fixes the grid's column order, 16 columns from VNo to Amount.
            ' Customer and mobile fall back to the local values when the customer lookup returns
            ' Null.
            Dim Query As String = "Select [VNo],[VDate] as Date,[Type],Case When VCustomer Is Null then [LocalCustomer] else VCustomer end as Customer ,Case When MCustomer Is Null then [LocalMobileNo] else MCustomer end as [LocalMobileNo],[FromPlace],[ToPlace],[Paid],[credit],[TOPAY],[Gross],CGst,SGst,IGst,[LRC], [Amount] from("
            ' Each row's Gross lands in at most one of Paid, credit and TOPAY, chosen by Type.
            ' SGST and CGST each take half of Tax from body lines with STax set, and IGST takes
            ' the full Tax where ITax is set.
            Query &= " Select ID,VNo,Date,IsNull(Note,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Type,'') as Type,IsNull(Receipt,0) as Receipt,LocalCustomer,LocalMobileNo,(Select Phone from Customer Where V.Customer=ID) as MCustomer,(Select Name from Customer Where V.Customer=ID) as VCustomer,(Select Name from GroupInfo Where ID=V.FromPlace) as FromPlace,(Select Name from GroupInfo Where ID=V.ToPlace) as ToPlace,Case when Type='PAID' THEN Gross else 0 end as Paid,Case when Type='CREDIT' THEN Gross else 0 end as credit,Case when Type='TOPAY' THEN Gross else 0 end as TOPAY,Gross,(Select convert(decimaL(15,2),Sum(Case When STax<>0 then Tax/2 else 0 end)) from Transaction_Body Where vno=v.vno) as SGST,(Select convert(decimaL(15,2),Sum(Case When STax<>0 then Tax/2 else 0 end)) from Transaction_Body Where vno=v.vno) as CGST,(Select convert(decimaL(15,2),Sum(Case When ITax<>0 then Tax else 0 end)) from Transaction_Body Where vno=v.vno) as IGST,Customer,Amount ,Balance ,LRC,PAIDLRC,TOPAYLRC,CREDITLRC from Transaction_Header V  Where " & Q & "  Union All"
            ' The totals row has ID 2000000000, so Order By id puts it after every detail row with
            ' a smaller ID. UNION ALL pairs its columns with the first select by position, so its
            ' unaliased sum still becomes TOPAY.
            Query &= " Select 2000000000,'' as VNo,null as Date,'' as  Note,'' as VDate,'' as Type,sum(Receipt) as Receipt,null as LocalCustomer,null as LocalMobileNo,null as  MCustomer,null as  VCustomer,null as  FromPlace,null as  ToPlace,( Select sum(Gross) from Transaction_Header WHERE  Type='PAID' and " & Q & ") as Paid,( Select sum(Gross) from Transaction_Header WHERE  Type='CREDIT' and " & Q & " ) as credit,( Select sum(Gross) from Transaction_Header WHERE  Type='TOPAY' and " & Q & " ),sum(Gross),(Select convert(decimaL(15,2),Sum(Case When STax<>0 then Tax/2 else 0 end)) from Transaction_Body Where vno In (Select VNo from Transaction_Header V  Where " & Q & ")) as SGST,(Select convert(decimaL(15,2),Sum(Case When STax<>0 then Tax/2 else 0 end)) from Transaction_Body Where vno In (Select VNo from Transaction_Header V  Where " & Q & ")) as CGST,(Select convert(decimaL(15,2),Sum(Case When ITax<>0 then Tax else 0 end)) from Transaction_Body Where vno In (Select VNo from Transaction_Header V  Where " & Q & ")) as ITax,null as Customer,sum(Amount) ,null as Balance ,sum(LRC),SUM(PAIDLRC) AS PAIDLRC,SUM(TOPAYLRC) AS TOPAYLRC,SUM(CREDITLRC) AS CREDITLRC from Transaction_Header V  Where " & Q & "   )T Order By id"
            Me.DGV.DataSource = General_Class.Get_Datatable(Query)
            ' Sorting is turned off so the totals row cannot move away from the bottom.
            For i As Integer = 0 To Me.DGV.Columns.Count - 1
                Me.DGV.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                ' Indexes follow the outer select: 3 to 6 are Customer, LocalMobileNo, FromPlace
                ' and ToPlace, which get twice the default fill weight of 100.
                If i >= 3 And i <= 6 Then
                    DGV.Columns(i).FillWeight = 200
                End If
                ' From index 7 (Paid) onward the columns hold amounts and are right-aligned.
                If i > 6 Then
                    Me.DGV.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Showdetails()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Val("") is 0, so the next Showdetails drops the customer filter.
        BTN_Filter_Customer.Tag = ""
        BTN_Filter_Customer.Text = "Filter Customer"
    End Sub
End Class
