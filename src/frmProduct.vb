Imports System.Data.SqlClient
Public Class frmProduct

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Billing and receipts open this form with ShowDialog and store the product themselves.
        If Me.Modal Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
            Exit Sub
        End If
        ' Inside Config's panel the form stores the product and clears for the next one.
        If TName.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
        Try
            Using Cmd As New SqlCommand("Insert Into Product(Name,Amount)Values(@Name,@Amount)", General_Class.Con_Open())
                Cmd.Parameters.AddWithValue("@Name", TName.Text)
                Cmd.Parameters.AddWithValue("@Amount", CDec(Val(TRate.Text)))
                Cmd.ExecuteNonQuery()
            End Using
            MsgBox("Stored Successfully")
            TName.Clear() : TRate.Clear()
            TName.Focus()
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox("Stored Failure")
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
