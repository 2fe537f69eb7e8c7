''' <summary>
''' Signs in once through the Login window, as the program starts (the trial prompt answered
''' Yes), and hands on the default Mainform that the program shows.
''' </summary>
Public Module Session
    Public Const FirstUser As String = "admin"
    Public Const FirstPassword As String = "admin"

    Public Function SignIn(userName As String, password As String, ParamArray replies As Object()) As Ui
        Dim Window As New Login
        Window.Show()
        Window.TUserName.Text = userName
        Window.TPassword.Text = password
        Dim Answers As New Ui(replies)
        Using Answers
            Window.OK_Button.PerformClick()
        End Using
        Return Answers
    End Function

    ''' <summary>Runs a statement on the test database with the values @p0, @p1, ... and returns its first value.</summary>
    Public Function Sql(text As String, ParamArray values As Object()) As Object
        Using Con As New SqlConnection(General_Class.GetConnectionString()), Cmd As New SqlCommand(text, Con)
            For i As Integer = 0 To values.Length - 1
                Cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Con.Open()
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    Public Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Raises a Mainform button and hands on the form of the tab it opens.</summary>
    Public Function Opened(Of T As Form)(button As Control) As T
        Ui.Click(button)
        Return Main.MDITab.TabPages(Main.MDITab.TabPages.Count - 1).Form
    End Function

    Public ReadOnly Property Main As Mainform
        Get
            If VelvoVex.My.MyProject.Forms.Mainform.M_UserID = 0 Then SignIn(FirstUser, FirstPassword, DialogResult.Yes)
            Return VelvoVex.My.MyProject.Forms.Mainform
        End Get
    End Property
End Module

''' <summary>
''' Signs in before any test runs, so that no test's answers are taken by the sign-in's dialogs.
''' </summary>
<SetUpFixture>
Public Class SignedInFirst
    <OneTimeSetUp>
    Public Sub SignIn()
        Assert.That(Main.M_UserID, [Is].EqualTo(1))
    End Sub
End Class
