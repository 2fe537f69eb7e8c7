' Shows a calendar dialog that closes with OK from its button or the Enter key, closes with Cancel
' from its button, and can be dragged by its title label.
Imports System.Drawing.Color
Imports System.Data.SqlClient


Public Class frmDatesearch
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Releasing capture and sending a caption click (HTCaption) to the default procedure
            ' lets Windows drag the whole form while the label is held.
            Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    Dim List As New Hashtable
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        
        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to its caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmDatesearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    
    Private Sub frmDatesearch_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        MCalender.Enabled = True
        ' Focus is set once the form is visible, so Enter reaches the calendar at once.
        MCalender.Focus()
    End Sub

    Private Sub MCalender_KeyDown(sender As Object, e As KeyEventArgs) Handles MCalender.KeyDown
        If e.KeyCode = Keys.Enter Then DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
