''' <summary>
''' The grid used across the forms. It is a plain DataGridView; the forms hook its events.
''' </summary>
Public Class MyDataGridView
    Inherits DataGridView
End Class
