' Paints preview samples on the settings form: a label clipped to a cursor outline and buttons
' showing a directional mark. Each handler builds a GraphicsPath and then disposes its GDI+
' objects. The label uses the path as its Region; the buttons fill it under a Graphics transform.
' The label's shape comes from CursorShapeS, and each button handler reads its own radio buttons
' and Bigger check box and takes its direction from the button's Tag. The label handler and the
' Select button handler draw nothing until Initialized is true.
Imports System.Drawing.Drawing2D

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    Private Sub LabelScannerCursorMoveSample_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Until Initialized is true, nothing is drawn and the label's Region is left unchanged.
        If Not Initialized Then Return
        Dim lbl As Label = CType(sender, Label)
        ' Only the width is used, so every shape sits in a size-by-size square at the top-left
        ' corner; on a label taller than it is wide, the Region excludes every row below size-1.
        Dim size As Integer = lbl.Width

        ' One point type per vertex; the count must match the four points passed with it. &H81 also
        ' closes the outline, without which libgdiplus makes an empty region.
        Dim gpBytes() As Byte = New Byte(3) {0, 1, 1, &H81}

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        lbl.BorderStyle = BorderStyle.None
        'カーソルを描く
        Dim pn As New Pen(Brushes.Black, 1)
        '枠線を内側に寄せる
        pn.Alignment = Drawing2D.PenAlignment.Inset

        ' Clears any transform left on the Graphics so the points below are in plain label pixels.
        e.Graphics.ResetTransform()
        ' "4" gives a square, "5" a diamond, and any other value a circle.
        Select Case CursorShapeS
            Case "4"
                Dim gp As Drawing2D.GraphicsPath
                Dim ps1() As Point = {New Point(0, 0), _
                                      New Point(0, size), _
                                      New Point(size, size), _
                                      New Point(size, 0)}
                gp = New Drawing2D.GraphicsPath(ps1, gpBytes)
                ' The Region clips the label to this shape, so nothing outside the outline is
                ' painted and the parent shows through; it is reassigned on every paint.
                lbl.Region = New Region(gp)
                gp.Dispose()

                ' The outline uses size-1 because the Region covers pixels 0 to size-1; at width
                ' 20 the corners are (0,0) and (19,19), the last pixels inside the clip, so no
                ' edge is cut off.
                Dim ps2() As Point = {New Point(0, 0), _
                                      New Point(0, size - 1), _
                                      New Point(size - 1, size - 1), _
                                      New Point(size - 1, 0)}
                e.Graphics.DrawPolygon(pn, ps2)
            Case "5"
                Dim gp As Drawing2D.GraphicsPath
                ' The vertices are the midpoints of the sides. size / 2 is a Double that is
                ' rounded into the Integer Point, with ties going to even: width 25 gives 12 and
                ' width 27 gives 14.
                Dim ps1() As Point = {New Point(size / 2, 0), _
                                      New Point(0, size / 2), _
                                      New Point(size / 2, size), _
                                      New Point(size, size / 2)}
                gp = New Drawing2D.GraphicsPath(ps1, gpBytes)
                lbl.Region = New Region(gp)
                gp.Dispose()

                ' Each vertex is pulled 1 pixel inward so the antialiased edge stays inside the
                ' diamond-shaped Region.
                Dim ps2() As Point = {New Point(size / 2, 1), _
                                      New Point(1, size / 2), _
                                      New Point(size / 2, size - 1), _
                                      New Point(size - 1, size / 2)}
                e.Graphics.DrawPolygon(pn, ps2)
            Case Else
                Dim gp As Drawing2D.GraphicsPath = New GraphicsPath
                ' The ellipse fills the size-by-size square, giving a circle whatever the label's
                ' height.
                gp.AddEllipse(New Rectangle(0, 0, size, size))
                lbl.Region = New Region(gp)
                gp.Dispose()

                ' Drawn at 1,1 with width size-2 so the inset 1-pixel line stays inside the
                ' circular clip.
                e.Graphics.DrawEllipse(pn, 1, 1, size - 2, size - 2)
        End Select

        ' Resets the transform so other drawing on this Graphics does not inherit it.
        e.Graphics.ResetTransform()
        pn.Dispose()
    End Sub

