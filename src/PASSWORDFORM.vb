''' <summary>
''' Asks for the password before a bill is edited. The caller compares TextBox1 itself.
''' </summary>
Public Class PASSWORDFORM

End Class
