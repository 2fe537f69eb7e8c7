
''' <summary>
''' Receipts (billingreceipt, Cash table, C-n) and expenses (BillingExpenses, Expenses
''' table, E-n), opened from Mainform as a user opens them.
''' </summary>
<TestFixture>
Public Class ReceiptExpenseTests

    Private Shared Function NewCustomer(name As String, Optional balance As Decimal = 0) As Integer
        ' Every customer here has parent 'Customer' and city 'Salem', and its balance is dated
        ' now.
        Return Sql("Insert Into Customer(Parent,Name,City,Balance,Date) Values('Customer',@p0,'Salem',@p1,GETDATE()); Select Convert(Int,SCOPE_IDENTITY())", name, balance)
    End Function

    Private Shared Function NewGroup(kind As String, name As String) As Integer
        Return Sql("Insert Into GroupInfo(GroupInfo,Name) Values(@p0,@p1); Select Convert(Int,SCOPE_IDENTITY())", kind, name)
    End Function

    Private Shared Function Receipts() As billingreceipt
        Return Opened(Of billingreceipt)(Main.BTNReceipt)
    End Function

    Private Shared Function Expenses() As BillingExpenses
        Return Opened(Of BillingExpenses)(Main.Label2)
    End Function

    ''' <summary>Answers the DATESEARCH dialog that a date label opens with the given day.</summary>
    Private Shared Sub PickDate(label As Label, day As Date)
        Using New Ui(New Action(Of Form)(Sub(F)
                                              CType(F, DATESEARCH).MCalender.SetDate(day)
                                              F.DialogResult = DialogResult.OK
                                          End Sub))
            Ui.Click(label)
        End Using
    End Sub

    ''' <summary>
    ''' Enters a lookup box, types (the list filters), moves Down the given times and then Up once,
    ''' takes the row with Enter, and returns the names the list showed after typing.
    ''' </summary>
    Private Shared Function Pick(box As TextBox, grid As DataGridView, text As String, Optional downs As Integer = 0) As List(Of String)
        ' OnEnter is protected, so reflection raises Enter on the box as if the user had moved
        ' into it.
        GetType(Control).GetMethod("OnEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
        Ui.Type(box, text)
        ' Takes the names shown after typing, before any Down key moves the selection.
        Dim Shown As List(Of String) = grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)).ToList()
        For i As Integer = 1 To downs
            Ui.Key(box, Keys.Down)
        Next
        ' With rows A, B and C, three Downs and one Up end on B, as the receipt test checks.
        If downs > 0 Then Ui.Key(box, Keys.Up)
        Ui.Key(box, Keys.Enter)
        Return Shown
    End Function

    ''' <summary>Clicks the Edit cell of the listed voucher and answers Yes.</summary>
    Private Shared Sub EditRow(grid As DataGridView, vno As String)
        ' First throws if the voucher is not listed. Appending "" makes empty VNo cells compare as
        ' "".
        Dim Row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow).First(Function(R) CStr(R.Cells("VNo").Value & "") = vno)
        Using New Ui(DialogResult.Yes)
            ' Raises a click on the column named "Save" in that row, and Yes answers the prompt it
            ' brings up.
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(grid.Columns("Save").Index, Row.Index)})
        End Using
    End Sub

    Private Shared Function Listed(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells("VNo").Value & "")).ToList()
    End Function

    ''' <summary>A control of the form by its designer name.</summary>
    Private Shared Function C(form As Form, name As String) As Object
        ' Searches child controls at every depth. Indexing (0) throws when no control has the
        ' name.
        Return form.Controls.Find(name, True)(0)
    End Function

''' <summary>What differs between the two forms: the voucher table, its number prefix, the lookup box, the column naming the pick and the amount column.</summary>
    Private Shared Function Kind(form As Form) As (Table As String, Prefix As String, Lookup As String, Ref As String, Amount As String)
        ' Both forms type the amount into a box named TReceipt, but the stored column is Receipt
        ' in Cash and Amount in Expenses.
        Return If(TypeOf form Is billingreceipt, ("Cash", "C-", "TCustomer", "Customer", "Receipt"), ("Expenses", "E-", "TExpenses", "Expenses", "Amount"))
    End Function

    ''' <summary>Registers the name for the form (a customer for receipts, an expense head for expenses) and returns its ID.</summary>
    Private Shared Function NewPick(form As Form, name As String) As Integer
        Return If(TypeOf form Is billingreceipt, NewCustomer(name), NewGroup("EXPENSES", name))
    End Function

    ''' <summary>Picks the name in the form's lookup, types the amount and notes, and saves.</summary>
    Private Shared Sub SaveVoucher(form As Form, name As String, amount As String, Optional notes As String = "")
        Pick(C(form, Kind(form).Lookup), C(form, "CGrid"), name)
        Ui.Type(C(form, "TReceipt"), amount)
        Ui.Type(C(form, "TNotes"), notes)
        Ui.Click(C(form, "BTN_Save"))
    End Sub

    Private Shared Function SaveWith(button As Label) As List(Of String)
        ' Ui is given no answers. Its Messages lists any message shown during the click, and an
        ' empty list means the save raised none.
        Dim Answers As New Ui()
        Using Answers
            Ui.Click(button)
        End Using
        Return Answers.Messages
    End Function

    <Test>
    Public Sub AReceiptIsSavedForTheCustomerPickedListedByDateRangeAndLowersTheBalance()
        Dim Name As String = Unique("Rcpt")
        NewCustomer(Name & "A")
        ' Only B gets a balance: 1000, which the receipt of 250 later lowers.
        Dim ID As Integer = NewCustomer(Name & "B", 1000)
        NewCustomer(Name & "C")
        Dim F As billingreceipt = Receipts()
        Assert.That(Pick(F.TCustomer, F.CGrid, Name, 3), [Is].EqualTo({Name & "A", Name & "B", Name & "C"}))
        Assert.That(F.TCustomer.Text, [Is].EqualTo(Name & "B"))
        PickDate(F.LDate, Today.AddDays(-3))
        Ui.Type(F.TReceipt, "250")
        Ui.Type(F.TNotes, "by cash")
        Assert.That(SaveWith(F.BTN_Save), [Is].Empty)

        Dim VNo As String = Sql("Select VNo From Cash Where Customer=@p0 And Receipt=250 And Notes='by cash' And Date=@p1", ID, Today.AddDays(-3))
        Assert.That(VNo, Does.Match("^C-\d+$"))
        ' The voucher dated three days back lies outside the range the list first shows. A search
        ' from -4 to -2 days finds it, and Refresh drops it again.
        Assert.That(Listed(F.DGV), Has.No.Member(VNo))
        PickDate(F.FDate, Today.AddDays(-4))
        PickDate(F.TDate, Today.AddDays(-2))
        Ui.Click(F.BTNSearch)
        Assert.That(Listed(F.DGV), Has.Member(VNo))
        Ui.Click(F.BTNRefresh)
        Assert.That(Listed(F.DGV), Has.No.Member(VNo))
        ' 1000 - 250 leaves 750, and the ledger shows the 250 as a credit.
        Assert.That(Sql("Select Balance From View_Ledger Where ID=@p0", ID), [Is].EqualTo(750))
        Assert.That(Sql("Select Sum(Credit) From Ledger Where Customer=@p0", ID), [Is].EqualTo(250))
    End Sub

    <Test>
    Public Sub AnExpenseIsSavedAgainstTheHeadPickedOnTheChosenDateAndListedForThatDate()
        Dim Name As String = Unique("Exp")
        Dim ID As Integer = NewGroup("EXPENSES", Name & "Diesel")
        ' A place with the same prefix must not appear in the expense lookup; only the EXPENSES
        ' head is offered.
        NewGroup("PLACES", Name & "Town")
        Dim F As BillingExpenses = Expenses()
        Assert.That(Pick(F.TExpenses, F.CGrid, Name), [Is].EqualTo({Name & "Diesel"}))
        PickDate(F.LDate, Today.AddDays(-1))
        Ui.Type(F.TReceipt, "480")
        Ui.Type(F.TNotes, "lorry fuel")
        Assert.That(SaveWith(F.BTN_Save), [Is].Empty)

        Dim VNo As String = Sql("Select VNo From Expenses Where Expenses=@p0 And Amount=480 And Narrations='lorry fuel' And Date=@p1", ID, Today.AddDays(-1))
        Assert.That(VNo, Does.Match("^E-\d+$"))
        Assert.That(Listed(F.DGV), Has.No.Member(VNo))
        PickDate(F.FDate, Today.AddDays(-1))
        Ui.Click(F.BTNSearch)
        Assert.That(Listed(F.DGV), Has.Member(VNo))
        Ui.Click(F.BTNRefresh)
        Assert.That(Listed(F.DGV), Has.No.Member(VNo))
    End Sub

    <Test>
    Public Sub VouchersAreNumberedAfterTheHighestNumberNotTheHighestText()
        For Each Form As Form In {Receipts(), Expenses()}
            Dim K = Kind(Form)
            ' Top is the highest number in use. X is 10 to the power of the digit count of Top+1:
            ' Top 57 gives 58, two digits, so X = 100.
            Dim Top As Long = Sql("Select IsNull(Max(Convert(BigInt,Replace(VNo,@p0,''))),0) From " & K.Table, K.Prefix)
            Dim X As Long = CLng(10 ^ (Top + 1).ToString().Length)
            ' With X = 100 this stores C-900 and C-1000. As text C-900 sorts highest, but the
            ' number 1000 is the highest value.
            Sql("Insert Into " & K.Table & "(VNo,Date) Values(@p0,GETDATE()),(@p1,GETDATE())", K.Prefix & (9 * X), K.Prefix & (10 * X))
            Dim Name As String = Unique("Num")
            NewPick(Form, Name)
            SaveVoucher(Form, Name, "10")
            ' The saved voucher must be numbered 10X+1, following the numeric maximum.
            Assert.That(Sql("Select Max(ID) From " & K.Table & " Where VNo=@p0", K.Prefix & (10 * X + 1)), [Is].Not.EqualTo(DBNull.Value))
            ' After saving, LVNo shows the number the next voucher will get.
            Assert.That(C(Form, "LVNo").Text, [Is].EqualTo(K.Prefix & (10 * X + 2)))
        Next
    End Sub

    <Test>
    Public Sub ASaveWithoutNameOrAmountIsRefusedNamingWhatIsMissing()
        Dim R As billingreceipt = Receipts()
        Dim Count As Long = Sql("Select Count(*) From Cash")
        ' Each missing field is named followed by a space: both missing gives "Customer Receipt ".
        Assert.That(SaveWith(R.BTN_Save), [Is].EqualTo({"Customer Receipt "}))
        Dim Name As String = Unique("Miss")
        NewCustomer(Name)
        Pick(R.TCustomer, R.CGrid, Name)
        Assert.That(SaveWith(R.BTN_Save), [Is].EqualTo({"Receipt "}))
        ' A name typed after the pick, without Enter, drops the customer picked.
        Ui.Type(R.TCustomer, "x")
        Ui.Type(R.TReceipt, "5")
        Assert.That(SaveWith(R.BTN_Save), [Is].EqualTo({"Customer "}))
        ' An unchanged count shows none of the refused saves stored a row.
        Assert.That(Sql("Select Count(*) From Cash"), [Is].EqualTo(Count))

        Dim E As BillingExpenses = Expenses()
        Count = Sql("Select Count(*) From Expenses")
        Assert.That(SaveWith(E.BTN_Save), [Is].EqualTo({"Expenses Receipt "}))
        NewGroup("EXPENSES", Name)
        Pick(E.TExpenses, E.CGrid, Name)
        Ui.Type(E.TExpenses, "x")
        Ui.Type(E.TReceipt, "5")
        Assert.That(SaveWith(E.BTN_Save), [Is].EqualTo({"Expenses "}))
        Assert.That(Sql("Select Count(*) From Expenses"), [Is].EqualTo(Count))
    End Sub

    <Test>
    Public Sub DateLabelsOpenTheirCalendarOnTheirOwnDayOnADayFirstMachine()
        ' Day 20 cannot be read as a month, so a date with day and month swapped could not come
        ' back as this day.
        Dim Day As Date = DateSerial(Today.Year, 1, 20)
        For Each Form As Form In {Receipts(), Expenses()}
            PickDate(C(Form, "LDate"), Day)
            Assert.That(Ui.CalendarOpensOn(C(Form, "LDate")), [Is].EqualTo(Day))
        Next
    End Sub

    <Test>
    Public Sub EditLoadsAVoucherBackAndSavesOverItKeepingItsNumber()
        Dim Name As String = Unique("Edit")
        For Each Form As Form In {Receipts(), Expenses()}
            Dim K = Kind(Form)
            Dim Picked As Integer = NewPick(Form, Name)
            SaveVoucher(Form, Name, "100", "first")
            ' Each form has a fresh pick, so exactly one voucher refers to it in that form's
            ' table.
            Dim ID As Integer = Sql("Select ID From " & K.Table & " Where " & K.Ref & "=@p0", Picked)
            Dim VNo As String = Sql("Select VNo From " & K.Table & " Where ID=@p0", ID)

            EditRow(C(Form, "DGV"), VNo)
            Assert.That(C(Form, "LVNo").Text, [Is].EqualTo(VNo))
            Assert.That(C(Form, K.Lookup).Text, [Is].EqualTo(Name))
            ' The loaded amount is shown with two decimals.
            Assert.That(C(Form, "TReceipt").Text, [Is].EqualTo("100.00"))
            Assert.That(C(Form, "TNotes").Text, [Is].EqualTo("first"))
            ' Cleared first so the typed 175 replaces the loaded "100.00".
            C(Form, "TReceipt").Text = ""
            Ui.Type(C(Form, "TReceipt"), "175")
            Ui.Click(C(Form, "BTN_Save"))
            ' Still one voucher with the same ID and VNo, now with an amount of 175.
            Assert.That(Sql("Select Count(*) From " & K.Table & " Where " & K.Ref & "=@p0", Picked), [Is].EqualTo(1))
            Assert.That(Sql("Select VNo+':'+Convert(NVarchar(20),Convert(Int," & K.Amount & ")) From " & K.Table & " Where ID=@p0", ID), [Is].EqualTo(VNo & ":175"))
        Next
    End Sub

    ''' <summary>Delete, answered No, keeps the voucher loaded with Edit; answered Yes, deletes it and clears the form.</summary>
    <Test>
    Public Sub DeleteRemovesTheVoucherLoadedForEditWhenConfirmed()
        Dim Name As String = Unique("Del")
        For Each Form As Form In {Receipts(), Expenses()}
            Dim K = Kind(Form)
            Dim Mine As String = " From " & K.Table & " Where " & K.Ref & "=@p0"
            Dim Picked As Integer = NewPick(Form, Name)
            SaveVoucher(Form, Name, "60")
            Dim VNo As String = Sql("Select VNo" & Mine, Picked)
            EditRow(C(Form, "DGV"), VNo)
            ' No answers the first Delete and Yes the second. Both clicks must show the same
            ' prompt.
            Dim Answers As New Ui(DialogResult.No, DialogResult.Yes)
            Using Answers
                Ui.Click(C(Form, "BTN_Delete"))
                Assert.That(Sql("Select Count(*)" & Mine, Picked), [Is].EqualTo(1))
                Assert.That(Listed(C(Form, "DGV")), Has.Member(VNo))
                Ui.Click(C(Form, "BTN_Delete"))
            End Using
            Assert.That(Answers.Messages, [Is].EqualTo({"Confirm To Delete " & VNo & "?", "Confirm To Delete " & VNo & "?"}))
            Assert.That(Sql("Select Count(*)" & Mine, Picked), [Is].EqualTo(0))
            Assert.That(Listed(C(Form, "DGV")), Has.No.Member(VNo))
            ' After the delete, LVNo's Tag is an empty string, the mark of a cleared form.
            Assert.That(C(Form, "LVNo").Tag, [Is].EqualTo(""))
        Next
    End Sub

End Class
