
''' <summary>Billing: bills entered on Billingform as Mainform opens it.</summary>
<TestFixture>
Public Class BillingTests
    ''' <summary>
    ''' Seeds the suffix counter from the current time in whole seconds. The value is reduced modulo
    ''' 800000 and raised by 100000, so it starts between 100000 and 899999. Rows inserted in one
    ''' run then differ from those left by an earlier run.
    ''' </summary>
    Private Shared Counter As Integer = CInt(Now.Ticks \ 10000000 Mod 800000) + 100000
    ''' <summary>
    ''' Suffix for this test, taken from Counter. It is appended to every place, customer and
    ''' consignee the test inserts, so a lookup typed with it finds only this test's rows.
    ''' </summary>
    Private N As String
    ''' <summary>
    ''' The Billing form that setup opens. Every helper and test works on it.
    ''' </summary>
    Private F As Billingform

    ''' <summary>Each test opens its own Billing tab, with two places, a registered customer and a consignee of its own.</summary>
    <SetUp>
    Public Sub OpenBilling()
        Dim M As Mainform = Main
        ' Incremented before use, so each test in the run gets a new suffix even when two setups
        ' fall in the same second.
        Counter += 1
        N = Counter.ToString
        ' Two PLACES rows whose Name and Tamil are the same text, for example From100001 and
        ' To100001. Fill and the tests pick them by typing that text.
        Sql("Insert Into GroupInfo(GroupInfo,Name,Tamil) Values('PLACES',@p0,@p0),('PLACES',@p1,@p1)", "From" & N, "To" & N)
        ' A registered customer with zero balance. The CREDIT test expects picking it to copy the
        ' phone 98…N and GSTIN 33GST…N into TMobile and TGSTIN.
        Sql("Insert Into Customer(Parent,Name,Tamil,Phone,GSTIN,Balance) Values('Customers',@p0,@p0,@p1,@p2,0)", "ZQ" & N, "98" & N, "33GST" & N)
        ' The consignee is stored in Tamil script. The tests type "kumaar" & N in Latin letters
        ' and expect the box to show this stored Tamil text.
        Sql("Insert Into Search_Table(Name,SType) Values(@p0,'Consignee')", Tamiltxt.ToTamil("kumaar" & N))
        ' The form opens only after the rows exist, so its lookups can see them.
        F = Opened(Of Billingform)(M.BTN_Billing)
    End Sub

    ''' <summary>Enters a lookup box, types, and presses Enter (its KeyDown, then the KeyPress of Enter).</summary>
    Private Sub Pick(box As TextBox, text As String)
        ' Each lookup box is entered first, so typing reaches it in the same state as when the
        ' user tabs into it.
        Ui.Raise(box, "OnEnter", EventArgs.Empty)
        Ui.Type(box, text)
        Ui.Key(box, Keys.Enter)
        Ui.Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    Private Sub Edit(row As Integer, column As DataGridViewColumn, value As String)
        ' The grid keeps a blank row last. Editing that last index adds a row first, so the edited
        ' row is never the final blank one. For example, with one line and Rows.Count 2, editing
        ' row 1 makes the count 3.
        If row = F.CGV.Rows.Count - 1 Then F.CGV.Rows.Add()
        F.CGV.CurrentCell = F.CGV.Rows(row).Cells(column.Name)
        ' BeginEdit(True) selects the cell's text, so the value set next replaces it instead of
        ' being appended.
        F.CGV.BeginEdit(True)
        F.CGV.EditingControl.Text = value
        ' EndEdit commits the value, so the form's cell handlers recompute the line as they would
        ' after typing.
        F.CGV.EndEdit()
    End Sub

    ''' <summary>
    ''' Fills a grid line in the order product, Qty, Rate, STax. ITax is edited only when given, so
    ''' otherwise its cell keeps what the form puts there.
    ''' </summary>
    Private Sub Line(row As Integer, product As String, qty As String, rate As String, sTax As String, Optional iTax As String = "")
        Edit(row, F.ProductName, product)
        Edit(row, F.Qty, qty)
        Edit(row, F.Rate, rate)
        Edit(row, F.STax, sTax)
        If iTax <> "" Then Edit(row, F.ITax, iTax)
    End Sub

    ''' <summary>Fills a bill through the lookups: the type typed, the customer (typed; a registered one for CREDIT), both places, the consignee.</summary>
    Private Sub Fill(type As String, customer As String)
        ' The type box is emptied so the typed letter starts a new lookup and is not appended to
        ' an earlier type.
        F.TType.Text = ""
        Pick(F.TType, type)
        Pick(F.TCustomer, customer)
        Pick(F.FromPlace, "From" & N)
        Pick(F.ToPlace, "To" & N)
        Pick(F.ConSignee, "kumaar" & N)
        ' ArticleValue and both places are needed for a save, as the refused-bill test shows. LRC
        ' 20 and DD 10 are added to the lines in CAmount.
        Ui.Type(F.ArticleValue, "1000") : Ui.Type(F.LRC, "20") : Ui.Type(F.DD, "10")
        ' A single line of 10 × 50 at 12% STax: gross 500, tax 60, net 560. With LRC and DD the
        ' amount is 590.
        Line(0, "Boxes", "10", "50", "12")
    End Sub

    ''' <summary>
    ''' The Ui is built before the click and disposed after it. It is returned so the caller can
    ''' read the Messages it gathered during the save.
    ''' </summary>
    Private Function Save() As Ui
        Dim Answers As New Ui()
        Using Answers
            Ui.Click(F.BTN_Save)
        End Using
        Return Answers
    End Function

    Private Shared Function Header(vno As String) As DataRow
        ' Apostrophes in the bill number are doubled before it goes into the SQL text. The result
        ' is Nothing unless exactly one header row matches, so a deleted bill gives Nothing.
        Dim T As DataTable = General_Class.Get_Datatable("Select * from Transaction_Header Where VNo='" & vno.Replace("'", "''") & "'")
        Return If(T.Rows.Count = 1, T.Rows(0), Nothing)
    End Function

    Private Shared Function Lines(vno As String) As DataTable
        ' Ordered by ID, so the lines come back in the order they were stored.
        Return General_Class.Get_Datatable("Select Product,Qty,Rate,STax,ITax,Gross,Tax,NetAmount from Transaction_Body Where VNo='" & vno.Replace("'", "''") & "' Order By ID")
    End Function

    Private Shared Function NextNumber(prefix As String) As String
        ' Removes the prefix and its dash from each matching VNo, casts the rest to BigInt and
        ' takes the numeric maximum, then adds 1. With prefix-900000009 and prefix-1000000010
        ' stored, the result is prefix-1000000011, not the text maximum.
        Return prefix & "-" & (Val(Sql("Select Max(Cast(Replace(VNo,@p0,'') as BigInt)) from Transaction_Header Where VNo Like @p1", prefix & "-", prefix & "-%") & "") + 1)
    End Function

    Private Sub ClickList(column As DataGridViewColumn, ParamArray replies As Object())
        ' The replies are handed to Ui for the click. The CellClick is raised on row 0 of the
        ' list, which holds the newest bill, in the given column.
        Using New Ui(replies)
            Ui.Raise(F.D_Grid, "OnCellClick", New DataGridViewCellEventArgs(column.Index, 0))
        End Using
    End Sub

    ''' <summary>
    ''' Handler for the password dialog: it puts the text in TextBox1 and closes the dialog with OK.
    ''' </summary>
    Private Shared Function Password(text As String) As Action(Of Form)
        Return Sub(D)
                   CType(D, PASSWORDFORM).TextBox1.Text = text
                   D.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>
    ''' Handler for the date dialog: it sets the calendar to the day and closes the dialog with OK.
    ''' </summary>
    Private Shared Function Calendar(day As Date) As Action(Of Form)
        Return Sub(D)
                   CType(D, DATESEARCH).MCalender.SetDate(day)
                   D.DialogResult = DialogResult.OK
               End Sub
    End Function

    <Test>
    Public Sub CreditBillIsPickedFromTheLookupsSavedWithTheNextNumberAndListed()
        ' The prefix is today's year and month followed by the Prefix column of login 1. Credit
        ' bills are numbered under it.
        Dim Prefix As String = Format(Today, "yy/MM") & Sql("Select Prefix from Login Where ID=1")
        Dim VNo As String = NextNumber(Prefix)
        ' The number the save will use is shown before anything is entered.
        Assert.That(F.LVNo.Text, [Is].EqualTo(VNo))

        ' The type lookup: P typed and rubbed out lists all three; Down, Down, Up and Enter choose CREDIT.
        Ui.Raise(F.TType, "OnEnter", EventArgs.Empty)
        Ui.Type(F.TType, "P")
        F.TType.Text = ""
        ' The second column of the lookup grid holds the type names.
        Assert.That(F.C_Grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) R.Cells(1).Value).ToList(), [Is].EqualTo({"PAID", "CREDIT", "TOPAY"}))
        Ui.Key(F.TType, Keys.Down) : Ui.Key(F.TType, Keys.Down) : Ui.Key(F.TType, Keys.Up) : Ui.Key(F.TType, Keys.Enter)
        Assert.That(F.TType.Text, [Is].EqualTo("CREDIT"))
        Pick(F.TCustomer, "ZQ" & N)
        ' Picking the registered customer copies its stored phone and GSTIN into the form.
        Assert.That({F.TCustomer.Text, F.TMobile.Text, F.TGSTIN.Text}, [Is].EqualTo({"ZQ" & N, "98" & N, "33GST" & N}))
        Pick(F.FromPlace, "From" & N)
        Pick(F.ToPlace, "To" & N)
        Pick(F.ConSignee, "kumaar" & N)
        ' The consignee was typed in Latin letters but shows the Tamil text stored in
        ' Search_Table.
        Assert.That({F.FromPlace.Text, F.ToPlace.Text, F.ConSignee.Text}, [Is].EqualTo({"From" & N, "To" & N, Tamiltxt.ToTamil("kumaar" & N)}))
        Ui.Type(F.ArticleValue, "1000") : Ui.Type(F.LRC, "20") : Ui.Type(F.DD, "10")
        Line(0, "Boxes", "10", "50", "12")
        Dim R0 As DataGridViewRow = F.CGV.Rows(0)
        ' Gross is 10 × 50 = 500, tax is 12% of 500 = 60, and net is 560.
        Assert.That({R0.Cells(F.Gross.Name).Value, R0.Cells(F.Tax.Name).Value, R0.Cells(F.NetAmount.Name).Value}, [Is].EqualTo({500, 60, 560}))
        ' 560 from the line, plus LRC 20 and DD 10, gives 590.
        Assert.That(F.CAmount.Text, [Is].EqualTo("590"))

        ' A complete CREDIT bill saves without any message.
        Assert.That(Save().Messages, [Is].Empty)
        Dim H As DataRow = Header(VNo)
        ' The header stores the customer's ID, not its name.
        Assert.That({H("Type"), H("Customer"), H("Amount"), H("ArticleValue"), H("LRC"), H("DD"), H("GSTIN"), H("Consignee")},
                    [Is].EqualTo({"CREDIT", Sql("Select ID from Customer Where Name=@p0", "ZQ" & N), 590, 1000, 20, 10, "33GST" & N, Tamiltxt.ToTamil("kumaar" & N)}))
        ' The product is stored in capitals. An ITax left blank is stored as 0.
        Assert.That(Lines(VNo).Rows(0).ItemArray, [Is].EqualTo({"BOXES", 10, 50, 12, 0, 500, 60, 560}))
        ' The form is clear for the next bill, and the list shows the new one first.
        Assert.That({F.TType.Text, F.TCustomer.Text, F.FromPlace.Text, F.ArticleValue.Text, F.CGV.Rows.Count & ""}, [Is].EqualTo({"", "", "", "", "1"}))
        ' After the save the form offers the next number of the same prefix.
        Assert.That(F.LVNo.Text, [Is].EqualTo(NextNumber(Prefix)))
        ' The list shows the new bill first, named by its customer.
        Assert.That({F.D_Grid.Rows(0).Cells(F.VNo.Name).Value, F.D_Grid.Rows(0).Cells(F.Customer.Name).Value}, [Is].EqualTo({VNo, "ZQ" & N}))
    End Sub

    ''' <summary>
    ''' Ctrl alone switches the customer box to Latin typing, so a CREDIT customer whose
    ''' name starts with Tamil keys is found; Ctrl with another key does not switch, and Ctrl again
    ''' types Tamil, starting a new word.
    ''' </summary>
    <Test>
    Public Sub CtrlAloneSwitchesTheCustomerBoxBetweenTamilAndLatinTyping()
        Dim Name As String = "Murugan" & N
        ' A second registered customer, so the Latin-typed name must match it exactly.
        Sql("Insert Into Customer(Parent,Name,Tamil,Phone,GSTIN,Balance) Values('Customers',@p0,@p0,@p1,@p2,0)", Name, "97" & N, "33MU" & N)
        ' C picks CREDIT, since it is the only type with that letter.
        Pick(F.TType, "C")
        ' Ctrl pressed and released alone switches the customer box to Latin letters before the
        ' name is typed.
        Ui.Key(F.TCustomer, Keys.ControlKey)
        Pick(F.TCustomer, Name)
        Assert.That({F.TCustomer.Text, F.TMobile.Text, F.TGSTIN.Text}, [Is].EqualTo({Name, "97" & N, "33MU" & N}))

        F.TCustomer.Text = ""
        ' The Ctrl+S that comes between Ctrl's KeyDown and KeyUp must keep Ctrl from toggling.
        ' "mu" below is therefore still typed in Latin letters.
        Ui.Raise(F.TCustomer, "OnKeyDown", New KeyEventArgs(Keys.ControlKey Or Keys.Control))
        Ui.Key(F.TCustomer, Keys.S Or Keys.Control)
        Ui.Raise(F.TCustomer, "OnKeyUp", New KeyEventArgs(Keys.ControlKey))
        Ui.Type(F.TCustomer, "mu")
        ' Ctrl alone toggles back to Tamil. "rukan" then turns into Tamil script as a new word,
        ' separate from "mu".
        Ui.Key(F.TCustomer, Keys.ControlKey)
        Ui.Type(F.TCustomer, "rukan")
        Assert.That(F.TCustomer.Text, [Is].EqualTo("muருகன்"))
    End Sub

    <Test>
    Public Sub AmountIsTheLinesNetWithTaxPlusLrcAndDdAndTheTotalsAreStored()
        Fill("CREDIT", "ZQ" & N)
        ' 2 × 100 at 18% ITax gives tax 36 and net 236.
        Line(1, "Bags", "2", "100", "0", "18")
        Assert.That({F.CGV.Rows(1).Cells(F.Tax.Name).Value, F.CGV.Rows(1).Cells(F.NetAmount.Name).Value}, [Is].EqualTo({36, 236}))
        ' 560 + 236 for the lines, plus LRC 20 and DD 10, gives 826.
        Assert.That(F.CAmount.Text, [Is].EqualTo("826"))
        ' Setting the text directly recomputes the amount: 826 − 20 + 30 = 836.
        F.LRC.Text = "30"
        Assert.That(F.CAmount.Text, [Is].EqualTo("836"))
        Dim VNo As String = F.LVNo.Text
        Save()
        Dim H As DataRow = Header(VNo)
        ' Qty 10 + 2 = 12, gross 500 + 200 = 700, tax 60 + 36 = 96, amount 836.
        Assert.That({H("Qty"), H("Gross"), H("Tax"), H("Amount")}, [Is].EqualTo({12, 700, 96, 836}))
        Assert.That(Lines(VNo).Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub PaidAndCreditNumbersFollowTheHighestNumberOfTheMonthAndTopayTheHighestOfThePrefix()
        Dim Prefix As String = Sql("Select Prefix from Login Where ID=1")
        ' The month part shown on the form plus the login prefix. PAID and CREDIT numbers run
        ' under it, while TOPAY numbers run under the prefix alone.
        Dim Month As String = F.L_V_No.Text & Prefix
        ' By number, not by text: 900000009 sorts after 1000000010 as text.
        Sql("Insert Into Transaction_Header(VNo,Type) Values(@p0,'PAID'),(@p1,'PAID'),(@p2,'TOPAY'),(@p3,'TOPAY')", Month & "-900000009", Month & "-1000000010", Prefix & "-900000009", Prefix & "-1000000010")
        Try
            ' PAID with a name that is not registered: the typed name is stored in Tamil as
            ' LocalCustomer. The number follows the numeric maximum, 1000000010, so it is
            ' 1000000011.
            Fill("PAID", "ravi" & N)
            Save()
            Assert.That(Header(Month & "-1000000011")("LocalCustomer"), [Is].EqualTo(Tamiltxt.ToTamil("ravi" & N)))
            ' TOPAY takes its own sequence under the plain prefix: 1000000010 + 1.
            Fill("TOPAY", "ravi" & N)
            Save()
            Assert.That(Header(Prefix & "-1000000011")("Type"), [Is].EqualTo("TOPAY"))
            ' The list names a TOPAY bill's customer as it was typed.
            Assert.That({F.D_Grid.Rows(0).Cells(F.VNo.Name).Value, F.D_Grid.Rows(0).Cells(F.Customer.Name).Value}, [Is].EqualTo({Prefix & "-1000000011", Tamiltxt.ToTamil("ravi" & N)}))
            ' CREDIT shares the month sequence with PAID, so it comes after the PAID bill just
            ' saved: 1000000012.
            Fill("CREDIT", "ZQ" & N)
            Save()
            Assert.That(Header(Month & "-1000000012")("Type"), [Is].EqualTo("CREDIT"))
            ' With no month text, leaving the type shows the KR number that the save gives.
            F.L_V_No.Text = ""
            F.TType.Text = "PAID"
            Ui.Raise(F.TType, "OnLeave", EventArgs.Empty)
            Assert.That(F.LVNo.Text, [Is].EqualTo(NextNumber("KR" & Prefix)))
        Finally
            ' Runs even when an assertion fails. Otherwise these large numbers would stay the
            ' highest and shift the numbers of every later bill. The patterns cover 1000000010 to
            ' 1000000012 and their lines.
            Sql("Delete From Transaction_Body Where VNo Like @p0 Or VNo Like @p1", Month & "-10000000%", Prefix & "-10000000%")
            Sql("Delete From Transaction_Header Where VNo Like @p0 Or VNo Like @p1 Or VNo Like @p2 Or VNo Like @p3", Month & "-10000000%", Prefix & "-10000000%", Month & "-900000009", Prefix & "-900000009")
        End Try
    End Sub

    <Test>
    Public Sub BillWithoutPlacesOrArticleValueIsRefusedNamingThemAndNothingIsStored()
        ' Header count before the attempts, so a refused save can be shown to store nothing.
        Dim Count As Integer = Sql("Select Count(*) from Transaction_Header")
        Pick(F.TType, "P")
        Ui.Type(F.LRC, "20")
        Line(0, "Boxes", "10", "50", "12")
        ' The message names each missing field followed by a space, in the order FromPlace,
        ' ToPlace, ArticleValue.
        Assert.That(Save().Messages, [Is].EqualTo({"FromPlace ToPlace ArticleValue "}))
        Assert.That(Sql("Select Count(*) from Transaction_Header"), [Is].EqualTo(Count))
        ' A refused save leaves the form as it was: the type, the line and the blank row.
        Assert.That({F.TType.Text, F.CGV.Rows.Count & ""}, [Is].EqualTo({"PAID", "2"}))
        ' A CREDIT bill also needs its registered customer; a name typed after the pick drops it.
        F.TType.Text = "CREDIT"
        Pick(F.TCustomer, "ZQ" & N)
        ' A letter typed after the pick drops the registered customer, so the message now starts
        ' with Customer.
        Ui.Type(F.TCustomer, "x")
        Assert.That(Save().Messages, [Is].EqualTo({"Customer FromPlace ToPlace ArticleValue "}))
        Assert.That(Sql("Select Count(*) from Transaction_Header"), [Is].EqualTo(Count))
    End Sub

    <Test>
    Public Sub EditWithThePasswordSavesOverTheBillReplacingItsLinesAndDeleteRemovesBoth()
        Fill("CREDIT", "ZQ" & N)
        ' 2 × 100 at 12% gives net 224. With 560, LRC 20 and DD 10 the bill totals 814.
        Line(1, "Bags", "2", "100", "12")
        Dim VNo As String = F.LVNo.Text
        Save()
        ' The header ID is kept to show that the edit writes over the same row.
        Dim ID As Integer = Header(VNo)("ID")
        ' With a wrong password the Tag stays empty, so no bill is loaded for editing.
        ClickList(F.Save, DialogResult.Yes, Password("wrong"))
        Assert.That(F.LVNo.Tag, [Is].EqualTo(""))
        ClickList(F.Save, DialogResult.Yes, Password("ineedtodelete"))
        ' While a bill is being edited, the LVNo Tag holds its header ID. The three rows are the
        ' two lines and the blank row.
        Assert.That({F.LVNo.Text, F.LVNo.Tag, F.TCustomer.Text, F.FromPlace.Text, F.CAmount.Text, F.CGV.Rows.Count}, [Is].EqualTo({VNo, ID, "ZQ" & N, "From" & N, "814", 3}))
        Edit(0, F.Qty, "20")
        ' Qty 20 × 50 = 1000, with 12% tax 120, gives net 1120. Adding 224, 20 and 10 gives 1374.
        Assert.That(F.CAmount.Text, [Is].EqualTo("1374"))
        Save()
        Assert.That(Sql("Select Count(*) from Transaction_Header Where VNo=@p0", VNo), [Is].EqualTo(1))
        ' The ID is unchanged and Qty is 20 + 2.
        Assert.That({Header(VNo)("ID"), Header(VNo)("Amount"), Header(VNo)("Qty")}, [Is].EqualTo({ID, 1374, 22}))
        Dim L As DataTable = Lines(VNo)
        ' Only the new lines remain, so the lines were replaced and not added.
        Assert.That(L.Rows.Cast(Of DataRow).Select(Function(R) R("Qty")), [Is].EqualTo({20, 2}))

        ' The bill is loaded again with the password. The delete is then answered Yes.
        ClickList(F.Save, DialogResult.Yes, Password("ineedtodelete"))
        Using New Ui(DialogResult.Yes)
            Ui.Click(F.BTN_Delete)
        End Using
        ' Both the header and its lines are gone.
        Assert.That(Header(VNo), [Is].Null)
        Assert.That(Lines(VNo).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ALineLeftWithoutAProductIsStoredWithTheBill()
        Fill("PAID", "ravi" & N)
        ' Qty and rate are entered on row 1 with no product. Edit first adds a row after it.
        Edit(1, F.Qty, "3")
        Edit(1, F.Rate, "40")
        Dim VNo As String = F.LVNo.Text
        Assert.That(Save().Messages, [Is].Empty)
        ' The line without a product is stored with gross 3 × 40 = 120 and an empty product.
        Assert.That(Lines(VNo).Rows.Cast(Of DataRow).Select(Function(R) R("Product") & "/" & CInt(R("Gross"))), [Is].EqualTo({"BOXES/500", "/120"}))
    End Sub

    <Test>
    Public Sub ABillWithNoLocalCustomerStoredLoadsForEditWithItsPlacesAndLines()
        Dim VNo As String = Unique("NL")
        ' The header is inserted with no Customer or LocalCustomer. The place IDs come from
        ' joining GroupInfo on the two names.
        Sql("Insert Into Transaction_Header(VNo,Date,Type,FromPlace,ToPlace,Qty,Gross,Tax,LRC,DD,ArticleValue,Amount,Receipt,Balance,UserName) Select @p0,@p1,'PAID',F.ID,T.ID,1,70,0,0,0,0,70,0,0,1 From GroupInfo F,GroupInfo T Where F.Name=@p2 And T.Name=@p3", VNo, Today, "From" & N, "To" & N)
        Sql("Insert Into Transaction_Body(VNo,Product,Qty,Rate,Gross,Tax,NetAmount) Values(@p0,'BAGS',1,70,70,0,70)", VNo)
        ' Refresh brings the bill to the top of the list, where ClickList opens it.
        Ui.Click(F.BTNRefresh)
        ClickList(F.Save, DialogResult.Yes, Password("ineedtodelete"))
        ' The customer box stays empty, the places are read back by ID, and the two rows are the
        ' line and the blank row.
        Assert.That({F.LVNo.Text, F.TCustomer.Text, F.FromPlace.Text, F.ToPlace.Text, F.CAmount.Text, F.CGV.Rows.Count & ""}, [Is].EqualTo({VNo, "", "From" & N, "To" & N, "70", "2"}))
    End Sub

    <Test>
    Public Sub ListShowsBillsOfTheDateRangeACustomersCreditBillsAndABillByNumber()
        Dim Back As Date = Today.AddDays(-40)
        ' The bill date is set through the date dialog to 40 days back.
        Using New Ui(Calendar(Back))
            Ui.Click(F.LDate)
        End Using
        Fill("CREDIT", "ZQ" & N)
        Dim VNo As String = F.LVNo.Text
        Save()
        Assert.That(Header(VNo)("Date"), [Is].EqualTo(Back))
        Dim Listed = Function() F.D_Grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) R.Cells(F.VNo.Name).Value).ToList()
        Ui.Click(F.BTNRefresh)
        ' Refresh alone does not list a bill dated 40 days back.
        Assert.That(Listed(), Has.No.Member(VNo))
        Using New Ui(Calendar(Back.AddDays(-1)))
            Ui.Click(F.FDate)
        End Using
        ' The box shows the date as dd/MM/yyyy, while the Tag keeps it as MM/dd/yyyy.
        Assert.That({F.FDate.Text, F.FDate.Tag}, [Is].EqualTo({Format(Back.AddDays(-1), "dd/MM/yyyy"), Format(Back.AddDays(-1), "MM/dd/yyyy")}))
        ' The calendar opens again on the date already chosen.
        Assert.That(Ui.CalendarOpensOn(F.FDate), [Is].EqualTo(Back.AddDays(-1)))
        F.LCustomer.Text = "ZQ" & N
        Ui.Click(F.CreditPending)
        ' With a customer named, CreditPending lists only that customer's credit bills. This
        ' customer has only the new one.
        Assert.That(Listed(), [Is].EqualTo({VNo}))
        F.LCustomer.Text = ""
        Ui.Click(F.CreditPending)
        ' With the name blank, the list holds credit bills of every customer, including this one.
        Assert.That(Listed(), Has.Member(VNo))
        Ui.Click(F.BTNRefresh)
        Using New Ui(New Action(Of Form)(Sub(D)
                                             ' Label5's dialog gets the bill number in its first
                                             ' TextBox, and the list narrows to that bill.
                                             D.Controls.OfType(Of TextBox).First.Text = VNo
                                             D.DialogResult = DialogResult.OK
                                         End Sub))
            Ui.Click(F.Label5)
        End Using
        Assert.That(Listed(), [Is].EqualTo({VNo}))
        ' New clears the bill on the form.
        Fill("PAID", "ravi" & N)
        Ui.Click(F.BTN_New)
        ' New empties the bill, leaves only the blank row and sets the date back to today.
        Assert.That({F.TType.Text, F.TCustomer.Text, F.ToPlace.Text, F.CGV.Rows.Count & "", F.LDate.Text}, [Is].EqualTo({"", "", "", "1", Format(Today, "dd/MM/yyyy")}))
    End Sub

    <Test>
    Public Sub PrintShowsTheBillsThreeCopiesEachPaddedToThreeLines()
        Fill("CREDIT", "ZQ" & N)
        Dim VNo As String = F.LVNo.Text
        Save()
        ' Print is clicked on the newest bill in the list.
        ClickList(F.Print)
        Assert.That(F.CrystalReportViewer1.Visible, [Is].True)
        Dim Rows = F.CrystalReportViewer1.Rows.Cast(Of DataGridViewRow).Select(Function(R) CType(R.DataBoundItem, DataRowView).Row).ToList()
        ' Three copies of three lines each.
        Assert.That(Rows.Count, [Is].EqualTo(9))
        ' The copies differ by the number with ".", ".." or nothing appended. TrimEnd removes any
        ' trailing blanks from the stored VNo before comparing.
        For Each Copy As String In {VNo & ".", VNo & "..", VNo}
            Dim Mine = Rows.Where(Function(R) R("VNo").ToString.TrimEnd = Copy).ToList()
            ' Each copy has the bill's one product and two blank lines.
            Assert.That(Mine.Select(Function(R) R("ProductName") & ""), [Is].EqualTo({"BOXES", "", ""}), Copy)
            ' SGST is half of the 60 tax, and State is half of the 12% rate. The padding lines
            ' repeat the amount of 590.
            Assert.That({Mine(0)("Gross"), Mine(0)("SGST"), Mine(0)("State"), Mine(0)("Amount"), Mine(2)("Amount")}, [Is].EqualTo({500, 30, "6.00%", 590, 590}), Copy)
            ' The consignor is the customer's name, and the PAID column holds the bill type.
            Assert.That({Mine(0)("FromPlace"), Mine(0)("Toplace"), Mine(0)("Consignor"), Mine(0)("PAID")}, [Is].EqualTo({"From" & N, "To" & N, "ZQ" & N, "CREDIT"}), Copy)
        Next
    End Sub
End Class
