Public Class frmSEARCH
    ' Set by the caller: SQL text whose #values# is replaced by the typed text.
    Public Query As String = ""
    ' Columns 0 and 1 of the chosen row, read by the caller after OK.
    Public SelectedID As String = ""
    Public SelectedName As String = ""

    Private Sub frmSEARCH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The grid is filled once with the empty text before anything is typed.
        TextBox1_TextChanged(sender, e)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Quotes are doubled because the text is placed inside a SQL string literal.
        DGV.DataSource = Get_Datatable(Query.Replace("#values#", TextBox1.Text.Replace("'", "''")))
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, DGV.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Call Choose()
        ElseIf sender Is TextBox1 AndAlso (e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up) AndAlso DGV.CurrentRow IsNot Nothing Then
            ' Up/Down move the grid selection while the caret stays in the text box.
            e.Handled = True
            Dim i As Integer = DGV.CurrentRow.Index + IIf(e.KeyCode = Keys.Down, 1, -1)
            If i >= 0 And i < DGV.Rows.Count Then DGV.CurrentCell = DGV.Rows(i).Cells(0)
        End If
    End Sub

    Private Sub DGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        If e.RowIndex >= 0 Then Call Choose()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Call Choose()
    End Sub

    Private Sub Choose()
        If DGV.CurrentRow Is Nothing Then Exit Sub
        SelectedID = DGV.CurrentRow.Cells(0).Value & ""
        SelectedName = DGV.CurrentRow.Cells(1).Value & ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
