Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Functions"
    ''' <summary>
    ''' Draws PCH as a path gradient on a new bitmap, then shows it in PictureBox1.
    ''' </summary>
    Private Sub DispPaletteRectangle()
        ' The rectangle has Left and Top at 0, so .Right - .Left is the width and every "(.Right -
        ' .Left) * k / n" is an absolute x coordinate on the bitmap. Example: a width of 300 gives
        ' Right 300 and a midpoint of 150.
        With New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height)
            Dim gra As Graphics
            ' The bitmap is sized to the PictureBox as it is now. A zero width or height makes the
            ' Bitmap constructor throw before the Try, when nothing else has been created yet.
            Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
            gra = Graphics.FromImage(bmp)

            'Set the path object.
            Dim path As New Drawing2D.GraphicsPath
            ' This starts as Nothing so Finally can tell whether a brush exists. If building the
            ' path or constructing the brush throws, there is no brush to dispose.
            Dim pgb As Drawing2D.PathGradientBrush = Nothing
            ' On failure, Catch drops the new bitmap and rethrows. Finally releases the Graphics,
            ' the path and the brush whether drawing succeeded or not.
            Try
            ' Each case places exactly PCH.Length vertices, so every colour gets its own point.
            ' Example: 24 colours means 4 corners plus 5 evenly spaced points on each side, 4 +
            ' 5*4 = 24.
            Select Case PCH.Length
                ' Five points: the top-left corner, the top midpoint, the top-right corner, then
                ' the bottom corners. The list runs clockwise from the top-left, so PCH(0) lands
                ' there.
                Case 5
                    ' "/" gives a Double that is rounded to an Integer for Point with banker's
                    ' rounding. For a width of 301, 150.5 becomes 150. For a width of 303, 151.5
                    ' becomes 152.
                    Dim N1CO() As Point = {New Point(.Left, .Top), New Point((.Right - .Left) / 2, .Top), New Point(.Right, .Top),
                                           New Point(.Right, .Bottom), New Point(.Left, .Bottom)}
                    ' AddPolygon closes the figure from the last point back to the first. The edge
                    ' back to the top-left corner therefore needs no repeated vertex.
                    path.AddPolygon(N1CO)
                ' This is the five-point shape plus a bottom midpoint. That point sits between
                ' bottom-right and bottom-left so the clockwise order still holds.
                Case 6
                    Dim N2CO() As Point = {New Point(.Left, .Top), New Point((.Right - .Left) / 2, .Top), New Point(.Right, .Top),
                                           New Point(.Right, .Bottom), New Point((.Right - .Left) / 2, .Bottom), New Point(.Left, .Bottom)}
                    path.AddPolygon(N2CO)
                ' Eight points: the four corners plus the midpoint of each side, listed clockwise.
                ' PCH(3) lands on the right midpoint and PCH(7) on the left midpoint.
                Case 8
                    Dim N3CO() As Point = {New Point(.Left, .Top), New Point((.Right - .Left) / 2, .Top), New Point(.Right, .Top),
                                           New Point(.Right, (.Bottom - .Top) / 2), New Point(.Right, .Bottom), New Point((.Right - .Left) / 2, .Bottom),
                                           New Point(.Left, .Bottom), New Point(.Left, (.Bottom - .Top) / 2)}
                    path.AddPolygon(N3CO)
                ' The top and bottom are split into thirds, but the left and right sides only get
                ' a midpoint: 4 + 2 + 2 + 1 + 1 = 10.
                Case 10
                    ' "* 1 / 3" multiplies before dividing, and the Double result is then rounded.
                    ' Example: a width of 300 puts top points at x 100 and 200, and a height of
                    ' 200 puts the side midpoints at y 100.
                    Dim N4CO() As Point = {New Point(.Left, .Top), New Point((.Right - .Left) * 1 / 3, .Top), New Point((.Right - .Left) * 2 / 3, .Top),
                                           New Point(.Right, .Top), New Point(.Right, (.Bottom - .Top) / 2), New Point(.Right, .Bottom),
                                           New Point((.Right - .Left) * 2 / 3, .Bottom), New Point((.Right - .Left) * 1 / 3, .Bottom), New Point(.Left, .Bottom),
                                           New Point(.Left, (.Bottom - .Top) / 2)}
                    path.AddPolygon(N4CO)
                ' Twelve points: each side is split into thirds, 4 corners + 2 * 4. The left side
                ' lists 2/3 before 1/3 so the points keep climbing clockwise back toward the
                ' start.
                Case 12
                    Dim N5CO() As Point = {New Point(.Left, .Top), New Point((.Right - .Left) * 1 / 3, .Top), New Point((.Right - .Left) * 2 / 3, .Top),
                                           New Point(.Right, .Top), New Point(.Right, (.Bottom - .Top) * 1 / 3), New Point(.Right, (.Bottom - .Top) * 2 / 3),
                                           New Point(.Right, .Bottom), New Point((.Right - .Left) * 2 / 3, .Bottom), New Point((.Right - .Left) * 1 / 3, .Bottom),
                                           New Point(.Left, .Bottom), New Point(.Left, (.Bottom - .Top) * 2 / 3), New Point(.Left, (.Bottom - .Top) * 1 / 3)}
                    path.AddPolygon(N5CO)
                ' Twenty points: each side is split into fifths, 4 + 4 * 4 = 20. The bottom and
                ' left sides count down from 4/5 to 1/5 to keep the clockwise order.
                Case 20
                    Dim N6CO() As Point = {
                        New Point(.Left, .Top), New Point((.Right - .Left) * 1 / 5, .Top), New Point((.Right - .Left) * 2 / 5, .Top), New Point((.Right - .Left) * 3 / 5, .Top), New Point((.Right - .Left) * 4 / 5, .Top),
                        New Point(.Right, .Top), New Point(.Right, (.Bottom - .Top) * 1 / 5), New Point(.Right, (.Bottom - .Top) * 2 / 5), New Point(.Right, (.Bottom - .Top) * 3 / 5), New Point(.Right, (.Bottom - .Top) * 4 / 5),
                        New Point(.Right, .Bottom), New Point((.Right - .Left) * 4 / 5, .Bottom), New Point((.Right - .Left) * 3 / 5, .Bottom), New Point((.Right - .Left) * 2 / 5, .Bottom), New Point((.Right - .Left) * 1 / 5, .Bottom),
                        New Point(.Left, .Bottom), New Point(.Left, (.Bottom - .Top) * 4 / 5), New Point(.Left, (.Bottom - .Top) * 3 / 5), New Point(.Left, (.Bottom - .Top) * 2 / 5), New Point(.Left, (.Bottom - .Top) * 1 / 5)}
                    path.AddPolygon(N6CO)
                Case 24
                    Dim N7CO() As Point = {
                        New Point(.Left, .Top), New Point((.Right - .Left) * 1 / 6, .Top), New Point((.Right - .Left) * 2 / 6, .Top), New Point((.Right - .Left) * 3 / 6, .Top), New Point((.Right - .Left) * 4 / 6, .Top), New Point((.Right - .Left) * 5 / 6, .Top),
                        New Point(.Right, .Top), New Point(.Right, (.Bottom - .Top) * 1 / 6), New Point(.Right, (.Bottom - .Top) * 2 / 6), New Point(.Right, (.Bottom - .Top) * 3 / 6), New Point(.Right, (.Bottom - .Top) * 4 / 6), New Point(.Right, (.Bottom - .Top) * 5 / 6),
                        New Point(.Right, .Bottom), New Point((.Right - .Left) * 5 / 6, .Bottom), New Point((.Right - .Left) * 4 / 6, .Bottom), New Point((.Right - .Left) * 3 / 6, .Bottom), New Point((.Right - .Left) * 2 / 6, .Bottom), New Point((.Right - .Left) * 1 / 6, .Bottom),
                        New Point(.Left, .Bottom), New Point(.Left, (.Bottom - .Top) * 5 / 6), New Point(.Left, (.Bottom - .Top) * 4 / 6), New Point(.Left, (.Bottom - .Top) * 3 / 6), New Point(.Left, (.Bottom - .Top) * 2 / 6), New Point(.Left, (.Bottom - .Top) * 1 / 6)}
                    path.AddPolygon(N7CO)
                ' Forty points: each side is split into tenths, 4 + 9 * 4 = 40. Example: a width
                ' of 300 puts top points at x 30, 60, up to 270.
                Case 40
                    Dim N8CO() As Point = {
                        New Point(.Left, .Top), New Point((.Right - .Left) * 1 / 10, .Top), New Point((.Right - .Left) * 2 / 10, .Top), New Point((.Right - .Left) * 3 / 10, .Top), New Point((.Right - .Left) * 4 / 10, .Top), New Point((.Right - .Left) * 5 / 10, .Top), New Point((.Right - .Left) * 6 / 10, .Top), New Point((.Right - .Left) * 7 / 10, .Top), New Point((.Right - .Left) * 8 / 10, .Top), New Point((.Right - .Left) * 9 / 10, .Top),
                        New Point(.Right, .Top), New Point(.Right, (.Bottom - .Top) * 1 / 10), New Point(.Right, (.Bottom - .Top) * 2 / 10), New Point(.Right, (.Bottom - .Top) * 3 / 10), New Point(.Right, (.Bottom - .Top) * 4 / 10), New Point(.Right, (.Bottom - .Top) * 5 / 10), New Point(.Right, (.Bottom - .Top) * 6 / 10), New Point(.Right, (.Bottom - .Top) * 7 / 10), New Point(.Right, (.Bottom - .Top) * 8 / 10), New Point(.Right, (.Bottom - .Top) * 9 / 10),
                        New Point(.Right, .Bottom), New Point((.Right - .Left) * 9 / 10, .Bottom), New Point((.Right - .Left) * 8 / 10, .Bottom), New Point((.Right - .Left) * 7 / 10, .Bottom), New Point((.Right - .Left) * 6 / 10, .Bottom), New Point((.Right - .Left) * 5 / 10, .Bottom), New Point((.Right - .Left) * 4 / 10, .Bottom), New Point((.Right - .Left) * 3 / 10, .Bottom), New Point((.Right - .Left) * 2 / 10, .Bottom), New Point((.Right - .Left) * 1 / 10, .Bottom),
                        New Point(.Left, .Bottom), New Point(.Left, (.Bottom - .Top) * 9 / 10), New Point(.Left, (.Bottom - .Top) * 8 / 10), New Point(.Left, (.Bottom - .Top) * 7 / 10), New Point(.Left, (.Bottom - .Top) * 6 / 10), New Point(.Left, (.Bottom - .Top) * 5 / 10), New Point(.Left, (.Bottom - .Top) * 4 / 10), New Point(.Left, (.Bottom - .Top) * 3 / 10), New Point(.Left, (.Bottom - .Top) * 2 / 10), New Point(.Left, (.Bottom - .Top) * 1 / 10)}
                    path.AddPolygon(N8CO)
                ' Any other count falls back to the full bitmap rectangle, which has only 4
                ' points. GDI+ rejects SurroundColors with more colours than path points.
                Case Else
                    ' On a Graphics made from a bitmap, this is the bitmap bounds: (0, 0, Width,
                    ' Height).
                    path.AddRectangle(gra.VisibleClipBounds())
            End Select

            '環状グラデーションブラシを作成する
            pgb = New Drawing2D.PathGradientBrush(path)
            ' CheckBoxWB picks the colour the gradient blends from at the centre point: black when
            ' checked, white when unchecked.
            Select Case CheckBoxWB.CheckState
                Case CheckState.Checked
                    pgb.CenterColor = Color.Black
                ' Indeterminate leaves the brush's default centre colour.
                Case CheckState.Indeterminate
                Case CheckState.Unchecked
                    pgb.CenterColor = Color.White
            End Select
            '中心点をPictureBoxの中央にする
            pgb.CenterPoint = New PointF((.Right - .Left) / 2, (.Bottom - .Top) / 2)
            '外周の色を決定
            pgb.SurroundColors = PCH
            ' The path covers the bitmap bounds, so filling those bounds colours every pixel. Each
            ' PCH(i) sits at the i-th path point and blends toward the centre colour.
            gra.FillRectangle(pgb, gra.VisibleClipBounds)

            Catch
                ' The bitmap is disposed only on failure. On success it becomes the PictureBox
                ' image and must stay alive. Throw rethrows the original exception unchanged.
                bmp.Dispose()
                Throw
            Finally
            'メモリを開放する
            If pgb IsNot Nothing Then pgb.Dispose()
            ' gra was assigned before the Try, so it is never Nothing here and needs no check,
            ' unlike pgb.
            gra.Dispose()
            path.Dispose()
            End Try

            ' The new bitmap is assigned before the old image is disposed, so the PictureBox never
            ' shows a disposed image. On the first call Image is Nothing and nothing is freed.
            ' From here the PictureBox holds bmp until the next call replaces and disposes it.
            Dim oldImage As Image = PictureBox1.Image
            PictureBox1.Image = bmp
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End With
    End Sub

#End Region

#Region "Section1:パレットの作成と表示"
#End Region

End Class
