' A date-picker dialog that closes by setting DialogResult: OK or Enter on the calendar accepts,
' Cancel rejects, and dragging the title label moves the window.
Imports System.Data.SqlClient
Imports System.IO
Public Class frmDate
    Public Const WM_NCLBUTTONDOWN = &HA1
    Public Const HTCaption = 2
    Dim List As New Hashtable
    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mouse capture is released first so that the window drag, not the label, receives the
            ' following mouse moves.
            TITLELabel.Capture = False
            ' Sending a non-client left-button-down with HTCaption to the default window procedure
            ' makes Windows treat the click as a click on the caption bar, so it starts its own
            ' window drag.
            Dim msg As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCaption), System.IntPtr.Zero)
            MyBase.DefWndProc(msg)
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MCalender.Font = New Font("Times New Roman", 11, FontStyle.Regular)

    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub frmDate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focusing the calendar on Shown lets arrow keys and Enter act on it at once.
        MCalender.Focus()

    End Sub

    Private Sub MCalender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MCalender.KeyDown
        ' Enter accepts the dialog just as btnOk does.
        If e.KeyCode = Keys.Enter Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
