''' <summary>
''' The Home tab (Summaryform): balances by parent from View_Ledger, alerts from
''' Alert_List, reminders (frmREMINDER) and a customer's ledger (Ledger: dates, Excel, print).
''' </summary>
<TestFixture>
Public Class HomeTests

    Private Shared ReadOnly First As Date = DateSerial(Today.Year, Today.Month, 1)

    ''' <summary>A customer whose opening balance is dated a month back, as frmCustomer stores it.</summary>
    Private Shared Function NewCustomer(parent As String, name As String, balance As Decimal, Optional day As Date = Nothing) As Integer
        ' An omitted day arrives as Nothing, which is Date.MinValue, so this check finds it and
        ' dates the opening balance one month before today. The alerts test relies on this: its
        ' customer's 400 then counts as owed from before this month.
        If day = Nothing Then day = Today.AddMonths(-1)
        ' The phone is always '94430'. The Home grid's Contact column and the alert text "name
        ' (94430)" are checked against it. The new identity is returned as an Int for use as the
        ' customer's ID.
        Return Sql("Insert Into Customer(Parent,Name,Phone,Balance,Date) Values(@p0,@p1,'94430',@p2,@p3); Select Convert(Int,SCOPE_IDENTITY())", parent, name, balance, day)
    End Function

    Private Shared Sub Bill(customer As Integer, vno As String, amount As Decimal, day As Date)
        Sql("Insert Into Transaction_Header(VNo,Date,Type,Customer,Qty,Gross,Tax,LRC,DD,Amount,Receipt,Balance) Values(@p0,@p1,'CREDIT',@p2,1,@p3,0,0,0,@p3,0,0)", vno, day, customer, amount)
    End Sub

    ''' <summary>A receipt numbered next as billingreceipt numbers it; returns its VNo.</summary>
    Private Shared Function Receipt(customer As Integer, amount As Decimal, day As Date) As String
        ' The next number strips 'C-' from every Cash VNo and takes the numeric maximum plus one,
        ' giving C-1 on an empty table. C-9 and C-10 therefore give C-11, not a number after the
        ' text maximum C-9. The second statement returns the VNo of the row just inserted, found
        ' through SCOPE_IDENTITY.
        Return Sql("Insert Into Cash(VNo,Date,Customer,Receipt) Select 'C-'+Convert(NVarchar(20),IsNull(Max(Convert(BigInt,Replace(VNo,'C-',''))),0)+1),@p0,@p1,@p2 From Cash; Select VNo From Cash Where ID=SCOPE_IDENTITY()", day, customer, amount)
    End Function

    ''' <summary>The Home tab, reloaded with its Refresh button.</summary>
    Private Shared Function Home() As Summaryform
        ' The Home tab is taken as the first MDI tab page. Refresh is clicked so rows the test has
        ' just inserted are loaded.
        Dim H As Summaryform = Main.MDITab.TabPages(0).Form
        Ui.Click(H.Controls.Find("BTNRefresh", True)(0))
        Return H
    End Function

    Private Shared Sub CellClick(grid As DataGridView, column As Integer, row As Integer)
        ' OnCellClick is protected, so reflection calls it to raise CellClick as a user's click
        ' would, with the given column and row indexes.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    Private Shared Function Texts(grid As DataGridView, column As Integer) As List(Of String)
        ' Appending "" turns Nothing or DBNull into an empty string before CStr, so blank cells
        ' such as header rows read as "" instead of failing.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(column).Value & "")).ToList()
    End Function

    ''' <summary>Clicks Ok on the customer's row and runs work on the Ledger dialog it opens, then closes it.</summary>
    Private Shared Sub InLedger(name As String, work As Action(Of Ledger))
        Dim H As Summaryform = Home()
        ' Failure starts as an assertion error, and the dialog handler clears it first. If no
        ' Ledger ever opens, the test therefore fails instead of passing unseen.
        Dim Failure As Exception = New AssertionException("No Ledger opened")
        Using New Ui(New Action(Of Form)(Sub(F)
                                              Failure = Nothing
                                              Try
                                                  work(F)
                                              Catch ex As Exception
                                                  Failure = ex
                                              End Try
                                              F.DialogResult = DialogResult.OK
                                          End Sub))
            ' Clicks the View ("Ok") cell in the row whose first column is the customer's name.
            CellClick(H.PGV, H.View.Index, Texts(H.PGV, 0).IndexOf(name))
        End Using
        If Failure IsNot Nothing Then Throw Failure
    End Sub

    ''' <summary>The ledger rows as Description, Debit, Credit and Balance, each row checked to run on from the one before.</summary>
    Private Shared Function Rows(L As Ledger) As List(Of String)
        ' Run starts at zero and adds debit minus credit row by row. The Opening Balance row's
        ' Balance must therefore equal its own debit.
        Dim Shown As New List(Of String), Run As Decimal = 0
        For Each R As DataGridViewRow In L.DGV.Rows
            If R.IsNewRow Then Continue For
            Run += CDec(R.Cells(L.Debit.Index).Value) - CDec(R.Cells(L.Credit.Index).Value)
            Assert.That(CDec(R.Cells(L.Balance.Index).Value), [Is].EqualTo(Run), "running balance")
            ' CDbl drops trailing zeros, so 600.00 shows as "600" and 200.25 as "200.25" in the
            ' expected strings.
            Shown.Add(R.Cells(L.Description.Index).Value & " " & CDbl(R.Cells(L.Debit.Index).Value) & " " & CDbl(R.Cells(L.Credit.Index).Value))
        Next
        Return Shown
    End Function

    ''' <summary>A customer with 500 opening last month, bill A before this month, bill B and a receipt in it: balance 499.75.</summary>
    Private Shared Function LedgerCustomer(ByRef vno As String, Optional ByRef cash As String = Nothing) As String
        ' Worked figures: 500 opening a month before First, bill A of 100 three days before First,
        ' bill B of 200.25 on First, and a receipt of 300.5 today. From First to Today the opening
        ' is 500 + 100 = 600, and 600 + 200.25 - 300.5 = 499.75.
        vno = Unique("L")
        Dim Name As String = Unique("Led")
        Dim ID As Integer = NewCustomer("Ledger8", Name, 500, First.AddMonths(-1))
        Bill(ID, vno & "A", 100, First.AddDays(-3))
        Bill(ID, vno & "B", 200.25D, First)
        cash = Receipt(ID, 300.5D, Today)
        Return Name
    End Function

    <Test>
    Public Sub HomeListsCustomersWithABalanceUnderTheirParentAndFindsOneByName()
        Dim P As String = Unique("Par")
        ' A owes 300. B owes 100 opening + 50 billed - 20 received = 130. Zero owes nothing and
        ' must not be listed.
        NewCustomer(P, P & "A", 300)
        Dim B As Integer = NewCustomer(P, P & "B", 100)
        Bill(B, Unique("H"), 50, Today)
        Receipt(B, 20, Today)
        NewCustomer(P, P & "Zero", 0)
        ' A customer with no parent leaves no blank row that stops the find.
        NewCustomer(Nothing, P & "NoParent", 70)
        Dim H As Summaryform = Home()
        Dim Names As List(Of String) = Texts(H.PGV, 0)
        Dim At As Integer = Names.IndexOf(P)
        ' Each parent appears as a header row in the name column, directly followed by its
        ' customers with a balance.
        Assert.That(Names.GetRange(At, 3), [Is].EqualTo({P, P & "A", P & "B"}))
        Assert.That(Names, Has.No.Member(P & "Zero"))
        Dim Row As DataGridViewRow = H.PGV.Rows(At + 2)
        Assert.That(Row.Tag, [Is].EqualTo(B))
        ' For B: balance 130, this month's credit 50, received 20, and the 100 opening dated last
        ' month as PreMonth. The View cell reads "Ok".
        Assert.That({Row.Cells(H.Contact.Index).Value, Row.Cells(H.PBalance.Index).Value, Row.Cells(H.Credit.Index).Value, Row.Cells(H.CreditRec.Index).Value, Row.Cells(H.PreMonth.Index).Value, Row.Cells(H.View.Index).Value},
                    [Is].EqualTo({"94430", 130, 50, 20, 100, "Ok"}))

        ' Typed in lower case to show the name search matches either case. Enter moves the current
        ' cell to B's row, two below the header.
        H.LCustomer.Text = (P & "B").ToLower()
        Ui.Key(H.LCustomer, Keys.Enter)
        Assert.That(H.PGV.CurrentCell.RowIndex, [Is].EqualTo(At + 2))
    End Sub

    <Test>
    Public Sub ZeroBalancesAreLeftOutAndMakeNoParentHeader()
        Dim P As String = Unique("Par")
        ' Settled's bill of 200 is cleared by a receipt of 200, so its balance is zero. Its parent
        ' P&"Z" has no other customer, so no header row may appear for it.
        Dim Z As Integer = NewCustomer(P & "Z", P & "Settled", 0)
        Bill(Z, Unique("H"), 200, Today)
        Receipt(Z, 200, Today)
        NewCustomer(P, P & "Owes", 50)
        NewCustomer(P, P & "Nil", 0)
        ' A negative balance is still listed; only a balance of exactly zero is left out.
        NewCustomer(P, P & "Advance", -40)
        Dim Names As List(Of String) = Texts(Home().PGV, 0)
        Assert.That(Names, Has.No.Member(P & "Z").And.No.Member(P & "Settled").And.No.Member(P & "Nil"))
        Assert.That(Names.GetRange(Names.IndexOf(P), 3), [Is].EqualTo({P, P & "Owes", P & "Advance"}))
    End Sub

    <Test>
    Public Sub AlertsShowDueRemindersAndCustomersOwingFromBeforeThisMonth()
        Dim T As String = Unique("Due")
        ' Two reminders for user 1, one today and one tomorrow. Only today's is expected among the
        ' alerts.
        Sql("Insert Into Reminder(Date,Particular,Username) Values(@p0,@p1,1),(@p2,@p3,1)", Today, T & "Now", Today.AddDays(1), T & "Later")
        Dim P As String = Unique("Old")
        ' The default day dates this opening balance a month back, which is what puts this
        ' customer among the alerts.
        NewCustomer(P, P, 400)
        Dim Alerts As DataTable = Home().RDGV.DataSource
        Dim Info As List(Of String) = Alerts.Rows.Cast(Of DataRow).Select(Function(R) CStr(R("Info"))).ToList()
        Assert.That(Info, Has.Member("Reminder " & Format(Today, "dd/MM/yyyy") & ": " & T & "Now"))
        Assert.That(Info, Has.None.Contains(T & "Later"))
        ' The customer alert reads "name (phone)" and carries the balance in its own column.
        Assert.That(Alerts.Rows(Info.IndexOf(P & " (94430)"))("Balance"), [Is].EqualTo(400))
    End Sub

    <Test>
    Public Sub AnotherUserSeesOnlyHisOwnAndUnassignedAlertsUserOneSeesAll()
        Dim T As String = Unique("Usr")
        ' The four reminders are owned by user 1, user 2, Null and 0. Each is told apart by the
        ' suffix after the unique text T.
        Sql("Insert Into Reminder(Date,Particular,Username) Values(@p0,@p1,1),(@p0,@p2,2),(@p0,@p3,Null),(@p0,@p4,0)", Today, T & "One", T & "Two", T & "Null", T & "Zero")
        ' Each call reloads Home, keeps only this test's reminders and strips everything up to T,
        ' leaving "One", "Two", "Null" or "Zero".
        Dim Seen = Function() Texts(Home().RDGV, 0).Where(Function(S) S.Contains(T)).Select(Function(S) S.Substring(S.IndexOf(T) + T.Length)).ToList()
        Try
            Main.M_UserID = 2
            Assert.That(Seen(), [Is].EquivalentTo({"Two", "Null", "Zero"}))
        Finally
            Main.M_UserID = 1
        End Try
        Assert.That(Seen(), [Is].EquivalentTo({"One", "Two", "Null", "Zero"}))
    End Sub

    <Test>
    Public Sub AddReminderStoresTheDateAndTextListedInDateOrder()
        Dim T As String = Unique("Rem")
        Dim H As Summaryform = Home()
        Using New Ui(New Action(Of Form)(Sub(F)
                                              Dim R As frmREMINDER = F
                                              ' The date is nine days ahead, so the new reminder
                                              ' lands in a known place among the date-ordered
                                              ' rows.
                                              R.DateTimePicker1.Value = Today.AddDays(9)
                                              R.TextBox1.Text = T
                                              Ui.Click(R.Button1)
                                          End Sub))
            Ui.Click(H.Controls.Find("BTNReminder", True)(0))
        End Using
        ' The saved row carries Username 1, the current user.
        Assert.That(Sql("Select Count(*) From Reminder Where Particular=@p0 And Date=@p1 And Username=1", T, Today.AddDays(9)), [Is].EqualTo(1))
        Dim Row As Integer = Texts(H.DGV, 1).IndexOf(T)
        Assert.That(H.DGV.Rows(Row).Cells(0).Value, [Is].EqualTo(Format(Today.AddDays(9), "dd/MM/yyyy")))
        Dim Dates As List(Of Date) = H.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) CDate(R.Cells(0).Tag)).ToList()
        Assert.That(Dates, [Is].Ordered)
    End Sub

    <Test>
    Public Sub EditLoadsAReminderAndSavesTheChangeOverIt()
        Dim T As String = Unique("Edt")
        Dim ID As Integer = Sql("Insert Into Reminder(Date,Particular,Username) Values(@p0,@p1,1); Select Convert(Int,SCOPE_IDENTITY())", Today.AddDays(30), T)
        Dim H As Summaryform = Home()
        Dim Loaded As Object() = Nothing
        Using New Ui(New Action(Of Form)(Sub(F)
                                              Dim R As frmREMINDER = F
                                              ' Captures what the edit dialog loaded (Tag, date,
                                              ' text) before the test changes the fields and
                                              ' saves.
                                              Loaded = New Object() {R.Tag, R.DateTimePicker1.Value.Date, R.TextBox1.Text}
                                              R.DateTimePicker1.Value = Today.AddDays(2)
                                              R.TextBox1.Text = T & " moved"
                                              Ui.Click(R.Button1)
                                          End Sub))
            ' Column 2 of the reminder grid is the one that opens a reminder for editing.
            CellClick(H.DGV, 2, Texts(H.DGV, 1).IndexOf(T))
        End Using
        ' The dialog's Tag holds the reminder's ID, which tells the save to overwrite this row.
        Assert.That(Loaded, [Is].EqualTo(New Object() {ID, Today.AddDays(30), T}))
        ' Like T% matches both the old and the new text. A count of one shows the row was updated,
        ' not added.
        Assert.That(Sql("Select Count(*) From Reminder Where Particular Like @p0", T & "%"), [Is].EqualTo(1))
        ' SQL Server style 103 is dd/mm/yyyy, the same as the Format used for the expected value.
        Assert.That(Sql("Select Convert(NVarchar(20),Date,103) + Particular From Reminder Where ID=@p0", ID), [Is].EqualTo(Format(Today.AddDays(2), "dd/MM/yyyy") & T & " moved"))
        Dim Row As Integer = Texts(H.DGV, 1).IndexOf(T & " moved")
        Assert.That(H.DGV.Rows(Row).Tag, [Is].EqualTo(ID))
        Assert.That(H.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) CDate(R.Cells(0).Tag)).ToList(), [Is].Ordered)
    End Sub

    <Test>
    Public Sub OkOpensTheLedgerForThisMonthWithTheOpeningBalanceAndARunningBalance()
        Dim V As String = Nothing, C As String = Nothing, Name As String = LedgerCustomer(V, C)
        ' On a day-first machine the ledger opens with the same dates.
        Ui.DayFirst(Sub()
                        ' Builds a Ledger directly for the customer's ID and raises OnLoad, so the
                        ' default dates are checked apart from the Home click.
                        Dim L As New Ledger With {.Types = "Ledger", .RefName = Sql("Select ID from Customer Where Name=@p0", Name)}
                        Ui.Raise(L, "OnLoad", EventArgs.Empty)
                        Assert.That({L.tfromdate.Value.Date, L.ttodate.Value.Date}, [Is].EqualTo({First, Today}))
                    End Sub)
        InLedger(Name, Sub(L)
                           Assert.That(L.Customer.Text, [Is].EqualTo(Name))
                           Assert.That({L.tfromdate.Value.Date, L.ttodate.Value.Date}, [Is].EqualTo({First, Today}))
                           ' EquivalentTo ignores order here, but Rows still checks the running
                           ' balance in grid order. Opening 600 is the 500 opening plus bill A,
                           ' which is dated before First.
                           Assert.That(Rows(L), [Is].EquivalentTo({"Opening Balance 600 0", "Bill " & V & "B 200.25 0", "Receipt " & C & " 0 300.5"}))
                           Assert.That(L.DGV.Rows(0).Cells(L.DDate.Index).Value, [Is].EqualTo(Format(First, "dd/MM/yyyy")))
                           ' 600 + 200.25 - 300.5 gives 499.75 on the third row.
                           Assert.That(L.DGV.Rows(2).Cells(L.Balance.Index).Value, [Is].EqualTo(499.75))
                       End Sub)
    End Sub

    <Test>
    Public Sub OtherDatesPutOnlyWhatIsBeforeTheFromDateIntoTheOpeningRow()
        Dim V As String = Nothing, Name As String = LedgerCustomer(V)
        InLedger(Name, Sub(L)
                           ' Bill A is dated exactly on this from-date, so it is listed as a row,
                           ' and only the 500 opening falls before it.
                           L.tfromdate.Value = First.AddDays(-3)
                           Ui.Click(L.Button1)
                           Assert.That(Rows(L).Take(2), [Is].EqualTo({"Opening Balance 500 0", "Bill " & V & "A 100 0"}))
                           ' Nothing is dated before this from-date: the opening row is 0 and the customer's own opening balance follows.
                           L.tfromdate.Value = First.AddMonths(-2)
                           L.ttodate.Value = First.AddDays(-1)
                           Ui.Click(L.Button1)
                           Assert.That(Rows(L), [Is].EqualTo({"Opening Balance 0 0", "Opening Balance 500 0", "Bill " & V & "A 100 0"}))
                       End Sub)
    End Sub

    <Test>
    Public Sub ExportToExcelWritesTheLedgerRowsToASpreadsheetMLFile()
        Dim V As String = Nothing, Name As String = LedgerCustomer(V)
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Unique("ledger"))
        Dim Said As New List(Of String)
        Dim SaveAs As Action(Of Form) = Ui.Choose(Path)
        InLedger(Name, Sub(L)
                           ' The first pass answers the save dialog with Path, and the second
                           ' cancels it. The messages expected are "Exported" and "Exported
                           ' Cancelled".
                           For Each Reply As Object In {SaveAs, DialogResult.Cancel}
                               ' This Ui sees the open Ledger dialog first and leaves it be.
                               Dim Answers As New Ui(New Action(Of Form)(Sub(F) Return), Reply, DialogResult.OK)
                               Using Answers
                                   L.ToolStripMenuItem1.PerformClick()
                               End Using
                               ' Keeps only the last message each pass produced.
                               Said.Add(Answers.Messages.Last())
                           Next
                       End Sub)
        Assert.That(Said, [Is].EqualTo({"Exported", "Exported Cancelled"}))
        Dim Book As New Xml.XmlDocument
        ' Single fails if no file, or more than one file, matches the name.
        Book.Load(IO.Directory.GetFiles(IO.Path.GetDirectoryName(Path), IO.Path.GetFileName(Path) & ".xls*").Single())
        ' Cell text is read from the Data elements in the SpreadsheetML namespace.
        Dim Cells As List(Of String) = Book.GetElementsByTagName("Data", "urn:schemas-microsoft-com:office:spreadsheet").Cast(Of Xml.XmlNode).Select(Function(N) N.InnerText).ToList()
        Assert.That(Cells(0), [Is].EqualTo(Name & "   dt:" & Format(First, "dd/MM/yyyy") & " to " & Format(Today, "dd/MM/yyyy")))
        Assert.That(Cells.GetRange(1, 5), [Is].EqualTo({"DDate", "Description", "Debit", "Credit", "Balance"}))
        ' 21 cells: one title, five headers, and three rows of five values each.
        Assert.That(Cells.Count, [Is].EqualTo(21))
        Assert.That(Cells, Has.Member("Opening Balance").And.Member("Bill " & V & "B").And.Member("499.75"))
    End Sub

    <Test>
    Public Sub PrintShowsTheLedgerRowsWithTheCompanyNameOnTheReport()
        Dim V As String = Nothing, Name As String = LedgerCustomer(V)
        InLedger(Name, Sub(L)
                           Dim Shown As List(Of String) = Rows(L)
                           L.PrintToolStripMenuItem.PerformClick()
                           ' Printing hides the grid and shows the report viewer in its place.
                           Assert.That({L.DGV.Visible, L.CrystalReportViewer1.Visible}, [Is].EqualTo({False, True}))
                           Dim Report As DataTable = CType(L.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).Table
                           Assert.That(Report.TableName, [Is].EqualTo("Ledger"))
                           ' The report must hold the same rows as the grid, in the same order.
                           Assert.That(Report.Rows.Cast(Of DataRow).Select(Function(R) R("Narrations") & " " & CDbl(R("Debit")) & " " & CDbl(R("Credit"))), [Is].EqualTo(Shown))
                           ' The report stores Balance as text, so it is compared with "499.75".
                           Assert.That(Report.Rows(2)("Balance"), [Is].EqualTo("499.75"))
                           Assert.That(Report.Rows(0)("CompanyName"), [Is].EqualTo(Sql("Select CompanyName From Login Where ID=1")))
                           Assert.That(Report.Rows(0)("Customer"), Does.StartWith(Name & " Ledger From "))
                           ' Button1 brings the grid back into view.
                           Ui.Click(L.Button1)
                           Assert.That(L.DGV.Visible, [Is].True)
                       End Sub)
    End Sub
End Class
