''' <summary>
''' Dialog form for entering a name, phone and amount: Enter moves between fields, the focused field
''' is highlighted, the amount field gets focus on first display, and the two buttons report OK or
''' Cancel to the caller through DialogResult.
''' </summary>
Public Class frmCash
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Field_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TName.KeyDown, TPhone.KeyDown, TAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab keystroke, so focus moves to the next control in tab
            ' order.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub Field_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TName.Enter, TPhone.Enter, TAmount.Enter
        Try

            ' sender is an Object, so these property sets are late-bound and any failure is
            ' swallowed by the Catch.
            sender.Backcolor = Color.Green
            sender.Forecolor = Color.White


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Field_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TName.Leave, TPhone.Leave, TAmount.Leave
        Try

            ' Restores the colors replaced in Field_Enter.
            sender.ForeColor = Color.Black
            sender.Backcolor = Color.White


        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmCash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Runs on Shown because focus can only move to a control once the form is visible.
            TAmount.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' When the form is shown with ShowDialog, this value becomes that call's return value.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
