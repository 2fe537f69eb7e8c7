''' <summary>
''' Marks the grid's blank entry row with a green "Save" cell. Loading enables row adding, and each
''' RowsAdded event restyles whichever row is currently the placeholder.
''' </summary>
Public Class frmNewbill
    Private Sub DGV_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        Try
            Dim I As Integer
            ' NewRowIndex targets the blank placeholder rather than e.RowIndex. If adding is off,
            ' it is -1, the indexer throws and the Catch absorbs it.
            I = DGV.NewRowIndex
            DGV.Rows(I).Cells(Save.Name).Style.BackColor = Color.Green
            DGV.Rows(I).Cells(Save.Name).Value = "Save"
        Catch ex As Exception
        End Try
    End Sub


    Private Sub frmNewbill_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub frmNewbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The placeholder row exists only while this is True.
            DGV.AllowUserToAddRows = True
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub DGV_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

End Class
