Imports System.Drawing.Drawing2D

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints ExButtonUR's segment outline for the current shape, then the optional symbol in the
    ''' button's ForeColor.
    ''' </summary>
    Private Sub ExButtonUR_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ExButtonUR.Paint
        ' Until Initialized is set the handler returns before touching the size fields, so nothing
        ' below is drawn on this button.
        If Not Initialized Then Exit Sub

        ' Antialiasing covers the polygon edges, the arcs and the filled symbol path, even though
        ' the outline vertices are whole-pixel Points.
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Inside this block, .ForeColor and .Tag read ExButtonUR itself.
        With ExButtonUR

            ' The brush takes ForeColor at paint time, so a new ForeColor shows on the next
            ' repaint. It is used only by the symbol fill near the end.
            Dim myBrush As New SolidBrush(.ForeColor)

            ' UFOshape is matched as a string against "4", "5", "9", "8" and "0". Each case builds
            ' its outline from the shared BTN and UFO size fields in client pixels.
            Select Case UFOshape

                Case "4"
                    ' For example, BTNmargin 10, BTNdiffer 20 and BTNpt3 30 give (0,0), (0,10),
                    ' (20,10), (20,30), (30,30), (30,0). That is a 30-pixel square with a 20 by 20
                    ' block cut from its lower-left corner.
                    Dim showLINE1() As Point = {New Point(0, 0), New Point(0, BTNmargin), _
                                                New Point(BTNdiffer, BTNmargin), New Point(BTNdiffer, BTNpt3), _
                                                New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0)}
                    ' This shape gets only the thin black outline, with no gray underlay.
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    ' DrawPolygon closes the figure from the last vertex back to the first, so the
                    ' array does not repeat its starting point.
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    ' Each pen is disposed straight after its last draw call because it holds a
                    ' native GDI+ handle and is recreated on every paint.
                    blackPen.Dispose()

                Case "5"
                    ' The first vertex's x and the last vertex's x both subtract BTNpt3 from a
                    ' UFO-based length. If BTNpt3 exceeds UFOpt3, the first vertex falls left of
                    ' the client area and that part is clipped.
                    Dim showLINE1() As Point = {New Point(UFOpt3 - BTNpt3, 0), New Point(0, BTNmargin + BTNpt3 - UFOpt3), _
                                                New Point(BTNrt2, UFOpt3 + UFOrt2 - BTNpt3), New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOrt2)}
                    ' The 4-pixel gray pen is drawn first so the 1-pixel black line drawn after it
                    ' stays on top.
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    ' The 4-pixel pen is centred on the path, so it spreads 2 pixels to each side,
                    ' and the half outside the button edge is clipped.
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "9"
                    ' VB's / yields Double, and each coordinate is rounded to Integer with
                    ' banker's rounding: (30 + 15) / 2 = 22.5 becomes 22.
                    Dim showLINE1() As Point = {New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, UFOpt3 / 2), New Point(0, BTNmargin + BTNpt3 / 2), _
                                                New Point((BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3), New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2), _
                                                New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2), New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3)}
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "8"
                    ' For example, BTNmargin 10, BTNpt3 20, UFOpt3 30 and BTNdiffer 25 give
                    ' (0,10), (20,30), (30,30), (25,0). The figure starts on the left edge and
                    ' returns to the top edge.
                    Dim showLINE1() As Point = {New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin + BTNpt3), _
                                                New Point(BTNpt3 + BTNmargin, UFOpt3), New Point(BTNdiffer, 0)}
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "0"
                    ' The outline's first point sits at BTNdiffer + BTNdiffRnd on the top edge.
                    ' That same sum reappears as this shape's symbol offset.
                    Dim showLINEA1 As New Point(BTNdiffer + BTNdiffRnd, 0)
                    Dim showLINEA2 As New Point(BTNdiffer + BTNdiffRnd + UFOpt3, UFOpt3)
                    ' The y value UFOsize / 2 is the vertical centre of roundEDGE, which starts at
                    ' y 0 and is UFOsize tall.
                    Dim showLINEB1 As New Point(BTNdiffer + BTNdiffRnd - UFOrt2 / 2, UFOsize / 2)
                    ' The full-size circle bounds are shifted left by UFOpt3 + UFOrt2 - BTNdiffer
                    ' - BTNdiffRnd. MaskROUND lies BTNmargin further in on both axes.
                    Dim roundEDGE As New Rectangle(0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0, UFOsize, UFOsize)
                    Dim MaskROUND As New Rectangle(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin, BTNsize, BTNsize)
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    ' Both lines end at showLINEB1, so the two strokes meet in a V below the top
                    ' edge.
                    e.Graphics.DrawLine(grayPen, showLINEA1, showLINEB1)
                    e.Graphics.DrawLine(grayPen, showLINEA2, showLINEB1)
                    ' GDI+ angles run clockwise from the x-axis. Starting at 337.5 with sweep -45
                    ' ends at 292.5. The inner arc below starts at 292.5 and sweeps +45, so both
                    ' cover the same slice centred on 315°.
                    e.Graphics.DrawArc(grayPen, roundEDGE, -22.5 + 360, -45)
                    e.Graphics.DrawArc(grayPen, MaskROUND, 22.5 + 270, 45)
                    grayPen.Dispose()
                    ' The black pass repeats the same two lines and two arcs with the same angles,
                    ' so it traces exactly over the gray underlay.
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawLine(blackPen, showLINEA1, showLINEB1)
                    e.Graphics.DrawLine(blackPen, showLINEA2, showLINEB1)
                    e.Graphics.DrawArc(blackPen, roundEDGE, -22.5 + 360, -45)
                    e.Graphics.DrawArc(blackPen, MaskROUND, 22.5 + 270, 45)
                    blackPen.Dispose()

            End Select

            ' If UFOshape matches no case, all four values stay 0 and the symbol is scaled by 0.
            Dim ForeColorCHAR As Integer = 0
            ' The second Select chooses where and how large the symbol is drawn. It is kept
            ' separate from the outline Select above, which decides only the drawn frame.
            Dim rotate As Integer = 0
            Dim scaleToFitBTN As Single
            Dim scaleWhenBigger As Single

            Select Case UFOshape

                Case "4"
                    ' ForeColorCHAR is used only as an extra x offset in the translation below.
                    ' Here it equals BTNdiffer, the x of the outline's inner corner.
                    ForeColorCHAR = BTNdiffer
                    ' Integer assignment rounds half to even: 5 / 2 = 2.5 gives 2, while 7 / 2 =
                    ' 3.5 gives 4.
                    rotate = BTNmargin / 2
                    ' BTNmargin / UFOpt3 is floating division, so 10 / 20 gives 0.5, not 0. With
                    ' Centering checked, a larger factor replaces the base one and moves the
                    ' symbol further.
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 10
                    If CheckBoxCharXROS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    ' For example, 10 / 20 * 0.45 = 0.225, and Bigger raises it to 0.3375.
                    scaleWhenBigger = BTNmargin / UFOpt3 * 0.45F

                Case "5"
                    ' This equals the first vertex's x in this shape's outline, so the symbol
                    ' offset follows the same UFOpt3 - BTNpt3 gap.
                    ForeColorCHAR = UFOpt3 - BTNpt3
                    ' Only this shape derives rotate from UFOrt2. The others use BTNmargin or
                    ' UFOpt3.
                    rotate = UFOrt2 / 2
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 25
                    If CheckBoxCharXROS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 39
                    End If
                    scaleWhenBigger = BTNmargin / UFOpt3 * 0.32F

                Case "9"
                    ' The Double result rounds on assignment. For example, UFOrt2 40, BTNpt3 20
                    ' and BTNrt2 17 give 40 - 18.5 = 21.5, which becomes 22.
                    ForeColorCHAR = UFOrt2 - (BTNpt3 + BTNrt2) / 2
                    ' Unlike the other shapes, rotate here takes the full UFOpt3 rather than half
                    ' of it.
                    rotate = UFOpt3
                    ' 35.5 is a Double literal, so the product is computed in Double and then
                    ' narrowed to Single on assignment.
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 35.5
                    If CheckBoxCharXROS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 62
                    End If
                    scaleWhenBigger = BTNmargin / UFOpt3 * 0.38F

                Case "8"
                    ' Shapes "8" and "0" use identical scale factors (35.5, 58 and 0.4). They
                    ' differ only in ForeColorCHAR.
                    ForeColorCHAR = BTNdiffer
                    rotate = UFOpt3 / 2
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 35.5
                    If CheckBoxCharXROS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 58
                    End If
                    scaleWhenBigger = BTNmargin / UFOpt3 * 0.4F

                Case "0"
                    ' The added BTNdiffRnd matches the x of showLINEA1 in this shape's outline.
                    ForeColorCHAR = BTNdiffer + BTNdiffRnd
                    rotate = UFOpt3 / 2
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 35.5
                    If CheckBoxCharXROS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 58
                    End If
                    scaleWhenBigger = BTNmargin / UFOpt3 * 0.4F

            End Select

            ' Bigger multiplies whichever per-shape base was chosen above.
            If CheckBoxCharXROS_Bigger.Checked Then
                scaleWhenBigger *= 1.5F
            End If

            ' An empty Tag or the None option suppresses the symbol. And evaluates both operands,
            ' so Tag.ToString runs even when None is checked.
            If Not RadioButtonCharXROS_None.Checked And .Tag.ToString <> "" Then
                ' The symbol polygon always comes from the class-level pointA array. Every shape
                ' fills the same figure and varies only its placement and size.
                Dim myPaths As GraphicsPath
                myPaths = New GraphicsPath()
                ' AddPolygon closes the figure and reads pointA without changing it, so each
                ' repaint starts from the same coordinates.
                myPaths.AddPolygon(pointA)
                ' Clears any earlier transform so the steps below do not compound with it.
                e.Graphics.ResetTransform()
                ' A larger scaleToFitBTN moves the symbol left and down by the same amount.
                e.Graphics.TranslateTransform(rotate + ForeColorCHAR - scaleToFitBTN, rotate + scaleToFitBTN)
                ' Each call prepends, so pointA is scaled first, then rotated 90° about the
                ' origin, then moved to the translated point.
                e.Graphics.RotateTransform(90)
                ' For example, shape "4" with BTNmargin 10 and UFOpt3 20 gives scale 0.225. A
                ' pointA vertex at (20,0) becomes (4.5,0), is rotated to (0,4.5), and is then
                ' shifted by the translation.
                e.Graphics.ScaleTransform(scaleWhenBigger, scaleWhenBigger)
                e.Graphics.FillPath(myBrush, myPaths)
                ' Restores identity so later drawing on this Graphics is not transformed.
                e.Graphics.ResetTransform()
                ' The path holds a native handle and is disposed once the fill is done and the
                ' transform is cleared.
                myPaths.Dispose()
            End If

            ' The brush is created even when no symbol is drawn, and it is released here in every
            ' case.
            myBrush.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Paints ExButtonUM's segment outline for the current shape, then the optional symbol centred
    ''' on the button's width.
    ''' </summary>
    Private Sub ExButtonUM_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ExButtonUM.Paint
        ' This uses the same early exit as ExButtonUR_Paint, so nothing is drawn until Initialized
        ' is set.
        If Not Initialized Then Exit Sub

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        With ExButtonUM

            Dim myBrush As New SolidBrush(.ForeColor)

            Select Case UFOshape

                Case "4"
                    ' This is a plain rectangle from the origin, BTNpt3 wide and BTNmargin tall.
                    ' Only the black pen is used, as for this shape on ExButtonUR.
                    Dim showLINE1() As Point = {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "5"
                    ' The vertices mirror about x = UFOpt3. For example, UFOpt3 30, BTNpt3 10 and
                    ' BTNmargin 12 give (30,0), (0,30), (20,22), (30,12), (40,22), (60,30).
                    Dim showLINE1() As Point = {New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(UFOpt3 - BTNpt3, BTNmargin + BTNpt3), _
                                                New Point(UFOpt3, BTNmargin), New Point(UFOpt3 + BTNpt3, BTNmargin + BTNpt3), New Point(UFOpt3 * 2, UFOpt3)}
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "9"
                    ' The vertices mirror about x = (UFOpt3 + UFOrt2) / 2, with the inner pair set
                    ' (BTNpt3 + BTNrt2) / 2 either side of that centre.
                    Dim showLINE1() As Point = {New Point((UFOpt3 + UFOrt2) / 2, 0), _
                                                New Point(0, UFOpt3 / 2), New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2), _
                                                New Point((UFOpt3 + UFOrt2) / 2, BTNmargin), New Point((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2), New Point(UFOpt3 + UFOrt2, UFOpt3 / 2)}
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "8"
                    ' The top edge is UFOrt2 wide and the lower edge BTNrt2 wide, starting at
                    ' BTNdiffer. For example, 40, 20 and 10 give (0,0), (10,h), (30,h), (40,0),
                    ' which is symmetric.
                    Dim showLINE1() As Point = {New Point(0, 0), New Point(BTNdiffer, BTNmargin), _
                                                New Point(BTNdiffer + BTNrt2, BTNmargin), New Point(UFOrt2, 0)}
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawPolygon(grayPen, showLINE1)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawPolygon(blackPen, showLINE1)
                    blackPen.Dispose()

                Case "0"
                    Dim showLINEA1 As New Point(0, 0)
                    Dim showLINEA2 As New Point(UFOrt2, 0)
                    ' showLINEB1 lies midway between showLINEA1 and showLINEA2 horizontally, so
                    ' the two lines form an isosceles V.
                    Dim showLINEB1 As New Point(UFOrt2 / 2, UFOsize / 2)
                    ' The circle is shifted left by UFOpt3 alone. ExButtonUR_Paint uses a longer
                    ' offset expression for the same shape.
                    Dim roundEDGE As New Rectangle(0 - UFOpt3, 0, UFOsize, UFOsize)
                    Dim MaskROUND As New Rectangle(BTNmargin - UFOpt3, BTNmargin, BTNsize, BTNsize)
                    Dim grayPen As New Pen(Brushes.DarkGray, 4)
                    e.Graphics.DrawLine(grayPen, showLINEA1, showLINEB1)
                    e.Graphics.DrawLine(grayPen, showLINEA2, showLINEB1)
                    ' The outer arc runs from 292.5 back to 247.5, and the inner arc from 247.5
                    ' forward to 292.5. Both cover the slice centred on 270°, which points up
                    ' because y grows downward.
                    e.Graphics.DrawArc(grayPen, roundEDGE, -67.5 + 360, -45)
                    e.Graphics.DrawArc(grayPen, MaskROUND, 45 + 202.5, 45)
                    grayPen.Dispose()
                    Dim blackPen As New Pen(Brushes.Black, 1)
                    e.Graphics.DrawLine(blackPen, showLINEA1, showLINEB1)
                    e.Graphics.DrawLine(blackPen, showLINEA2, showLINEB1)
                    e.Graphics.DrawArc(blackPen, roundEDGE, -67.5 + 360, -45)
                    e.Graphics.DrawArc(blackPen, MaskROUND, 45 + 202.5, 45)
                    blackPen.Dispose()

            End Select

            ' For "4" and "9", scaleToFitBTN stays 0 unless Centering is checked. "5" also has a
            ' non-centred value (factor 18).
            Dim rotate As Integer, scaleToFitBTN As Single
            rotate = 0
            scaleToFitBTN = 0

            ' Every case here sets rotate to BTNmargin / 2 and draws its own symbol inside the
            ' case. The cases differ only in the Centering factor, the base scale and the
            ' non-centred value for "5".
            Select Case UFOshape

                Case "4"
                    rotate = BTNmargin / 2
                    If CheckBoxCharPLUS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 25
                    End If
                    ' scaleWhenBigger is declared inside each case, so its scope ends with that
                    ' case.
                    Dim scaleWhenBigger As Single = BTNmargin / UFOpt3 * 0.45F
                    If CheckBoxCharPLUS_Bigger.Checked Then
                        scaleWhenBigger *= 1.5F
                    End If
                    ' This is the same gate as in ExButtonUR_Paint, but it reads the PLUS radio
                    ' button, so each button's symbol is switched off on its own.
                    If Not RadioButtonCharPLUS_None.Checked And .Tag.ToString <> "" Then
                        Dim myPaths As GraphicsPath
                        myPaths = New GraphicsPath()
                        ' This symbol comes from the class-level pointB array, separate from the
                        ' pointA used for ExButtonUR.
                        myPaths.AddPolygon(pointB)
                        e.Graphics.ResetTransform()
                        ' .Width / 2 is not rounded here, so a 45-pixel width centres at 22.5.
                        e.Graphics.TranslateTransform(.Width / 2, rotate + scaleToFitBTN)
                        ' The symbol turns 45° here instead of 90°. With prepended transforms,
                        ' pointB is scaled, then rotated about its origin, then moved to the
                        ' button's horizontal centre.
                        e.Graphics.RotateTransform(45)
                        e.Graphics.ScaleTransform(scaleWhenBigger, scaleWhenBigger)
                        e.Graphics.FillPath(myBrush, myPaths)
                        e.Graphics.ResetTransform()
                        myPaths.Dispose()
                    End If

                Case "5"
                    rotate = BTNmargin / 2
                    ' For example, BTNmargin 10 and UFOpt3 20 give 9 × Asz without Centering and
                    ' 19 × Asz with it.
                    scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 18
                    If CheckBoxCharPLUS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    Dim scaleWhenBigger As Single = BTNmargin / UFOpt3 * 0.32F
                    If CheckBoxCharPLUS_Bigger.Checked Then
                        scaleWhenBigger *= 1.5F
                    End If
                    If Not RadioButtonCharPLUS_None.Checked And .Tag.ToString <> "" Then
                        Dim myPaths As GraphicsPath
                        myPaths = New GraphicsPath()
                        myPaths.AddPolygon(pointB)
                        e.Graphics.ResetTransform()
                        e.Graphics.TranslateTransform(.Width / 2, rotate + scaleToFitBTN)
                        e.Graphics.RotateTransform(45)
                        e.Graphics.ScaleTransform(scaleWhenBigger, scaleWhenBigger)
                        e.Graphics.FillPath(myBrush, myPaths)
                        e.Graphics.ResetTransform()
                        myPaths.Dispose()
                    End If

                Case "9"
                    rotate = BTNmargin / 2
                    If CheckBoxCharPLUS_Centering.Checked Then
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 38
                    End If
                    ' The base 0.38 matches the "9" factor used for ExButtonUR, while the centred
                    ' offset factor here is 38 rather than 62.
                    Dim scaleWhenBigger As Single = BTNmargin / UFOpt3 * 0.38F
                    If CheckBoxCharPLUS_Bigger.Checked Then
                        scaleWhenBigger *= 1.5F
                    End If
                    If Not RadioButtonCharPLUS_None.Checked And .Tag.ToString <> "" Then
                        Dim myPaths As GraphicsPath
                        myPaths = New GraphicsPath()
                        myPaths.AddPolygon(pointB)
                        e.Graphics.ResetTransform()
                        e.Graphics.TranslateTransform(.Width / 2, rotate + scaleToFitBTN)
                        e.Graphics.RotateTransform(45)
                        e.Graphics.ScaleTransform(scaleWhenBigger, scaleWhenBigger)
                        e.Graphics.FillPath(myBrush, myPaths)
                        e.Graphics.ResetTransform()
                        myPaths.Dispose()
                    End If

                ' Covers "8", "0" and any other value. In ExButtonUR_Paint, an unmatched value
                ' draws no outline.
                Case Else
                    rotate = BTNmargin / 2
                    If CheckBoxCharPLUS_Centering.Checked Then
                        ' Unmatched and "8"/"0" shapes use factor 32 here, against 58 for the
                        ' centred "8" and "0" symbols on ExButtonUR.
                        scaleToFitBTN = BTNmargin / UFOpt3 * Asz * 32
                    End If
                    Dim scaleWhenBigger As Single = BTNmargin / UFOpt3 * 0.4F
                    If CheckBoxCharPLUS_Bigger.Checked Then
                        scaleWhenBigger *= 1.5F
                    End If
                    If Not RadioButtonCharPLUS_None.Checked And .Tag.ToString <> "" Then
                        Dim myPaths As GraphicsPath
                        myPaths = New GraphicsPath()
                        myPaths.AddPolygon(pointB)
                        e.Graphics.ResetTransform()
                        e.Graphics.TranslateTransform(.Width / 2, rotate + scaleToFitBTN)
                        ' For example, BTNmargin 10 and UFOpt3 20 without Bigger give scale 0.2. A
                        ' pointB vertex at (10,0) becomes (2,0), rotates to about (1.41,1.41), and
                        ' then shifts by (.Width / 2, 5 + scaleToFitBTN).
                        e.Graphics.RotateTransform(45)
                        e.Graphics.ScaleTransform(scaleWhenBigger, scaleWhenBigger)
                        e.Graphics.FillPath(myBrush, myPaths)
                        ' The transform is reset inside each case so it cannot carry over to later
                        ' drawing on this Graphics.
                        e.Graphics.ResetTransform()
                        myPaths.Dispose()
                    End If

            End Select

            ' The single brush serves whichever of the four symbol branches ran and is released
            ' once after the Select.
            myBrush.Dispose()
        End With

    End Sub
End Class
