''' <summary>
''' The backup dialog (BACKUP_DB), the Tamil typing pad (Tamil, Tamiltxt) and the licence
''' dialog (LICENSE), opened from Mainform as a user opens them.
''' </summary>
<TestFixture>
Public Class BackupTamilLicenceTests
    Private Folder As String, Label As String, Check As String

    ''' <summary>Signs in first (the trial prompt answered Yes) and makes an empty folder.</summary>
    <SetUp>
    Public Sub NewFolder()
        Assert.That(Main.M_UserID, [Is].EqualTo(1))
        Folder = Path.Combine(Path.GetTempPath(), "velvovex-i9-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
    End Sub

    <TearDown>
    Public Sub DropFolder()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Answers a dialog by running the given clicks once its own message loop runs (so that the
    ''' dialogs they open are answered by the next replies), then closes it if it is still open.
    ''' </summary>
    Private Shared Function Later(Of T As Form)(clicks As Action(Of T)) As Action(Of Form)
        Return Sub(F) F.BeginInvoke(Sub()
                                        clicks(F)
                                        If F.Visible Then F.DialogResult = DialogResult.Cancel
                                    End Sub)
    End Function

    ' ---- Backup ----

    <Test>
    Public Sub BackUpWritesTheCompanyDatabaseIntoTheChosenFolder()
        Dim Marker As String = "i9-" & Guid.NewGuid().ToString("N")
        Using Cmd As New SqlCommand("Insert Into GroupInfo(GroupInfo,Name) Values('PLACES',@p0)", General_Class.Con_Open())
            Cmd.Parameters.AddWithValue("@p0", Marker)
            Cmd.ExecuteNonQuery()
        End Using
        Dim Shown As String() = Nothing, Greyed As Boolean() = Nothing, Result As DialogResult
        Using Answers As New Ui(Later(Of BACKUP_DB)(Sub(B)
                                                       Shown = {B.SERVER_NAME.Text, B.COMPANY_NAME.Text}
                                                       Greyed = {B.SERVER_NAME.Enabled, B.COMPANY_NAME.Enabled, B.FILELOCATION2.Enabled}
                                                       Ui.Click(B.BTN_Browse)
                                                       Ui.Click(B.BTN_Start)
                                                       Result = B.DialogResult
                                                   End Sub), Ui.Choose(Folder), DialogResult.OK)
            Ui.Click(Main.Label3)
            Assert.That(Answers.Messages.Last(), [Is].EqualTo("Backup completed"))
        End Using
        Dim ServerCompany As String() = File.ReadAllText(Path.Combine(Application.StartupPath, "backupdata.txt")).Split(","c)
        Assert.That(Shown, [Is].EqualTo(ServerCompany))
        Assert.That(Greyed, [Is].All.False)
        Assert.That(Result, [Is].EqualTo(DialogResult.OK))
        Dim Files As String() = Directory.GetFiles(Folder)
        Assert.That(Files, Has.Length.EqualTo(1))
        StringAssert.IsMatch("^" & ServerCompany(1) & "_\d{8}_\d{6}\.bak$", Path.GetFileName(Files(0)))
        Dim Dump As String = File.ReadAllText(Files(0))
        StringAssert.Contains("CREATE TABLE", Dump)
        StringAssert.Contains(Marker, Dump)
    End Sub

    <Test>
    Public Sub BackUpIntoAMissingFolderSaysItFailedAndTheDialogStaysOpen()
        Dim Missing As String = Path.Combine(Folder, "missing"), StillOpen As Boolean
        Using Answers As New Ui(Later(Of BACKUP_DB)(Sub(B)
                                                       B.FILELOCATION.Text = Missing
                                                       Ui.Click(B.BTN_Start)
                                                       StillOpen = B.Visible AndAlso B.DialogResult = DialogResult.None
                                                   End Sub), DialogResult.OK)
            Ui.Click(Main.Label3)
            Assert.That(Answers.Messages.Last(), [Is].EqualTo("Backup failed"))
        End Using
        Assert.That(StillOpen, [Is].True)
        Assert.That(Directory.Exists(Missing), [Is].False)
        Assert.That(Directory.GetFiles(Folder), [Is].Empty)
    End Sub

    ' ---- Tamil ----

    ''' <summary>Opens the Tamil pad from Mainform's Tamil label, types each text or presses each key, and returns the pad's text after each.</summary>
    Private Shared Function TypeOnPad(ParamArray keys As Object()) As List(Of String)
        Dim Texts As New List(Of String)
        Using New Ui(New Action(Of Form)(Sub(F)
                                              Dim Box As Tamiltxt = CType(F, Tamil).Tamiltxt1
                                              For Each K As Object In keys
                                                  If TypeOf K Is Keys Then Ui.Key(Box, K) Else Ui.Type(Box, K)
                                                  Texts.Add(Box.Text)
                                              Next
                                              F.DialogResult = DialogResult.Cancel
                                          End Sub))
            Ui.Click(Main.Label5)
        End Using
        Return Texts
    End Function

    <Test>
    Public Sub TamilPadAndTheBillingNameBoxesTurnTypedLatinIntoTamil()
        Assert.That(TypeOnPad("ammaa thamiz naan 12!, ok."), [Is].EqualTo({"அம்மா தமிழ் னான் 12!, ஒக்."}))

        Dim F As Billingform = Opened(Of Billingform)(Main.BTN_Billing)
        Ui.Type(F.TCustomer, "thamiz")
        Ui.Type(F.ConSignee, "ammaa")
        Assert.That({F.TCustomer.Text, F.ConSignee.Text}, [Is].EqualTo({"தமிழ்", "அம்மா"}))
    End Sub

    ''' <summary>
    ''' The word is written anew on each key by its longest keys: "n" is ன், "nh" ந், "nhaa" நா.
    ''' A key missing from the table (Z, space) passes through and starts a new word, and so does a
    ''' key that moves the caret.
    ''' </summary>
    <Test>
    Public Sub EachKeyRewritesTheWordByItsLongestKeysAndOtherKeysEndTheWord()
        Assert.That(TypeOnPad("n", "h", "a", "a", "n", " kaa", "Za", "q", "k", Keys.Left, "a"),
                    [Is].EqualTo({"ன்", "ந்", "ந", "நா", "நான்", "நான் கா", "நான் காZஅ", "நான் காZஅஃ", "நான் காZஅஃக்", "நான் காZஅஃக்", "நான் காZஅஃக்அ"}))
    End Sub

    ' ---- Licence ----

    ''' <summary>
    ''' Runs the licence check as Mainform's load runs it (there is no licence file here), answers
    ''' the trial prompt No, clicks a button of the licence dialog and chooses the file.
    ''' </summary>
    Private Function Licence(button As Func(Of LICENSE, Button), chosen As String) As Ui
        Dim Answers As New Ui(DialogResult.No, Later(Of LICENSE)(Sub(L)
                                                                     Label = L.LabelName.Text
                                                                     Ui.Click(button(L))
                                                                 End Sub), Ui.Choose(chosen), DialogResult.OK)
        Using Answers
            Check = Main.Licenceinfo()
        End Using
        Return Answers
    End Function

    <Test>
    Public Sub TrialAnsweredNoOpensTheLicenceDialogWhoseExportWritesThisMachinesKey()
        Dim Key As String = Path.Combine(Folder, "machine.dll")
        Dim Answers As Ui = Licence(Function(L) L.BTN_EXPORT, Key)
        Assert.That(Answers.Messages.First(), [Is].EqualTo("Will You Continue Trial Version?"))
        Assert.That(Label, [Is].EqualTo("Trial Version Expired,Please Activate"))
        Assert.That(File.ReadAllText(Key), [Is].EqualTo(General_Class.Sys_Security()).And.Match("^[0-9a-f]{32}$"))
        Assert.That(Check, [Is].EqualTo("Trial"))
    End Sub

    ''' <summary>A file that is not this machine's licence key, not even the exported machine key, is refused.</summary>
    <TestCase("not a key")>
    <TestCase(Nothing)>
    Public Sub AKeyFileThatDoesNotMatchIsRefusedAndTheTrialStays(content As String)
        Dim Wrong As String = Path.Combine(Folder, "wrong.dll")
        File.WriteAllText(Wrong, If(content, General_Class.Sys_Security()))
        Assert.That(Licence(Function(L) L.BTN_LicenceKey, Wrong).Messages.Last(), [Is].EqualTo("Invalid File Try Again!"))
        Assert.That(Check, [Is].EqualTo("Trial"))
        Assert.That(File.Exists(Path.Combine(Application.StartupPath, "mscorsql.dll")), [Is].False)
        Assert.That(General_Class.CheckSecurity(), [Is].False)
    End Sub
End Class
