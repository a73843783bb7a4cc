Partial Class DialogBrailleAdd
    Inherits System.Windows.Forms.Form

    Private Sub DataGridViewBA_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
        If e.Button <> MouseButtons.Left Then Exit Sub
        ' MouseMove compares grid coordinates, so the press point is taken in the grid, not the cell.
        mouseDownPoint = DataGridViewBA.PointToClient(Control.MousePosition)
        dragR = e.RowIndex
        dragC = e.ColumnIndex
    End Sub

End Class
