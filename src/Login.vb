Public Class Login

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Settings.ConString = General_Class.GetConnectionString()
    End Sub

    ''' <summary>
    ''' The pair is checked against the Login table. A match puts that row's ID in
    ''' Mainform.M_UserID and shows Mainform; a wrong pair is refused and sets nothing.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ID As Integer = 0
        Try
            Using Cmd As New SqlClient.SqlCommand("Select ID from Login Where UserName=@UserName And Password=@Password", General_Class.Con_Open())
                Cmd.Parameters.AddWithValue("@UserName", TUserName.Text)
                Cmd.Parameters.AddWithValue("@Password", TPassword.Text)
                ID = Val(Cmd.ExecuteScalar() & "")
            End Using
        Catch ex As Exception
            General_Class.ConClosed()
        End Try
        If ID = 0 Then
            MsgBox("Invalid User Name or Password")
            TPassword.Focus()
            Exit Sub
        End If
        Mainform.M_UserID = ID
        Mainform.Show()
        Me.Hide()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
