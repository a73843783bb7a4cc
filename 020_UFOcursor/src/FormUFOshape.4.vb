' Paints the centre button of the form: an outline whose shape is picked by UFOshape, then an
' optional symbol chosen by the button's Tag. The outline is drawn twice, first with an 8-pixel
' dark gray pen and then with a 1-pixel black pen over it. Each coordinate is computed from the
' shared fields BTNsize, BTNpt3 and BTNrt2. Shape "5" is a diamond, so its symbols use tighter
' proportions than the other shapes. Nothing is drawn until Initialized is true.
Imports System.Drawing.Drawing2D

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    Private Sub ExButtonCenter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ExButtonCenter.Paint
        ' When Initialized is false the handler returns before touching the Graphics, so the
        ' button shows neither outline nor symbol.
        If Initialized = False Then Return

        ' Inside this block, every member reference that starts with a dot means ExButtonCenter.
        With ExButtonCenter
            Dim TXT = CStr(.Tag)
            ' B is built from the button's ForeColor. It fills the solid symbols and backs the
            ' thin pen p. It is disposed at the end of the block on every path, whether or not a
            ' symbol is drawn.
            Dim B As New SolidBrush(.ForeColor)

            ' Anti-aliasing smooths the diagonal edges of the diamond, star and ellipse shapes.
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            ' Any UFOshape value not listed here draws no outline. The symbol section below still
            ' runs for it and uses the non-"5" proportions.
            Select Case UFOshape
                Case "4"
                    ' Shape "4" is the full square from (0,0) to (BTNsize,BTNsize), listed
                    ' counter-clockwise starting at the top-left corner.
                    Dim PTS(3) As Point
                    PTS(0) = New Point(0, 0)
                    PTS(1) = New Point(0, BTNsize)
                    PTS(2) = New Point(BTNsize, BTNsize)
                    PTS(3) = New Point(BTNsize, 0)

                    ' The 8-pixel pen is centred on the polygon's path. Half of the stroke
                    ' therefore falls on the negative side of the edges at 0, which lie outside
                    ' the drawing surface.
                    Using p As New Pen(Brushes.DarkGray, 8)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                    ' The thin black pen follows the same points after the gray one, so it draws a
                    ' dark line down the middle of the gray band.
                    Using p As New Pen(Brushes.Black, 1)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                Case "5"
                    Dim PTS(3) As Point
                    ' BTNsize / 2 uses floating-point division, and the result is rounded when it
                    ' becomes an Integer Point coordinate. For example, BTNsize = 45 gives 22.5,
                    ' which rounds to even and becomes 22. Odd sizes can therefore leave the
                    ' diamond one pixel off centre.
                    PTS(0) = New Point(BTNsize / 2, 0)
                    PTS(1) = New Point(0, BTNsize / 2)
                    PTS(2) = New Point(BTNsize / 2, BTNsize)
                    PTS(3) = New Point(BTNsize, BTNsize / 2)

                    Using p As New Pen(Brushes.DarkGray, 8)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                    Using p As New Pen(Brushes.Black, 1)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                Case "9"
                    ' The eight vertices alternate between points on the square's edges (even
                    ' indices, at the edge midpoints) and points inside the square (odd indices,
                    ' built from BTNpt3 and BTNrt2).
                    Dim PTS(7) As Point
                    PTS(0) = New Point(BTNsize / 2, 0)
                    PTS(1) = New Point(BTNpt3, BTNpt3)
                    PTS(2) = New Point(0, BTNsize / 2)
                    PTS(3) = New Point(BTNpt3, BTNsize / 2 + BTNpt3 + BTNrt2)
                    PTS(4) = New Point(BTNsize / 2, BTNsize)
                    PTS(5) = New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNsize / 2 + BTNpt3 + BTNrt2)
                    PTS(6) = New Point(BTNsize, BTNsize / 2)
                    PTS(7) = New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNpt3)

                    Using p As New Pen(Brushes.DarkGray, 8)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                    Using p As New Pen(Brushes.Black, 1)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                Case "8"
                    Dim PTS(7) As Point
                    ' Each vertex is a multiple of BTNpt3, optionally plus BTNrt2. The corners are
                    ' cut back by BTNpt3 along both axes, and the straight sides are BTNrt2 long.
                    PTS(0) = New Point(BTNpt3 * 1, 0)
                    PTS(1) = New Point(0, BTNpt3 * 1)
                    PTS(2) = New Point(0, BTNpt3 * 1 + BTNrt2)
                    PTS(3) = New Point(BTNpt3 * 1, BTNpt3 * 2 + BTNrt2)
                    PTS(4) = New Point(BTNpt3 * 1 + BTNrt2, BTNpt3 * 2 + BTNrt2)
                    PTS(5) = New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1 + BTNrt2)
                    PTS(6) = New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1)
                    PTS(7) = New Point(BTNpt3 * 1 + BTNrt2, 0)

                    Using p As New Pen(Brushes.DarkGray, 8)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                    Using p As New Pen(Brushes.Black, 1)
                        e.Graphics.DrawPolygon(p, PTS)
                    End Using
                Case "0"
                    Using p As New Pen(Brushes.DarkGray, 8)
                        ' The ellipse fills the bounding box (0,0,BTNsize,BTNsize), so it is a
                        ' circle touching all four edges.
                        e.Graphics.DrawEllipse(p, 0, 0, BTNsize, BTNsize)
                    End Using
                    Using p As New Pen(Brushes.Black, 1)
                        e.Graphics.DrawEllipse(p, 0, 0, BTNsize, BTNsize)
                    End Using
            End Select
            'Speed meter
            If .Tag.ToString <> "" Then
                ' p is the outline pen for the hollow symbols, 8% of BTNsize wide. For example,
                ' BTNsize = 40 gives 3.2 pixels.
                Dim p As New Pen(B, BTNsize * 0.08F)
                ' The diamond leaves less room inside, so its pen is replaced with a narrower one.
                ' The first pen is disposed before the variable is reassigned. With BTNsize = 40
                ' the new width is 3.
                If UFOshape = "5" Then p.Dispose() : p = New Pen(B, BTNsize * 0.075F)
                ' Inset alignment keeps the ellipse and rectangle strokes inside their rectangles,
                ' so the symbol does not grow by half the pen width.
                p.Alignment = Drawing2D.PenAlignment.Inset
                Dim S As New SolidBrush(UFOsSpeedmeterColor)
                ' pG draws the level bars in UFOsSpeedmeterColor. It is 14% of BTNsize wide for
                ' most shapes and 10% for the diamond, so BTNsize = 40 gives 5.6 or 4 pixels.
                Dim pG As New Pen(S, BTNsize * 0.14F)
                If UFOshape = "5" Then pG.Dispose() : pG = New Pen(S, BTNsize * 0.1F)
                pG.Alignment = Drawing2D.PenAlignment.Inset
                ' The transform is cleared so that the symbol coordinates below are plain button
                ' pixels.
                e.Graphics.ResetTransform()
                ' A Tag that matches none of these characters draws nothing. The pens are still
                ' created and disposed.
                Select Case .Tag.ToString
                    Case "◎"
                        If UFOshape = "5" Then
                            ' Each rectangle is centred by offsetting it by half of the space it
                            ' leaves: (1 - 0.65) / 2 = 0.175. With BTNsize = 40 the outer ring is
                            ' 26 pixels wide, at offset 7.
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.65F, BTNsize * 0.65F)
                            R1.Offset(BTNsize * 0.175F, BTNsize * 0.175F)
                            e.Graphics.DrawEllipse(p, R1)
                            Dim R2 As New Rectangle(0, 0, BTNsize * 0.35F, BTNsize * 0.35F)
                            R2.Offset(BTNsize * 0.325F, BTNsize * 0.325F)
                            e.Graphics.DrawEllipse(p, R2)
                        Else
                            ' The rings are larger on the other shapes. With BTNsize = 40, R1 is
                            ' 30 pixels at offset 5 and R2 is 16 pixels at offset 12, so both are
                            ' concentric about (20,20).
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.75F, BTNsize * 0.75F)
                            R1.Offset(BTNsize * 0.125F, BTNsize * 0.125F)
                            e.Graphics.DrawEllipse(p, R1)
                            Dim R2 As New Rectangle(0, 0, BTNsize * 0.4F, BTNsize * 0.4F)
                            R2.Offset(BTNsize * 0.3F, BTNsize * 0.3F)
                            e.Graphics.DrawEllipse(p, R2)
                        End If
                    Case "□"
                        If UFOshape = "5" Then
                            ' The square symbol is centred the same way, at (1 - 0.5) / 2 = 0.25
                            ' of BTNsize.
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.5F, BTNsize * 0.5F)
                            R1.Offset(BTNsize * 0.25F, BTNsize * 0.25F)
                            e.Graphics.DrawRectangle(p, R1)
                        Else
                            ' Here 0.225 equals (1 - 0.55) / 2, so the square is centred on the
                            ' button. With BTNsize = 40 it is 22 pixels wide, at offset 9.
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.55F, BTNsize * 0.55F)
                            R1.Offset(BTNsize * 0.225F, BTNsize * 0.225F)
                            e.Graphics.DrawRectangle(p, R1)
                        End If
                    ' This case uses the same rectangles as "□" but fills them with B instead of
                    ' stroking them with p.
                    Case "■"
                        If UFOshape = "5" Then
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.5F, BTNsize * 0.5F)
                            R1.Offset(BTNsize * 0.25F, BTNsize * 0.25F)
                            e.Graphics.FillRectangle(B, R1)
                        Else
                            Dim R1 As New Rectangle(0, 0, BTNsize * 0.55F, BTNsize * 0.55F)
                            R1.Offset(BTNsize * 0.225F, BTNsize * 0.225F)
                            e.Graphics.FillRectangle(B, R1)
                        End If
                    Case "◆"
                        If UFOshape = "5" Then
                            ' The diamond's vertices are the button midpoints pulled in toward the
                            ' centre: 0.3 to 0.7 of BTNsize here, and 0.2 to 0.8 on the other
                            ' shapes.
                            Dim PTS1(3) As Point
                            PTS1(0) = New Point(BTNsize * 0.5F, BTNsize * 0.3F)
                            PTS1(1) = New Point(BTNsize * 0.3F, BTNsize * 0.5F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.7F)
                            PTS1(3) = New Point(BTNsize * 0.7F, BTNsize * 0.5F)
                            e.Graphics.FillPolygon(B, PTS1)
                        Else
                            Dim PTS1(3) As Point
                            PTS1(0) = New Point(BTNsize * 0.5F, BTNsize * 0.2F)
                            PTS1(1) = New Point(BTNsize * 0.2F, BTNsize * 0.5F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.8F)
                            PTS1(3) = New Point(BTNsize * 0.8F, BTNsize * 0.5F)
                            e.Graphics.FillPolygon(B, PTS1)
                        End If
                    ' This triangle points downward, with its base near the top and its apex at
                    ' 75% or 80% of BTNsize. "▽" reuses the same points and draws them as an
                    ' outline.
                    Case "▼"
                        If UFOshape = "5" Then
                            Dim PTS1(2) As Point
                            PTS1(0) = New Point(BTNsize * 0.25F, BTNsize * 0.35F)
                            PTS1(1) = New Point(BTNsize * 0.75F, BTNsize * 0.35F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.75F)
                            e.Graphics.FillPolygon(B, PTS1)
                        Else
                            Dim PTS1(2) As Point
                            PTS1(0) = New Point(BTNsize * 0.2F, BTNsize * 0.3F)
                            PTS1(1) = New Point(BTNsize * 0.8F, BTNsize * 0.3F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.8F)
                            e.Graphics.FillPolygon(B, PTS1)
                        End If
                    Case "▽"
                        If UFOshape = "5" Then
                            Dim PTS1(2) As Point
                            PTS1(0) = New Point(BTNsize * 0.25F, BTNsize * 0.35F)
                            PTS1(1) = New Point(BTNsize * 0.75F, BTNsize * 0.35F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.75F)
                            e.Graphics.DrawPolygon(p, PTS1)
                        Else
                            Dim PTS1(2) As Point
                            PTS1(0) = New Point(BTNsize * 0.2F, BTNsize * 0.3F)
                            PTS1(1) = New Point(BTNsize * 0.8F, BTNsize * 0.3F)
                            PTS1(2) = New Point(BTNsize * 0.5F, BTNsize * 0.8F)
                            e.Graphics.DrawPolygon(p, PTS1)
                        End If
                    Case "★"
                        If UFOshape = "5" Then
                            ' The five points are listed in pentagram order, each joining the
                            ' vertex two steps round. The top point comes first.
                            Dim PTS1(4) As Point
                            PTS1(0) = New Point(BTNsize * 0.5F, BTNsize * 0.2F)
                            PTS1(1) = New Point(BTNsize * 0.322F, BTNsize * 0.742F)
                            PTS1(2) = New Point(BTNsize * 0.784F, BTNsize * 0.407F)
                            PTS1(3) = New Point(BTNsize * 0.216F, BTNsize * 0.407F)
                            PTS1(4) = New Point(BTNsize * 0.678F, BTNsize * 0.742F)
                            ' With Winding fill mode the centre pentagon, which the self-crossing
                            ' path encloses twice, is filled as well. The Alternate mode would
                            ' leave it hollow.
                            e.Graphics.FillPolygon(B, PTS1, FillMode.Winding)
                        Else
                            Dim PTS1(4) As Point
                            PTS1(0) = New Point(BTNsize * 0.5F, BTNsize * 0.1F)
                            PTS1(1) = New Point(BTNsize * 0.263F, BTNsize * 0.821F)
                            PTS1(2) = New Point(BTNsize * 0.88F, BTNsize * 0.375F)
                            PTS1(3) = New Point(BTNsize * 0.12F, BTNsize * 0.375F)
                            PTS1(4) = New Point(BTNsize * 0.737F, BTNsize * 0.821F)
                            e.Graphics.FillPolygon(B, PTS1, FillMode.Winding)
                        End If
                    Case "♯"
                        If UFOshape = "5" Then
                            ' Two horizontal and two vertical strokes form the hash. For the
                            ' diamond they are spaced at 0.4 and 0.6 of BTNsize; on the other
                            ' shapes they sit at 0.35 and 0.65.
                            e.Graphics.DrawLine(p, BTNsize * 0.25F, BTNsize * 0.4F, BTNsize * 0.75F, BTNsize * 0.4F)
                            e.Graphics.DrawLine(p, BTNsize * 0.25F, BTNsize * 0.6F, BTNsize * 0.75F, BTNsize * 0.6F)
                            e.Graphics.DrawLine(p, BTNsize * 0.4F, BTNsize * 0.25F, BTNsize * 0.4F, BTNsize * 0.75F)
                            e.Graphics.DrawLine(p, BTNsize * 0.6F, BTNsize * 0.25F, BTNsize * 0.6F, BTNsize * 0.75F)
                        Else
                            e.Graphics.DrawLine(p, BTNsize * 0.2F, BTNsize * 0.35F, BTNsize * 0.8F, BTNsize * 0.35F)
                            e.Graphics.DrawLine(p, BTNsize * 0.2F, BTNsize * 0.65F, BTNsize * 0.8F, BTNsize * 0.65F)
                            e.Graphics.DrawLine(p, BTNsize * 0.35F, BTNsize * 0.2F, BTNsize * 0.35F, BTNsize * 0.8F)
                            e.Graphics.DrawLine(p, BTNsize * 0.65F, BTNsize * 0.2F, BTNsize * 0.65F, BTNsize * 0.8F)
                        End If
                    ' The full level draws four bars, each spanning the same horizontal extent. On
                    ' the diamond they sit at 0.35 to 0.65 of BTNsize in steps of 0.1. On the
                    ' other shapes they sit at 0.275 to 0.725 in steps of 0.15.
                    Case "█"
                        If UFOshape = "5" Then
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.35F, BTNsize * 0.65F, BTNsize * 0.35F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.45F, BTNsize * 0.65F, BTNsize * 0.45F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.55F, BTNsize * 0.65F, BTNsize * 0.55F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.65F, BTNsize * 0.65F, BTNsize * 0.65F)
                        Else
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.275F, BTNsize * 0.7F, BTNsize * 0.275F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.425F, BTNsize * 0.7F, BTNsize * 0.425F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.575F, BTNsize * 0.7F, BTNsize * 0.575F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.725F, BTNsize * 0.7F, BTNsize * 0.725F)
                        End If
                    ' Lower levels drop bars from the top. The remaining bars keep the same y
                    ' positions as in "█", so the bottom bar never moves: three bars here, two for
                    ' "▃" and one for "▂".
                    Case "▆"
                        If UFOshape = "5" Then
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.45F, BTNsize * 0.65F, BTNsize * 0.45F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.55F, BTNsize * 0.65F, BTNsize * 0.55F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.65F, BTNsize * 0.65F, BTNsize * 0.65F)
                        Else
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.425F, BTNsize * 0.7F, BTNsize * 0.425F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.575F, BTNsize * 0.7F, BTNsize * 0.575F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.725F, BTNsize * 0.7F, BTNsize * 0.725F)
                        End If
                    Case "▃"
                        If UFOshape = "5" Then
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.55F, BTNsize * 0.65F, BTNsize * 0.55F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.65F, BTNsize * 0.65F, BTNsize * 0.65F)
                        Else
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.575F, BTNsize * 0.7F, BTNsize * 0.575F)
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.725F, BTNsize * 0.7F, BTNsize * 0.725F)
                        End If
                    Case "▂"
                        If UFOshape = "5" Then
                            e.Graphics.DrawLine(pG, BTNsize * 0.35F, BTNsize * 0.65F, BTNsize * 0.65F, BTNsize * 0.65F)
                        Else
                            e.Graphics.DrawLine(pG, BTNsize * 0.3F, BTNsize * 0.725F, BTNsize * 0.7F, BTNsize * 0.725F)
                        End If
                End Select
                ' The transform is cleared again after drawing, so the Graphics is left
                ' untransformed.
                e.Graphics.ResetTransform()
                ' These pens and S are created only when a symbol is drawn, so they are disposed
                ' inside this branch. B is disposed after it.
                p.Dispose()
                pG.Dispose()
                S.Dispose()
            End If
            B.Dispose()
        End With
    End Sub

End Class
