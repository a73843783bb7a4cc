Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The HSV solid: the hue disc at full value, seen from above at a slant (squashed by 2 as
    ''' HueSpin expects), with the value axis running down from its centre and the current hue
    ''' marked by DrawRotateLineHSV.
    ''' </summary>
    Private Sub DispPaletteHSV()
        DispPaletteSolid(2, Color.White)
    End Sub

    ''' <summary>
    ''' The HSL solid: the hue disc at half lightness, squashed by 3, with the lightness axis
    ''' through its centre, marked by DrawRotateLineHSL.
    ''' </summary>
    Private Sub DispPaletteHSL()
        DispPaletteSolid(3, Color.Gray)
    End Sub

    Private Sub DispPaletteSolid(ByVal squash As Integer, ByVal centre As Color)
        With PictureBox1
            If .Width < 4 Or .Height < 4 Then Exit Sub
            Dim bmp As New Bitmap(.Width, .Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.FromKnownColor(KnownColor.Control))
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

            ' HSV: the disc sits near the top and the value axis takes the rest of the height.
            ' HSL: the disc sits in the middle with the axis above and below.
            r = CSng(Math.Min(.Width / 2, .Height * squash / 3) * 0.85)
            Dim cy As Single = If(squash = 2, r / squash + 4, CSng(.Height / 2))
            pb1CP = New PointF(CSng(.Width / 2), cy)
            Dim H As Single = .Height - cy - r / squash - 4

            ' Drawn unsquashed, then scaled: angles on the disc stay the hue angles.
            g.ScaleTransform(1, CSng(1 / squash))
            Dim rect As New RectangleF(pb1CP.X - r, cy * squash - r, 2 * r, 2 * r)
            For deg As Integer = 0 To 359
                Using br As New SolidBrush(PAL(deg))
                    g.FillPie(br, rect.X, rect.Y, rect.Width, rect.Height, deg - 0.5F, 1.5F)
                End Using
            Next
            ' Saturation falls to 0 at the centre.
            Using gp As New Drawing2D.GraphicsPath()
                gp.AddEllipse(rect)
                Using pgb As New Drawing2D.PathGradientBrush(gp)
                    pgb.CenterColor = centre
                    pgb.SurroundColors = New Color() {Color.FromArgb(0, centre)}
                    g.FillEllipse(pgb, rect)
                End Using
            End Using
            If squash = 2 Then
                DrawRotateLineHSV(g, rect.X, rect.Y, r, H * squash, degrees(False))
            Else
                DrawRotateLineHSL(g, rect.X, rect.Y, r, degrees(False))
            End If
            g.Dispose()
            Dim oldImage As Image = .Image
            .Image = bmp
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End With
    End Sub

End Class
