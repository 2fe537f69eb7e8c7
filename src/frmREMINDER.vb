Public Class frmREMINDER
    ' Tag is set by the caller: 0 for a new reminder, else the ID of the Reminder row to edit.

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim HT As New Hashtable
        HT.Add("@Date", DateTimePicker1.Value.Date)
        HT.Add("@Particular", TextBox1.Text)
        If Val(Me.Tag) = 0 Then
            ' A new reminder belongs to the signed-in user, whose alerts (Alert_List) show it.
            HT.Add("@Username", Mainform.M_UserID)
            Cmd_ExecuteParameter("Insert Into Reminder(Date,Particular,Username)Values(@Date,@Particular,@Username)", HT)
        Else
            HT.Add("@ID", CInt(Val(Me.Tag)))
            Cmd_ExecuteParameter("Update Reminder Set Date=@Date,Particular=@Particular Where ID=@ID", HT)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
