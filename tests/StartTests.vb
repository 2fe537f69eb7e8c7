''' <summary>
''' Checks that a wrong password keeps the user ID at 0 with an "Invalid" message, then that a
''' correct sign-in shows Mainform with Summaryform as its first tab.
''' </summary>
<TestFixture>
Public Class StartTests

    <Test>
    Public Sub SignInOpensMainformWithTheHomeTabAndAWrongPasswordIsRefused()
        VelvoVex.My.MyProject.Forms.Mainform.M_UserID = 0
        ' OK answers the refusal's message box.
        Dim Refused As Ui = SignIn(FirstUser, "wrong", DialogResult.OK)
        Assert.That(VelvoVex.My.MyProject.Forms.Mainform.M_UserID, [Is].EqualTo(0))
        Assert.That(Refused.Messages, Has.Some.Contains("Invalid"))

        Dim M As Mainform = Main
        Assert.That(M.M_UserID, [Is].EqualTo(1))
        Assert.That(M.Visible, [Is].True)
        Assert.That(M.MDITab.TabPages(0).Form, [Is].InstanceOf(Of Summaryform))
    End Sub
End Class
