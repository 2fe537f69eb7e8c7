''' <summary>
''' Modal dialog for picking a date on a month calendar: OK, Cancel or Enter on the calendar closes
''' it with that result, and dragging the title label moves the window.
''' </summary>
Public Class frmMonthSearch
    Public Const WM_NCLBUTTONDOWN As Int32 = &HA1
    Public Const HTCaption As Int32 = &H2
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture must be released first, or the label keeps the mouse and the system move
            ' loop never starts.
            TITLELabel.Capture = False
            ' Sending a caption-area button press to the default handler makes Windows move the
            ' window as though its title bar were dragged.
            Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
    Private List As New Hashtable
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and returns OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmMonthSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmMonthSearch_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        MCalender.Enabled = True
        ' Focus goes to the calendar once visible so arrow keys and Enter reach it directly.
        MCalender.Focus()
    End Sub

    Private Sub MCalender_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MCalender.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
