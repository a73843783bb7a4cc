' Paints the upper-left and middle-left buttons of the shaped form. Each handler first outlines
' the button's region for the current UFOshape value, then fills a glyph polygon (pointA or
' pointB) that is scaled and placed by factors chosen for that shape. Both handlers read shared
' form state (UFOshape, the UFO and button size fields, Asz and Initialized) and settings held as
' label text on Form1. The glyph is drawn through temporary Graphics transforms that are reset
' before and after use, so later painting is not affected.
Imports System.Drawing.Drawing2D  'hatching
Imports System.Math     'sinus

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Paint handler body for ExButtonUL, the top-left corner button. Coordinates are the button's
    ''' own client pixels, with the origin at the outer corner of the shape.
    ''' </summary>
    Private Sub ExButtonUL_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Nothing is drawn before Initialized is set, because both the outline and the glyph
        ' depend on the shape and size fields.
        If Not Initialized Then Exit Sub
        Dim ExB As ExButton = ExButtonUL                        'object alias
        Dim CharBrush As New SolidBrush(ExB.ForeColor)          'does not estimate middles by an ARC but takes it as a middle between the two CHORDs that form the arc, thus there is a difference, so 2 FontRatios for bigger and smaller fonts
        Dim Margin As Single                                    'for writing a letter 
        Dim FontRatio As Single                                 'для изменения размера шрифта
        Dim FigureMargin As Integer = 0                         'Margin of the figure, adds up to the corner margin  = BTNmargin + 0
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias      'used for better form and text resolution

        'to see on a multiple screens, we change coords to pts to improve visibility
        Select Case UFOshape
            ' Shape "4": an L-shaped outline hugging the corner, with arms BTNpt3 long and
            ' BTNmargin thick, drawn with only the thin black pen.
            Case "4"
                Dim Pts1(5) As Point                            'an outer polygon = UFO shape
                Pts1(0) = New Point(0, 0)
                Pts1(1) = New Point(0, BTNpt3)
                Pts1(2) = New Point(BTNmargin, BTNpt3)          'inner
                Pts1(3) = New Point(BTNmargin, BTNmargin)
                Pts1(4) = New Point(BTNpt3, BTNmargin)
                Pts1(5) = New Point(BTNpt3, 0)
                Dim P1 As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P1, Pts1)
                P1.Dispose()
            ' Shape "5": a quadrilateral whose outer edge is the diagonal from (UFOrt2,0) to
            ' (0,UFOrt2). Its inner vertices satisfy x + y = UFOrt2 + BTNmargin, so the inner edge
            ' is parallel to the outer one.
            Case "5"
                Dim Pts2(3) As Point
                Pts2(0) = New Point(UFOrt2, 0)
                Pts2(1) = New Point(0, UFOrt2)
                Pts2(2) = New Point(BTNmargin + BTNpt3 - UFOpt3, UFOpt3 + UFOrt2 - BTNpt3)     'rotated 90deg
                Pts2(3) = New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNmargin + BTNpt3 - UFOpt3)
                ' The wide gray pen is drawn first and the 1-pixel black pen second. This keeps a
                ' thin black line visible along the middle of the gray band; reversing the order
                ' would cover it.
                Dim P2Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P2Gray, Pts2)
                P2Gray.Dispose()
                Dim P2Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P2Black, Pts2)
                P2Black.Dispose()
            ' Shape "9": a hexagon symmetric about the x = y diagonal, with its pointed vertices
            ' on that diagonal at (UFOpt3,UFOpt3) and (BTNmargin+BTNpt3, BTNmargin+BTNpt3). Halves
            ' are rounded to whole pixels, ties to even, when each Point is built; for example
            ' UFOpt3 = 5 gives 2.
            Case "9"
                Dim Pts5(5) As Point
                Pts5(0) = New Point(UFOpt3, UFOpt3)
                Pts5(1) = New Point(UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2)
                Pts5(2) = New Point(BTNmargin + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2)
                Pts5(3) = New Point(BTNmargin + BTNpt3, BTNmargin + BTNpt3)
                Pts5(4) = New Point(BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2)
                Pts5(5) = New Point(UFOpt3 + (UFOpt3 + UFOrt2) / 2, UFOpt3 / 2)
                Dim P5Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P5Gray, Pts5)
                P5Gray.Dispose()
                Dim P5Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P5Black, Pts5)
                P5Black.Dispose()
            ' Shape "8": a quadrilateral symmetric about x = y, with its outer edge on the
            ' diagonal from (UFOpt3,0) to (0,UFOpt3) and its inner vertices pushed out by
            ' BTNdiffer.
            Case "8"
                Dim Pts8(3) As Point
                Pts8(0) = New Point(UFOpt3, 0)
                Pts8(1) = New Point(0, UFOpt3)
                Pts8(2) = New Point(BTNmargin, UFOpt3 + BTNdiffer)  'rotated 90deg
                Pts8(3) = New Point(UFOpt3 + BTNdiffer, BTNmargin)
                Dim P8Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P8Gray, Pts8)
                P8Gray.Dispose()
                Dim P8Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P8Black, Pts8)
                P8Black.Dispose()
            ' Shape "0": an annular sector bounded by two lines from the outer diagonal's
            ' endpoints to the button centre KL, plus one arc of the UFO circle and one of the
            ' button circle.
            Case "0"
                Dim CD As Point = New Point(UFOpt3, 0)
                Dim EF As Point = New Point(0, UFOpt3)
                Dim KL As Point = New Point(BTNmargin + BTNsize / 2, BTNmargin + BTNsize / 2)
                Dim RectUFO As New Rectangle(0, 0, UFOsize, UFOsize)
                Dim RectBTN As New Rectangle(BTNmargin, BTNmargin, BTNsize, BTNsize)
                Dim PUFOgray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(PUFOgray, CD, KL)
                e.Graphics.DrawLine(PUFOgray, EF, KL)
                ' Arc angles run clockwise from the positive x-axis on screen. Start 247.5 with
                ' sweep -45 therefore covers 202.5 to 247.5, the span centred on 225 degrees
                ' (up-left). The button arc covers the same span, drawn forward.
                e.Graphics.DrawArc(PUFOgray, RectUFO, 247.5, -45)
                e.Graphics.DrawArc(PUFOgray, RectBTN, 202.5, 45)
                PUFOgray.Dispose()
                Dim PUFOblack As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(PUFOblack, CD, KL)
                e.Graphics.DrawLine(PUFOblack, EF, KL)
                e.Graphics.DrawArc(PUFOblack, RectUFO, 247.5, -45)
                e.Graphics.DrawArc(PUFOblack, RectBTN, 202.5, 45)
                PUFOblack.Dispose()
        End Select

        ' FigureMargin is the shape's offset from the corner, Margin is an extra offset that grows
        ' when centering is on, and FontRatio is the glyph scale. The last two scale with
        ' BTNmargin / UFOpt3. Shapes not listed here, including "8" and "0", use Case Else.
        Select Case UFOshape            'for writing a letter on a button
            Case "4"
                FigureMargin = BTNmargin / 2
                ' For example, BTNmargin = 20, UFOpt3 = 40 and Asz = 1 give Margin = 0.5 * 10 = 5
                ' and FontRatio = 0.5 * 0.45 = 0.225.
                Margin = BTNmargin / UFOpt3 * Asz * 10  'was 17 big 
                ' The label text is converted to Boolean, so it holds "True" or "False". When it
                ' is true, the larger multiplier moves the glyph further in along the diagonal; in
                ' the example, Margin becomes 19.
                If Form1.LabelUFOxrosCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 38
                FontRatio = BTNmargin / UFOpt3 * 0.45F
            Case "5"
                FigureMargin = UFOrt2 / 2
                Margin = BTNmargin / UFOpt3 * Asz * 25  'was 15 big
                If Form1.LabelUFOxrosCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 39
                FontRatio = BTNmargin / UFOpt3 * 0.32F
            Case "9"
                FigureMargin = UFOpt3
                Margin = BTNmargin / UFOpt3 * Asz * 35.5 'bigger 
                If Form1.LabelUFOxrosCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 62
                FontRatio = BTNmargin / UFOpt3 * 0.38F
            Case Else
                FigureMargin = UFOpt3 / 2
                Margin = BTNmargin / UFOpt3 * Asz * 35.5 'bigger 
                If Form1.LabelUFOxrosCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 58
                FontRatio = BTNmargin / UFOpt3 * 0.4F
        End Select
        ' Continuing the example, FontRatio 0.225 becomes 0.3375. Margin is not rescaled, so only
        ' the glyph's size changes, not its anchor.
        If Form1.LabelUFOxrosBigger.Text Then FontRatio *= 1.5

        ' The glyph is filled only when the character setting is not "N" and the button's Tag text
        ' is non-empty; otherwise only the outline appears.
        If Not (Form1.LabelUFOxrosChar.Text = "N") And Not (ExB.Tag.ToString = "") Then          'tag should be set in Form1: FormUFOshape.ButtonULxros.Tag = FormUFOshape.ButtonULxros.BackColor.ToArgb  vs.  = UFOcursor.Clicks.MSGcolorWarning.ToArgb
            Dim GPa As New GraphicsPath
            GPa.AddPolygon(pointA)
            ' Each transform call prepends, so pointA is scaled by FontRatio first and then
            ' shifted by FigureMargin + Margin on both axes. The shift is therefore in unscaled
            ' pixels along x = y. The reset here clears any transform left on the Graphics.
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(FigureMargin + Margin, FigureMargin + Margin)
            e.Graphics.ScaleTransform(FontRatio, FontRatio)
            e.Graphics.FillPath(CharBrush, GPa)
            ' Resetting again keeps the glyph transform from affecting anything painted
            ' afterwards.
            e.Graphics.ResetTransform()
            GPa.Dispose()
        End If
        CharBrush.Dispose()
    End Sub

    ''' <summary>
    ''' Paint handler body for ExButtonML, the middle-left button. It follows the same two stages as
    ''' ExButtonUL, but its outlines run along the left edge instead of the diagonal corner, and its
    ''' glyph is rotated.
    ''' </summary>
    Private Sub ExButtonML_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not Initialized Then Exit Sub
        Dim ExB As ExButton = ExButtonML                     'object alias
        Dim CharBrush As New SolidBrush(ExB.ForeColor)       'does not estimate middles by an ARC but takes it as a middle between the two CHORDs that form the arc, thus there is a difference, so 2 FontRatios for bigger and smaller fonts
        Dim Margin As Single                                    'for writing a letter 
        Dim FontRatio As Single                                 'для изменения размера шрифта
        Dim FigureMargin As Integer = 0                         'Margin of the figure, adds up to the corner margin  = BTNmargin + 0
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias      'used for better form and text resolution

        'to see on a multiple screens, we change coords to pts to improve visibility
        Select Case UFOshape
            ' Shape "4": a plain rectangle BTNmargin wide and BTNpt3 tall at the origin, drawn
            ' with only the thin black pen.
            Case "4"
                Dim Pts1(3) As Point                            'an outer polygon = UFO shape
                Pts1(0) = New Point(0, 0)
                Pts1(1) = New Point(0, BTNpt3)
                Pts1(2) = New Point(BTNmargin, BTNpt3)          'inner
                Pts1(3) = New Point(BTNmargin, 0)
                Dim P1 As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P1, Pts1)
                P1.Dispose()
            ' Shape "5": two nested left-pointing chevrons centred on y = UFOpt3. The outer tip is
            ' at (0,UFOpt3) and the inner tip at (BTNmargin,UFOpt3).
            Case "5"
                Dim Pts2(5) As Point
                Pts2(0) = New Point(UFOpt3, 0)
                Pts2(1) = New Point(0, UFOpt3)
                Pts2(2) = New Point(UFOpt3, UFOpt3 * 2)
                Pts2(3) = New Point(BTNmargin + BTNpt3, UFOpt3 + BTNpt3)            'rotated 90deg
                Pts2(4) = New Point(BTNmargin, UFOpt3)
                Pts2(5) = New Point(BTNmargin + BTNpt3, UFOpt3 - BTNpt3)
                Dim P2Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P2Gray, Pts2)
                P2Gray.Dispose()
                Dim P2Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P2Black, Pts2)
                P2Black.Dispose()
            ' Shape "9": a hexagon symmetric about y = (UFOpt3 + UFOrt2) / 2, with its outer tip
            ' at x = 0 and its inner tip at x = BTNmargin. For example, UFOpt3 = 30 and UFOrt2 =
            ' 50 put the axis at y = 40.
            Case "9"
                Dim Pts5(5) As Point
                Pts5(0) = New Point(UFOpt3 / 2, 0)
                Pts5(1) = New Point(0, (UFOpt3 + UFOrt2) / 2)
                Pts5(2) = New Point(UFOpt3 / 2, UFOpt3 + UFOrt2)
                Pts5(3) = New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2)
                Pts5(4) = New Point(BTNmargin, (UFOpt3 + UFOrt2) / 2)
                Pts5(5) = New Point(BTNmargin + BTNpt3 / 2, (UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2)
                Dim P5Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P5Gray, Pts5)
                P5Gray.Dispose()
                Dim P5Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P5Black, Pts5)
                P5Black.Dispose()
            ' Shape "8": a trapezoid whose outer side runs along x = 0 from 0 to UFOrt2. Its inner
            ' side at x = BTNmargin runs from BTNdiffer to BTNdiffer + BTNrt2.
            Case "8"
                Dim Pts8(3) As Point
                Pts8(0) = New Point(0, 0)
                Pts8(1) = New Point(0, UFOrt2)
                Dim InnerLow As Point = New Point(BTNmargin, BTNdiffer + BTNrt2)
                Pts8(2) = InnerLow      'rotated 90deg
                Dim InnerHigh As Point = New Point(BTNmargin, BTNdiffer)
                Pts8(3) = InnerHigh
                Dim P8Gray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(P8Gray, Pts8)
                P8Gray.Dispose()
                Dim P8Black As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(P8Black, Pts8)
                P8Black.Dispose()
            Case "0"
                Dim CD As Point = New Point(0, 0)
                Dim EF As Point = New Point(0, UFOrt2)
                Dim KL As Point = New Point(BTNmargin + BTNsize / 2, UFOrt2 / 2)
                ' Compared with ExButtonUL, both circles are shifted up by UFOpt3 and KL sits at
                ' half of UFOrt2. The arcs below cover 157.5 to 202.5 degrees, the span centred on
                ' the leftward direction.
                Dim RectUFO As New Rectangle(0, -UFOpt3, UFOsize, UFOsize)
                Dim RectBTN As New Rectangle(BTNmargin, BTNmargin - UFOpt3, BTNsize, BTNsize)
                Dim PUFOgray As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(PUFOgray, CD, KL)
                e.Graphics.DrawLine(PUFOgray, EF, KL)
                e.Graphics.DrawArc(PUFOgray, RectUFO, 202.5, -45)
                e.Graphics.DrawArc(PUFOgray, RectBTN, 157.5, 45)
                PUFOgray.Dispose()
                Dim PUFOblack As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(PUFOblack, CD, KL)
                e.Graphics.DrawLine(PUFOblack, EF, KL)
                e.Graphics.DrawArc(PUFOblack, RectUFO, 202.5, -45)
                e.Graphics.DrawArc(PUFOblack, RectBTN, 157.5, 45)
                PUFOblack.Dispose()
        End Select

        ' For this button FigureMargin is BTNmargin / 2 in every case. Margin stays 0 unless
        ' centering is on, except for shape "5", which always gets an offset.
        Select Case UFOshape            'for writing a letter on a button
            Case "4"
                FigureMargin = BTNmargin / 2
                Margin = 0
                If Form1.LabelUFOplusCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 25
                FontRatio = BTNmargin / UFOpt3 * 0.45F
            Case "5"
                FigureMargin = BTNmargin / 2
                Margin = BTNmargin / UFOpt3 * Asz * 18  'was 15 big
                If Form1.LabelUFOplusCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 38
                FontRatio = BTNmargin / UFOpt3 * 0.32F
            Case "9"
                FigureMargin = BTNmargin / 2
                Margin = 0
                If Form1.LabelUFOplusCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 38
                FontRatio = BTNmargin / UFOpt3 * 0.38F
            Case Else
                FigureMargin = BTNmargin / 2
                Margin = 0
                If Form1.LabelUFOplusCentering.Text Then Margin = BTNmargin / UFOpt3 * Asz * 32
                FontRatio = BTNmargin / UFOpt3 * 0.4F
        End Select
        ' Same 1.5 enlargement as for ExButtonUL, controlled by this button's own label.
        If Form1.LabelUFOplusBigger.Text Then FontRatio *= 1.5

        If Not (Form1.LabelUFOplusChar.Text = "N") And Not (ExB.Tag.ToString = "") Then          'tag should be set in Form1: FormUFOshape.ButtonULxros.Tag = FormUFOshape.ButtonULxros.BackColor.ToArgb  vs.  = UFOcursor.Clicks.MSGcolorWarning.ToArgb
            Dim GPa As New GraphicsPath
            GPa.AddPolygon(pointB)
            e.Graphics.ResetTransform()
            ' With prepended transforms, pointB is scaled first, then rotated, then moved to x =
            ' FigureMargin + Margin at half the button height. The glyph is therefore anchored on
            ' the button's horizontal midline.
            e.Graphics.TranslateTransform(FigureMargin + Margin, ExB.Height / 2)
            ' A negative angle turns counterclockwise on screen, because the y-axis points down.
            e.Graphics.RotateTransform(-45)
            e.Graphics.ScaleTransform(FontRatio, FontRatio)
            e.Graphics.FillPath(CharBrush, GPa)
            e.Graphics.ResetTransform()
            GPa.Dispose()
        End If
        CharBrush.Dispose()
    End Sub

End Class
