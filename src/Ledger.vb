''' <summary>
''' Shows either a customer's ledger with a running balance or one day's sales detail in the grid,
''' exports the grid to an Excel XML workbook, and renders the grid through a Crystal report.
''' RefName and Types must be set before the form loads. On load, "Ledger" sets the month-to-date
''' range and calls LoadData, while "Daily" calls Daily with RefName used as a date. Fromdate and
''' Todate are shared by Load, Button1 and LoadData, and are spliced into the SQL as month-first
''' text. Vis toggles between grid and viewer, and each switch to the viewer rebuilds the report
''' from whatever the grid currently holds.
''' </summary>
Public Class Ledger
    Dim ConStr As String = ""
    Dim LedgerQuery As String = ""
    ''' <summary>
    ''' Only LoadREPORT fills this field; LoadData and Daily each declare a local Dt that hides it.
    ''' </summary>
    Dim Dt As DataTable
    ''' <summary>
    ''' Holds the customer name in ledger mode, but the date text matched against the Date column in
    ''' daily mode.
    ''' </summary>
    Public RefName As String = ""
    ''' <summary>
    ''' Only "Ledger" and "Daily" load data; any other value leaves the grid empty.
    ''' </summary>
    Public Types As String = ""
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends one query: the opening row plus each entry in the range, sorted by date. It then fills
    ''' the grid, summing the balance column row by row. The date strings are inserted as they
    ''' stand, so they must be text the server reads as dates.
    ''' </summary>
    Public Sub LoadData()
        Dim Dt As DataTable
        ' The opening row nets every entry before Fromdate, plus undated entries, into one amount.
        ' A positive amount shows as Debit and a negative one as Credit; with no entry before
        ' Fromdate the sum is Null and the balance 0. Its Date is Null, so the ascending sort puts
        ' it first.
        LedgerQuery = "With T as (SELECT Convert(NVarchar(20),Convert(Date,'" & Fromdate & "'),103) as VDate,Null " & _
               " as Date,Null as [Customer],'Opening Balance' as Narrations,(Case When Amount>0 Then Amount Else 0 end) as Debit," & _
               "(Case When Amount<0 Then ABS(Amount) Else 0 end) as Credit,isnull(Amount,0) as Balance From ( Select Sum(isnull(debit,0))-Sum(isnull(credit,0))" & _
               " as Amount FROM [Ledger] Where (Date<'" & Fromdate & "' or Date Is Null)  and Customer='" & Replace(RefName, "'", "''") & "')K"
        ' Entries with no date fail the Between test, so they count only in the opening row.
        ' Entries sharing a date have no fixed order, and the running balance follows whatever
        ' order the server returns.
        LedgerQuery = LedgerQuery & " Union All SELECT Convert(NVarchar(20),[Date],103) as VDate,Date,[Customer],Narrations,[Debit],[Credit],isnull(debit,0)-isnull(credit,0)" & _
              " as balance FROM [Ledger] Where  Date Between '" & Fromdate & "' And '" & Todate & "' and Customer='" & Replace(RefName, "'", "''") & "')Select * from T Order By Date"
        Dt = Get_Datatable(LedgerQuery)
        DGV.Rows.Clear()
        Dim I As Integer
        Dim Total As Decimal = 0
        For I = 0 To Dt.Rows.Count - 1
            DGV.Rows.Add()

            ' VDate is the date as dd/MM/yyyy text (style 103), so the grid shows day-first even
            ' though the query uses month-first.
            DGV.Rows(I).Cells(DDate.Name).Value = Dt.Rows(I)("VDate")
            DGV.Rows(I).Cells(Description.Name).Value = Dt.Rows(I)("Narrations")
            DGV.Rows(I).Cells(Debit.Name).Value = Dt.Rows(I)("Debit")
            DGV.Rows(I).Cells(Credit.Name).Value = Dt.Rows(I)("Credit")
            ' Running total example: opening 100, then debit 50 gives 150, then credit 30 gives
            ' 120. The opening row's balance is already signed, and each later row adds debit
            ' minus credit.
            Total = Total + Val(Dt.Rows(I)("balance"))
            DGV.Rows(I).Cells(Balance.Name).Value = Total

        Next
    End Sub
    Public Sub Daily()
        Dim Dt As DataTable
        Customer.Text = RefName
        ' VNo is shown in the date column, and the balance column is left empty in this mode.
        Dt = Get_Datatable("Select VNo as Date,Particular as Description,Credit,Debit  from [Dash_Bunk_Sales_Detailed] Where Date='" & Replace(RefName, "'", "''") & "'")
        DGV.Rows.Clear()
        For I = 0 To Dt.Rows.Count - 1
            DGV.Rows.Add()

            DGV.Rows(I).Cells(DDate.Name).Value = Dt.Rows(I)("Date")
            DGV.Rows(I).Cells(Description.Name).Value = Dt.Rows(I)("DESCRIPTION")
            DGV.Rows(I).Cells(Debit.Name).Value = Dt.Rows(I)("Debit")
            DGV.Rows(I).Cells(Credit.Name).Value = Dt.Rows(I)("Credit")

        Next

    End Sub

    Dim Fromdate As String = ""
    Dim Todate As String = ""

    Private Sub Ledger_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Vis("d")
        If Types = "Ledger" Then
            ' Builds month-first text without zero padding, such as "3/01/" plus the year. The
            ' pickers are set to the same range so the report header and Button1 agree.
            Fromdate = DateAndTime.Now.Month & "/01/" & DateAndTime.Now.Year
            Todate = DateAndTime.Now.Month & "/" & DateAndTime.Now.Day & "/" & DateAndTime.Now.Year
            tfromdate.Value = New Date(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
            ttodate.Value = DateAndTime.Today
            LoadData()
        ElseIf Types = "Daily" Then
            Daily()
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Switches back to the grid in case the report was showing. Any error is shown, and
            ' the grid keeps whatever it held.
            Vis("d")
            ' Month-first, matching the form used at load, since these strings go straight into
            ' the SQL.
            Fromdate = Format(tfromdate.Value, "MM/dd/yyyy")
            Todate = Format(ttodate.Value, "MM/dd/yyyy")


            LoadData()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a title row merged across four cells, then a header row and one width per visible
    ''' column, then each grid row's visible cells. Columns whose ToolTipText contains "number" are
    ''' written as numeric cells and the rest as text.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            Dim SaveFD As New SaveFileDialog
            SaveFD.Filter = "Excel|*.xls;*.xlsx"
            If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim WBK As New CarlosAg.ExcelXmlWriter.Workbook
                Dim WSheet As CarlosAg.ExcelXmlWriter.Worksheet = WBK.Worksheets.Add("ELRETRO")
                Dim WRow As CarlosAg.ExcelXmlWriter.WorksheetRow = WSheet.Table.Rows.Add()
                Dim WCell As CarlosAg.ExcelXmlWriter.WorksheetCell = New CarlosAg.ExcelXmlWriter.WorksheetCell(Customer.Text & "   dt:" & Format(tfromdate.Value, "dd/MM/yyyy") & " to " & Format(ttodate.Value, "dd/MM/yyyy"))
                WCell.MergeAcross = 3
                WRow.Cells.Add(WCell)
                WRow = WSheet.Table.Rows.Add()
                Dim WCol As CarlosAg.ExcelXmlWriter.WorksheetColumn
                For C = 0 To DGV.ColumnCount - 1
                    If DGV.Columns(C).Visible = True Then
                        WCol = New CarlosAg.ExcelXmlWriter.WorksheetColumn
                        WCol.Width = DGV.Columns(C).Width
                        WSheet.Table.Columns.Add(WCol)
                        WRow.Cells.Add(New CarlosAg.ExcelXmlWriter.WorksheetCell(DGV.Columns(C).HeaderText))
                    End If
                Next
                For R = 0 To DGV.RowCount - 1
                    WRow = WSheet.Table.Rows.Add()
                    For J = 0 To DGV.ColumnCount - 1
                        If DGV.Columns(J).Visible = True Then
                            If IsDBNull(DGV.Rows(R).Cells(J).Value) Then
                                ' Blanks the grid cell itself, so the export permanently changes
                                ' DBNull values shown in the grid.
                                DGV.Rows(R).Cells(J).Value = ""
                            End If
                            If DGV.Columns(J).ToolTipText.ToLower.Contains("number") Then
                                WCell = New CarlosAg.ExcelXmlWriter.WorksheetCell(DGV.Rows(R).Cells(J).Value, CarlosAg.ExcelXmlWriter.DataType.Number)
                            Else
                                WCell = New CarlosAg.ExcelXmlWriter.WorksheetCell(DGV.Rows(R).Cells(J).Value)
                            End If

                            WRow.Cells.Add(WCell)
                        End If
                    Next
                Next
                ' Save the Excel file.
                WBK.Save(SaveFD.FileName)
                MsgBox("Exported")
            Else
                MsgBox("Exported Cancelled")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Any argument other than "d" shows the viewer and rebuilds the report.
        Vis("c")

    End Sub

    Dim Da As Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Turns each grid row into a Select of literal values joined by Union All, so the server hands
    ''' the grid back as a table. That result is filled once into the Dt field and once into the
    ''' "Ledger" table that feeds CRT_Ledger.
    ''' </summary>
    Sub LoadREPORT()
        Dim ReportQuery As String = ""
        For d As Integer = 0 To DGV.Rows.Count - 1

            ' Debit goes through Val, so a blank becomes 0, while the other values stay as quoted
            ' text. The Customer column carries the name plus "Ledger From … To …" with
            ' month-first dates.
            ReportQuery = ReportQuery & " Select '" & Replace(DGV.Rows(d).Cells(DDate.Name).Value & "", "'", "''") & "' as Date,'" & Replace(Customer.Text, "'", "''") & " Ledger From " & Format(tfromdate.Value, "MM/dd/yyyy") & " To " & Format(ttodate.Value, "MM/dd/yyyy") & "' as Customer,'" & Replace(DGV.Rows(d).Cells(Description.Name).Value & "", "'", "''") & "' as Narrations," & _
            "'" & Val(DGV.Rows(d).Cells(Debit.Name).Value) & "' as Debit,'" & Replace(DGV.Rows(d).Cells(Credit.Name).Value & "", "'", "''") & "' as Credit,'" & Replace(DGV.Rows(d).Cells(Balance.Name).Value & "", "'", "''") & "' as Balance,'" & Replace(Mainform.MCompanyname & "", "'", "''") & "' as CompanyName,'" & Replace(Mainform.MAddress & "", "'", "''") & "' as Address "
            ' Adds Union All between rows only, so no trailing Union All follows the last Select.
            If d <> DGV.Rows.Count - 1 Then
                ReportQuery = ReportQuery & "  Union All "
            End If

        Next
        Try
            ' With no grid rows the command text is empty, the fill fails, and the error is
            ' shown.
            Da = New Data.SqlClient.SqlDataAdapter(ReportQuery, Con_Open)
            Dt = New DataTable
            Da.Fill(Dt)
            Dim DS1 As New DataSet
            Dim RS As New CRT_Ledger

            Da.Fill(DS1, "Ledger")
            RS.SetDataSource(DS1)
            CrystalReportViewer1.ReportSource = RS
            CrystalReportViewer1.Zoom(1)
        Catch EX As Exception
            MsgBox(EX.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the same eight columns from the grid into an in-memory "Ledger" table without calling
    ''' the server, and binds it to CRT_Bill. On error it calls ConClosed and shows no message.
    ''' </summary>
    Sub LoadREPORT1()
        Dim ColDt As New DataTable
        ColDt.Columns.Add("Date")
        ColDt.Columns.Add("Customer")
        ColDt.Columns.Add("Narrations")
        ColDt.Columns.Add("Debit")
        ColDt.Columns.Add("Credit")
        ColDt.Columns.Add("Balance")
        ColDt.Columns.Add("CompanyName")
        ColDt.Columns.Add("Address")
        For d As Integer = 0 To DGV.Rows.Count - 1
            ColDt.Rows.Add()
            ColDt.Rows(d).Item(0) = DGV.Rows(d).Cells(DDate.Name).Value
            ColDt.Rows(d).Item(1) = Customer.Text
            ColDt.Rows(d).Item(2) = DGV.Rows(d).Cells(Description.Name).Value
            ColDt.Rows(d).Item(3) = DGV.Rows(d).Cells(Debit.Name).Value
            ColDt.Rows(d).Item(4) = DGV.Rows(d).Cells(Credit.Name).Value
            ColDt.Rows(d).Item(5) = DGV.Rows(d).Cells(Balance.Name).Value
            ColDt.Rows(d).Item(6) = Mainform.MCompanyname
            ColDt.Rows(d).Item(7) = Mainform.MAddress
        Next
        Try
            ColDt.TableName = "Ledger"
            Dim DS1 As New DataSet
            Dim cryRpt As New CRT_Bill
            DS1.Tables.Add(ColDt)
            cryRpt.SetDataSource(DS1)
            CrystalReportViewer1.ReportSource = cryRpt
            CrystalReportViewer1.Zoom(1)
        Catch ex As Exception
            ConClosed()
        End Try

    End Sub

    ''' <summary>
    ''' "d" is the default: it docks the grid to fill the form and hides the viewer. Any other value
    ''' re-runs LoadREPORT every time it is called.
    ''' </summary>
    Sub Vis(Optional ByVal G As String = "d")
        If G = "d" Then
            DGV.Visible = True
            CrystalReportViewer1.Visible = False
            DGV.Dock = DockStyle.Fill

        Else
            DGV.Visible = False
            CrystalReportViewer1.Visible = True
            CrystalReportViewer1.Dock = DockStyle.Fill
            CrystalReportViewer1.DisplayGroupTree = False
            LoadREPORT()
        End If
    End Sub
End Class
