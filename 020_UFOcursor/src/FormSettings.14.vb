' Paints two preview labels on the settings form so the user can see the chosen cursor shape. Each
' handler clips its label to the shape by assigning a Region built from a GraphicsPath, then draws
' a one-pixel outline just inside that region. The first handler has two modes. With
' CheckBoxGijiDeka unchecked it draws a fixed 10-pixel shape from CursorShapeS and resizes the
' label to match. Otherwise it sizes a larger shape from the label width using CursorShapeL, and
' may fill a glyph over it that is rotated by the label's Tag and scaled by the character options.
' Both handlers read form-level state and do nothing until Initialized is True.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D


Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    'カーソル形状


    Private Sub LabelCursorSample_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Painting is skipped until the form-level Initialized flag is set, so the checkboxes and
        ' shape strings read below are not consulted during form setup.
        If Initialized = False Then Exit Sub

        ' Size and Tag come from the sender rather than a fixed control, though the small-cursor
        ' branch resizes LabelCursorSample by name.
        Dim label As Label = DirectCast(sender, Label)

        Dim limbs As Integer '四肢の幅
        Dim diagonal_distance As Integer '対角線の間隔

        ' In the large-cursor path every shape uses this width for both x and y, so the label's
        ' height never enters the outline.
        Dim cursor_width As Integer = label.Width
        ' Type 1 joins each point to the previous one with a straight line; &H81 also closes the
        ' outline, without which libgdiplus makes an empty region.
        Dim vertex As Byte() = {1, 1, 1, &H81}
        ' Eight-point counterpart of vertex for the two eight-cornered shapes, again closing the
        ' figure on its last point.
        Dim vertex_8 As Byte() = {1, 1, 1, 1, 1, 1, 1, &H81} '★8角形

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'クリッピング
        '""（左上）1=鋭角、2・3=直角、4=90°ひねり（右上・右下）5〜8=120°ひねり（3＊3の枠に外接する（左下）
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        limbs = 0
        diagonal_distance = 0

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' A border would follow the rectangular bounds, which the Region clips away.
        label.BorderStyle = BorderStyle.None

        '*** 普通のカーソル ***
        If CheckBoxGijiDeka.Checked = False Then

            Dim pen As Pen = New Pen(Brushes.Black, 1.0F)
            ' Inset alignment keeps the one-pixel stroke on the inner side of the figure's edge.
            pen.Alignment = PenAlignment.Inset

            ' Drawing starts from the identity transform, so figure coordinates are plain label
            ' pixels.
            e.Graphics.ResetTransform()

            ' Small mode uses a fixed 10-pixel size whatever the label's current width; the label
            ' is set to match at the end of this branch.
            cursor_width = 10 'CURSOR_SIZE_SUB

            ' Only "4" (square), "5" (diamond) and "0" (circle) are handled; any other value
            ' paints nothing here and leaves the label's existing Region in place.
            Select Case CursorShapeS
                Case "4"

                    Dim path As New GraphicsPath(New Point() _
                                                     {New Point(0, 0), _
                                                      New Point(0, cursor_width), _
                                                      New Point(cursor_width, cursor_width), _
                                                      New Point(cursor_width, 0)}, _
                                                      vertex)
                    label.Region = New Region(path)
                    path.Dispose()

                    ' The outline stops at cursor_width - 1 because pixel columns run from 0 to
                    ' width-1; a line at width itself would fall on the clipped edge and vanish.
                    Dim points() As Point = New Point() _
                                                {New Point(0, 0), _
                                                 New Point(0, cursor_width - 1), _
                                                 New Point(cursor_width - 1, cursor_width - 1), _
                                                 New Point(cursor_width - 1, 0)}
                    e.Graphics.DrawPolygon(pen, points)

                Case "5"

                    ' Diamond tips sit at the edge midpoints; with width 10, CInt(10/2) = 5 gives
                    ' (5,0),(0,5),(5,10),(10,5).
                    Dim path As New GraphicsPath(New Point() _
                                                     {New Point(CInt(cursor_width / 2), 0), _
                                                      New Point(0, CInt(cursor_width / 2)), _
                                                      New Point(CInt(cursor_width / 2), cursor_width), _
                                                      New Point(cursor_width, CInt(cursor_width / 2))}, _
                                                      vertex)
                    label.Region = New Region(path)
                    path.Dispose()

                    ' Each tip is pulled one pixel inward, e.g. (5,1),(1,5),(5,9),(9,5), so the
                    ' antialiased stroke stays inside the region.
                    Dim points() As Point = New Point() _
                                                {New Point(CInt(cursor_width / 2), 1), _
                                                 New Point(1, CInt(cursor_width / 2)), _
                                                 New Point(CInt(cursor_width / 2), cursor_width - 1), _
                                                 New Point(cursor_width - 1, CInt(cursor_width / 2))}
                    e.Graphics.DrawPolygon(pen, points)

                Case "0"

                    Dim path As New GraphicsPath
                    path.AddEllipse(New Rectangle(0, 0, cursor_width, cursor_width))
                    label.Region = New Region(path)
                    path.Dispose()

                    ' Inset by one pixel on each side so the elliptical region does not cut the
                    ' circle outline.
                    e.Graphics.DrawEllipse(pen, 1, 1, cursor_width - 2, cursor_width - 2)

            End Select

            e.Graphics.ResetTransform()
            pen.Dispose()

            ' Setting size and location after drawing fixes the small sample at 10×10 pixels at
            ' (20,20), matching the coordinates used above.
            LabelCursorSample.Height = 10
            LabelCursorSample.Width = 10
            LabelCursorSample.Location = New Point(20, 20)

            Exit Sub
        End If

        '*** BIGカーソル ***
        Select Case CursorShapeL
            ' limbs and diagonal_distance size the eight-cornered shapes: a regular octagon with
            ' side s is s(2+√2) wide, and 2×1.70710678 approximates 2+√2. For a square, limbs is a
            ' third of the width. An unknown shape value leaves both at 0.
            Case "4"
                limbs = CInt(cursor_width / 3)
                diagonal_distance = 0
            Case "5", "9"
                Dim t As Double = 0
                ' Shape "9" works from half the width, since each corner point lies in one quarter
                ' of the label. Example with width 100: t = 50/3.414 ≈ 14.64, limbs = 15,
                ' diagonal_distance = CInt(20.71) = 21.
                t = ((cursor_width / 2) / (2.0# * 1.70710678))
                limbs = CInt(t)
                diagonal_distance = CInt(t * 1.41421356)
            Case "8"
                Dim t As Double = 0
                ' With width 100: t = 100/3.414 ≈ 29.29, limbs = 29, diagonal_distance =
                ' CInt(41.42) = 41, so the octagon spans 2×29+41 = 99 pixels.
                t = (cursor_width / (2.0# * 1.70710678))
                limbs = CInt(t)
                diagonal_distance = CInt(t * 1.41421356)
            Case "0"
                Dim t As Double = 0
                t = (cursor_width / (2.0# * 1.70710678))
                limbs = CInt(t)
                diagonal_distance = CInt(t * 1.41421356)
        End Select


        '縁取りカーソル形状
        Select Case CursorShapeL
            ' The Region shapes the label window itself, so only the chosen figure is visible and
            ' the form background shows around it.
            Case "4"

                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(0, 0), _
                                                  New Point(0, cursor_width), _
                                                  New Point(cursor_width, cursor_width), _
                                                  New Point(cursor_width, 0)}, _
                                                  vertex)
                label.Region = New Region(path)
                path.Dispose()

            Case "5"

                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(CInt(cursor_width / 2), 0), _
                                                  New Point(0, CInt(cursor_width / 2)), _
                                                  New Point(CInt(cursor_width / 2), cursor_width), _
                                                  New Point(cursor_width, CInt(cursor_width / 2))}, _
                                                  vertex)
                label.Region = New Region(path)
                path.Dispose()

            Case "9"

                ' The eight vertices alternate between the four diamond tips and four corner
                ' points, so the outline bulges past the plain diamond toward each corner. Width
                ' 100 gives (50,0),(15,15),(0,50),(15,86),(50,100),(86,86),(100,50),(86,15).
                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(CInt(cursor_width / 2), 0), _
                                                  New Point(limbs, limbs), _
                                                  New Point(0, CInt(cursor_width / 2)), _
                                                  New Point(limbs, CInt((cursor_width / 2) + limbs + diagonal_distance)), _
                                                  New Point(CInt(cursor_width / 2), cursor_width), _
                                                  New Point(CInt((cursor_width / 2) + limbs + diagonal_distance), CInt((cursor_width / 2) + limbs + diagonal_distance)), _
                                                  New Point(cursor_width, CInt(cursor_width / 2)), _
                                                  New Point(CInt((cursor_width / 2) + limbs + diagonal_distance), limbs)}, _
                                                 vertex_8)
                label.Region = New Region(path)
                path.Dispose()

            Case "8"

                ' A regular octagon with straight edges of diagonal_distance and corners cut off
                ' limbs deep. Width 100 gives
                ' (29,0),(0,29),(0,70),(29,99),(70,99),(99,70),(99,29),(70,0).
                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(limbs * 1, 0), _
                                                  New Point(0, limbs * 1), _
                                                  New Point(0, limbs * 1 + diagonal_distance), _
                                                  New Point(limbs * 1, limbs * 2 + diagonal_distance), _
                                                  New Point(limbs * 1 + diagonal_distance, limbs * 2 + diagonal_distance), _
                                                  New Point(limbs * 2 + diagonal_distance, limbs * 1 + diagonal_distance), _
                                                  New Point(limbs * 2 + diagonal_distance, limbs * 1), _
                                                  New Point(limbs * 1 + diagonal_distance, 0)}, _
                                                 vertex_8)
                label.Region = New Region(path)
                path.Dispose()

            Case "0"

                Dim path As New GraphicsPath
                path.AddEllipse(New Rectangle(0, 0, cursor_width, cursor_width))
                label.Region = New Region(path)
                path.Dispose()

        End Select

        ' The outline is drawn after clipping with a separate pen, using slightly shrunken copies
        ' of the region polygons.
        Dim pen_L As Pen = New Pen(Brushes.Black, 1.0F)
        pen_L.Alignment = PenAlignment.Inset

        e.Graphics.ResetTransform()

        Select Case CursorShapeL

            Case "4"

                Dim points() As Point = New Point() _
                            {New Point(0, 0), _
                             New Point(0, cursor_width - 1), _
                             New Point(cursor_width - 1, cursor_width - 1), _
                             New Point(cursor_width - 1, 0)}
                e.Graphics.DrawPolygon(pen_L, points)

            Case "5"

                Dim points() As Point = New Point() _
                            {New Point(CInt(cursor_width / 2), 1), _
                             New Point(1, CInt(cursor_width / 2)), _
                             New Point(CInt(cursor_width / 2), cursor_width - 1), _
                             New Point(cursor_width - 1, CInt(cursor_width / 2))}
                e.Graphics.DrawPolygon(pen_L, points)

            Case "9"

                ' These are the same eight vertices as the region, moved about one pixel inward on
                ' the right and bottom so the stroke is not clipped.
                Dim points() As Point = New Point() _
                            {New Point(CInt(cursor_width / 2), 1), _
                             New Point(limbs, limbs + 1), _
                             New Point(1, CInt(cursor_width / 2)), _
                             New Point(limbs, CInt((cursor_width / 2) + limbs + diagonal_distance - 1)), _
                             New Point(CInt(cursor_width / 2), cursor_width - 1), _
                             New Point(CInt((cursor_width / 2) + limbs + diagonal_distance - 1), CInt((cursor_width / 2) + limbs + diagonal_distance - 1)), _
                             New Point(cursor_width - 1, CInt(cursor_width / 2)), _
                             New Point(CInt((cursor_width / 2) + limbs + diagonal_distance), limbs + 1)}
                e.Graphics.DrawPolygon(pen_L, points)

            Case "8"

                ' For the octagon, far-side coordinates move in by 2 and near-side ones by 1.
                ' Width 100 gives (29,0),(0,29),(0,68),(28,97),(69,97),(97,68),(97,29),(69,0).
                Dim points() As Point = New Point() _
                            {New Point(limbs * 1, 0), _
                             New Point(0, limbs * 1), _
                             New Point(0, limbs * 1 + diagonal_distance - 2), _
                             New Point(limbs * 1 - 1, limbs * 2 + diagonal_distance - 2), _
                             New Point(limbs * 1 + diagonal_distance - 1, limbs * 2 + diagonal_distance - 2), _
                             New Point(limbs * 2 + diagonal_distance - 2, limbs * 1 + diagonal_distance - 2), _
                             New Point(limbs * 2 + diagonal_distance - 2, limbs * 1), _
                             New Point(limbs * 1 + diagonal_distance - 1, 0)}
                e.Graphics.DrawPolygon(pen_L, points)

            Case "0"

                e.Graphics.DrawEllipse(pen_L, 1, 1, cursor_width - 2, cursor_width - 2)

        End Select

        pen_L.Dispose()

        e.Graphics.ResetTransform()

        '縁取りカーソルのＢＩＧ化率より大きい文字は描けない
        If RadioButtonCursorCharNone.Checked = False Then

            '文字矢印
            Dim brush As SolidBrush = New SolidBrush(label.ForeColor)

            ' d is one hundredth of the label width, so the glyph polygons below are laid out on a
            ' grid of about ±50 units around the centre. d_char adds a second scale applied
            ' through the transform.
            Dim d As Single = CType(label.Width / 100, Single)
            Dim d_char As Single = CType(label.Width / 100 * 0.9F, Single)
            ' The larger option enlarges the glyph by half; with width 100, d_char goes from 0.9
            ' to 1.35.
            If CheckBoxCursorCharBigger.Checked = True Then
                d_char *= 1.5F
            End If


            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias '---スムージング---

            ' This is the fallback when no glyph radio button is checked: a triangle only one unit
            ' across.
            Dim points_tringle() As Point = New Point() _
                    {New Point(0, 0), _
                     New Point(1, 0), _
                     New Point(0, 1)}

            Dim points() As Point = points_tringle

                ' The radio buttons are tested in the order arrow, triangle, cuneiform, and the
                ' first checked one is used.
                If True = RadioButtonCursorCharArrow.Checked Then '★3(True)

                    ReDim points(8)
                    ' The arrow's tip at (-50d,-50d) points to the upper-left corner, the
                    ' unrotated "↖" direction, and its shaft runs to the opposite corner. Point
                    ' takes Integer coordinates, so each Single product is rounded.
                    points = New Point() _
                                            {New Point(-d * 50, -d * 50), _
                                             New Point(-d * 2, -d * 40), _
                                             New Point(-d * 2, -d * 35), _
                                             New Point(-d * 20, -d * 30), _
                                             New Point(+d * 50, +d * 40), _
                                             New Point(+d * 40, +d * 50), _
                                             New Point(-d * 30, -d * 20), _
                                             New Point(-d * 35, -d * 2), _
                                             New Point(-d * 40, -d * 2)}

                ElseIf True = RadioButtonCursorCharTriangle.Checked Then

                    ReDim points(2)
                    ' The triangle and cuneiform also put their sharpest vertex toward the upper
                    ' left, near (-40,-40) and (-45,-45), so every glyph points up-left before
                    ' rotation.
                    points = New Point() _
                                            {New Point(-d * 40, -d * 40), _
                                             New Point(d * 60, -d * 10), _
                                             New Point(-d * 10, d * 60)}

                ElseIf True = RadioButtonCursorCharCuneiform.Checked Then

                    ReDim points(3)
                    points = New Point() _
                                        {New Point(-d * 45, -d * 45), _
                                         New Point(d * 55, -d * 5), _
                                         New Point(d * 10, d * 10), _
                                         New Point(-d * 5, d * 55)}

                End If

            Dim path_char As New GraphicsPath
            path_char.AddPolygon(points)


                e.Graphics.ResetTransform()

                'tag return 矢印角度
                e.Graphics.TranslateTransform(CType(label.Width / 2, Single), CType(label.Height / 2, Single))
                ' Tag must be set, since ToString is called on it. Rotation starts from the
                ' up-left glyph, with positive angles turning clockwise on screen: "←" turns back
                ' 45°, "↑" forward 45°, "↘" half a turn. A Tag matching none of these, like "↖",
                ' leaves the glyph unrotated.
                Select Case label.Tag.ToString
                    Case "↖"
                    Case "←"
                        e.Graphics.RotateTransform(-45)
                    Case "↙"
                        e.Graphics.RotateTransform(-90)
                    Case "↓"
                        e.Graphics.RotateTransform(-135)
                    Case "↘"
                        e.Graphics.RotateTransform(180)
                    Case "→"
                        e.Graphics.RotateTransform(135)
                    Case "↗"
                        e.Graphics.RotateTransform(90)
                    Case "↑"
                        e.Graphics.RotateTransform(45)
                End Select

                '文字矢印サイズ
                Select Case CursorShapeL
                    ' Multipliers shrink the glyph for each shape: the diamond gets 0.7, shape "9"
                    ' gets 0.85, the square keeps full size, and the circle, octagon and any other
                    ' value get 0.9.
                    Case "4"
                    Case "5"
                        d_char *= 0.7F
                    Case "9"
                        d_char *= 0.85F
                    Case Else
                        d_char *= 0.9F
                End Select


                ' Transforms are prepended, so each glyph point is scaled first, then rotated,
                ' then moved to the label centre. With width 100, the plain size and a diamond,
                ' the arrow tip lands about 0.63×50√2 ≈ 45 pixels from the centre.
                e.Graphics.ScaleTransform(d_char, d_char)
                e.Graphics.FillPath(brush, path_char)

                ' The reset keeps the glyph transform from carrying into anything drawn later in
                ' this paint.
                e.Graphics.ResetTransform()
                path_char.Dispose()
                brush.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Paints the moving-cursor sample at the label's own width using the small shape setting.
    ''' Unlike the first handler it never resizes the label, and any CursorShapeS other than "4" or
    ''' "5" falls through to the circle.
    ''' </summary>
    Private Sub LabelMovCsrSmpl_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        If Initialized = False Then Exit Sub

        Dim label As Label = DirectCast(sender, Label)

        Dim cursor_width As Integer = label.Width

        Dim vertex As Byte() = {1, 1, 1, &H81}


        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        label.BorderStyle = BorderStyle.None

        Dim pen As Pen = New Pen(Brushes.Black, 1.0F)
        pen.Alignment = PenAlignment.Inset


        e.Graphics.ResetTransform()

        Select Case CursorShapeS
            Case "4"

                ' This is the same region and outline pairing as the small cursor, but sized from
                ' the label: width 16 gives a region out to 16 and an outline out to 15.
                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(0, 0), _
                                                  New Point(0, cursor_width), _
                                                  New Point(cursor_width, cursor_width), _
                                                  New Point(cursor_width, 0)}, _
                                                  vertex)
                label.Region = New Region(path)
                path.Dispose()

                Dim points() As Point = New Point() _
                                            {New Point(0, 0), _
                                             New Point(0, cursor_width - 1), _
                                             New Point(cursor_width - 1, cursor_width - 1), _
                                             New Point(cursor_width - 1, 0)}
                e.Graphics.DrawPolygon(pen, points)

            Case "5"

                Dim path As New GraphicsPath(New Point() _
                                                 {New Point(CInt(cursor_width / 2), 0), _
                                                  New Point(0, CInt(cursor_width / 2)), _
                                                  New Point(CInt(cursor_width / 2), cursor_width), _
                                                  New Point(cursor_width, CInt(cursor_width / 2))}, _
                                                  vertex)
                label.Region = New Region(path)
                path.Dispose()

                Dim points() As Point = New Point() _
                                            {New Point(CInt(cursor_width / 2), 1), _
                                             New Point(1, CInt(cursor_width / 2)), _
                                             New Point(CInt(cursor_width / 2), cursor_width - 1), _
                                             New Point(cursor_width - 1, CInt(cursor_width / 2))}
                e.Graphics.DrawPolygon(pen, points)
            Case Else

                Dim path As New GraphicsPath
                path.AddEllipse(New Rectangle(0, 0, cursor_width, cursor_width))
                label.Region = New Region(path)
                path.Dispose()

                ' The circle outline is inset one pixel on each side so the elliptical region does
                ' not cut it.
                e.Graphics.DrawEllipse(pen, 1, 1, cursor_width - 2, cursor_width - 2)

        End Select

        e.Graphics.ResetTransform()

        pen.Dispose()

    End Sub

End Class
