' Supplies a DataGridView button column whose cells can be shown as disabled. The column installs
' a disable-capable cell as its template, and the grid makes each new cell by cloning it. Clone
' carries Enabled across, and Paint draws a greyed button whenever Enabled is False. Enabled only
' changes drawing: clicks still go through the base cell, and setting it does not repaint the cell
' by itself.
Option Explicit On

Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles

Public Class DataGridViewDisableButtonColumn
    Inherits DataGridViewButtonColumn

    Public Sub New()
        ' New rows copy this template, so every cell of the column is a
        ' DataGridViewDisableButtonCell.
        Me.CellTemplate = New DataGridViewDisableButtonCell
    End Sub
End Class

Public Class DataGridViewDisableButtonCell
    Inherits DataGridViewButtonCell

    Private enabledValue As Boolean
    Public Property Enabled() As Boolean
        Get
            Return enabledValue
        End Get
        Set(ByVal value As Boolean)
            enabledValue = value
        End Set
    End Property

    ' Override the Clone method so that the Enabled property is copied.
    Public Overrides Function Clone() As Object
        ' MyBase.Clone builds a fresh cell through the constructor, which would reset Enabled to
        ' True; copying it here keeps a disabled template or cell disabled in its copies.
        Dim dataGridViewCell As DataGridViewDisableButtonCell =
            CType(MyBase.Clone(), DataGridViewDisableButtonCell)
        dataGridViewCell.Enabled = Me.Enabled
        Return dataGridViewCell
    End Function

    Public Sub New()
        ' Enable cell by default.
        Me.enabledValue = True

    End Sub

    Protected Overrides Sub Paint( _
        ByVal graphics As System.Drawing.Graphics, _
        ByVal clipBounds As System.Drawing.Rectangle, _
        ByVal cellBounds As System.Drawing.Rectangle, _
        ByVal rowIndex As Integer, _
        ByVal elementState As DataGridViewElementStates, _
        ByVal value As Object, _
        ByVal formattedValue As Object, _
        ByVal errorText As String, _
        ByVal cellStyle As DataGridViewCellStyle, _
        ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, _
        ByVal paintParts As DataGridViewPaintParts)

        ' The disabled path replaces the base painting entirely, so no hover or pressed state is
        ' drawn; background and border are drawn only when paintParts asks for them.
        If Not enabledValue Then
            ' Draw the cell background, if specified.
            If (paintParts And DataGridViewPaintParts.Background) = _
                DataGridViewPaintParts.Background Then

                Dim cellBackground As New SolidBrush(cellStyle.BackColor)
                graphics.FillRectangle(cellBackground, cellBounds)
                cellBackground.Dispose()
            End If

            ' Draw the cell borders, if specified.
            If (paintParts And DataGridViewPaintParts.Border) = _
                DataGridViewPaintParts.Border Then

                Me.PaintBorder(graphics, clipBounds, cellBounds, _
                    cellStyle, advancedBorderStyle)
            End If


            ' Adjust the cell bounds for the rendering of the button.
            Dim buttonArea As Rectangle = cellBounds
            ' BorderWidths returns the left and top widths in X and Y and the right and bottom
            ' widths in Width and Height; e.g. widths 0, 0, 1, 1 turn a 100×22 cell into a 99×21
            ' button at the same origin.
            Dim buttonAdjustment As Rectangle = _
                Me.BorderWidths(advancedBorderStyle)
            buttonArea.X += buttonAdjustment.X
            buttonArea.Y += buttonAdjustment.Y
            buttonArea.Height -= buttonAdjustment.Height
            buttonArea.Width -= buttonAdjustment.Width

            ' Draw the disabled button.
            ButtonRenderer.DrawButton(graphics, buttonArea, _
                PushButtonState.Disabled)
            ' Draw the disabled button text.
            If TypeOf (Me.FormattedValue) Is String Then
                ' Only string values get text, drawn in grey over the whole button area in the
                ' grid's font rather than the cell style's font.
                TextRenderer.DrawText(graphics, _
                    CStr(Me.FormattedValue), _
                    Me.DataGridView.Font, _
                    buttonArea, _
                    SystemColors.GrayText)
            End If
        Else
            ' Draw the cell as enabled, using base class functionality.
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, _
                elementState, value, formattedValue, errorText, _
                cellStyle, advancedBorderStyle, paintParts)
        End If

    End Sub

End Class
