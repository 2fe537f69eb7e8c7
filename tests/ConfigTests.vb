''' <summary>
''' Issue #6: Config's masters (customers, products, GroupInfo kinds) and its reports (GSTR 1 B,
''' Today Bills with the customer filter), each exported to Excel.
''' </summary>
<TestFixture>
Public Class ConfigTests

    <SetUp>
    Public Sub SignedIn()
        ' The program's connection string (the test database) is set at sign-in.
        Assert.That(Main.M_UserID, [Is].Not.EqualTo(0))
    End Sub

    Private Shared Function Unique(ByVal text As String) As String
        ' Every name these tests store starts with this text. Lookups typed with it then list only
        ' the test's own rows.
        Return Session.Unique("C6") & text
    End Function

    ''' <summary>Raises a Config button and hands on the form it shows in its CPanel.</summary>
    Private Shared Function Child(Of T As Form)(ByVal C As Config, ByVal button As Control) As T
        If button IsNot Nothing Then Ui.Click(button)
        ' Gives back the last control added to CPanel, as the form the click opened. With Nothing
        ' no click is made, for tests whose dialog-driven click has already opened the report.
        Return C.CPanel.Controls(C.CPanel.Controls.Count - 1)
    End Function

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values As Object()) As Object
        ' Each value is bound as @p0, @p1 and so on, in order. The first column of the first row
        ' is returned.
        Using Cmd As New SqlCommand(sql, General_Class.Con_Open())
            For i As Integer = 0 To values.Length - 1
                Cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Stores a bill; each line is a triple STax, ITax, Gross (tax and net worked out).</summary>
    Private Shared Sub Bill(ByVal vno As String, ByVal day As Date, ByVal type As String, ByVal customer As Integer, ByVal toPlace As Integer, ByVal gstin As String, ByVal ParamArray lines As Decimal())
        Dim Gross, Tax As Decimal
        ' Walks the values three at a time. A count that is not a multiple of three makes the last
        ' lines(i + 2) fall outside the array.
        For i As Integer = 0 To lines.Length - 1 Step 3
            ' The tax is gross × (STax + ITax) / 100. For the triple 0, 12, 100 this gives 12, and
            ' net is 112.
            Dim T As Decimal = lines(i + 2) * (lines(i) + lines(i + 1)) / 100
            Scalar("Insert Into Transaction_Body(VNo,Product,STax,ITax,Qty,Rate,Gross,Tax,NetAmount)Values(@p0,'GOODS',@p1,@p2,1,@p3,@p3,@p4,@p5)", vno, lines(i), lines(i + 1), lines(i + 2), T, lines(i + 2) + T)
            Gross += lines(i + 2) : Tax += T
        Next
        ' The header gets the summed gross and tax with Qty 1 whatever the number of lines.
        ' LocalCustomer is empty and LRC, DD, Receipt and Balance are zero.
        Scalar("Insert Into Transaction_Header(VNo,Date,Type,Customer,LocalCustomer,ToPlace,GSTIN,Qty,Gross,Tax,Amount,LRC,DD,Receipt,Balance)Values(@p0,@p1,@p2,@p3,'',@p4,@p5,1,@p6,@p7,@p8,0,0,0,0)", vno, day, type, customer, toPlace, gstin, Gross, Tax, Gross + Tax)
    End Sub

    Private Shared Function Customer(ByVal name As String) As Integer
        Scalar("Insert Into Customer(Parent,Name,Balance)Values('Customers',@p0,0)", name)
        Return Scalar("Select ID From Customer Where Name=@p0", name)
    End Function

    ''' <summary>The grid's rows, each as its chosen cells joined by "|".</summary>
    Private Shared Function Lines(ByVal grid As DataGridView, ByVal ParamArray columns As String()) As String()
        ' Value & "" turns an empty cell into "" instead of failing on it.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) String.Join("|", columns.Select(Function(N) R.Cells(N).Value & ""))).ToArray()
    End Function

    Private Shared Function Month(ByVal day As Date) As Action(Of Form)
        Return Sub(F)
                   ' Handler for the month dialog: it sets the calendar value and closes the
                   ' dialog with OK.
                   CType(F, frmMonthSearch).MCalender.Value = day
                   F.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Picks the first row that frmSEARCH lists for the text.</summary>
    Private Shared Function Pick(ByVal text As String) As Action(Of Form)
        Return Sub(F)
                   CType(F, frmSEARCH).TextBox1.Text = text
                   CType(F, frmSEARCH).OK_Button.PerformClick()
                   ' If the dialog is still shown after OK, nothing was chosen. It is then
                   ' cancelled, so the click that opened it can return.
                   If F.Visible Then F.DialogResult = DialogResult.Cancel
               End Sub
    End Function

    ''' <summary>Exports the report through its Excel button and reads the file back, a row a line.</summary>
    Private Shared Function Export(ByVal R As frmREPORTForm) As String()
        ' A unique name in the temp folder, without an extension.
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Unique(""))
        ' The path is passed to Ui.Choose as the answer for the click, before the button is
        ' clicked.
        Using Answers As New Ui(Ui.Choose(Path))
            Ui.Click(R.Button1)
            Assert.That(Answers.Messages.Last(), [Is].EqualTo("Exported"))
        End Using
        ' The dialog's Excel filter adds the extension.
        Dim Doc As New Xml.XmlDocument
        Doc.Load(Path & ".xls")
        Const Ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
        ' Reads the SpreadsheetML workbook. Each Row's Data texts are joined by "|", matching what
        ' Lines gives for the grid.
        Return Doc.GetElementsByTagName("Row", Ss).Cast(Of Xml.XmlElement).Select(Function(Row) String.Join("|", Row.GetElementsByTagName("Data", Ss).Cast(Of Xml.XmlElement).Select(Function(D) D.InnerText))).ToArray()
    End Function

    <Test>
    Public Sub CustomerIsStoredAndShowsInTheLookupsHomeAndLedger_ABlankNameIsRefused()
        Dim Name As String = Unique(" Traders")
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        Dim F As frmCustomer = Child(Of frmCustomer)(C, C.BTNCustomers)
        Dim Count As Integer = Scalar("Select Count(*) From Customer")
        Using Answers As New Ui()
            ' A name of blanks only is refused with "Invalid Name", and the customer count is
            ' unchanged.
            F.TName.Text = "  "
            Ui.Click(F.Button1)
            Assert.That(Scalar("Select Count(*) From Customer"), [Is].EqualTo(Count))
            F.TName.Text = Name
            ' The Tamil field is typed in Latin letters and stored in Tamil script.
            Ui.Type(F.TTamil, "selvam")
            F.TPhone.Text = "9840012345" : F.TCity.Text = "Erode" : F.TGSTIN.Text = "33ABCDE1234F1Z5" : F.TBalance.Text = "1500"
            Ui.Click(F.Button1)
            Assert.That(Answers.Messages, [Is].EqualTo({"Invalid Name", "Stored Successfully"}))
        End Using
        ' The balance is stored with two decimals, 1500.00.
        Assert.That(Scalar("Select Tamil+'|'+Phone+'|'+City+'|'+GSTIN+'|'+Convert(NVarchar(20),Balance) From Customer Where Name=@p0", Name), [Is].EqualTo("செல்வம்|9840012345|Erode|33ABCDE1234F1Z5|1500.00"))

        Dim B As Billingform = Opened(Of Billingform)(Main.BTN_Billing)
        B.TType.Text = "CREDIT"
        B.TCustomer.Text = Name
        ' Typing the new name in a CREDIT bill's customer box lists only that customer.
        Assert.That(Lines(B.C_Grid, "Name"), [Is].EqualTo({Name}))
        Dim R As billingreceipt = Opened(Of billingreceipt)(Main.BTNReceipt)
        R.TCustomer.Text = Name
        Assert.That(Lines(R.CGrid, "Name"), [Is].EqualTo({Name}))

        ' The first tab holds the summary form. Dash_CreditRec fills its pending-credit grid.
        Dim H As Summaryform = Main.MDITab.TabPages(0).Form
        H.Dash_CreditRec()
        ' Single fails unless exactly one row carries the name.
        Dim Row As DataGridViewRow = H.PGV.Rows.Cast(Of DataGridViewRow).Single(Function(X) X.Cells(H.CustomerName.Name).Value & "" = Name)
        Assert.That(Val(Row.Cells(H.PBalance.Name).Value), [Is].EqualTo(1500))
        Dim Opening As String = ""
        Using New Ui(New Action(Of Form)(Sub(L)
                                             Opening = Lines(CType(L, Ledger).DGV, "Description", "Debit")(0)
                                             L.DialogResult = DialogResult.Cancel
                                         End Sub))
            ' OnCellClick is protected, so it is invoked through reflection on the View column.
            ' The Ledger that opens is read and then cancelled.
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(H.PGV, {New DataGridViewCellEventArgs(H.View.Index, Row.Index)})
        End Using
        Assert.That(Opening, [Is].EqualTo("Opening Balance|1500.00"))
    End Sub

    <Test>
    Public Sub ProductAndGroupInfoKindsAreStoredAndFeedTheirLookups()
        Dim U As String = Unique("")
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        Dim P As frmProduct = Child(Of frmProduct)(C, C.BTNProduct)
        P.TName.Text = U & " Cement" : P.TRate.Text = "45.5"
        Using New Ui() : Ui.Click(P.Button1) : End Using
        ' The rate is stored in Amount as the decimal 45.5.
        Assert.That(Scalar("Select Amount From Product Where Name=@p0", U & " Cement"), [Is].EqualTo(45.5D))

        ' Route first: a place names its route.
        For Each Button As Label In {C.Label4, C.Label2, C.Label3, C.Label1, C.Label14}
            Dim G As frmExpensesHead = Child(Of frmExpensesHead)(C, Button)
            ' The Tag names the GroupInfo kind, so the stored name reads, for example, U & "
            ' ROUTE".
            Dim Name As String = U & " " & G.Tag
            G.TName.Text = Name
            Ui.Type(G.TTamil, "kaa")
            If G.Tag = "PLACES" Then
                ' A new place shows "33-Tamil Nadu" as its description. Its route box offers the
                ' route stored in the first pass of the loop.
                Assert.That(G.DescriptionTxt.Text, [Is].EqualTo("33-Tamil Nadu"))
                Assert.That(G.RouteTxt.AutoCompleteCustomSource, Has.Member(U & " ROUTE"))
                G.RouteTxt.Text = U & " ROUTE"
            End If
            Using New Ui() : Ui.Click(G.Button1) : End Using
            ' A place must point to its route's ID. Every other kind has no route, which is read
            ' as 0 through IsNull.
            Dim Route As Object = If(G.Tag = "PLACES", Scalar("Select ID From GroupInfo Where Name=@p0", U & " ROUTE"), 0)
            Assert.That(Scalar("Select Count(*) From GroupInfo Where GroupInfo=@p0 And Name=@p1 And Tamil=N'கா' And IsNull(RouteID,0)=@p2", G.Tag, Name, Route), [Is].EqualTo(1), G.Tag)
        Next

        Dim B As Billingform = Opened(Of Billingform)(Main.BTN_Billing)
        B.ToPlace.Text = U
        ' Typing the prefix in ToPlace lists only the place stored above.
        Assert.That(Lines(B.C_Grid, "Name"), [Is].EqualTo({U & " PLACES"}))
        Dim E As BillingExpenses = Opened(Of BillingExpenses)(Main.Label2)
        E.TExpenses.Text = U & " EXP"
        Assert.That(Lines(E.CGrid, "Name"), [Is].EqualTo({U & " EXPENSES"}))

        ' The Load Chart offers a route once a consignment waits for one of its places.
        Bill(U & "-1", #1/2/2014#, "TOPAY", 0, Scalar("Select ID From GroupInfo Where Name=@p0", U & " PLACES"), "", 0, 0, 100)
        Dim LC As LoadChart = Opened(Of LoadChart)(Main.Label4)
        Dim Found As New List(Of String)
        ' Each Load Chart label opens the search dialog. The names listed for the prefix are
        ' gathered, and the dialog is then cancelled.
        For Each Button As Label In {LC.LPlace, LC.LDriver, LC.LLorry}
            Using New Ui(New Action(Of Form)(Sub(F)
                                                 CType(F, frmSEARCH).TextBox1.Text = U
                                                 Found.AddRange(Lines(CType(F, frmSEARCH).DGV, "Name"))
                                                 F.DialogResult = DialogResult.Cancel
                                             End Sub))
                Ui.Click(Button)
            End Using
        Next
        Assert.That(Found, [Is].EqualTo({U & " ROUTE", U & " DRIVER", U & " LORRY"}))
    End Sub

    <Test>
    Public Sub Gstr1BListsTheMonthWithATotalAndExcelWritesTheGrid()
        Dim U As String = Unique("")
        ' One line at 12% ITax on 100: tax 12, invoice value 112.
        Bill(U & "-1", #3/9/2011#, "TOPAY", 0, 0, "33ABCDE1234F1Z5", 0, 12, 100)
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        ' Any day of March picks the month of March.
        Using New Ui(Month(#3/20/2011#)) : Ui.Click(C.Label5) : End Using
        Dim R As frmREPORTForm = Child(Of frmREPORTForm)(C, Nothing)
        Assert.That(Lines(R.DGV, "GSTIN", "VNo", "Date", "InvoiceValue", "Supply", "Rate", "Taxable"), [Is].EqualTo({
            "33ABCDE1234F1Z5|" & U & "-1|09-Mar-11|112.00|33.TAMILNADU|12.00|100.00", "Total |||112.00||0.00|100.00"}))
        ' The export adds a title row. It also adds the columns ReverseCharge (N), InvoiceType
        ' (Regular), ECommerceGSTIN and Cess (0), which the grid does not show.
        Assert.That(Export(R), [Is].EqualTo({"March-2011 Annexure Report",
            "GSTIN|VNo|Date|InvoiceValue|Supply|ReverseCharge|InvoiceType|ECommerceGSTIN|Rate|Taxable|Cess",
            "33ABCDE1234F1Z5|" & U & "-1|09-Mar-11|112.00|33.TAMILNADU|N|Regular||12.00|100.00|0",
            "Total |||112.00|||||0.00|100.00|0"}))
    End Sub

    <Test>
    Public Sub Gstr1BMergesABillsLinesOfOneRateAndTotalsOnlyTheListedInvoices()
        Dim U As String = Unique("")
        ' The two 12% lines of one bill merge into one row, taxable 200 and value 224. The 5% line
        ' stays apart at 105. The place of supply follows the GSTIN's leading digits, 34.
        Bill(U & "-1", #4/5/2011#, "TOPAY", 0, 0, "34PQRS5678K1Z2", 0, 12, 100, 5, 0, 100, 0, 12, 100)
        ' STax 2.5 plus ITax 2.5 gives rate 5.00: tax 10 on 200, value 210.
        Bill(U & "-2", #4/30/2011#, "TOPAY", 0, 0, "33ABCDE1234F1Z5", 2.5D, 2.5D, 200)
        ' A KR bill and the next month's bill stay out of the rows and the total.
        Bill("KR" & U, #4/6/2011#, "PAID", 0, 0, "33ABCDE1234F1Z5", 0, 12, 1000)
        Bill(U & "-3", #5/1/2011#, "TOPAY", 0, 0, "33ABCDE1234F1Z5", 0, 12, 1000)
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        Using New Ui(Month(#4/1/2011#)) : Ui.Click(C.Label5) : End Using
        Dim R As frmREPORTForm = Child(Of frmREPORTForm)(C, Nothing)
        ' EquivalentTo ignores row order. The total is 105 + 224 + 210 = 539, and taxable is 100 +
        ' 200 + 200 = 500.
        Assert.That(Lines(R.DGV, "VNo", "Supply", "Rate", "InvoiceValue", "Taxable"), [Is].EquivalentTo({
            U & "-1|34.PONDICHERY|5.00|105.00|100.00", U & "-1|34.PONDICHERY|12.00|224.00|200.00",
            U & "-2|33.TAMILNADU|5.00|210.00|200.00", "||0.00|539.00|500.00"}))
        Assert.That(R.DGV.Rows(R.DGV.RowCount - 1).Cells("GSTIN").Value, [Is].EqualTo("Total "))
    End Sub

    <Test>
    Public Sub TodayBillsShowsTheDaysBillsWithTotals_FilterAndResetCustomer_ExcelWritesThem()
        Dim U As String = Unique("")
        Dim A As Integer = Customer(U & " A"), B As Integer = Customer(U & " B")
        ' STax 5 on 100 gives 5, whose halves are CGST and SGST of 2.50 each. ITax 12 on 200 gives
        ' 24 as IGST. Gross is 300 and amount 329.
        Bill(U & "-1", #5/17/2012#, "CREDIT", A, 0, "", 5, 0, 100, 0, 12, 200)
        Bill(U & "-2", #5/17/2012#, "CREDIT", B, 0, "", 0, 12, 100)
        Bill(U & "-3", #5/16/2012#, "CREDIT", A, 0, "", 5, 0, 100)
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        Dim R As frmREPORTForm = Child(Of frmREPORTForm)(C, C.Label6)
        ' The grid is empty until Button2 loads the day.
        Assert.That(R.DGV.DataSource, [Is].Null)
        R.MCalender.Value = #5/17/2012#
        Ui.Click(R.Button2)
        ' IGST is the whole tax, as the bill shows it; CGST and SGST are half each.
        Dim Columns As String() = {"VNo", "Customer", "credit", "Gross", "CGST", "SGST", "IGST", "Amount"}
        ' The totals row: gross 300 + 100 = 400, IGST 24 + 12 = 36, amount 329 + 112 = 441.
        Dim All As String() = {U & "-1|" & U & " A|300.00|300.00|2.50|2.50|24.00|329.00", U & "-2|" & U & " B|100.00|100.00|0.00|0.00|12.00|112.00", "||400.00|400.00|2.50|2.50|36.00|441.00"}
        Assert.That(Lines(R.DGV, Columns), [Is].EqualTo(All))

        ' The customer is picked, then the next question is answered Yes. The result stays limited
        ' to the chosen day, unlike the No answer in the month test below.
        Using New Ui(Pick(U & " A"), DialogResult.Yes)
            Ui.Click(R.BTN_Filter_Customer)
            Ui.Click(R.Button2)
        End Using
        Assert.That(R.BTN_Filter_Customer.Text, [Is].EqualTo(U & " A"))
        ' Only customer A's bill of the day remains, with a total of 329.
        Assert.That(Lines(R.DGV, "VNo", "Amount"), [Is].EqualTo({U & "-1|329.00", "|329.00"}))
        ' Button3 resets the customer filter, and the next load shows both bills again.
        Ui.Click(R.Button3)
        Ui.Click(R.Button2)
        Assert.That(Lines(R.DGV, Columns), [Is].EqualTo(All))

        ' The totals row has no PAID or TOPAY bills: its Null cells are written blank.
        Dim Sheet As String() = Export(R)
        Assert.That(Sheet.Take(2), [Is].EqualTo({"May-2012 Annexure Report", "VNo|Date|Type|Customer|LocalMobileNo|FromPlace|ToPlace|Paid|credit|TOPAY|Gross|CGST|SGST|IGST|LRC|Amount"}))
        ' Below the two heading rows, the sheet holds the grid's cells in the sheet's own column
        ' order.
        Assert.That(Sheet.Skip(2), [Is].EqualTo(Lines(R.DGV, Sheet(1).Split("|"c))))
        Assert.That(Sheet.Last(), Does.StartWith("||||||||"))
    End Sub

    <Test>
    Public Sub CustomerFilterForAMonthRunsFromTheFirstToTheLastDayOfTheChosenMonth()
        Dim U As String = Unique("")
        Dim A As Integer = Customer(U & " A"), B As Integer = Customer(U & " B")
        ' Bills for A fall on both sides of June, so the range must stop at the first and last
        ' days of the month.
        Bill(U & "-1", #5/31/2013#, "CREDIT", A, 0, "", 5, 0, 100)
        Bill(U & "-2", #6/1/2013#, "CREDIT", A, 0, "", 5, 0, 200)
        Bill(U & "-3", #6/17/2013#, "CREDIT", B, 0, "", 5, 0, 300)
        Bill(U & "-4", #6/30/2013#, "CREDIT", A, 0, "", 5, 0, 400)
        Bill(U & "-5", #7/1/2013#, "CREDIT", A, 0, "", 5, 0, 500)
        Dim C As Config = Opened(Of Config)(Main.BTNConfig)
        Dim R As frmREPORTForm = Child(Of frmREPORTForm)(C, C.Label6)
        R.MCalender.Value = #6/17/2013#
        ' Answering No runs the filter for the whole chosen month.
        Using New Ui(Pick(U & " A"), DialogResult.No)
            Ui.Click(R.BTN_Filter_Customer)
            Ui.Click(R.Button2)
        End Using
        ' Only A's June bills remain: 200 + 400 = 600. The May 31 and July 1 bills and B's bill
        ' are left out.
        Assert.That(Lines(R.DGV, "VNo", "Gross"), [Is].EqualTo({U & "-2|200.00", U & "-4|400.00", "|600.00"}))
    End Sub
End Class
