Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx531 As System.Windows.Forms.Label
    Friend WithEvents LBxx532 As System.Windows.Forms.Label
    Friend WithEvents LBxx533 As System.Windows.Forms.Label
    Friend WithEvents LBxx534 As System.Windows.Forms.Label
    Friend WithEvents LBxx535 As System.Windows.Forms.Label
    Friend WithEvents LBxx542 As System.Windows.Forms.Label
    Friend WithEvents LBxx543 As System.Windows.Forms.Label
    Friend WithEvents LBxx544 As System.Windows.Forms.Label
    Friend WithEvents LBxx545 As System.Windows.Forms.Label
    Friend WithEvents LBxx546 As System.Windows.Forms.Label
    Friend WithEvents LBxx547 As System.Windows.Forms.Label
    Friend WithEvents LBxx548 As System.Windows.Forms.Label
    Friend WithEvents LBxx549 As System.Windows.Forms.Label
    Friend WithEvents LBxx550 As System.Windows.Forms.Label
    Friend WithEvents LBxx551 As System.Windows.Forms.Label
    Friend WithEvents LBxx552 As System.Windows.Forms.Label
    Friend WithEvents LBxx553 As System.Windows.Forms.Label
    Friend WithEvents LBxx554 As System.Windows.Forms.Label
    Friend WithEvents LBxx555 As System.Windows.Forms.Label
    Friend WithEvents LBxx556 As System.Windows.Forms.Label
    Friend WithEvents LBxx557 As System.Windows.Forms.Label
    Friend WithEvents LBxx558 As System.Windows.Forms.Label
    Friend WithEvents LBxx559 As System.Windows.Forms.Label
    Friend WithEvents LBxx560 As System.Windows.Forms.Label
    Friend WithEvents LBxx561 As System.Windows.Forms.Label
    Friend WithEvents LBxx562 As System.Windows.Forms.Label
    Friend WithEvents LBxx563 As System.Windows.Forms.Label
    Friend WithEvents LBxx564 As System.Windows.Forms.Label
    Friend WithEvents LBxx565 As System.Windows.Forms.Label
    Friend WithEvents LBxx566 As System.Windows.Forms.Label
    Friend WithEvents LBxx567 As System.Windows.Forms.Label
    Friend WithEvents LBxx568 As System.Windows.Forms.Label
    Friend WithEvents LBxx569 As System.Windows.Forms.Label
    Friend WithEvents LBxx570 As System.Windows.Forms.Label
    Friend WithEvents LBxx571 As System.Windows.Forms.Label
    Friend WithEvents LBxx572 As System.Windows.Forms.Label
    Friend WithEvents LBxx573 As System.Windows.Forms.Label
    Friend WithEvents LBxx574 As System.Windows.Forms.Label
    Friend WithEvents LBxx575 As System.Windows.Forms.Label
    Friend WithEvents LBxx576 As System.Windows.Forms.Label
    Friend WithEvents LBxx577 As System.Windows.Forms.Label
    Friend WithEvents LBxx578 As System.Windows.Forms.Label
    Friend WithEvents LBxx579 As System.Windows.Forms.Label
    Friend WithEvents LBxx580 As System.Windows.Forms.Label

    Dim dtViewSC As DataView
    Dim dtRowSC As DataRow
    Dim dtViewNB As DataView
    Dim dtRowNB As DataRow

    Private Sub DataGridViewSCNB_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridViewSC.CellMouseDown, DataGridViewNB.CellMouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        ' MouseMove compares grid coordinates, so the press point is taken in the grid, not the cell.
        mouseDownPoint = CType(sender, DataGridView).PointToClient(Control.MousePosition)
        dragR = e.RowIndex
        dragC = e.ColumnIndex
        ' QueryContinueDrag cancels and DragDrop ignores a drag unless dragging is set.
        dragging = True
        ' which is True for a drag inside DataGridViewNB, False for one from DataGridViewSC.
        which = (sender Is DataGridViewNB)
    End Sub
End Class
