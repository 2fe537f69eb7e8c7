''' <summary>
''' A dialog for entering an expense. Enter in the narration or amount box moves focus onward. Those
''' boxes turn green with white text while focused and revert on leaving. The vehicle control gets
''' focus once the form appears. The two buttons close the form with OK or Cancel as the result the
''' caller reads.
''' </summary>
Public Class frmExpenses

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Field_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Narrations.KeyDown, TAmount.KeyDown
        ' Sending a Tab keystroke moves focus to the next control in tab order.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub Field_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmount.Enter, Narrations.Enter
        Try
            ' Sender is typed Object, so these property sets are late-bound, and any failure is
            ' swallowed.
            sender.Backcolor = Color.Green
            sender.Forecolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Field_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmount.Leave, Narrations.Leave

        Try
            sender.ForeColor = Color.Black
            sender.Backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmExpenses_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Shown fires after the form is first displayed, when focus can be set.
            Vehicle.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
