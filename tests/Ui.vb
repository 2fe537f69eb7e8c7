''' <summary>
''' Drives the program's forms as a user would: clicks and keys go through the controls' own
''' events, and the modal dialogs and message boxes that open meanwhile are answered in turn.
''' </summary>
Public Class Ui
    Implements IDisposable

    ''' <summary>The text of each message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Replies As Queue(Of Object)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Clock As New Timer With {.Interval = 20}

    ''' <summary>Each reply is a DialogResult, or an Action(Of Form) that fills the dialog and closes it.</summary>
    Public Sub New(ParamArray replies As Object())
        Me.Replies = New Queue(Of Object)(replies)
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not F.Modal OrElse Answered.Contains(F) Then Continue For
            Answered.Add(F)
            Dim Text As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(Text Is Nothing, F.Text, Text.GetValue(F)))
            Dim Reply As Object = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.OK)
            If TypeOf Reply Is DialogResult Then F.DialogResult = Reply Else DirectCast(Reply, Action(Of Form))(F)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub

    ''' <summary>Raises an event through the control's own protected On... method.</summary>
    Public Shared Sub Raise(control As Control, name As String, args As EventArgs)
        control.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    ''' <summary>
    ''' Answers a file or folder dialog. Mono shows it as a modal form of its own, whose "owner"
    ''' field is the dialog: the folder is set as its selected path, a file name typed into its
    ''' file name box, and its OK (accept) button clicked.
    ''' </summary>
    Public Shared Function Choose(chosen As String) As Action(Of Form)
        Return Sub(F)
                   Dim Dialog As Object = F.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
                   If TypeOf Dialog Is FolderBrowserDialog Then
                       Dialog.SelectedPath = chosen
                   Else
                       F.Controls.OfType(Of ComboBox).First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = chosen
                   End If
                   Ui.Click(F.AcceptButton)
               End Sub
    End Function

    Public Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Presses and releases the key.</summary>
    Public Shared Sub Key(control As Control, keyData As Keys)
        Raise(control, "OnKeyDown", New KeyEventArgs(keyData))
        Raise(control, "OnKeyUp", New KeyEventArgs(keyData))
    End Sub

    ''' <summary>Runs the work on a day-first (en-GB) machine, as an office in India sets its dates.</summary>
    Public Shared Sub DayFirst(work As Action)
        Dim Was As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            work()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Was
        End Try
    End Sub

    ''' <summary>Clicks a date label on a day-first machine and returns the day its calendar opens on; the calendar is cancelled.</summary>
    Public Shared Function CalendarOpensOn(label As Control) As Date
        Dim Shown As Date
        DayFirst(Sub()
                     Using New Ui(New Action(Of Form)(Sub(F)
                                                          Shown = CType(F, DATESEARCH).MCalender.SelectionStart
                                                          F.DialogResult = DialogResult.Cancel
                                                      End Sub))
                         Click(label)
                     End Using
                 End Sub)
        Return Shown
    End Function

    ''' <summary>Types the text one key at a time, as the keyboard would.</summary>
    Public Shared Sub Type(control As Control, text As String)
        For Each C As Char In text
            Dim Args As New KeyPressEventArgs(C)
            Raise(control, "OnKeyPress", Args)
            If Not Args.Handled Then
                Dim Box As TextBox = control
                Box.SelectedText = C
            End If
        Next
    End Sub
End Class
