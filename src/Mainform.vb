' Main MDI shell of the program. On load it decides the licence state, and it may end the run if
' the trial limit is passed. It then adds a fixed home tab and reads company settings from the
' Login table into public fields. It calls Update_Database and fills the lookup tables used for
' Tamil typing and for numbers in words. Buttons and labels open the other screens as tabs in
' MDITab or as modal dialogs. Closing this form stops the whole application, and ENG2TAM must run
' only once per instance because it adds to TAMIL without clearing it.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

Partial Public Class Mainform
    ''' <summary>
    ''' Filled from Login.Prefix for row ID 1 during load. It stays "" if that read or any earlier
    ''' one fails.
    ''' </summary>
    Public MPrefix As String = ""
    ''' <summary>
    ''' Filled from Login.FromPlace for row ID 1. It stays 0 if the settings block fails at or
    ''' before that read.
    ''' </summary>
    Public MFromPlace As Integer = 0
    ''' <summary>
    ''' Login.CompanyName for row ID 1. It is set only after Prefix and FromPlace have been read
    ''' without error.
    ''' </summary>
    Public MCompanyname As String = ""
    ''' <summary>
    ''' Login.Address1 for row ID 1. It is the last of the four reads, so it is the first to stay ""
    ''' on an early failure.
    ''' </summary>
    Public MAddress As String = ""
    ''' <summary>
    ''' Mainform_Load does not set this field, so it holds 0 until something else assigns it.
    ''' </summary>
    Public M_UserID As Integer = 0

#Region "Tamil"
    ''' <summary>
    ''' Maps romanised keys to Tamil text. Hashtable compares string keys case-sensitively, so
    ''' "n"/"N", "l"/"L", "r"/"R" and "s"/"S" are separate entries with different letters. Add
    ''' throws ArgumentException on a repeated key, so every key here must be unique.
    ''' </summary>
    Public TAMIL As New Hashtable
    ''' <summary>
    ''' ENG2TAM adds nothing to this table, so it stays empty after load.
    ''' </summary>
    Public ENGLISH As New Hashtable
    ''' <summary>
    ''' Keys are Long values, and a boxed Integer never equals a boxed Long. A lookup such as
    ''' ArrWordList(5) finds nothing, while ArrWordList(5L) returns "Five ".
    ''' </summary>
    Public ArrWordList As New Hashtable
    ''' <summary>
    ''' Keys are strings, so lookups must use the digit text ("7", not 7). Keys starting with "0"
    ''' hold a second form of the same number with a different ending.
    ''' </summary>
    Public tArrWordList As New Hashtable
#End Region

    ''' <summary>
    ''' Licenceinfo overwrites this field and returns either "Trial" or the spelling "Enterprice".
    ''' Any comparison must use those exact strings, as the load handler does with "Trial".
    ''' </summary>
    Dim Licence As String = "Enterprice"
    ''' <summary>
    ''' End stops the whole application, not just this form, so closing the shell closes every tab
    ''' with it.
    ''' </summary>
    Private Sub Mainform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub
    ''' <summary>
    ''' The order matters here: licence check, home tab, settings reads and Update_Database, then
    ''' the lookup tables. A trial that is over closes the form before any tab or setting is loaded.
    ''' </summary>
    Private Sub Mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim L_Info As String

        ' Licenceinfo may show message boxes and the LICENSE dialog before the main window
        ' appears.
        L_Info = Licenceinfo()
        If L_Info = "Trial" Then
            Dim Trail As Integer
            ' The limit uses the highest ID in Transaction_Header, not a row count, so deleted
            ' rows still count. With a highest ID of 199 loading goes on; at 200 or more the form
            ' closes.
            Trail = General_Class.SingleInteger("Select Max(ID) From Transaction_Header")
            If Trail >= 200 Then
                ' Close raises FormClosing, whose handler runs End.
                Me.Close()
                MsgBox("Your Licence Expired")
            End If
        End If

        Try
            ' The home summary screen opens first, and its close button is hidden so it cannot be
            ' closed from its tab. Any error here is swallowed and the load carries on without it.
            Dim F2 As New Summaryform
            F2.Text = "TELVIRIX Home"
            ' Add returns the new tab page, and CloseButtonVisible is set on that returned page.
            Me.MDITab.TabPages.Add(F2).CloseButtonVisible = False
        Catch ex As Exception
        End Try

        Try
            ' All four settings come from the Login row with ID 1. A failure skips every read
            ' after it and Update_Database too. The fields then keep "" or 0, and the error is
            ' shown.
            MPrefix = General_Class.SingleString("Select Prefix from Login Where ID=1")
            MFromPlace = General_Class.SingleInteger("Select FromPlace from Login  Where ID=1 ")
            MCompanyname = General_Class.SingleString("Select CompanyName from Login  Where ID=1")
            MAddress = General_Class.SingleString("Select Address1 from Login  Where ID=1")
            General_Class.Update_Database()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Outside the Try, so an exception here is not caught like the reads above.
        ENG2TAM()
    End Sub
    ''' <summary>
    ''' Opens a new billing tab with its voucher label set from the database server's clock, not the
    ''' local one.
    ''' </summary>
    Private Sub BTN_Billing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Billing.Click
        Try
            Dim F2 As New Billingform
            ' CONVERT style 2 gives "yy.mm.dd", Left(…,5) keeps "yy.mm", and Replace turns it into
            ' "yy/mm".
            F2.L_V_No.Text = General_Class.SingleString("select Replace(Left(Convert(Nvarchar(20),getdate(),2),5),'.','/')")
            F2.Text = "Billing"
            ' Each click adds a new tab, and nothing checks for one already open. The other
            ' openers below work the same way. Errors while creating the form are shown and no
            ' tab appears.
            Me.MDITab.TabPages.Add(F2)
        Catch ex As Exception
            ' Unlike the other openers, billing reports its error to the user.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Errors here are swallowed by the empty Catch, so a form that fails to build simply gives no
    ''' tab. The Receipt, Expenses and Loadchart openers behave the same way.
    ''' </summary>
    Private Sub BTNConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNConfig.Click
        Try
            Dim F2 As New Config
            F2.Text = "Config"
            Me.MDITab.TabPages.Add(F2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReceipt.Click
        Try
            Dim F2 As New billingreceipt
            F2.Text = "Receipt"
            Me.MDITab.TabPages.Add(F2)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Label2 works as a button that opens the expenses screen in a new tab.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Try
            Dim F2 As New BillingExpenses
            F2.Text = "Expenses"
            Me.MDITab.TabPages.Add(F2)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the backup dialog modally rather than as a tab. Using disposes it once ShowDialog
    ''' returns, and any error is swallowed.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Try
            Using frm As New BACKUP_DB
                ' Server and company come from General_Class, and these fields and FILELOCATION2
                ' are then locked, so the user cannot change them.
                frm.SERVER_NAME.Text = General_Class.S_Servername

                ' ProcessMode "Save" is the value this opener passes to BACKUP_DB; what the dialog
                ' does with it lies inside that form.
                frm.ProcessMode = "Save"
                frm.Text = "BACKUP"
                frm.COMPANY_NAME.Text = General_Class.S_Company
                frm.COMPANY_NAME.Enabled = False
                frm.SERVER_NAME.Enabled = False
                frm.FILELOCATION2.Enabled = False

                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills TAMIL, ArrWordList and tArrWordList. The two word lists are cleared first, but TAMIL
    ''' is not, so a second call throws on the first repeated key ("1").
    ''' </summary>
    Public Sub ENG2TAM()
        ' Digits and punctuation map to themselves, so looking up any of these characters returns
        ' it unchanged.
        TAMIL.Add("1", "1")
        TAMIL.Add("2", "2")
        TAMIL.Add("3", "3")
        TAMIL.Add("4", "4")
        TAMIL.Add("5", "5")
        TAMIL.Add("6", "6")
        TAMIL.Add("7", "7")
        TAMIL.Add("8", "8")
        TAMIL.Add("9", "9")
        TAMIL.Add("0", "0")

        TAMIL.Add("+", "+")
        TAMIL.Add("=", "=")
        TAMIL.Add("-", "-")
        TAMIL.Add("_", "_")
        TAMIL.Add(")", ")")
        TAMIL.Add("(", "(")
        TAMIL.Add("*", "*")
        TAMIL.Add("&", "&")
        TAMIL.Add("^", "^")
        TAMIL.Add("%", "%")
        TAMIL.Add("$", "$")
        TAMIL.Add("#", "#")
        TAMIL.Add("@", "@")
        TAMIL.Add("!", "!")
        TAMIL.Add("`", "`")
        TAMIL.Add("~", "~")
        TAMIL.Add("\", "\")
        TAMIL.Add("|", "|")
        TAMIL.Add("[", "[")
        TAMIL.Add("]", "]")
        TAMIL.Add("{", "{")
        TAMIL.Add("}", "}")
        TAMIL.Add(":", ":")
        TAMIL.Add(";", ";")
        TAMIL.Add("<", "<")
        TAMIL.Add(">", ">")
        TAMIL.Add(".", ".")
        TAMIL.Add("?", "?")
        TAMIL.Add("/", "/")
        ' Single letters give short vowels and doubled letters give long ones. "A" is a second key
        ' for the same long a as "aa".
        TAMIL.Add("a", "அ")
        TAMIL.Add("aa", "ஆ")
        TAMIL.Add("A", "ஆ")
        TAMIL.Add("i", "இ")
        TAMIL.Add("ii", "ஈ")
        TAMIL.Add("u", "உ")
        TAMIL.Add("uu", "ஊ")
        TAMIL.Add("e", "எ")
        TAMIL.Add("ee", "ஏ")
        TAMIL.Add("ai", "ஐ")
        TAMIL.Add("o", "ஒ")
        TAMIL.Add("oo", "ஓ")
        TAMIL.Add("au", "ஔ")
        ' "q" is the only key for this letter.
        TAMIL.Add("q", "ஃ")
        'தமிழ் சொல் எழுத்துக்கள்
        TAMIL.Add("k", "க்")
        ' Every consonant block follows one pattern: the bare consonant key gives the form with
        ' the dead-consonant mark. Adding a, aa or A, i, ii, u, uu, e, ee, ai, o, oo or au gives
        ' each vowel sign. For example, "k" gives க், "ka" gives க, and both "kaa" and "kA" give
        ' கா.
        TAMIL.Add("ka", "க")
        TAMIL.Add("kaa", "கா")
        TAMIL.Add("kA", "கா")
        TAMIL.Add("ki", "கி")
        TAMIL.Add("kii", "கீ")
        TAMIL.Add("ku", "கு")
        TAMIL.Add("kuu", "கூ")
        TAMIL.Add("ke", "கெ")
        TAMIL.Add("kee", "கே")
        TAMIL.Add("kai", "கை")
        TAMIL.Add("ko", "கொ")
        TAMIL.Add("koo", "கோ")
        TAMIL.Add("kau", "கௌ")
        ' Several Latin spellings share one Tamil output: g/k, s/c, d/t, B/b/p/f, w/v and H/h each
        ' repeat the same letters.
        TAMIL.Add("g", "க்")
        TAMIL.Add("ga", "க")
        TAMIL.Add("gaa", "கா")
        TAMIL.Add("gA", "கா")
        TAMIL.Add("gi", "கி")
        TAMIL.Add("gii", "கீ")
        TAMIL.Add("gu", "கு")
        TAMIL.Add("guu", "கூ")
        TAMIL.Add("ge", "கெ")
        TAMIL.Add("gee", "கே")
        TAMIL.Add("gai", "கை")
        TAMIL.Add("go", "கொ")
        TAMIL.Add("goo", "கோ")
        TAMIL.Add("gau", "கௌ")

        ' Two-letter keys such as "ng", "nj", "nh", "th" and "sh" begin with letters that are also
        ' keys alone. How input text is split into keys decides which one is used; the table
        ' itself has no priority.
        TAMIL.Add("ng", "ங்")
        TAMIL.Add("nga", "ங")
        TAMIL.Add("ngaa", "ஙா")
        TAMIL.Add("ngA", "ஙா")
        TAMIL.Add("ngi", "ஙி")
        TAMIL.Add("ngii", "ஙீ")
        TAMIL.Add("ngu", "ஙு")
        TAMIL.Add("nguu", "ஙூ")
        TAMIL.Add("nge", "ஙெ")
        TAMIL.Add("ngee", "ஙே")
        TAMIL.Add("ngai", "ஙை")
        TAMIL.Add("ngo", "ஙொ")
        TAMIL.Add("ngoo", "ஙோ")
        TAMIL.Add("ngau", "ஙௌ")

        TAMIL.Add("c", "ச்")
        TAMIL.Add("ca", "ச")
        TAMIL.Add("caa", "சா")
        TAMIL.Add("cA", "சா")
        TAMIL.Add("ci", "சி")
        TAMIL.Add("cii", "சீ")
        TAMIL.Add("cu", "சு")
        TAMIL.Add("cuu", "சூ")
        TAMIL.Add("ce", "செ")
        TAMIL.Add("cee", "சே")
        TAMIL.Add("cai", "சை")
        TAMIL.Add("co", "சொ")
        TAMIL.Add("coo", "சோ")
        TAMIL.Add("cau", "சௌ")

        TAMIL.Add("s", "ச்")
        TAMIL.Add("sa", "ச")
        TAMIL.Add("saa", "சா")
        TAMIL.Add("sA", "சா")
        TAMIL.Add("si", "சி")
        TAMIL.Add("sii", "சீ")
        TAMIL.Add("su", "சு")
        TAMIL.Add("suu", "சூ")
        TAMIL.Add("se", "செ")
        TAMIL.Add("see", "சே")
        TAMIL.Add("sai", "சை")
        TAMIL.Add("so", "சொ")
        TAMIL.Add("soo", "சோ")
        TAMIL.Add("sau", "சௌ")

        TAMIL.Add("nj", "ஞ்")
        TAMIL.Add("nja", "ஞ")
        TAMIL.Add("njaa", "ஞா")
        TAMIL.Add("njA", "ஞா")
        TAMIL.Add("nji", "ஞி")
        TAMIL.Add("njii", "ஞீ")
        TAMIL.Add("nju", "ஞு")
        TAMIL.Add("njuu", "ஞூ")
        TAMIL.Add("nje", "ஞெ")
        TAMIL.Add("njee", "ஞே")
        TAMIL.Add("njai", "ஞை")
        TAMIL.Add("njo", "ஞொ")
        TAMIL.Add("njoo", "ஞோ")
        TAMIL.Add("njau", "ஞௌ")

        TAMIL.Add("t", "ட்")
        TAMIL.Add("ta", "ட")
        TAMIL.Add("taa", "டா")
        TAMIL.Add("tA", "டா")
        TAMIL.Add("ti", "டி")
        TAMIL.Add("tii", "டீ")
        TAMIL.Add("tu", "டு")
        TAMIL.Add("tuu", "டூ")
        TAMIL.Add("te", "டெ")
        TAMIL.Add("tee", "டே")
        TAMIL.Add("tai", "டை")
        TAMIL.Add("to", "டொ")
        TAMIL.Add("too", "டோ")
        TAMIL.Add("tau", "டௌ")

        TAMIL.Add("d", "ட்")
        TAMIL.Add("da", "ட")
        TAMIL.Add("daa", "டா")
        TAMIL.Add("dA", "டா")
        TAMIL.Add("di", "டி")
        TAMIL.Add("dii", "டீ")
        TAMIL.Add("du", "டு")
        TAMIL.Add("duu", "டூ")
        TAMIL.Add("de", "டெ")
        TAMIL.Add("dee", "டே")
        TAMIL.Add("dai", "டை")
        TAMIL.Add("do", "டொ")
        TAMIL.Add("doo", "டோ")
        TAMIL.Add("dau", "டௌ")

        ' Capital N, lower n and "nh" give three different letters, and capital L, R and S
        ' likewise differ from their lowercase keys.
        TAMIL.Add("N", "ண்")
        TAMIL.Add("Na", "ண")
        TAMIL.Add("Naa", "ணா")
        TAMIL.Add("NA", "ணா")
        TAMIL.Add("Ni", "ணி")
        TAMIL.Add("Nii", "ணீ")
        TAMIL.Add("Nu", "ணு")
        TAMIL.Add("Nuu", "ணூ")
        TAMIL.Add("Ne", "ணெ")
        TAMIL.Add("Nee", "ணே")
        TAMIL.Add("Nai", "ணை")
        TAMIL.Add("No", "ணொ")
        TAMIL.Add("Noo", "ணோ")
        TAMIL.Add("Nau", "ணௌ")

        TAMIL.Add("th", "த்")
        TAMIL.Add("tha", "த")
        TAMIL.Add("thaa", "தா")
        TAMIL.Add("thA", "தா")
        TAMIL.Add("thi", "தி")
        TAMIL.Add("thii", "தீ")
        TAMIL.Add("thu", "து")
        TAMIL.Add("thuu", "தூ")
        TAMIL.Add("the", "தெ")
        TAMIL.Add("thee", "தே")
        TAMIL.Add("thai", "தை")
        TAMIL.Add("tho", "தொ")
        TAMIL.Add("thoo", "தோ")
        TAMIL.Add("thau", "தௌ")

        TAMIL.Add("nh", "ந்")
        TAMIL.Add("nha", "ந")
        TAMIL.Add("nhaa", "நா")
        TAMIL.Add("nhA", "நா")
        TAMIL.Add("nhi", "நி")
        TAMIL.Add("nhii", "நீ")
        TAMIL.Add("nhu", "நு")
        TAMIL.Add("nhuu", "நூ")
        TAMIL.Add("nhe", "நெ")
        TAMIL.Add("nhee", "நே")
        TAMIL.Add("nhai", "நை")
        TAMIL.Add("nho", "நொ")
        TAMIL.Add("nhoo", "நோ")
        TAMIL.Add("nhau", "நௌ")

        TAMIL.Add("b", "ப்")
        TAMIL.Add("ba", "ப")
        TAMIL.Add("baa", "பா")
        TAMIL.Add("bA", "பா")
        TAMIL.Add("bi", "பி")
        TAMIL.Add("bii", "பீ")
        TAMIL.Add("bu", "பு")
        TAMIL.Add("buu", "பூ")
        TAMIL.Add("be", "பெ")
        TAMIL.Add("bee", "பே")
        TAMIL.Add("bai", "பை")
        TAMIL.Add("bo", "பொ")
        TAMIL.Add("boo", "போ")
        TAMIL.Add("bau", "பௌ")

        TAMIL.Add("B", "ப்")
        TAMIL.Add("Ba", "ப")
        TAMIL.Add("Baa", "பா")
        TAMIL.Add("BA", "பா")
        TAMIL.Add("Bi", "பி")
        TAMIL.Add("Bii", "பீ")
        TAMIL.Add("Bu", "பு")
        TAMIL.Add("Buu", "பூ")
        TAMIL.Add("Be", "பெ")
        TAMIL.Add("Bee", "பே")
        TAMIL.Add("Bai", "பை")
        TAMIL.Add("Bo", "பொ")
        TAMIL.Add("Boo", "போ")
        TAMIL.Add("Bau", "பௌ")

        TAMIL.Add("p", "ப்")
        TAMIL.Add("pa", "ப")
        TAMIL.Add("paa", "பா")
        TAMIL.Add("pA", "பா")
        TAMIL.Add("pi", "பி")
        TAMIL.Add("pii", "பீ")
        TAMIL.Add("pu", "பு")
        TAMIL.Add("puu", "பூ")
        TAMIL.Add("pe", "பெ")
        TAMIL.Add("pee", "பே")
        TAMIL.Add("pai", "பை")
        TAMIL.Add("po", "பொ")
        TAMIL.Add("poo", "போ")
        TAMIL.Add("pau", "பௌ")

        TAMIL.Add("f", "ப்")
        TAMIL.Add("fa", "ப")
        TAMIL.Add("faa", "பா")
        TAMIL.Add("fA", "பா")
        TAMIL.Add("fi", "பி")
        TAMIL.Add("fii", "பீ")
        TAMIL.Add("fu", "பு")
        TAMIL.Add("fuu", "பூ")
        TAMIL.Add("fe", "பெ")
        TAMIL.Add("fee", "பே")
        TAMIL.Add("fai", "பை")
        TAMIL.Add("fo", "பொ")
        TAMIL.Add("foo", "போ")
        TAMIL.Add("fau", "பௌ")

        TAMIL.Add("m", "ம்")
        TAMIL.Add("ma", "ம")
        TAMIL.Add("maa", "மா")
        TAMIL.Add("mA", "மா")
        TAMIL.Add("mi", "மி")
        TAMIL.Add("mii", "மீ")
        TAMIL.Add("mu", "மு")
        TAMIL.Add("muu", "மூ")
        TAMIL.Add("me", "மெ")
        TAMIL.Add("mee", "மே")
        TAMIL.Add("mai", "மை")
        TAMIL.Add("mo", "மொ")
        TAMIL.Add("moo", "மோ")
        TAMIL.Add("mau", "மௌ")
        TAMIL.Add("y", "ய்")
        TAMIL.Add("ya", "ய")
        TAMIL.Add("yaa", "யா")
        TAMIL.Add("yA", "யா")
        TAMIL.Add("yi", "யி")
        TAMIL.Add("yii", "யீ")
        TAMIL.Add("yu", "யு")
        TAMIL.Add("yuu", "யூ")
        TAMIL.Add("ye", "யெ")
        TAMIL.Add("yee", "யே")
        TAMIL.Add("yai", "யை")
        TAMIL.Add("yo", "யொ")
        TAMIL.Add("yoo", "யோ")
        TAMIL.Add("yau", "யௌ")

        TAMIL.Add("r", "ர்")
        TAMIL.Add("ra", "ர")
        TAMIL.Add("raa", "ரா")
        TAMIL.Add("rA", "ரா")
        TAMIL.Add("ri", "ரி")
        TAMIL.Add("rii", "ரீ")
        TAMIL.Add("ru", "ரு")
        TAMIL.Add("ruu", "ரூ")
        TAMIL.Add("re", "ரெ")
        TAMIL.Add("ree", "ரே")
        TAMIL.Add("rai", "ரை")
        TAMIL.Add("ro", "ரொ")
        TAMIL.Add("roo", "ரோ")
        TAMIL.Add("rau", "ரௌ")

        TAMIL.Add("l", "ல்")
        TAMIL.Add("la", "ல")
        TAMIL.Add("laa", "லா")
        TAMIL.Add("lA", "லா")
        TAMIL.Add("li", "லி")
        TAMIL.Add("lii", "லீ")
        TAMIL.Add("lu", "லு")
        TAMIL.Add("luu", "லூ")
        TAMIL.Add("le", "லெ")
        TAMIL.Add("lee", "லே")
        TAMIL.Add("lai", "லை")
        TAMIL.Add("lo", "லொ")
        TAMIL.Add("loo", "லோ")
        TAMIL.Add("lau", "லௌ")

        TAMIL.Add("v", "வ்")
        TAMIL.Add("va", "வ")
        TAMIL.Add("vaa", "வா")
        TAMIL.Add("vA", "வா")
        TAMIL.Add("vi", "வி")
        TAMIL.Add("vii", "வீ")
        TAMIL.Add("vu", "வு")
        TAMIL.Add("vuu", "வூ")
        TAMIL.Add("ve", "வெ")
        TAMIL.Add("vee", "வே")
        TAMIL.Add("vai", "வை")
        TAMIL.Add("vo", "வொ")
        TAMIL.Add("voo", "வோ")
        TAMIL.Add("vau", "வௌ")

        TAMIL.Add("w", "வ்")
        TAMIL.Add("wa", "வ")
        TAMIL.Add("waa", "வா")
        TAMIL.Add("wA", "வா")
        TAMIL.Add("wi", "வி")
        TAMIL.Add("wii", "வீ")
        TAMIL.Add("wu", "வு")
        TAMIL.Add("wuu", "வூ")
        TAMIL.Add("we", "வெ")
        TAMIL.Add("wee", "வே")
        TAMIL.Add("wai", "வை")
        TAMIL.Add("wo", "வொ")
        TAMIL.Add("woo", "வோ")
        TAMIL.Add("wau", "வௌ")

        TAMIL.Add("z", "ழ்")
        TAMIL.Add("za", "ழ")
        TAMIL.Add("zaa", "ழா")
        TAMIL.Add("zA", "ழா")
        TAMIL.Add("zi", "ழி")
        TAMIL.Add("zii", "ழீ")
        TAMIL.Add("zu", "ழு")
        TAMIL.Add("zuu", "ழூ")
        TAMIL.Add("ze", "ழெ")
        TAMIL.Add("zee", "ழே")
        TAMIL.Add("zai", "ழை")
        TAMIL.Add("zo", "ழொ")
        TAMIL.Add("zoo", "ழோ")
        TAMIL.Add("zau", "ழௌ")

        TAMIL.Add("L", "ள்")
        TAMIL.Add("La", "ள")
        TAMIL.Add("Laa", "ளா")
        TAMIL.Add("LA", "ளா")
        TAMIL.Add("Li", "ளி")
        TAMIL.Add("Lii", "ளீ")
        TAMIL.Add("Lu", "ளு")
        TAMIL.Add("Luu", "ளூ")
        TAMIL.Add("Le", "ளெ")
        TAMIL.Add("Lee", "ளே")
        TAMIL.Add("Lai", "ளை")
        TAMIL.Add("Lo", "ளொ")
        TAMIL.Add("Loo", "ளோ")
        TAMIL.Add("Lau", "ளௌ")

        TAMIL.Add("R", "ற்")
        TAMIL.Add("Ra", "ற")
        TAMIL.Add("Raa", "றா")
        TAMIL.Add("RA", "றா")
        TAMIL.Add("Ri", "றி")
        TAMIL.Add("Rii", "றீ")
        TAMIL.Add("Ru", "று")
        TAMIL.Add("Ruu", "றூ")
        TAMIL.Add("Re", "றெ")
        TAMIL.Add("Ree", "றே")
        TAMIL.Add("Rai", "றை")
        TAMIL.Add("Ro", "றொ")
        TAMIL.Add("Roo", "றோ")
        TAMIL.Add("Rau", "றௌ")

        TAMIL.Add("n", "ன்")
        TAMIL.Add("na", "ன")
        TAMIL.Add("naa", "னா")
        TAMIL.Add("nA", "னா")
        TAMIL.Add("ni", "னி")
        TAMIL.Add("nii", "னீ")
        TAMIL.Add("nu", "னு")
        TAMIL.Add("nuu", "னூ")
        TAMIL.Add("ne", "னெ")
        TAMIL.Add("nee", "னே")
        TAMIL.Add("nai", "னை")
        TAMIL.Add("no", "னொ")
        TAMIL.Add("noo", "னோ")
        TAMIL.Add("nau", "னௌ")

        TAMIL.Add("S", "ஸ்")
        TAMIL.Add("Sa", "ஸ")
        TAMIL.Add("Saa", "ஸா")
        TAMIL.Add("SA", "ஸா")
        TAMIL.Add("Si", "ஸி")
        TAMIL.Add("Sii", "ஸீ")
        TAMIL.Add("Su", "ஸு")
        TAMIL.Add("Suu", "ஸூ")
        TAMIL.Add("Se", "ஸெ")
        TAMIL.Add("See", "ஸே")
        TAMIL.Add("Sai", "ஸை")
        TAMIL.Add("So", "ஸொ")
        TAMIL.Add("Soo", "ஸோ")
        TAMIL.Add("Sau", "ஸௌ")

        TAMIL.Add("h", "ஹ்")
        TAMIL.Add("ha", "ஹ")
        TAMIL.Add("haa", "ஹா")
        TAMIL.Add("hA", "ஹா")
        TAMIL.Add("hi", "ஹி")
        TAMIL.Add("hii", "ஹீ")
        TAMIL.Add("hu", "ஹு")
        TAMIL.Add("huu", "ஹூ")
        TAMIL.Add("he", "ஹெ")
        TAMIL.Add("hee", "ஹே")
        TAMIL.Add("hai", "ஹை")
        TAMIL.Add("ho", "ஹொ")
        TAMIL.Add("hoo", "ஹோ")
        TAMIL.Add("hau", "ஹௌ")

        TAMIL.Add("H", "ஹ்")
        TAMIL.Add("Ha", "ஹ")
        TAMIL.Add("Haa", "ஹா")
        TAMIL.Add("HA", "ஹா")
        TAMIL.Add("Hi", "ஹி")
        TAMIL.Add("Hii", "ஹீ")
        TAMIL.Add("Hu", "ஹு")
        TAMIL.Add("Huu", "ஹூ")
        TAMIL.Add("He", "ஹெ")
        TAMIL.Add("Hee", "ஹே")
        TAMIL.Add("Hai", "ஹை")
        TAMIL.Add("Ho", "ஹொ")
        TAMIL.Add("Hoo", "ஹோ")
        TAMIL.Add("Hau", "ஹௌ")

        TAMIL.Add("j", "ஜ்")
        TAMIL.Add("ja", "ஜ")
        TAMIL.Add("jaa", "ஜா")
        TAMIL.Add("jA", "ஜா")
        TAMIL.Add("ji", "ஜி")
        TAMIL.Add("jii", "ஜீ")
        TAMIL.Add("ju", "ஜு")
        TAMIL.Add("juu", "ஜூ")
        TAMIL.Add("je", "ஜெ")
        TAMIL.Add("jee", "ஜே")
        TAMIL.Add("jai", "ஜை")
        TAMIL.Add("jo", "ஜொ")
        TAMIL.Add("joo", "ஜோ")
        TAMIL.Add("jau", "ஜௌ")

        ' Unlike the earlier blocks, the sh, Sh and x blocks have no key ending in capital A. Only
        ' their "aa" spelling gives the long a.
        TAMIL.Add("sh", "ஷ்")
        TAMIL.Add("sha", "ஷ")
        TAMIL.Add("shaa", "ஷா")
        TAMIL.Add("shi", "ஷி")
        TAMIL.Add("shii", "ஷீ")
        TAMIL.Add("shu", "ஷு")
        TAMIL.Add("shuu", "ஷூ")
        TAMIL.Add("she", "ஷெ")
        TAMIL.Add("shee", "ஷே")
        TAMIL.Add("shai", "ஷை")
        TAMIL.Add("sho", "ஷொ")
        TAMIL.Add("shoo", "ஷோ")
        TAMIL.Add("shau", "ஷௌ")

        ' "Sh" and "x" lead to the same conjunct, so both blocks hold identical values.
        TAMIL.Add("Sh", "க்ஷ்")
        TAMIL.Add("Sha", "க்ஷ")
        TAMIL.Add("Shaa", "க்ஷா")
        TAMIL.Add("Shi", "க்ஷி")
        TAMIL.Add("Shii", "க்ஷீ")
        TAMIL.Add("Shu", "க்ஷு")
        TAMIL.Add("Shuu", "க்ஷூ")
        TAMIL.Add("She", "க்ஷெ")
        TAMIL.Add("Shee", "க்ஷே")
        TAMIL.Add("Shai", "க்ஷை")
        TAMIL.Add("Sho", "க்ஷொ")
        TAMIL.Add("Shoo", "க்ஷோ")
        TAMIL.Add("Shau", "க்ஷௌ")

        TAMIL.Add("x", "க்ஷ்")
        TAMIL.Add("xa", "க்ஷ")
        TAMIL.Add("xaa", "க்ஷா")
        TAMIL.Add("xi", "க்ஷி")
        TAMIL.Add("xii", "க்ஷீ")
        TAMIL.Add("xu", "க்ஷு")
        TAMIL.Add("xuu", "க்ஷூ")
        TAMIL.Add("xe", "க்ஷெ")
        TAMIL.Add("xee", "க்ஷே")
        TAMIL.Add("xai", "க்ஷை")
        TAMIL.Add("xo", "க்ஷொ")
        TAMIL.Add("xoo", "க்ஷோ")
        TAMIL.Add("xau", "க்ஷௌ")

        ' "shr" gives a whole conjunct and shares its first two letters with the "sh" block.
        TAMIL.Add("shr", "ஸ்ரீ")


        ''''''''''''''''''''''''''''''''''''''''''''
        'One To Thousand
        ''''''''''''''''''''''''''''''''''''''''''''
        ArrWordList.Clear()
        ' Zero maps to "", so adding the word for a zero part adds nothing. Every other word ends
        ' in a space, so joining entries needs no separator: 20L then 1L gives "Twenty One ".
        ArrWordList.Add(0L, "")
        ArrWordList.Add(1L, "One ")
        ArrWordList.Add(2L, "Two ")
        ArrWordList.Add(3L, "Three ")
        ArrWordList.Add(4L, "Four ")
        ArrWordList.Add(5L, "Five ")
        ArrWordList.Add(6L, "Six ")
        ArrWordList.Add(7L, "Seven ")
        ArrWordList.Add(8L, "Eight ")
        ArrWordList.Add(9L, "Nine ")

        ' Only 0–20 and whole tens have entries, so 45 must be built from 40L and 5L: "Forty Five
        ' ".
        ArrWordList.Add(10L, "Ten ")
        ArrWordList.Add(11L, "Eleven ")
        ArrWordList.Add(12L, "Twelve ")
        ArrWordList.Add(13L, "Thirteen ")
        ArrWordList.Add(14L, "Fourteen ")
        ArrWordList.Add(15L, "Fifteen ")
        ArrWordList.Add(16L, "Sixteen ")
        ArrWordList.Add(17L, "Seventeen ")
        ArrWordList.Add(18L, "Eighteen ")
        ArrWordList.Add(19L, "Nineteen ")
        ArrWordList.Add(20L, "Twenty ")
        ArrWordList.Add(30L, "Thirty ")
        ArrWordList.Add(40L, "Forty ")
        ArrWordList.Add(50L, "Fifty ")
        ArrWordList.Add(60L, "Sixty ")
        ArrWordList.Add(70L, "Seventy ")
        ArrWordList.Add(80L, "Eighty ")
        ArrWordList.Add(90L, "Ninety ")
        ' A single "Hundred " entry serves all hundreds, so 300 is "Three " plus "Hundred ".
        ArrWordList.Add(100L, "Hundred ")

        ArrWordList.Add(1000L, "Thousand ")
        ' Above thousand the place values grow by 100 each step (10^5, 10^7, 10^9, 10^11),
        ' following Indian grouping. For example, 150000 is "One " "Lakh " "Fifty " "Thousand ".
        ArrWordList.Add(100000L, "Lakh ")
        ArrWordList.Add(10000000L, "Crore ")
        ArrWordList.Add(1000000000L, "Arab ")
        ArrWordList.Add(100000000000L, "Kharab ")
        tArrWordList.Clear()
        ' There is no key for zero here, unlike ArrWordList, so a lookup of "0" finds nothing.
        tArrWordList.Add("1", "ஒன்று ")
        tArrWordList.Add("2", "இரண்டு ")
        tArrWordList.Add("3", "மூன்று ")
        tArrWordList.Add("4", "நான்கு ")
        tArrWordList.Add("5", "ஐந்து ")
        tArrWordList.Add("6", "ஆறு ")
        tArrWordList.Add("7", "ஏழு ")
        tArrWordList.Add("8", "எட்டு ")
        tArrWordList.Add("9", "ஒன்பது ")
        tArrWordList.Add("10", "பத்து ")
        tArrWordList.Add("11", "பதினொன்று ")
        tArrWordList.Add("12", "பன்னிரெண்டு ")
        tArrWordList.Add("13", "பதிமூன்று ")
        tArrWordList.Add("14", "பதிநான்கு ")
        tArrWordList.Add("15", "பதினைந்து ")
        tArrWordList.Add("16", "பதினாறு ")
        tArrWordList.Add("17", "பதினேழு ")
        tArrWordList.Add("18", "பதினெட்டு ")
        tArrWordList.Add("19", "பத்தொன்பது ")

        tArrWordList.Add("20", "இருபது ")
        tArrWordList.Add("30", "முப்பது ")
        tArrWordList.Add("40", "நாப்பது ")
        tArrWordList.Add("50", "ஐம்பது ")
        tArrWordList.Add("60", "அறுபது ")
        tArrWordList.Add("70", "எழுபது ")
        tArrWordList.Add("80", "எண்பது ")
        tArrWordList.Add("90", "தொண்ணூறு ")

        ' Tamil has its own word for each hundred from 100 to 900, where the English list has only
        ' "Hundred".
        tArrWordList.Add("100", "நூறு ")
        tArrWordList.Add("200", "இருநூறு ")
        tArrWordList.Add("300", "முந்நூறு ")
        tArrWordList.Add("400", "நாநூறு ")
        tArrWordList.Add("500", "ஐநூறு ")
        tArrWordList.Add("600", "அறுநூறு ")
        tArrWordList.Add("700", "எழுநூறு ")
        tArrWordList.Add("800", "எண்நூறு ")
        tArrWordList.Add("900", "தொள்ளாயிரம் ")

        tArrWordList.Add("1000", "ஆயிரம் ")
        tArrWordList.Add("100000", "லட்சம் ")
        tArrWordList.Add("10000000", "கோடி ")
        tArrWordList.Add("1000000000", "கராட் ")
        tArrWordList.Add("100000000000", "மராட் ")


        ' The "0"-prefixed keys repeat the tens, hundreds and place values with a different
        ' ending; no such second form exists for 1–19.
        tArrWordList.Add("020", "இருபத்து ")
        tArrWordList.Add("030", "முப்பத்து ")
        tArrWordList.Add("040", "நாப்பத்து ")
        tArrWordList.Add("050", "ஐம்பத்து ")
        tArrWordList.Add("060", "அறுபத்து ")
        tArrWordList.Add("070", "எழுபத்து ")
        tArrWordList.Add("080", "எண்பத்து ")
        tArrWordList.Add("090", "தொண்ணூற்று ")

        tArrWordList.Add("0100", "நூற்று ")
        tArrWordList.Add("0200", "இருநூற்று ")
        tArrWordList.Add("0300", "முந்நூற்று ")
        tArrWordList.Add("0400", "நாநூற்று ")
        tArrWordList.Add("0500", "ஐநூற்று ")
        tArrWordList.Add("0600", "அறுநூற்று ")
        tArrWordList.Add("0700", "எழுநூற்று ")
        tArrWordList.Add("0800", "எண்நூற்று ")
        tArrWordList.Add("0900", "தொள்ளாயிரத்து ")

        ' Place-value keys carry the same "0" prefix, so the second form of 1000 is looked up as
        ' "01000".
        tArrWordList.Add("01000", "ஆயிரத்து ")
        tArrWordList.Add("0100000", "லட்சத்து ")
        tArrWordList.Add("010000000", "கோடியே ")
        tArrWordList.Add("01000000000", "கராட்டியே ")
        tArrWordList.Add("0100000000000", "மராட்டியே ")

    End Sub
    ''' <summary>
    ''' Label4 opens the load chart screen in a new tab.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Try
            Dim F2 As New LoadChart
            F2.Text = "Loadchart"
            Me.MDITab.TabPages.Add(F2)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the Tamil form modally. There is no Try here, so an error while creating or showing it
    ''' is not caught in this handler.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim tu As New Tamil
        tu.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns "Trial" or "Enterprice" and stores the same value in Licence. It sets "Trial" first
    ''' so every early Return yields it. When CheckSecurity returns True, no dialog is shown and the
    ''' result is "Enterprice".
    ''' </summary>
    Function Licenceinfo() As String
        Licence = "Trial"
        If General_Class.CheckSecurity() = False Then
            ' When Find_TrialExpired returns False, the LICENSE dialog opens at once with the
            ' expired message. Only OK from it leads to the "Enterprice" result.
            If General_Class.Find_TrialExpired() = False Then
                Dim frm As New LICENSE
                frm.LabelName.Text = "Trial Version Expired,Please Activate"
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    MsgBox("Enjoy Enterprise Version")
                Else
                    Return Licence
                End If
            Else
                ' When Find_TrialExpired returns True, the user chooses. Yes keeps the trial and
                ' returns "Trial", while No opens the LICENSE dialog, which decides as in the
                ' branch above.
                If MsgBox("Will You Continue Trial Version?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Dim frm As New LICENSE
                    frm.LabelName.Text = "Trial Version Expired,Please Activate"
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        MsgBox("Enjoy Enterprise Version")
                    Else
                        Return Licence
                    End If
                Else
                    Return Licence
                End If
            End If
        End If
        ' Reached only when CheckSecurity is True or a LICENSE dialog returned OK.
        Licence = "Enterprice"
        ' Assigning to the function name sets the return value, the same as Return Licence.
        Licenceinfo = Licence
    End Function

End Class
