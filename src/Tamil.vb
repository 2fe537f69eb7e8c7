''' <summary>
''' On load, compares the Tag value with "tamil"; neither outcome runs any code.
''' </summary>
Public Class Tamil

    Private Sub Tamil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Tag = "tamil" Then
        End If

    End Sub
End Class
