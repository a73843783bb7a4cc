' Paints two custom button faces on the settings form as a preview of the chosen cursor shape.
' Each handler picks an outline by the UFOshape code and strokes it twice, first with a wide
' dark-gray pen and then with a one-pixel black pen. It then may fill a glyph path (pointA or
' pointB) that is scaled, rotated and moved into place for that shape. Both read shared form state
' (Initialized, UFOshape, the BTN and UFO dimensions, Asz and the glyph check boxes and radio
' buttons) and dispose every brush and pen they create.
Imports System.Drawing.Drawing2D

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the outline for the current shape, then fills pointA rotated 180 degrees, scaled by i
    ''' and offset by the Mtx, Mty and MtAdjustment values minus ExSize.
    ''' </summary>
    Private Sub ExButtonBR_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
        ' Painting can happen before setup is done, so nothing is read from the dimensions or
        ' controls until Initialized is True.
        If Initialized = False Then Exit Sub
        Dim myE As ExButton
        myE = ExButtonBR
        Dim foreColorBrush As New SolidBrush(myE.ForeColor)
        Dim i As Single
        Dim Mtx As Integer
        Dim Mty As Integer
        Dim MtAdjustment As Integer = 0
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim ExSize As Single
        ' Only the codes "4", "5", "9", "8" and "0" draw an outline; any other value leaves the
        ' face blank.
        Select Case UFOshape
            Case "4"
                ' Traces an L: the BTNpt3 square with the BTNdiffer square at its top-left corner
                ' cut away. This shape gets only the thin black border.
                Dim p() As Point = New Point() {New Point(0, BTNdiffer), New Point(0, BTNpt3), New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0), New Point(BTNdiffer, 0), New Point(BTNdiffer, BTNdiffer)}
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "5"
                Dim p() As Point = New Point() {New Point(0, BTNrt2), New Point(UFOpt3 - BTNpt3, UFOpt3 + UFOrt2 - BTNpt3), New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOpt3 - BTNpt3), New Point(BTNrt2, 0)}
                ' The 4-pixel gray stroke goes first, and the 1-pixel black stroke follows on the
                ' same path. Pens are centred on the path, so the black line sits in the middle of
                ' the gray band.
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "9"
                ' Here "/" yields Double, and each coordinate is narrowed to Integer for Point
                ' with round-half-to-even (3.5 becomes 4, 2.5 becomes 2), so odd sizes can shift a
                ' vertex by one pixel.
                Dim p() As Point = New Point() {New Point(0, BTNsize / 2 - BTNpt3 / 2), New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, UFOpt3 + UFOrt2 + UFOpt3 / 2), New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3 + UFOrt2), New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, (UFOpt3 + UFOrt2) / 2), New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, (BTNpt3 + BTNrt2) / 2), New Point((BTNpt3 + BTNrt2) / 2, BTNsize / 2 - BTNpt3)}
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "8"
                Dim p() As Point = New Point() {New Point(0, BTNpt3), New Point(BTNdiffer, BTNpt3 + BTNmargin), New Point(BTNdiffer + UFOpt3, BTNdiffer), New Point(BTNpt3, 0)}
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "0"
                ' The "0" outline is a ring sector made of two lines meeting at pCtr plus an outer
                ' and an inner arc.
                Dim pLL As Point = New Point(BTNdiffer + BTNdiffRnd + UFOpt3, BTNdiffer + BTNdiffRnd)
                Dim pLR As Point = New Point(BTNdiffer + BTNdiffRnd, BTNdiffer + BTNdiffRnd + UFOpt3)
                Dim pCtr As Point = New Point(BTNdiffer + BTNdiffRnd - UFOrt2 / 2, BTNdiffer + BTNdiffRnd - UFOrt2 / 2)
                ' Both ellipse rectangles start at minus K toward the top-left, where K = UFOpt3 +
                ' UFOrt2 - BTNdiffer - BTNdiffRnd. The outer one is UFOsize square and the inner
                ' one BTNsize square, moved in by BTNmargin.
                Dim bounds2 As System.Drawing.Rectangle = New System.Drawing.Rectangle(0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), UFOsize, UFOsize)
                Dim bounds1 As System.Drawing.Rectangle = New System.Drawing.Rectangle(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNsize, BTNsize)
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(pen, pLL, pCtr)
                e.Graphics.DrawLine(pen, pLR, pCtr)
                ' GDI+ angles run clockwise from +x. A start of 67.5 with sweep -45 covers 67.5
                ' back to 22.5, the same span the inner arc covers forward, so both arcs are
                ' centred on 45 degrees, down and right on screen.
                e.Graphics.DrawArc(pen, bounds2, 67.5, -45)
                e.Graphics.DrawArc(pen, bounds1, 22.5, 45)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawLine(borderpen, pLL, pCtr)
                e.Graphics.DrawLine(borderpen, pLR, pCtr)
                e.Graphics.DrawArc(borderpen, bounds2, 67.5, -45)
                e.Graphics.DrawArc(borderpen, bounds1, 22.5, 45)
                borderpen.Dispose()
        End Select
        ' With an unmatched shape the offsets stay zero and i stays 0, so the scale below
        ' collapses the glyph to nothing visible.
        Mtx = 0
        Mty = 0
        Select Case UFOshape
            Case "4"
                Mtx = BTNdiffer
                Mty = BTNdiffer
                MtAdjustment = BTNmargin / 2
                ' BTNmargin / UFOpt3 is floating division, so a zero UFOpt3 gives Infinity rather
                ' than an exception. Example: BTNmargin 30, UFOpt3 60, Asz 1 gives ExSize 0.5 × 1
                ' × 10 = 5, or 19 with centering.
                ExSize = CSng(BTNmargin / UFOpt3 * Asz * 10)
                If CheckBoxCharXROS_Centering.Checked = True Then ExSize = CSng(BTNmargin / UFOpt3 * Asz * 38)
                ' i is the glyph's uniform scale. With the same numbers it is 0.5 × 0.45 = 0.225,
                ' and 0.3375 once Bigger multiplies it by 1.5.
                i = CDbl(BTNmargin / UFOpt3 * 0.45F)
            Case "5"
                Mtx = UFOpt3 - BTNpt3
                Mty = UFOpt3 - BTNpt3
                MtAdjustment = UFOrt2 / 2
                ExSize = CSng(BTNmargin / UFOpt3 * Asz * 25)
                If CheckBoxCharXROS_Centering.Checked = True Then ExSize = CSng(BTNmargin / UFOpt3 * Asz * 39)
                i = CDbl(BTNmargin / UFOpt3 * 0.32F)
            Case "9"
                Mtx = UFOrt2
                ' Only this shape gives Mtx and Mty different values. Note that in the translate
                ' below Mty feeds the horizontal offset and Mtx the vertical one.
                Mty = UFOrt2 - (BTNpt3 + BTNrt2) / 2
                MtAdjustment = UFOpt3
                ExSize = CSng(BTNmargin / UFOpt3 * Asz * 35.5)
                If CheckBoxCharXROS_Centering.Checked = True Then ExSize = CSng(BTNmargin / UFOpt3 * Asz * 62)
                i = CDbl(BTNmargin / UFOpt3 * 0.38F)
            Case "8"
                Mtx = BTNdiffer
                Mty = BTNdiffer
                MtAdjustment = UFOpt3 / 2
                ExSize = CSng(BTNmargin / UFOpt3 * Asz * 35.5)
                If CheckBoxCharXROS_Centering.Checked = True Then ExSize = CSng(BTNmargin / UFOpt3 * Asz * 58)
                i = CDbl(BTNmargin / UFOpt3 * 0.4F)
            Case "0"
                Mtx = BTNdiffer + BTNdiffRnd
                Mty = BTNdiffer + BTNdiffRnd
                MtAdjustment = UFOpt3 / 2
                ExSize = CSng(BTNmargin / UFOpt3 * Asz * 35.5)
                If CheckBoxCharXROS_Centering.Checked = True Then ExSize = CSng(BTNmargin / UFOpt3 * Asz * 58)
                i = CDbl(BTNmargin / UFOpt3 * 0.4F)
        End Select
        If CheckBoxCharXROS_Bigger.Checked = True Then i = i * 1.5F
        ' And evaluates both operands, so Tag.ToString runs even when None is selected, and Tag
        ' must therefore be non-Nothing. Empty tag text suppresses the glyph.
        If RadioButtonCharXROS_None.Checked = False And CStr(myE.Tag.ToString) <> "" Then
            Dim myPath As GraphicsPath = New GraphicsPath()
            myPath.AddPolygon(pointA)
            ' Clearing any prior transform makes the translation relative to the button's own
            ' origin.
            e.Graphics.ResetTransform()
            ' Each call prepends, so path points are scaled by i first, then rotated about the
            ' path origin, then shifted. Example for "4" with BTNdiffer 20, BTNmargin 30 and
            ' ExSize 5: MtAdjustment is 15, so the origin lands at (30, 30).
            e.Graphics.TranslateTransform(MtAdjustment + Mty - ExSize, MtAdjustment + Mtx - ExSize)
            e.Graphics.RotateTransform(180)
            e.Graphics.ScaleTransform(i, i)
            e.Graphics.FillPath(foreColorBrush, myPath)
            ' Reset so later drawing on this Graphics is not rotated or scaled.
            e.Graphics.ResetTransform()
            myPath.Dispose()
        End If
        foreColorBrush.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the outline for the current shape, then fills pointB rotated 135 degrees and scaled by
    ''' d. It is centred vertically at half the button height, and its horizontal position depends
    ''' on the shape.
    ''' </summary>
    Private Sub ExButtonMR_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Exit Sub
        Dim myE As ExButton
        myE = ExButtonMR
        Dim foreColorBrush As New SolidBrush(myE.ForeColor)
        Dim w As Single
        Dim d As Single
        Dim MtAdjustment As Integer = 0
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        ' Integer here, unlike the Single in the other handler, so half-values assigned below are
        ' rounded.
        Dim ExSize As Integer
        Select Case UFOshape
            Case "4"
                ' A plain BTNmargin-wide, BTNpt3-tall rectangle with only the black border.
                Dim p() As Point = New Point() {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNmargin, BTNpt3), New Point(BTNmargin, 0)}
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "5"
                ' At height UFOpt3 the left side notches inward to x = BTNpt3 and the right side
                ' comes to a point at x = BTNmargin + BTNpt3.
                Dim p() As Point = New Point() {New Point(0, UFOpt3 - BTNpt3), New Point(BTNpt3, UFOpt3), New Point(0, UFOpt3 + BTNpt3), New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 * 2), New Point(BTNmargin + BTNpt3, UFOpt3), New Point(BTNmargin + BTNpt3 - UFOpt3, 0)}
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "9"
                Dim p() As Point = New Point() {New Point(0, (UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2), New Point(BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2), New Point(0, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2), New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, UFOpt3 + UFOrt2), New Point(BTNpt3 / 2 + BTNmargin, (UFOpt3 + UFOrt2) / 2), New Point(BTNmargin + BTNpt3 / 2 - UFOpt3 / 2, 0)}
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "8"
                Dim p() As Point = New Point() {New Point(0, BTNdiffer), New Point(0, BTNdiffer + BTNrt2), New Point(BTNmargin, UFOrt2), New Point(BTNmargin, 0)}
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(pen, p)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawPolygon(borderpen, p)
                borderpen.Dispose()
            Case "0"
                Dim pLL As Point = New Point(BTNmargin + BTNdiffRnd, 0)
                Dim pLR As Point = New Point(BTNmargin + BTNdiffRnd, UFOrt2)
                Dim pCtr As Point = New Point(BTNdiffRnd - BTNsize / 2, UFOrt2 / 2)
                ' The offsets start at minus (BTNmargin + BTNsize - BTNdiffRnd) horizontally and
                ' minus UFOpt3 vertically. The arcs at 22.5 sweep -45 and 337.5 sweep 45 both span
                ' -22.5 to 22.5, centred on 0 degrees (pointing right).
                Dim bounds2 As System.Drawing.Rectangle = New System.Drawing.Rectangle(0 - (BTNmargin + BTNsize - BTNdiffRnd), 0 - UFOpt3, UFOsize, UFOsize)
                Dim bounds1 As System.Drawing.Rectangle = New System.Drawing.Rectangle(BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNmargin - UFOpt3, BTNsize, BTNsize)
                Dim pen As Pen = New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(pen, pLL, pCtr)
                e.Graphics.DrawLine(pen, pLR, pCtr)
                e.Graphics.DrawArc(pen, bounds2, 22.5, -45)
                e.Graphics.DrawArc(pen, bounds1, 337.5, 45)
                pen.Dispose()
                Dim borderpen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 1) ' BorderColor
                e.Graphics.DrawLine(borderpen, pLL, pCtr)
                e.Graphics.DrawLine(borderpen, pLR, pCtr)
                e.Graphics.DrawArc(borderpen, bounds2, 22.5, -45)
                e.Graphics.DrawArc(borderpen, bounds1, 337.5, 45)
                borderpen.Dispose()
        End Select
        ' Shape "4" keeps ExSize 0. An unmatched shape also leaves d at 0, so the glyph collapses.
        ExSize = 0
        Select Case UFOshape
            Case "4"
                MtAdjustment = BTNmargin / 2
                w = 0
                ' w is subtracted from the x position. It is nonzero for "4" only when centering
                ' is checked, while "5" has a base value.
                If CheckBoxCharPLUS_Centering.Checked = True Then w = CSng(BTNmargin / UFOpt3 * Asz * 25)
                d = CDbl(BTNmargin / UFOpt3 * 0.45F)
            Case "5"
                ExSize = BTNpt3
                MtAdjustment = BTNmargin / 2
                w = CSng(BTNmargin / UFOpt3 * Asz * 18)
                If CheckBoxCharPLUS_Centering.Checked = True Then w = CSng(BTNmargin / UFOpt3 * Asz * 38)
                d = CDbl(BTNmargin / UFOpt3 * 0.32F)
            Case "9"
                ' Rounds half to even into Integer, so 7 / 2 gives 4 and 5 / 2 gives 2.
                ExSize = BTNpt3 / 2
                MtAdjustment = BTNmargin / 2
                w = 0
                If CheckBoxCharPLUS_Centering.Checked = True Then w = CSng(BTNmargin / UFOpt3 * Asz * 38)
                d = CDbl(BTNmargin / UFOpt3 * 0.38F)
            Case "8"
                ExSize = 0
                MtAdjustment = BTNmargin / 2
                w = 0
                If CheckBoxCharPLUS_Centering.Checked = True Then w = CSng(BTNmargin / UFOpt3 * Asz * 32)
                d = CDbl(BTNmargin / UFOpt3 * 0.4F)
            Case "0"
                ExSize = BTNdiffRnd
                MtAdjustment = BTNmargin / 2
                w = 0
                If CheckBoxCharPLUS_Centering.Checked = True Then w = CSng(BTNmargin / UFOpt3 * Asz * 32)
                d = CDbl(BTNmargin / UFOpt3 * 0.4F)
        End Select
        If CheckBoxCharPLUS_Bigger.Checked = True Then d = d * 1.5F
        If RadioButtonCharPLUS_None.Checked = False And CStr(myE.Tag.ToString) <> "" Then
            Dim myPath As GraphicsPath = New GraphicsPath()
            myPath.AddPolygon(pointB)
            e.Graphics.ResetTransform()
            ' Example for "5" with BTNmargin 30, BTNpt3 8, UFOpt3 60, Asz 1: MtAdjustment 15 +
            ' ExSize 8 - w 9 gives x = 14, or 4 with centering (w 19).
            e.Graphics.TranslateTransform(MtAdjustment + ExSize - w, myE.Height / 2)
            ' Because transforms prepend, the 135-degree turn applies after scaling and before the
            ' translation above.
            e.Graphics.RotateTransform(135)
            e.Graphics.ScaleTransform(d, d)
            e.Graphics.FillPath(foreColorBrush, myPath)
            e.Graphics.ResetTransform()
            myPath.Dispose()
        End If
        foreColorBrush.Dispose()
    End Sub

End Class
