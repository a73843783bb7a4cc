' Holds color-related routines of FormTOOL: a hand-drawn paint routine for a button, a calculator
' of per-channel value bounds, a handler for changes to Label1's background, and a formatter of
' luma readouts. The painter and the bounds calculator key on the same Tag strings "RGB", "RG",
' "GB" and "RB". The painter reads the Tag of the button that raised the event, while the
' calculator reads Button_ColorTrackSync.Tag. When Label1's background changes, the handler first
' refreshes CheckBoxYs and CheckBox_DecimalPlaces, the two controls whose states Y_s_color reads
' to choose scale and precision, and then passes the new color to further routines in a fixed
' order.
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the button face by hand from its Tag, replacing the text with stacked glyphs and using
    ''' fill colors, inset boxes and text position to mark the mode; for any Tag outside the handled
    ''' cases nothing is drawn before the brush and format are released.
    ''' </summary>
    Private Sub Button_ColorTrackFixing_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim btA As System.Windows.Forms.Button = DirectCast(sender, System.Windows.Forms.Button)
        Dim btnTitle As String = btA.Text
        Dim rect As Rectangle = btA.ClientRectangle
        Dim sb _
            = New SolidBrush(btA.BackColor)
        Dim newPen As New Pen(Brushes.Black)
        Dim fntButton As Font = btA.Font
        Dim sf As New StringFormat()
        ' Text starts at the left edge and is centered vertically; the partial-box cases below
        ' switch to horizontal centering.
        sf.Alignment = StringAlignment.Near

        sf.LineAlignment = StringAlignment.Center

        Select Case btA.Tag
            ' No Tag gives a dark gray face with the full five-line title in the button's own text
            ' color.
            Case Is = Nothing
                sb = New SolidBrush(Color.DarkGray)
                ' Fills are inset by one pixel on each side, so the outermost pixel ring of the
                ' client area is left unpainted.
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)

                sb = New SolidBrush(btA.ForeColor)
                ' Five pieces joined by CR/LF, so the title stacks vertically in a narrow button.
                btnTitle = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                ' The text box is inset 2 pixels horizontally and 1 pixel vertically inside the
                ' client area.
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height - 2)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

            Case Is = "RGB"

                sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)

                sb = New SolidBrush(Color.Red)
                btnTitle = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height - 2)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

            ' RG gives a gray face with a green-yellow, black-outlined box over the top-left three
            ' quarters of the width and two thirds of the height, and the two-character title is
            ' centered in that box.
            Case Is = "RG"

                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)

                sb = New SolidBrush(Color.GreenYellow)
                ' Example: a 40 by 90 client area gives a box 30 wide and 60 tall, starting one
                ' pixel in.
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, CSng(rect.Width / 4 * 3), CSng(rect.Height / 3 * 2))
                e.Graphics.DrawRectangle(newPen, rect.X, rect.Y, CSng(rect.Width / 4 * 3), CSng(rect.Height / 3 * 2))
                sf.Alignment = StringAlignment.Center

                sb = New SolidBrush(Color.Red)
                btnTitle = "連" & vbCrLf & "動"

                ' The divisions yield Double values, which are rounded to Integer for the
                ' Rectangle constructor, so a width of 30 gives a 22.5-wide fill but a 22-wide
                ' text box.
                rect = New Rectangle(rect.X + 2, rect.Y + 2, rect.Width / 4 * 3, rect.Height / 3 * 2)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

            ' GB draws the same box as RG, moved down by one third of the height so that it covers
            ' the lower two thirds.
            Case Is = "GB"
                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)

                sb = New SolidBrush(Color.GreenYellow)
                ' With a height of 90, the box starts 30 pixels below the top and is 60 tall.
                e.Graphics.FillRectangle(sb, rect.X + 1, CSng(rect.Y + rect.Height / 3), CSng(rect.Width / 4 * 3), CSng(rect.Height / 3 * 2))
                e.Graphics.DrawRectangle(newPen, rect.X, CSng(rect.Y + rect.Height / 3), CSng(rect.Width / 4 * 3), CSng(rect.Height / 3 * 2))
                sf.Alignment = StringAlignment.Center

                sb = New SolidBrush(Color.Red)
                btnTitle = "連" & vbCrLf & "動"

                rect = New Rectangle(rect.X + 2, rect.Y + rect.Height / 3, rect.Width / 4 * 3, rect.Height / 3 * 2)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

            ' RB gives a green-yellow face with a gray, outlined band across the middle third, two
            ' thirds of the width wide; one title character is centered in the top third and the
            ' other in the bottom third.
            Case Is = "RB"
                sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)

                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, rect.X + 1, CSng(rect.Y + rect.Height / 3), CSng(rect.Width / 3 * 2), CSng(rect.Height / 3))
                e.Graphics.DrawRectangle(newPen, rect.X, CSng(rect.Y + rect.Height / 3), CSng(rect.Width / 3 * 2), CSng(rect.Height / 3))

                sf.Alignment = StringAlignment.Center

                sb = New SolidBrush(Color.Red)
                btnTitle = "連"
                rect = New Rectangle(rect.X + 2, rect.Y + 1, rect.Width - 4, rect.Height / 3)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

                btnTitle = "動"
                ' rect was overwritten for the top character, so the client rectangle is reloaded
                ' before the bottom third is measured from it.
                rect = btA.ClientRectangle
                ' With a height of 90, the bottom text box starts at y 60 and is 30 tall.
                rect = New Rectangle(rect.X + 2, rect.Y + rect.Height / 3 * 2, rect.Width - 4, rect.Height / 3)
                e.Graphics.DrawString(btnTitle, fntButton, sb, rect, sf)

        End Select

        sb.Dispose()
        sf.Dispose()
    End Sub
    ''' <summary>
    ''' Computes, as ByRef outputs, the lowest and highest value that each of R, G and B may take so
    ''' that all three keep the given differences while staying within 0 to 255.
    ''' </summary>
    Private Sub ColorFixingMinMax(ByVal ColorDiff_RG As Integer, ByVal ColorDiff_RB As Integer, ByVal ColorDiff_GB As Integer _
                               , ByRef rMin As Integer, ByRef rMax As Integer, ByRef gMin As Integer, ByRef gMax As Integer _
                               , ByRef bMin As Integer, ByRef bMax As Integer)

        ' Bounds shrink by the magnitude of a difference; the sign only matters through the
        ' ordering of r1, g1 and b1.
        Dim ColorDiffAbs_RG As Integer = Math.Abs(ColorDiff_RG)
        Dim ColorDiffAbs_RB As Integer = Math.Abs(ColorDiff_RB)
        Dim ColorDiffAbs_GB As Integer = Math.Abs(ColorDiff_GB)

        ' r1, g1 and b1 are channel offsets, and their ordering picks which channels are held at 0
        ' or 255.
        Dim r1, g1, b1 As Integer
        r1 = 0
        g1 = 0
        b1 = 0

        ' For RGB, RG and RB, the green and blue offsets both come from the differences with red;
        ' GB keeps red and green equal and offsets only blue.
        Select Case Button_ColorTrackSync.Tag
            Case Is = "RGB", "RG", "RB"
                r1 = 0
                g1 = 0 - ColorDiff_RG
                b1 = 0 - ColorDiff_RB
            Case Is = "GB"
                r1 = 0
                g1 = 0
                b1 = 0 - ColorDiff_GB
            ' Any other Tag leaves all offsets at zero, which reaches the full 0 to 255 range for
            ' every channel.
            Case Else

        End Select

        ' Select Case True takes the first branch whose condition holds; the outer and inner
        ' comparisons cover every ordering, so exactly one leaf runs and all six outputs are
        ' assigned.
        Select Case True
            Case True = (r1 = g1)
                Select Case True
                    Case True = (g1 = b1)
                        rMin = 0
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255

                    Case g1 > b1

                        rMin = 0 + ColorDiffAbs_RB
                        gMin = 0 + ColorDiffAbs_GB
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255 - ColorDiffAbs_GB

                    Case g1 < b1

                        rMin = 0
                        gMin = 0
                        bMin = 0 + ColorDiffAbs_GB

                        rMax = 255 - ColorDiffAbs_RB
                        gMax = 255 - ColorDiffAbs_GB
                        bMax = 255

                End Select
            Case r1 > g1
                Select Case True

                    Case True = (g1 = b1)

                        rMin = 0 + ColorDiffAbs_RG
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255 - ColorDiffAbs_RG
                        bMax = 255 - ColorDiffAbs_RB


                    Case g1 > b1

                        rMin = 0 + ColorDiffAbs_RB
                        gMin = 0 + ColorDiffAbs_GB
                        bMin = 0

                        rMax = 255
                        gMax = 255 - ColorDiffAbs_RG
                        bMax = 255 - ColorDiffAbs_RB


                    ' Example: Tag RGB with RG 30, RB -20 and GB -50 gives r1 0, g1 -30 and b1 20;
                    ' r1 > b1 fails, so the Else sets R 30..235, G 0..205 and B 50..255, ranges
                    ' within which G = R - 30 and B = R + 20 stay between 0 and 255.
                    Case g1 < b1

                        If r1 > b1 Then
                            rMin = 0 + ColorDiffAbs_RG
                            gMin = 0
                            bMin = 0 + ColorDiffAbs_GB

                            rMax = 255
                            gMax = 255 - ColorDiffAbs_RG
                            bMax = 255 - ColorDiffAbs_RB
                        Else
                            rMin = 0 + ColorDiffAbs_RG
                            gMin = 0
                            bMin = 0 + ColorDiffAbs_GB

                            rMax = 255 - ColorDiffAbs_RB
                            gMax = 255 - ColorDiffAbs_GB
                            bMax = 255
                        End If

                End Select
            Case r1 < g1
                Select Case True

                    Case True = (g1 = b1)

                        rMin = 0
                        gMin = 0 + ColorDiffAbs_RG
                        bMin = 0 + ColorDiffAbs_RB

                        rMax = 255 - ColorDiffAbs_RG
                        gMax = 255
                        bMax = 255

                    Case g1 > b1

                        If r1 > b1 Then

                            rMin = 0 + ColorDiffAbs_RB
                            gMin = 0 + ColorDiffAbs_GB
                            bMin = 0

                            rMax = 255 - ColorDiffAbs_RG
                            gMax = 255
                            bMax = 255 - ColorDiffAbs_GB

                        Else
                            rMin = 0
                            gMin = 0 + ColorDiffAbs_RG
                            bMin = 0 + ColorDiffAbs_RB

                            rMax = 255 - ColorDiffAbs_RG
                            gMax = 255
                            bMax = 255 - ColorDiffAbs_GB
                        End If

                    Case g1 < b1

                        rMin = 0
                        gMin = 0 + ColorDiffAbs_RG
                        bMin = 0 + ColorDiffAbs_RB

                        rMax = 255 - ColorDiffAbs_RB
                        gMax = 255 - ColorDiffAbs_GB
                        bMax = 255

                End Select

        End Select

    End Sub
    ''' <summary>
    ''' Repaints the readout controls first, then passes the new color on, redrawing DblBfrPanel1
    ''' only for fully opaque colors.
    ''' </summary>
    Private Sub Label1_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.BackColorChanged
        Label1.Refresh()
        Label2.Refresh()
        CheckBox_DecimalPlaces.Refresh()
        CheckBoxYs.Refresh()

        Dim _color603 As Color = Label1.BackColor
        colorValues(_color603)

        ' Alpha must be exactly 255; any transparency skips the panel repaint.
        If _color603.A = 255 Then
            DblBfrPanel1_rePaint()
        End If

        LabelTXTEDT(Label1.BackColor)
        ' Form1ColorOUT runs only when cbxOUT is checked and cbxINN is unchecked.
        If cbxOUT.Checked = True Then
            If cbxINN.Checked = False Then
                Form1ColorOUT()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns one line with three weighted luma sums of the color, scaled and formatted by the
    ''' three-state value of CheckBoxYs and by CheckBox_DecimalPlaces.
    ''' </summary>
    Private Function Y_s_color(ByVal c As Color) As String
        Dim SS11 As Single
        Dim SB11 As Single
        Dim SN11 As Single

        ' The first two weight sets are the Rec. 709 and Rec. 601 luma coefficients; each set sums
        ' to about 1, so the results stay on the 0 to 255 scale of the channels.
        SS11 = (0.2126 * c.R) + (0.7152 * c.G) + (0.0722 * c.B)
        SB11 = (0.299 * c.R) + (0.587 * c.G) + (0.114 * c.B)
        SN11 = (0.298912 * c.R) + (0.586611 * c.G) + (0.114478 * c.B)


        ' Default return value; each CheckState case below replaces it.
        Y_s_color = ""

        ' Checked and Indeterminate both work on the 0 to 1 fraction, while Unchecked keeps the 0
        ' to 255 scale.
        If CheckBoxYs.CheckState <> CheckState.Unchecked Then
            SS11 = SS11 / 255
            SB11 = SB11 / 255
            SN11 = SN11 / 255
        End If

        Select Case CheckBoxYs.CheckState
            ' Example for pure red (255, 0, 0): the 709 value is 54.213, which becomes 0.2126 and
            ' is shown as 0.2126 with N4 or 0.21 with N2.
            Case CheckState.Checked
                If CheckBox_DecimalPlaces.Checked = True Then
                    Y_s_color = "Y(709): " & SS11.ToString("N4") & "  |  Y(601): " & SB11.ToString("N4") & "  |  Y(NTSC-J): " & SN11.ToString("N4")
                Else
                    Y_s_color = "Y(709): " & SS11.ToString("N2") & "  |  Y(601): " & SB11.ToString("N2") & "  |  Y(NTSC-J): " & SN11.ToString("N2")
                End If

            ' P formats multiply by 100 and add a percent sign in the current culture's style, so
            ' the same red shows as 21.26 % or 21 %.
            Case CheckState.Indeterminate
                If CheckBox_DecimalPlaces.Checked = True Then
                    Y_s_color = "Y(709): " & SS11.ToString("P2") & "  |  Y(601): " & SB11.ToString("P2") & "  |  Y(NTSC-J): " & SN11.ToString("P2")
                Else
                    Y_s_color = "Y(709): " & SS11.ToString("P0") & "  |  Y(601): " & SB11.ToString("P0") & "  |  Y(NTSC-J): " & SN11.ToString("P0")
                End If

            ' Values stay on the 0 to 255 scale, so the same red shows as 54.21 or 54.
            Case CheckState.Unchecked
                If CheckBox_DecimalPlaces.Checked = True Then
                    Y_s_color = "Y(709): " & SS11.ToString("N2") & "  |  Y(601): " & SB11.ToString("N2") & "  |  Y(NTSC-J): " & SN11.ToString("N2")
                Else
                    Y_s_color = "Y(709): " & SS11.ToString("N0") & "  |  Y(601): " & SB11.ToString("N0") & "  |  Y(NTSC-J): " & SN11.ToString("N0")
                End If

        End Select
    End Function

End Class
