' Paints the icons of two buttons on the cursor-shape form. Each icon has an outline of the
' currently selected cursor shape and an optional filled glyph on top. Each paint method branches
' twice on UFOshape. The first branch draws the outline from form-level size fields. The second
' branch picks where the glyph sits and how large it is, and the glyph (pointA or pointB) is then
' filled through a translate, rotate and scale transform. Form1 label texts act as flags for
' centering, enlarging and hiding the glyph, and nothing is painted until Initialized is True.
Imports System.Drawing.Drawing2D
Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    ' Traces l'icone du bouton pivot.
    Private Sub ExButtonBL_Paint(sender As Object, e As PaintEventArgs)
        If Not Initialized Then Exit Sub
        Dim buttonZ As ExButton = ExButtonBL
        ' The glyph takes the button's ForeColor; this brush is disposed only at the end of the
        ' method.
        Dim sol As New SolidBrush(buttonZ.ForeColor)
        Dim Px, Py As Single
        Dim PosX As Integer = 0

        ' Set once on the shared Graphics, so antialiasing covers both the outline and the glyph.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        'FORME GENERALE DU CURSEUR
        Select Case UFOshape
            Case "4"
                Dim pointC() As Point
                ReDim pointC(5)
                pointC(0) = New Point(0, 0)
                pointC(1) = New Point(0, BTNpt3)
                pointC(2) = New Point(BTNpt3, BTNpt3)
                pointC(3) = New Point(BTNpt3, BTNdiffer)
                pointC(4) = New Point(BTNmargin, BTNdiffer)
                pointC(5) = New Point(BTNmargin, 0)
                ' Shape "4" gets only a thin black outline, with no gray underlay.
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "5"
                Dim pointC() As Point
                ReDim pointC(3)
                pointC(0) = New Point(UFOrt2, UFOpt3 + UFOrt2)
                pointC(1) = New Point(0, UFOpt3)
                pointC(2) = New Point(BTNmargin + BTNpt3 - UFOpt3, BTNpt3)
                pointC(3) = New Point(UFOpt3 + UFOrt2 - BTNpt3, BTNpt3 + BTNrt2)
                ' The 4-pixel gray polygon goes first and the 1-pixel black one over it, so the
                ' black line sits centred on a gray band; swapping the order would bury the black
                ' line.
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "9"
                Dim pointC() As Point
                ReDim pointC(5)
                ' Point takes Integers, so each / result (a Double) is rounded to the nearest
                ' integer with halves to even: BTNpt3 = 5 gives 5 / 2 = 2.5, stored as 2.
                pointC(0) = New Point(BTNmargin + (BTNpt3 / 2), (BTNpt3 + BTNrt2) / 2)
                pointC(1) = New Point(UFOpt3 / 2, (UFOpt3 + UFOrt2) / 2)
                pointC(2) = New Point(UFOpt3, UFOpt3 + UFOrt2)
                pointC(3) = New Point(UFOpt3 + ((UFOpt3 + UFOrt2) / 2), UFOpt3 + UFOrt2 + UFOpt3 / 2)
                pointC(4) = New Point(BTNmargin + BTNpt3 + ((BTNpt3 + BTNrt2) / 2), BTNsize / 2 - BTNpt3 / 2)
                pointC(5) = New Point(BTNmargin + BTNpt3, BTNsize / 2 - BTNpt3)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "8"
                Dim pointC() As Point
                ReDim pointC(3)
                pointC(0) = New Point(0, BTNdiffer)
                pointC(1) = New Point(UFOpt3, BTNdiffer + UFOpt3)
                pointC(2) = New Point(UFOpt3 + BTNdiffer, BTNpt3)
                pointC(3) = New Point(BTNmargin, 0)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "0"
                Dim pointD, pointE, pointF As Point
                Dim rectA, rectB As Rectangle
                pointD = New Point(0, BTNdiffer + BTNdiffRnd)
                pointE = New Point(UFOpt3, BTNdiffer + BTNdiffRnd + UFOpt3)
                pointF = New Point(BTNmargin + (BTNsize / 2), BTNdiffer + BTNdiffRnd - (UFOrt2 / 2))
                rectA = New Rectangle(0, BTNdiffer + BTNdiffRnd - UFOrt2 - (UFOpt3), UFOsize, UFOsize)
                ' rectB's corner lies BTNmargin further right and further down than rectA's, and
                ' its square is BTNsize instead of UFOsize.
                rectB = New Rectangle(BTNmargin, BTNmargin + BTNdiffer + BTNdiffRnd - UFOrt2 - UFOpt3, BTNsize, BTNsize)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(penG, pointD, pointF)
                e.Graphics.DrawLine(penG, pointE, pointF)
                ' GDI+ measures angles clockwise from the x axis, so rectA's arc runs from 157.5
                ' back to 112.5 degrees and rectB's runs from 112.5 to 157.5: both arcs cover the
                ' same angular slice, and the two lines close the outline.
                e.Graphics.DrawArc(penG, rectA, 157.5, -45)
                e.Graphics.DrawArc(penG, rectB, 112.5, 45)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(penW, pointD, pointF)
                e.Graphics.DrawLine(penW, pointE, pointF)
                e.Graphics.DrawArc(penW, rectA, 157.5, -45)
                e.Graphics.DrawArc(penW, rectB, 112.5, 45)
                penW.Dispose()
        End Select

        ' POINT PIVOT ===> (rayon - 1) du cercle du capteur
        Dim PosY As Integer = 0
        ' PosX and PosY locate the pivot, Px is a diagonal shift and Py is the uniform scale. All
        ' of them grow with BTNmargin / UFOpt3. With BTNmargin 10, UFOpt3 20 and Asz 1, shape "4"
        ' gives Px = 0.5 * 10 = 5 (19 when centered) and Py = 0.225. An unlisted shape leaves all
        ' four at zero.
        Select Case UFOshape
            Case "4"
                PosY = BTNdiffer
                PosX = BTNmargin / 2
                Px = (BTNmargin / UFOpt3) * Asz * 10
                ' The label text is converted implicitly to Boolean, so it must read "True" or
                ' "False", and any other text throws. When it is True, a larger factor replaces
                ' the default shift.
                If Form1.LabelUFOxrosCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 38
                Py = (BTNmargin / UFOpt3) * 0.45F
            Case "5"
                PosY = UFOpt3
                PosX = UFOrt2 / 2
                Px = (BTNmargin / UFOpt3) * Asz * 25
                If Form1.LabelUFOxrosCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 39
                Py = (BTNmargin / UFOpt3) * 0.32F
            Case "9"
                PosY = UFOrt2
                PosX = UFOpt3
                Px = (BTNmargin / UFOpt3) * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 62
                Py = (BTNmargin / UFOpt3) * 0.38F
            Case "8"
                PosY = BTNdiffer
                PosX = UFOpt3 / 2
                Px = (BTNmargin / UFOpt3) * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 58
                Py = (BTNmargin / UFOpt3) * 0.4F
            Case "0"
                PosY = BTNdiffer + BTNdiffRnd
                PosX = UFOpt3 / 2
                Px = (BTNmargin / UFOpt3) * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 58
                Py = (BTNmargin / UFOpt3) * 0.4F
        End Select

        'TRACE DU CHARACTERE
        If Form1.LabelUFOxrosBigger.Text Then
            ' The enlargement applies after the shape-specific scale, so 0.225 becomes 0.3375.
            Py *= 1.5D
        End If
        ' Not applies to the whole comparison, so the glyph shows unless the text is exactly "N".
        ' And evaluates both sides, so Tag is read in every case and must not be Nothing. An empty
        ' Tag hides the glyph.
        If Not Form1.LabelUFOxrosChar.Text = "N" And buttonZ.Tag.ToString <> "" Then
            Dim gpath As New GraphicsPath()
            gpath.AddPolygon(Me.pointA)
            ' GDI+ prepends these transforms, so each point of pointA is scaled by Py first, then
            ' turned 90 degrees counterclockwise on screen, then moved. The resets before and
            ' after keep this transform from mixing with any other drawing.
            e.Graphics.ResetTransform()
            ' Px is added to x and taken from y, so a larger Px moves the glyph up and to the
            ' right along a diagonal. PosX appears in both coordinates.
            e.Graphics.TranslateTransform(PosX + Px, PosX + PosY - Px)
            e.Graphics.RotateTransform(-90)
            e.Graphics.ScaleTransform(Py, Py)
            e.Graphics.FillPath(sol, gpath)
            e.Graphics.ResetTransform()
            gpath.Dispose()
        End If


        ' Both pens are already disposed inside each case, leaving only the brush.
        sol.Dispose()
    End Sub

    ' Traces l'icone du bouton plus.
    Private Sub ExButtonBM_Paint(sender As Object, e As PaintEventArgs)
        ' As in the other button, nothing is drawn while Initialized is False.
        If Not Initialized Then Exit Sub
        Dim buttonZ As ExButton = ExButtonBM
        Dim sol As New SolidBrush(buttonZ.ForeColor)
        Dim Px, Py As Single
        Dim PosY As Integer = 0

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        'FORME GENERALE DU CURSEUR
        Select Case UFOshape
            ' The outline is a rectangle BTNpt3 wide and BTNmargin tall at the top-left corner,
            ' black only.
            Case "4"
                Dim pointC() As Point
                ReDim pointC(3)
                pointC(0) = New Point(0, 0)
                pointC(1) = New Point(0, BTNmargin)
                pointC(2) = New Point(BTNpt3, BTNmargin)
                pointC(3) = New Point(BTNpt3, 0)
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "5"
                Dim pointC() As Point
                ReDim pointC(5)
                ' The six points mirror about x = UFOpt3: point 4 works out to UFOpt3 + BTNpt3,
                ' opposite point 0 at UFOpt3 - BTNpt3, and points 1 and 3 sit at 0 and 2 * UFOpt3.
                pointC(0) = New Point(UFOpt3 - BTNpt3, 0)
                pointC(1) = New Point(0, BTNmargin + BTNpt3 - UFOpt3)
                pointC(2) = New Point(UFOpt3, BTNmargin + BTNpt3)
                pointC(3) = New Point(UFOpt3 * 2, BTNmargin + BTNpt3 - UFOpt3)
                pointC(4) = New Point((UFOpt3 * 2) - (UFOpt3 - BTNpt3), 0)
                pointC(5) = New Point(UFOpt3, BTNpt3)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "9"
                Dim pointC() As Point
                ReDim pointC(5)
                ' The points mirror about x = (UFOpt3 + UFOrt2) / 2, each pair offset by half of
                ' BTNpt3 + BTNrt2 on top and half of UFOpt3 + UFOrt2 lower down.
                pointC(0) = New Point((UFOpt3 + UFOrt2) / 2 - ((BTNpt3 + BTNrt2) / 2), 0)
                pointC(1) = New Point(0, BTNmargin + (BTNpt3 / 2) - (UFOpt3 / 2))
                pointC(2) = New Point((UFOpt3 + UFOrt2) / 2, BTNmargin + BTNpt3 / 2)
                pointC(3) = New Point(UFOpt3 + UFOrt2, BTNmargin + (BTNpt3 / 2) - (UFOpt3 / 2))
                pointC(4) = New Point(((UFOpt3 + UFOrt2) / 2) + ((BTNpt3 + BTNrt2) / 2), 0)
                pointC(5) = New Point((UFOpt3 + UFOrt2) / 2, BTNpt3 / 2)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "8"
                Dim pointC() As Point
                ReDim pointC(3)
                pointC(0) = New Point(BTNdiffer, 0)
                pointC(1) = New Point(0, BTNmargin)
                pointC(2) = New Point(UFOrt2, BTNmargin)
                pointC(3) = New Point(BTNdiffer + BTNrt2, 0)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(penG, pointC)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(penW, pointC)
                penW.Dispose()
            Case "0"
                Dim pointD, pointE, pointF As Point
                Dim rectA, rectB As Rectangle
                pointD = New Point(0, BTNmargin + BTNdiffRnd)
                pointE = New Point(UFOrt2, BTNmargin + BTNdiffRnd)
                ' pointF's x is halfway between pointD (0) and pointE (UFOrt2), so the two lines
                ' form a symmetric V.
                pointF = New Point(UFOrt2 / 2, BTNdiffRnd - ((BTNsize / 2)))
                rectA = New Rectangle(0 - UFOpt3, 0 - (BTNmargin + BTNsize - BTNdiffRnd), UFOsize, UFOsize)
                rectB = New Rectangle(BTNmargin - UFOpt3, BTNmargin - (BTNmargin + BTNsize - BTNdiffRnd), BTNsize, BTNsize)
                Dim penG As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(penG, pointD, pointF)
                e.Graphics.DrawLine(penG, pointE, pointF)
                ' Both arcs span 67.5 to 112.5 degrees, centred on 90 degrees, which points
                ' straight down in screen coordinates. Their negative rectangle offsets put much
                ' of each circle outside the button.
                e.Graphics.DrawArc(penG, rectA, 112.5, -45)
                e.Graphics.DrawArc(penG, rectB, 67.5, 45)
                penG.Dispose()
                Dim penW As New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(penW, pointD, pointF)
                e.Graphics.DrawLine(penW, pointE, pointF)
                e.Graphics.DrawArc(penW, rectA, 112.5, -45)
                e.Graphics.DrawArc(penW, rectB, 67.5, 45)
                penW.Dispose()
        End Select

        ' POINT PIVOT ===> (rayon - 1) du cercle du capteur
        Dim PosX As Integer = 0
        ' Unlike the other button, shapes "4", "9", "8" and "0" get no shift unless centering is
        ' on, and PosY stays 0 for shape "4".
        Select Case UFOshape
            Case "4"
                PosX = BTNmargin / 2
                Px = 0
                ' Same implicit Boolean conversion as above: the text must read "True" or "False".
                If Form1.LabelUFOplusCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 25
                Py = (BTNmargin / UFOpt3) * 0.45F
            Case "5"
                PosY = BTNpt3
                PosX = BTNmargin / 2
                Px = (BTNmargin / UFOpt3) * Asz * 18
                If Form1.LabelUFOplusCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 38
                Py = (BTNmargin / UFOpt3) * 0.32F
            Case "9"
                PosY = BTNpt3 / 2
                PosX = BTNmargin / 2
                Px = 0
                If Form1.LabelUFOplusCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 38
                Py = (BTNmargin / UFOpt3) * 0.38F
            Case "8"
                PosY = 0
                PosX = BTNmargin / 2
                Px = 0
                If Form1.LabelUFOplusCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 32
                Py = (BTNmargin / UFOpt3) * 0.4F
            Case "0"
                PosY = BTNdiffRnd
                PosX = BTNmargin / 2
                Px = 0
                If Form1.LabelUFOplusCentering.Text Then Px = (BTNmargin / UFOpt3) * Asz * 32
                Py = (BTNmargin / UFOpt3) * 0.4F
        End Select

        'TRACE DU CHARACTERE
        If Form1.LabelUFOplusBigger.Text Then
            ' Same 1.5 factor, applied after the shape-specific scale.
            Py *= 1.5D
        End If
        ' Same show and hide rules as the other button, using pointB as the glyph.
        If Not Form1.LabelUFOplusChar.Text = "N" And buttonZ.Tag.ToString <> "" Then
            Dim gpath As New GraphicsPath()
            gpath.AddPolygon(Me.pointB)
            e.Graphics.ResetTransform()
            ' x is fixed at half the button width, so the glyph stays centred horizontally and Px
            ' only lifts it. The rotation here is 135 degrees counterclockwise instead of 90.
            e.Graphics.TranslateTransform(buttonZ.Width / 2, PosX + PosY - Px)
            e.Graphics.RotateTransform(-135)
            e.Graphics.ScaleTransform(Py, Py)
            e.Graphics.FillPath(sol, gpath)
            e.Graphics.ResetTransform()
            gpath.Dispose()
        End If


        ' The brush is disposed once per paint, since every paint creates a new one.
        sol.Dispose()
    End Sub


End Class
