''' <summary>
''' A TextBox that turns the Latin keys typed into Tamil through Mainform.TAMIL. The keys of the
''' word being typed are kept, and the word is written anew on every key, the longest key first:
''' "kaa" gives கா, "nhaan" gives நான். Keys missing from the table pass through as typed.
''' Ctrl pressed and released on its own switches the box between Tamil and Latin typing.
''' </summary>
Public Class Tamiltxt
    Inherits TextBox

    Dim Word As String = ""
    Dim Shown As Integer = 0
    Dim LatinTyping As Boolean = False
    Dim CtrlAlone As Boolean = False

    Public Shared Function ToTamil(ByVal Latin As String) As String
        Dim Result As New System.Text.StringBuilder
        Dim I As Integer = 0
        While I < Latin.Length
            Dim Length As Integer = Latin.Length - I
            While Length > 1 AndAlso Not Mainform.TAMIL.ContainsKey(Latin.Substring(I, Length))
                Length -= 1
            End While
            Dim Key As String = Latin.Substring(I, Length)
            Result.Append(If(Mainform.TAMIL.ContainsKey(Key), Mainform.TAMIL(Key), Key))
            I += Length
        End While
        Return Result.ToString
    End Function

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If LatinTyping OrElse Not Mainform.TAMIL.ContainsKey(e.KeyChar.ToString) Then
            Word = ""
            Shown = 0
            MyBase.OnKeyPress(e)
            Return
        End If
        Word &= e.KeyChar
        Dim Start As Integer = Math.Max(SelectionStart - Shown, 0)
        SelectionLength += SelectionStart - Start
        SelectionStart = Start
        SelectedText = ToTamil(Word)
        Shown = SelectionStart - Start
        e.Handled = True
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Back OrElse e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Left OrElse e.KeyCode = Keys.Right OrElse e.KeyCode = Keys.Home OrElse e.KeyCode = Keys.End Then Word = "" : Shown = 0
        CtrlAlone = e.KeyCode = Keys.ControlKey
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.ControlKey AndAlso CtrlAlone Then LatinTyping = Not LatinTyping : Word = "" : Shown = 0
        CtrlAlone = False
        MyBase.OnKeyUp(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        Word = ""
        Shown = 0
        MyBase.OnMouseDown(e)
    End Sub
End Class
