' Draws custom faces for the ExButtonBL and ExButtonBM buttons on FormSettings. Each handler first
' outlines a polygon or line-and-arc figure chosen by UFOshape, sized from the shared BTN* and
' UFO* dimensions. It then picks an offset d and a scale hoch for that shape, adjusted by the
' form's check boxes, and fills the shared point array (pointA or pointB) through a translate,
' rotate and scale transform. Both handlers draw nothing until Initialized is True, so those
' fields must be set up first.
Option Strict On

Imports System.Drawing.Drawing2D

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two passes over UFOshape: the first draws the outline, the second sets the
    ''' placement values used by the fill. A UFOshape value with no Case draws no outline and leaves
    ''' d and hoch at 0.
    ''' </summary>
    Private Sub ExButtonBL_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not Initialized Then Exit Sub

        ' The fill uses the button's own ForeColor, so changing ForeColor recolors the glyph on
        ' the next repaint.
        Dim SolidBrush1 As New SolidBrush(ExButtonBL.ForeColor)
        Dim d, hoch As Single
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim Pen1 As Pen, apoints() As Point, Pen2 As Pen, origpoints() As Point

        ' The outline pens are created and disposed inside each Case, so each pen lives for
        ' exactly one paint.
        Select Case UFOshape
            Case "4"
                apoints = {New Point(0, 0), New Point(0, BTNpt3), New Point(BTNpt3, BTNpt3), _
                         New Point(BTNpt3, BTNdiffer), New Point(BTNmargin, BTNdiffer), New Point(BTNmargin, 0)}
                Pen1 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawPolygon(Pen1, apoints)
                'dispose pens
                Pen1.Dispose()
            Case "5"
                apoints = {New Point(UFOrt2, UFOpt3 + UFOrt2), _
                         New Point(0, UFOpt3), New Point(BTNmargin + BTNpt3 - UFOpt3, BTNpt3), _
                         New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNpt3 + BTNrt2)}
                ' Each polygon is stroked twice: first with a 4-pixel DarkGray pen, then with a
                ' 1-pixel Black pen centered on the same edges. The gray shows as a band about 1.5
                ' pixels wide on each side of the black line, so swapping the two calls would hide
                ' the black line.
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                Pen1.Dispose()
                Pen2.Dispose()
            Case "9"
                ' The divisions by 2 produce Double values, so CInt is needed under Option Strict.
                ' CInt rounds halves to even: 15 / 2 = 7.5 becomes 8, and 13 / 2 = 6.5 becomes 6.
                apoints = {New Point(CInt(BTNmargin + (BTNpt3 / 2)), CInt((BTNpt3 + BTNrt2) / 2)), _
                                        New Point(CInt(UFOpt3 / 2), CInt((UFOpt3 + UFOrt2) / 2)), _
                                        New Point(UFOpt3, UFOpt3 + UFOrt2), _
                                        New Point(CInt(UFOpt3 + (UFOpt3 + UFOrt2) / 2), CInt(UFOpt3 + UFOrt2 + (UFOpt3 / 2))), _
                                        New Point(CInt(BTNmargin + BTNpt3 + ((BTNpt3 + BTNrt2) / 2)), CInt((BTNsize / 2) - (BTNpt3 / 2))), _
                                        New Point(BTNmargin + BTNpt3, CInt((BTNsize / 2) - (BTNpt3)))}
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                Pen1.Dispose()
                Pen2.Dispose()
            Case "8"
                apoints = {New Point(0, BTNdiffer), _
                         New Point(UFOpt3, BTNdiffer + UFOpt3), _
                         New Point(UFOpt3 + BTNdiffer, BTNpt3), _
                         New Point(BTNmargin, 0)}
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                'dispose pens
                Pen1.Dispose()
                Pen2.Dispose()
            Case "0"
                ' The first two points are each joined to the third point by a straight line, so
                ' origpoints is drawn as two lines and not as a closed polygon.
                origpoints = {New Point(0, BTNdiffer + BTNdiffRnd), New Point(UFOpt3, BTNdiffer + BTNdiffRnd + UFOpt3), _
                              New Point(CInt(BTNmargin + (BTNsize / 2)), CInt(BTNdiffer + BTNdiffRnd - (UFOrt2 / 2)))}
                ' rect (UFOsize) and rect2 (BTNsize) are the bounding squares of the outer and
                ' inner arcs, both shifted up by UFOrt2 + UFOpt3 from the line base.
                Dim rect As New Rectangle(0, BTNdiffer + BTNdiffRnd - UFOrt2 - UFOpt3, UFOsize, UFOsize)
                Dim rect2 As New Rectangle(BTNmargin, BTNmargin + BTNdiffer + BTNdiffRnd - UFOrt2 - UFOpt3, BTNsize, BTNsize)
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawLine(Pen1, origpoints(0), origpoints(2))
                e.Graphics.DrawLine(Pen1, origpoints(1), origpoints(2))
                ' Both arcs cover the same angular band. The first starts at 180 - 22.5 = 157.5
                ' degrees and sweeps -45 to 112.5. The second starts at 112.5 and sweeps +45 to
                ' 157.5.
                e.Graphics.DrawArc(Pen1, rect, 180 - 45 / 2, -45)
                e.Graphics.DrawArc(Pen1, rect2, 135 - 45 / 2, 45)
                e.Graphics.DrawLine(Pen2, origpoints(0), origpoints(2))
                e.Graphics.DrawLine(Pen2, origpoints(1), origpoints(2))
                e.Graphics.DrawArc(Pen2, rect, 180 - 45 / 2, -45)
                e.Graphics.DrawArc(Pen2, rect2, 135 - 45 / 2, 45)
                'dispose pens
                Pen1.Dispose()
                Pen2.Dispose()
        End Select

        ' GraphicAngleCorrect and GraphicX2correct are integer pixel offsets that are added to d
        ' when the fill is translated.
        Dim GraphicAngleCorrect As Integer = 0, GraphicX2correct As Integer = 0

        Select Case UFOshape
            Case "4"
                GraphicAngleCorrect = BTNdiffer : GraphicX2correct = CInt(BTNmargin / 2)
                ' d scales with the ratio BTNmargin / UFOpt3, and the multiplier grows when
                ' centering is checked. For example, with BTNmargin 20, UFOpt3 10 and Asz 0.5, d
                ' is 2 * 0.5 * 10 = 10, or 2 * 0.5 * 38 = 38 with centering. Because "/" divides
                ' as Double, a ratio such as 15 / 10 stays 1.5.
                d = CSng((BTNmargin / UFOpt3) * Asz * 10) : If CheckBoxCharXROS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 38)
                ' hoch is the uniform scale applied to pointA. Using the same ratio of 2, it
                ' becomes 0.9.
                hoch = CSng((BTNmargin / UFOpt3) * 0.45F)
            Case "5"
                GraphicAngleCorrect = UFOpt3 : GraphicX2correct = CInt(UFOrt2 / 2)
                d = CSng((BTNmargin / UFOpt3) * Asz * 25) : If CheckBoxCharXROS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 39)
                hoch = CSng((BTNmargin / UFOpt3) * 0.32F)
            Case "9"
                GraphicAngleCorrect = UFOrt2 : GraphicX2correct = UFOpt3
                d = CSng((BTNmargin / UFOpt3) * Asz * 35.5) : If CheckBoxCharXROS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 62)
                hoch = CSng((BTNmargin / UFOpt3) * 0.38F)
            Case "8"
                GraphicAngleCorrect = BTNdiffer : GraphicX2correct = CInt(UFOpt3 / 2)
                d = CSng((BTNmargin / UFOpt3) * Asz * 35.5) : If CheckBoxCharXROS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 58)
                hoch = CSng((BTNmargin / UFOpt3) * 0.4F)
            Case "0"
                GraphicAngleCorrect = BTNdiffer + BTNdiffRnd : GraphicX2correct = CInt(UFOpt3 / 2)
                d = CSng((BTNmargin / UFOpt3) * Asz * 35.5) : If CheckBoxCharXROS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 58)
                hoch = CSng((BTNmargin / UFOpt3) * 0.4F)
        End Select

        ' The enlargement multiplies the per-shape scale, so 0.9 becomes 1.35. It happens after
        ' the Select, so it applies to every shape.
        If CheckBoxCharXROS_Bigger.Checked Then
            hoch = hoch * 1.5F
        End If

        ' The glyph is filled only when a character option other than None is selected and the
        ' button's Tag text is non-empty.
        If Not RadioButtonCharXROS_None.Checked And Not ExButtonBL.Tag.ToString = "" Then
            Dim myPath As New GraphicsPath()
            myPath.AddPolygon(pointA)
            ' Resetting first clears any transform left on the Graphics, so the following steps
            ' start from identity.
            e.Graphics.ResetTransform()
            ' GDI+ prepends each call by default, so the points are scaled by hoch first, then
            ' rotated, then translated. The translation moves the glyph right by d and up by d,
            ' plus the fixed offsets.
            e.Graphics.TranslateTransform(GraphicX2correct + d, GraphicX2correct + GraphicAngleCorrect - d)
            ' -90 degrees turns the glyph a quarter turn counter-clockwise on screen.
            e.Graphics.RotateTransform(-90)
            e.Graphics.ScaleTransform(hoch, hoch)
            e.Graphics.FillPath(SolidBrush1, myPath)
            ' Resetting again keeps any drawing that runs later with this Graphics free of the
            ' glyph transform.
            e.Graphics.ResetTransform()
            myPath.Dispose()
        End If

        'Dispose of the SolidBrush.
        SolidBrush1.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same two-pass pattern as ExButtonBL_Paint, but fills pointB and centers it
    ''' horizontally on the button.
    ''' </summary>
    Private Sub ExButtonBM_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not Initialized Then Exit Sub

        Dim SolidBrush1 As New SolidBrush(ExButtonBM.ForeColor)
        Dim d, hoch As Single
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim Pen1 As Pen, apoints() As Point, Pen2 As Pen, origpoints() As Point

        Select Case UFOshape
            Case "4"
                apoints = {New Point(0, 0), New Point(0, BTNmargin), _
                         New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
                Pen1 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawPolygon(Pen1, apoints)
                'dispose pens
                Pen1.Dispose()
            Case "5"
                ' The six points rise from the two outer corners to a notch at (UFOpt3, BTNpt3),
                ' so the outline is symmetric about x = UFOpt3.
                apoints = {New Point(UFOpt3 - BTNpt3, 0), New Point(0, BTNmargin + BTNpt3 - UFOpt3), _
                         New Point(UFOpt3, BTNmargin + BTNpt3), New Point(UFOpt3 * 2, BTNmargin + BTNpt3 - UFOpt3), _
                         New Point((UFOpt3 * 2) - (UFOpt3 - BTNpt3), 0), New Point(UFOpt3, BTNpt3)}
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                Pen1.Dispose()
                Pen2.Dispose()
            Case "9"
                ' This outline is centered on x = (UFOpt3 + UFOrt2) / 2, with the top edge
                ' spanning half of BTNpt3 + BTNrt2 on each side of that center.
                apoints = {New Point(CInt(((UFOpt3 + UFOrt2) / 2) - ((BTNpt3 + BTNrt2) / 2)), 0), _
                           New Point(0, CInt(BTNmargin + (BTNpt3 / 2) - (UFOpt3 / 2))), _
                           New Point(CInt((UFOpt3 + UFOrt2) / 2), CInt(BTNmargin + (BTNpt3 / 2))), _
                           New Point(UFOpt3 + UFOrt2, CInt(BTNmargin + (BTNpt3 / 2) - (UFOpt3 / 2))), _
                           New Point(CInt(((UFOpt3 + UFOrt2) / 2) + ((BTNpt3 + BTNrt2) / 2)), 0), _
                           New Point(CInt((UFOpt3 + UFOrt2) / 2), CInt(BTNpt3 / 2))}
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                'dispose pens
                Pen1.Dispose()
                Pen2.Dispose()
            Case "8"
                apoints = {New Point(BTNdiffer, 0), _
                         New Point(0, BTNmargin), _
                         New Point(UFOrt2, BTNmargin), _
                         New Point(BTNdiffer + BTNrt2, 0)}
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawPolygon(Pen1, apoints)
                e.Graphics.DrawPolygon(Pen2, apoints)
                'dispose pens
                Pen1.Dispose()
                Pen2.Dispose()
            Case "0"
                ' Two lines run from the base points at x = 0 and x = UFOrt2 to an apex at x =
                ' UFOrt2 / 2, whose y can be negative so that it sits above the button.
                origpoints = {New Point(0, BTNmargin + BTNdiffRnd), New Point(UFOrt2, BTNmargin + BTNdiffRnd), _
                              New Point(CInt(UFOrt2 / 2), CInt(BTNdiffRnd - (BTNsize / 2)))}
                Dim rect As New Rectangle(0 - UFOpt3, 0 - (BTNmargin + BTNsize - BTNdiffRnd), UFOsize, UFOsize)
                Dim rect2 As New Rectangle(BTNmargin - UFOpt3, BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNsize, BTNsize)
                Pen1 = New Pen(Brushes.DarkGray, 4)
                Pen2 = New Pen(Brushes.Black, 1)
                'paint
                e.Graphics.DrawLine(Pen1, origpoints(0), origpoints(2))
                e.Graphics.DrawLine(Pen1, origpoints(1), origpoints(2))
                ' Both arcs span 67.5 to 112.5 degrees. The outer arc starts at 112.5 and sweeps
                ' -45, and the inner arc starts at 67.5 and sweeps +45.
                e.Graphics.DrawArc(Pen1, rect, 135.0 - 45.0 / 2.0, -45)
                e.Graphics.DrawArc(Pen1, rect2, 90.0 - 45.0 / 2.0, 45)
                e.Graphics.DrawLine(Pen2, origpoints(0), origpoints(2))
                e.Graphics.DrawLine(Pen2, origpoints(1), origpoints(2))
                e.Graphics.DrawArc(Pen2, rect, 135.0 - 45.0 / 2.0, -45)
                e.Graphics.DrawArc(Pen2, rect2, 90.0 - 45.0 / 2.0, 45)
                'dispose pens
                Pen1.Dispose()
                Pen2.Dispose()
        End Select

        Dim GraphicXycorrect As Integer = 0, GraphicX2correct As Integer = 0

        ' For shapes "4", "9", "8" and "0", d stays 0 unless centering is checked, so the glyph
        ' moves only when centering is on. Shape "5" always has a base offset of multiplier 18.
        Select Case UFOshape
            Case "4"
                GraphicX2correct = CInt(BTNmargin / 2)
                d = 0
                ' With the example ratio of 2 and Asz 0.5, centering gives d = 2 * 0.5 * 25 = 25,
                ' which lifts the glyph 25 pixels.
                If CheckBoxCharPLUS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 25)
                hoch = CSng((BTNmargin / UFOpt3) * 0.45F)
            Case "5"
                GraphicXycorrect = BTNpt3 : GraphicX2correct = CInt(BTNmargin / 2)
                d = CSng((BTNmargin / UFOpt3) * Asz * 18) : If CheckBoxCharPLUS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 38)
                hoch = CSng((BTNmargin / UFOpt3) * 0.32F)
            Case "9"
                GraphicXycorrect = CInt(BTNpt3 / 2) : GraphicX2correct = CInt(BTNmargin / 2)
                d = 0
                If CheckBoxCharPLUS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 38)
                hoch = CSng((BTNmargin / UFOpt3) * 0.38F)
            Case "8"
                GraphicXycorrect = 0 : GraphicX2correct = CInt(BTNmargin / 2)
                d = 0
                If CheckBoxCharPLUS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 32)
                hoch = CSng((BTNmargin / UFOpt3) * 0.4F)
            Case "0"
                GraphicXycorrect = BTNdiffRnd : GraphicX2correct = CInt(BTNmargin / 2)
                d = 0
                If CheckBoxCharPLUS_Centering.Checked Then d = CSng((BTNmargin / UFOpt3) * Asz * 32)
                hoch = CSng((BTNmargin / UFOpt3) * 0.4F)
        End Select

        If CheckBoxCharPLUS_Bigger.Checked Then
            hoch = hoch * 1.5F
        End If

        If Not RadioButtonCharPLUS_None.Checked And Not ExButtonBM.Tag.ToString = "" Then
            Dim myPath As New GraphicsPath()
            myPath.AddPolygon(pointB)
            e.Graphics.ResetTransform()
            ' The x position is the button's horizontal midpoint. The y position is
            ' GraphicX2correct + GraphicXycorrect - d, so a larger d lifts the glyph.
            e.Graphics.TranslateTransform(CSng(ExButtonBM.Width / 2), GraphicX2correct + GraphicXycorrect - d)
            ' -135 degrees turns the glyph three eighths of a turn counter-clockwise before it is
            ' translated.
            e.Graphics.RotateTransform(-45 * 3)
            e.Graphics.ScaleTransform(hoch, hoch)
            e.Graphics.FillPath(SolidBrush1, myPath)
            e.Graphics.ResetTransform()
            myPath.Dispose()
        End If

        'Dispose of the SolidBrush.
        SolidBrush1.Dispose()
    End Sub


End Class
