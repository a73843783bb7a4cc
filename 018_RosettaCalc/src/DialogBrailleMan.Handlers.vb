Partial Class DialogBrailleMan
    Inherits System.Windows.Forms.Form

    Private Sub DataGridViewBM_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
        If e.Button <> MouseButtons.Left Then Exit Sub
        ' MouseMove compares grid coordinates, so the press point is taken in the grid, not the cell.
        mouseDownPoint = DataGridViewBM.PointToClient(Control.MousePosition)
        dragR = e.RowIndex
        dragC = e.ColumnIndex
    End Sub

End Class
