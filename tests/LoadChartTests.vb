''' <summary>
''' Load chart: a route's unloaded consignments are loaded on a lorry with a driver,
''' the loads of a day are listed, printed and removed.
''' </summary>
<TestFixture>
Public Class LoadChartTests
    ''' <summary>
    ''' Seeded from the clock so names and numbers differ between runs. SetUp adds 10 and each Bill
    ''' adds 1, giving each test its own block of numbers.
    ''' </summary>
    Private Shared Seq As Integer = CInt(Now.Ticks Mod 100000) * 10
    Private Name As String
    Private Route, Place, Driver, Lorry As Integer
    Private Form As LoadChart

    Private Shared Function Group(kind As String, name As String, Optional route As Object = Nothing) As Integer
        ' Tamil is the name with "த" in front; the print test expects those Tamil names. RouteID
        ' is set only for places and stays null otherwise.
        Return CInt(Sql("Insert Into GroupInfo(GroupInfo,Name,Tamil,RouteID) Values(@p0,@p1,@p2,@p3); Select SCOPE_IDENTITY()", kind, name, "த" & name, route))
    End Function

    ''' <summary>A consignment from and to the place, numbered as bills are: yy/MM, the Login prefix, a dash, a number.</summary>
    Private Function Bill(type As String, gross As Decimal, lrc As Decimal, qty As Decimal, Optional toPlace As Integer = 0, Optional load As Object = Nothing) As Integer
        ' VNo is yy/MM, the Login prefix, a dash and Seq. The print test reads back only the Seq
        ' part.
        Seq += 1
        Dim VNo As String = Format(Today, "yy/MM") & Sql("Select Prefix From Login Where ID=1") & "-" & Seq
        ' A toPlace of 0 means the consignment goes to the same place. A load of Nothing leaves
        ' LCVNo null, which marks the consignment as not yet loaded.
        Return CInt(Sql("Insert Into Transaction_Header(VNo,Date,Type,LocalCustomer,LocalMobileNo,FromPlace,ToPlace,LRC,DD,Qty,Gross,Tax,Amount,Receipt,Balance,LCVNo) " &
            "Values(@p0,@p1,@p2,@p3,'9000',@p4,@p5,@p6,0,@p7,@p8,0,@p8,0,0,@p9); Select SCOPE_IDENTITY()", VNo, Today, type, Name, Place, If(toPlace = 0, Place, toPlace), lrc, qty, gross, load))
    End Function

    ''' <summary>A load stored as the form stores it, dated the given day.</summary>
    Private Function Load(day As Date) As Integer
        ' VNo is the current maximum plus one, worked out inside the insert. The Place column gets
        ' the Route ID, which is also what Loads counts by.
        Return CInt(Sql("Insert Into LoadChart(VNo,Lorry,Driver,Place,Date) Values((Select IsNull(Max(VNo),0)+1 From LoadChart),@p0,@p1,@p2,@p3); Select SCOPE_IDENTITY()", Lorry, Driver, Route, day))
    End Function

    ''' <summary>Answers frmSEARCH: types the text, notes the names offered, chooses the first row.</summary>
    Private Shared Function Pick(text As String, Optional offered As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(F)
                   Dim S As frmSEARCH = F
                   S.TextBox1.Text = text
                   ' Notes the names in column 1 before choosing, so a test can check what the
                   ' search offered.
                   If offered IsNot Nothing Then offered.AddRange(S.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)))
                   ' With nothing offered the dialog is cancelled instead of choosing a row.
                   If S.DGV.Rows.Count = 0 Then S.DialogResult = DialogResult.Cancel : Return
                   S.DGV.CurrentCell = S.DGV.Rows(0).Cells(0) ' the row the user clicks
                   Ui.Click(S.OK_Button)
               End Sub
    End Function

    Private Shared Sub CellClick(grid As DataGridView, column As DataGridViewColumn, row As DataGridViewRow)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column.Index, row.Index)})
    End Sub

    ''' <summary>The IDs of the consignments listed for loading.</summary>
    Private Function Listed() As IEnumerable(Of Integer)
        ' Each consignment row's Tag holds its Transaction_Header ID.
        Return Form.D_Grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) CInt(R.Tag))
    End Function

    Private Function LoadRow(id As Integer) As DataGridViewRow
        Return Form.CGV.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(R) Val(R.Tag) = id)
    End Function

    Private Function Loads() As Integer
        Return CInt(Sql("Select Count(*) From LoadChart Where Place=@p0", Route))
    End Function

    Private Sub ChooseAll()
        ' The three handlers answer the searches in click order: route, then driver, then lorry.
        Using New Ui(Pick(Name & "R"), Pick(Name & "D"), Pick(Name & "L"))
            Ui.Click(Form.LPlace)
            Ui.Click(Form.LDriver)
            Ui.Click(Form.LLorry)
        End Using
    End Sub

    <SetUp>
    Public Sub Open()
        Seq += 10
        Name = "LC" & Seq
        Dim M As Mainform = Main
        Route = Group("ROUTE", Name & "R")
        Place = Group("PLACES", Name & "P", Route)
        Driver = Group("DRIVER", Name & "D")
        Lorry = Group("LORRY", Name & "L")
        Form = Opened(Of LoadChart)(M.Label4)
    End Sub

    <Test>
    Public Sub LoadsTickedConsignmentsOnALorryListsAndPrintsTheLoad()
        ' Gross/LRC/qty are 100/20/2 for PAID, 200/0/3 for CREDIT and 500/30/5 for TOPAY.
        Dim Paid As Integer = Bill("PAID", 100, 20, 2)
        Dim Credit As Integer = Bill("CREDIT", 200, 0, 3)
        Dim ToPay As Integer = Bill("TOPAY", 500, 30, 5)
        ChooseAll()
        Assert.That({Form.LPlace.Text, Form.LDriver.Text, Form.LLorry.Text}, [Is].EqualTo({Name & "R", Name & "D", Name & "L"}))
        ' Each consignment's gross shows only in the column of its own type.
        Assert.That(Form.D_Grid.Rows.Cast(Of DataGridViewRow).Select(Function(R) R.Cells(Form.Type.Name).Value & ":" & R.Cells(Form.Paid.Name).Value & "/" & R.Cells(Form.Credit.Name).Value & "/" & R.Cells(Form.ToPay.Name).Value),
                    [Is].EqualTo({"PAID:100/0/0", "CREDIT:0/200/0", "TOPAY:0/0/500"}))
        ' Ticks rows 0 and 2, the PAID and TOPAY consignments, relying on the order checked just
        ' above.
        Form.D_Grid.Rows(0).Cells(Form.Status.Name).Value = "1"
        Form.D_Grid.Rows(2).Cells(Form.Status.Name).Value = "1"
        ' Taken before saving, so the new load can be found by its VNo.
        Dim NextNo As Integer = CInt(Sql("Select IsNull(Max(VNo),0)+1 From LoadChart"))
        Using Answers As New Ui(DialogResult.Yes)
            Ui.Click(Form.Label1)
            Assert.That(Answers.Messages.Single(), Does.StartWith("Confirm To Load"))
        End Using

        Dim Saved As Integer = CInt(Sql("Select ID From LoadChart Where VNo=@p0 And Place=@p1 And Driver=@p2 And Lorry=@p3", NextNo, Route, Driver, Lorry))
        ' Each ticked consignment's LCVNo is set to the load's ID, not to its VNo.
        Assert.That(Sql("Select Count(*) From Transaction_Header Where LCVNo=@p0 And ID In (@p1,@p2)", Saved, Paid, ToPay), [Is].EqualTo(2))
        Assert.That(Listed(), Has.No.Member(Paid).And.No.Member(ToPay))
        Assert.That(Sql("Select LCVNo From Transaction_Header Where ID=@p0", Credit), [Is].EqualTo(DBNull.Value))
        Dim Row As DataGridViewRow = LoadRow(Saved)
        ' Articles 2 + 5 = 7 and amount 100 + 500 = 600. The unticked CREDIT consignment is left
        ' out of both.
        Assert.That({Val(Row.Cells(Form.Article.Name).Value), Val(Row.Cells(Form.NetAmount.Name).Value)}, [Is].EqualTo({7, 600}))

        CellClick(Form.CGV, Form.Print, Row)
        Assert.That(Form.CrystalReportViewer1.Visible, [Is].True)
        Assert.That(Form.CrystalReportViewer1.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub OnlyRoutesWithUnloadedConsignmentsForTheirPlacesAreOfferedAndListed()
        ' Route R has one unloaded and one loaded consignment. RX has only a loaded one, and RY
        ' has a place but no consignments, so only R should be offered.
        Dim Unloaded As Integer = Bill("PAID", 100, 10, 1)
        Bill("PAID", 100, 10, 1, load:=Load(Today))
        Dim LoadedRoute As Integer = Group("ROUTE", Name & "RX")
        Bill("TOPAY", 100, 10, 1, Group("PLACES", Name & "PX", LoadedRoute), Load(Today))
        Group("PLACES", Name & "PY", Group("ROUTE", Name & "RY"))
        Dim Offered As New List(Of String)
        Using New Ui(Pick(Name, Offered))
            Ui.Click(Form.LPlace)
        End Using
        Assert.That(Offered, [Is].EqualTo({Name & "R"}))
        Assert.That(Listed(), [Is].EqualTo({Unloaded}))
    End Sub

    <Test>
    Public Sub SaveLoadIsRefusedUntilPlaceDriverAndLorryAreChosen()
        Dim Waiting As Integer = Bill("PAID", 100, 10, 1)
        ' Answers, in order: OK to the place message, route pick, OK to the driver message, driver
        ' pick, OK to the lorry message. Each save is refused for the first choice still missing,
        ' even with a row ticked.
        Using Answers As New Ui(DialogResult.OK, Pick(Name & "R"), DialogResult.OK, Pick(Name & "D"), DialogResult.OK)
            Ui.Click(Form.Label1)
            Ui.Click(Form.LPlace)
            Form.D_Grid.Rows(0).Cells(Form.Status.Name).Value = "1"
            Ui.Click(Form.Label1)
            Ui.Click(Form.LDriver)
            Ui.Click(Form.Label1)
            Assert.That(Answers.Messages.Where(Function(M) M.EndsWith("Must..")), [Is].EqualTo({"Place Must..", "Driver Must..", "Lorry Must.."}))
        End Using
        Assert.That(Loads(), [Is].EqualTo(0))
        Assert.That(Sql("Select LCVNo From Transaction_Header Where ID=@p0", Waiting), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test>
    Public Sub SavingWithNothingTickedLeavesNoLoadBehind()
        Dim Waiting As Integer = Bill("PAID", 100, 10, 1)
        ChooseAll()
        ' Yes answers any prompt; with nothing ticked no load row is written.
        Using New Ui(DialogResult.Yes)
            Ui.Click(Form.Label1)
        End Using
        Assert.That(Loads(), [Is].EqualTo(0))
        Assert.That(Sql("Select LCVNo From Transaction_Header Where ID=@p0", Waiting), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test>
    Public Sub ALoadOfTheChosenDatePrintsLrNumbersWithoutPrefixTamilPlacesAndTheLrcLine()
        ' A load dated yesterday holding three consignments: articles 5 + 2 + 1 = 8 and amount 500
        ' + 100 + 300 = 900.
        Dim Earlier As Integer = Load(Today.AddDays(-1))
        Bill("TOPAY", 500, 30, 5, load:=Earlier)
        Bill("PAID", 100, 20, 2, load:=Earlier)
        Bill("TOPAY", 300, 15, 1, load:=Earlier)
        Dim Day As Action(Of Form) = Sub(F)
                                         CType(F, DATESEARCH).MCalender.SetDate(Today.AddDays(-1))
                                         F.DialogResult = DialogResult.OK
                                     End Sub
        Using New Ui(Day)
            Ui.Click(Form.FDate)
        End Using
        Assert.That(Form.FDate.Text, [Is].EqualTo(Format(Today.AddDays(-1), "dd/MM/yyyy")))
        ' Reopening the date's calendar starts on the day just chosen.
        Assert.That(Ui.CalendarOpensOn(Form.FDate), [Is].EqualTo(Today.AddDays(-1)))
        Dim Row As DataGridViewRow = LoadRow(Earlier)
        Assert.That({Val(Row.Cells(Form.Article.Name).Value), Val(Row.Cells(Form.NetAmount.Name).Value)}, [Is].EqualTo({8, 900}))

        CellClick(Form.CGV, Form.Print, Row)
        Dim Printed As DataTable = Form.CrystalReportViewer1.ReportSource.Table
        ' The three bills took Seq-2, Seq-1 and Seq in insert order. The printed LR numbers are
        ' those bare numbers, for example 1232, 1233 and 1234.
        Dim First As Integer = Seq - 2
        Assert.That(Printed.Rows.Cast(Of DataRow).Select(Function(R) R("SNo") & " " & R("LRVNO") & " " & R("FromPlace") & ">" & R("TOPlace") & " " & R("Route")),
                    [Is].EqualTo({0, 1, 2}.Select(Function(I) I + 1 & " " & First + I & " த" & Name & "P>த" & Name & "P த" & Name & "R")))
        ' LRC totals by type: ToPay 30 + 15 = 45, Paid 20, Credit 0.
        Assert.That(Printed.Rows(0)("LRCMesage"), [Is].EqualTo("LRC:ToPay:45, Paid:20, Credit:0"))
    End Sub

    <Test>
    Public Sub RemovingALoadAsksFirstAndReleasesItsConsignments()
        Dim Removed As Integer = Load(Today)
        Dim Kept As Integer = Load(Today)
        Dim Released As Integer() = {Bill("PAID", 100, 10, 1, load:=Removed), Bill("CREDIT", 200, 10, 1, load:=Removed)}
        Bill("TOPAY", 300, 10, 1, load:=Kept)
        ' Refresh lists the loads inserted directly into the table.
        Ui.Click(Form.BTNRefresh)
        Using New Ui(DialogResult.No, DialogResult.Yes)
            CellClick(Form.CGV, Form.Delete, LoadRow(Removed))
            Assert.That(Sql("Select Count(*) From LoadChart Where ID=@p0", Removed), [Is].EqualTo(1))
            CellClick(Form.CGV, Form.Delete, LoadRow(Removed))
        End Using
        Assert.That(LoadRow(Removed), [Is].Null)
        Assert.That(LoadRow(Kept), [Is].Not.Null)
        Assert.That(Sql("Select Count(*) From LoadChart Where ID=@p0", Removed), [Is].EqualTo(0))
        ' Picking the route again relists consignments. The removed load's two must be back, while
        ' the one on the kept load stays out.
        Using New Ui(Pick(Name & "R"))
            Ui.Click(Form.LPlace)
        End Using
        Assert.That(Listed(), [Is].EquivalentTo(Released))
    End Sub
End Class
