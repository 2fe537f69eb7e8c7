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

    Public ReadOnly Property Main As Mainform
        Get
            If VelvoVex.My.MyProject.Forms.Mainform.M_UserName = 0 Then SignIn(FirstUser, FirstPassword, DialogResult.Yes)
            Return VelvoVex.My.MyProject.Forms.Mainform
        End Get
    End Property
End Module
