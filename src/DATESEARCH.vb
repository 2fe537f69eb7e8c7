''' <summary>
''' A dialog for picking a date on a calendar: Enter in the calendar or the OK button closes it with
''' OK, and Cancel closes it with Cancel. Dragging the title label moves the window, and the
''' calendar gets its font on load and keyboard focus once shown.
''' </summary>
Public Class DATESEARCH
    Dim List As New Hashtable
    Public Const WM_NCLBUTTONDOWN As Int32 = &HA1
    Public Const HTCaption As Int32 = &H2

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The label's mouse capture is released first so the window's own drag handling can
            ' take the mouse.
            Me.TITLELabel.Capture = False
            ' Posing the press as a left click on the caption lets Windows run its normal window
            ' drag from the label.
            Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Setting DialogResult on a modally shown form closes it and returns this value to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub DATESEARCH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MCalender.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular)
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub DATESEARCH_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set on Shown, so arrow keys and Enter reach the calendar at once.
        MCalender.Focus()
    End Sub
    Private Sub MCalender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MCalender.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
