' Exports a machine key from General_Class.Sys_Security to a user-chosen file, and accepts a
' license file only when its full text equals General_Class.Get_Security of that key, then stores
' it via WriteSecurity.
Imports System.IO

Public Class LICENSE

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_LicenceKey.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "Library(*.dll)|*.dll"

        If openFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim reader As StreamReader
            reader = New StreamReader(openFileDialog.FileName)
            ' The entire file text, including any trailing newline, is compared, so the file must
            ' hold exactly the expected string.
            Dim Key As String = reader.ReadToEnd()
            Dim SecurityKey As String = General_Class.Sys_Security()
            If Key = General_Class.Get_Security(SecurityKey) Then
                General_Class.WriteSecurity(Key)
                ' Setting DialogResult closes the form when it is shown modally and tells the
                ' caller the license was accepted.
                DialogResult = Windows.Forms.DialogResult.OK
            Else
                MsgBox("Invalid File Try Again!", MsgBoxStyle.OkOnly)
            End If

        End If
      
    End Sub

    Private Sub BTN_EXPORT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_EXPORT.Click
        ' Any exception from the dialog or file writing is caught and discarded, so a failed
        ' export shows no message.
        Try
            Dim myStreamWriter As StreamWriter
            Dim mySaveFileDialog As New SaveFileDialog
            mySaveFileDialog.Filter = "Library(*.dll)|*.dll"
            If mySaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                myStreamWriter = New StreamWriter(mySaveFileDialog.FileName)
                Dim SecurityKey As String = General_Class.Sys_Security()
                myStreamWriter.Write(SecurityKey)
                myStreamWriter.Close()
            End If
        Catch ex As Exception
        Finally
        End Try
    End Sub
End Class
