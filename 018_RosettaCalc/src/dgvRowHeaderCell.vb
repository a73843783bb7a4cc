Option Explicit On

Imports System
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Row header cell that is drawn without the focus rectangle.
''' </summary>
Public Class dgvRowHeaderCell
    Inherits DataGridViewRowHeaderCell
    Protected Overrides Sub Paint(ByVal graphics As System.Drawing.Graphics, ByVal clipBounds As System.Drawing.Rectangle, ByVal cellBounds As System.Drawing.Rectangle, ByVal rowIndex As Integer, ByVal cellState As System.Windows.Forms.DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As System.Windows.Forms.DataGridViewCellStyle, ByVal advancedBorderStyle As System.Windows.Forms.DataGridViewAdvancedBorderStyle, ByVal paintParts As System.Windows.Forms.DataGridViewPaintParts)
        ' Ignores the caller's paintParts and passes All without Focus, so every other part is
        ' always drawn but the focus cue never is.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, CType((DataGridViewPaintParts.All And Not DataGridViewPaintParts.Focus), System.Windows.Forms.DataGridViewPaintParts))
    End Sub
End Class
