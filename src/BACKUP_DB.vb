''' <summary>
''' Backs up the SQL Server database named by the COMPANY_NAME text to a timestamped .bak file in
''' the folder picked through the browse button. Start acts only when ProcessMode is "Save". On
''' success the dialog closes with OK; on failure the connection is closed and the dialog stays
''' open.
''' </summary>
Public Class BACKUP_DB
    ' Set by the caller; "Save" backs the company database up into the chosen folder.
    Public ProcessMode As String = ""

    Private Sub BTN_Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Browse.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then FILELOCATION.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub BTN_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Start.Click
        If ProcessMode = "Save" Then
            ' One file per run: company_yyyyMMdd_HHmmss.bak in the chosen folder.
            FILELOCATION2.Text = System.IO.Path.Combine(FILELOCATION.Text, COMPANY_NAME.Text & "_" & Format(Now, "yyyyMMdd_HHmmss") & ".bak")
            Try
                ' Closing brackets in the company name are doubled so the name stays one bracketed
                ' identifier; the target path goes in as a parameter.
                Using Cmd As New SqlClient.SqlCommand("BACKUP DATABASE [" & COMPANY_NAME.Text.Replace("]", "]]") & "] TO DISK=@Disk", Con_Open())
                    Cmd.Parameters.AddWithValue("@Disk", FILELOCATION2.Text)
                    Cmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                ConClosed()
                MsgBox("Backup failed", MsgBoxStyle.Critical)
                Exit Sub
            End Try
            MsgBox("Backup completed")
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