#Region "UFOサンプル"
    Private Sub ButtonUFOsSampleSelect_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not Initialized Then Return
        Dim b As Button = CType(sender, Button)

        ' Draws when a shape is chosen or the button has a Tag. With None checked, no shape case
        ' below matches, so tagged buttons fill the default three-point triangle.
        If Not RadioButtonCharXROS_None.Checked Or Not (b.Tag.ToString = "") Then
            Dim sb As SolidBrush = New SolidBrush(b.ForeColor) '中を塗る色

            ' Both factors come from the width alone. Vertices are multiplied by pointScale and
            ' then drawn under ScaleTransform(scale), so the width counts twice. At width 100 the
            ' arrow tip (-50,-50) lands at (-45,-45) from the centre; at width 50 it becomes
            ' (-25,-25) and then (-11.25,-11.25).
            Dim pointScale As Single = b.Width / 100 '画像の外接円の半径を２にするためのスケール
            Dim scale As Single = (b.Width / 100) * 0.9F '画像の外接円の半径を1.8にするためのスケール

            ' Bigger multiplies the drawn size by 1.5, so at width 100 the arrow tip moves to
            ' (-67.5,-67.5).
            If CheckBoxCharXROS_Bigger.Checked Then scale *= 1.5F

            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

            Dim gp As Drawing2D.GraphicsPath
            ' Fallback path, a tiny right triangle at the origin, used when no shape radio button
            ' is checked.
            Dim ps() As Point = New Point() {New Point(0, 0), New Point(1, 0), New Point(0, 1)}

            ' Select Case True takes the first checked radio button in this order. Each shape has
            ' its tip toward the upper left, which is why the "↖" tag needs no rotation.
            Select Case True
                Case RadioButtonCharXROS_Arrow.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(8)
                    ' Each Single product is rounded into an Integer point, so short offsets
                    ' shrink at small widths: at width 40, -pointScale * 2 is -0.8 and is stored
                    ' as -1.
                    ps(0) = New Point(-pointScale * 50, -pointScale * 50)
                    ps(1) = New Point(-pointScale * 2, -pointScale * 40)
                    ps(2) = New Point(-pointScale * 2, -pointScale * 35)
                    ps(3) = New Point(-pointScale * 20, -pointScale * 30)
                    ps(4) = New Point(pointScale * 50, pointScale * 40)
                    ps(5) = New Point(pointScale * 40, pointScale * 50)
                    ps(6) = New Point(-pointScale * 30, -pointScale * 20)
                    ps(7) = New Point(-pointScale * 35, -pointScale * 2)
                    ps(8) = New Point(-pointScale * 40, -pointScale * 2)
                Case RadioButtonCharXROS_Triangle.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(2)
                    ps(0) = New Point(-pointScale * 40, -pointScale * 40)
                    ps(1) = New Point(pointScale * 60, -pointScale * 10)
                    ps(2) = New Point(-pointScale * 10, pointScale * 60)
                Case RadioButtonCharXROS_Cuneiform.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(3)
                    ps(0) = New Point(-pointScale * 45, -pointScale * 45)
                    ps(1) = New Point(pointScale * 55, -pointScale * 5)
                    ps(2) = New Point(pointScale * 10, pointScale * 10)
                    ps(3) = New Point(-pointScale * 5, pointScale * 55)
            End Select

            gp = New Drawing2D.GraphicsPath
            gp.AddPolygon(ps)

            e.Graphics.ResetTransform()
            ' The later transforms are prepended, so each point is scaled first, then rotated,
            ' then moved so the origin sits at the button's centre.
            e.Graphics.TranslateTransform(b.Width / 2, b.Height / 2)

            ' Positive angles turn clockwise on screen, so starting from the upper-left tip, "↑"
            ' needs 45 and "→" needs 135; any Tag not listed draws like "↖".
            Select Case b.Tag.ToString
                Case "↖" : '左上回転（なし）
                Case "←" : e.Graphics.RotateTransform(-45)
                Case "↙" : e.Graphics.RotateTransform(-90)
                Case "↓" : e.Graphics.RotateTransform(-135)
                Case "↘" : e.Graphics.RotateTransform(180)
                Case "→" : e.Graphics.RotateTransform(135)
                Case "↗" : e.Graphics.RotateTransform(90)
                Case "↑" : e.Graphics.RotateTransform(45)
            End Select

            ' Called last but applied first to the path, so the shape shrinks about its own origin
            ' before it is rotated and centred.
            e.Graphics.ScaleTransform(scale, scale) '大きさを調整
            e.Graphics.FillPath(sb, gp) '塗る
            e.Graphics.ResetTransform()
            gp.Dispose()
            sb.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Draws the same shapes as the Select button handler, but reads the PLUS radio buttons and
    ''' Bigger check box, and it paints even before Initialized is set.
    ''' </summary>
    Private Sub ButtonUFOsSampleNormal_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim b As Button = CType(sender, Button)
        ' As in the Select handler, a chosen shape or a non-empty Tag triggers drawing; None with
        ' a Tag falls back to the default triangle.
        If Not RadioButtonCharPLUS_None.Checked Or Not (b.Tag.ToString = "") Then
            Dim sb As SolidBrush = New SolidBrush(b.ForeColor) '中を塗る色

            Dim pointScale As Single = b.Width / 100 '画像の外接円の半径を２にするためのスケール
            Dim scale As Single = (b.Width / 100) * 0.9F '画像の外接円の半径を1.8にするためのスケール

            If CheckBoxCharPLUS_Bigger.Checked Then scale *= 1.5F

            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

            Dim gp As Drawing2D.GraphicsPath
            Dim ps() As Point = New Point() {New Point(0, 0), New Point(1, 0), New Point(0, 1)}

            Select Case True
                Case RadioButtonCharPLUS_Arrow.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(8)
                    ps(0) = New Point(-pointScale * 50, -pointScale * 50)
                    ps(1) = New Point(-pointScale * 2, -pointScale * 40)
                    ps(2) = New Point(-pointScale * 2, -pointScale * 35)
                    ps(3) = New Point(-pointScale * 20, -pointScale * 30)
                    ps(4) = New Point(pointScale * 50, pointScale * 40)
                    ps(5) = New Point(pointScale * 40, pointScale * 50)
                    ps(6) = New Point(-pointScale * 30, -pointScale * 20)
                    ps(7) = New Point(-pointScale * 35, -pointScale * 2)
                    ps(8) = New Point(-pointScale * 40, -pointScale * 2)
                Case RadioButtonCharPLUS_Triangle.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(2)
                    ps(0) = New Point(-pointScale * 40, -pointScale * 40)
                    ps(1) = New Point(pointScale * 60, -pointScale * 10)
                    ps(2) = New Point(-pointScale * 10, pointScale * 60)
                Case RadioButtonCharPLUS_Cuneiform.Checked
                    '描画する図形の頂点（外接円の半径は2）
                    ReDim ps(3)
                    ps(0) = New Point(-pointScale * 45, -pointScale * 45)
                    ps(1) = New Point(pointScale * 55, -pointScale * 5)
                    ps(2) = New Point(pointScale * 10, pointScale * 10)
                    ps(3) = New Point(-pointScale * 5, pointScale * 55)
            End Select

            gp = New Drawing2D.GraphicsPath
            gp.AddPolygon(ps)

            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(b.Width / 2, b.Height / 2)

            ' Uses the same rotation table as the Select handler, so both sets of buttons point
            ' the same way for the same Tag.
            Select Case b.Tag.ToString
                Case "↖" : '左上回転（なし）
                Case "←" : e.Graphics.RotateTransform(-45)
                Case "↙" : e.Graphics.RotateTransform(-90)
                Case "↓" : e.Graphics.RotateTransform(-135)
                Case "↘" : e.Graphics.RotateTransform(180)
                Case "→" : e.Graphics.RotateTransform(135)
                Case "↗" : e.Graphics.RotateTransform(90)
                Case "↑" : e.Graphics.RotateTransform(45)
            End Select

            e.Graphics.ScaleTransform(scale, scale) '大きさを調整
            e.Graphics.FillPath(sb, gp) '塗る
            e.Graphics.ResetTransform()
            gp.Dispose()
            sb.Dispose()
        End If
    End Sub
#End Region


End Class
