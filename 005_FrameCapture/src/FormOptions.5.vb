' Runs the color controls of the options form: four track bars (A, R, G, B) copy their values into
' numeric boxes, and a link button can tie two or three of R, G and B together so that dragging
' one moves the linked ones by the same amount. A bar's Scroll event raises its Operating flag,
' its ValueChanged handler acts only while that flag is up, and MouseUp lowers it, so writes made
' by code outside a drag do not propagate through these handlers. The link mode is kept in
' Button_ColorTrackSync.Tag, which clicks cycle through Nothing, RGB, RG, GB and RB. Each mode
' change recomputes the numeric boxes' Minimum and Maximum so the linked channels keep their gaps
' within 0..255. During a linked drag, TrackBar_Syncronize clamps the shift to those limits,
' writes all bars and boxes, and passes the new opaque color to FrameColorChange.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds three lines of text, one per channel. Each line holds the value zero-padded to three
    ''' digits, its two-digit hex form in brackets, and its share of 255 as a percentage
    ''' right-aligned in eight characters. For R = 128 the line starts "R: 128 [80]" and is followed
    ''' by about 50.20 percent, formatted by the current culture.
    ''' </summary>
    Private Function RGB_ToolTipText() As String
        ' Dividing by 255 maps 0..255 onto 0..1, the range the "P" format shows as 0 % to 100 %.
        Dim r As Single = TrackBar_ColorR.Value / 255
        Dim g As Single = TrackBar_ColorG.Value / 255
        Dim b As Single = TrackBar_ColorB.Value / 255
        Dim TextR As String = "R: " & TrackBar_ColorR.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorR.Value) & "]" & r.ToString("P").PadLeft(8, Chr(32))
        Dim TextG As String = "G: " & TrackBar_ColorG.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorG.Value) & "]" & g.ToString("P").PadLeft(8, Chr(32))
        Dim TextB As String = "B: " & TrackBar_ColorB.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorB.Value) & "]" & b.ToString("P").PadLeft(8, Chr(32))
        RGB_ToolTipText = TextR & vbNewLine & TextG & vbNewLine & TextB
    End Function

    ''' <summary>
    ''' Acts only while OperatingA was raised by a user scroll on this bar; it then copies the alpha
    ''' value into NumericUpDown_A and calls tb2OPA.
    ''' </summary>
    Private Sub TrackBar_ColorA_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorA.ValueChanged
        If OperatingA Then
            NumericUpDown_A.Value = TrackBar_ColorA.Value
            NumericUpDown_A.Refresh()

            tb2OPA()
        End If
    End Sub
    ''' <summary>
    ''' While the user drags R in a linked mode that includes R, all linked channels are shifted
    ''' together; otherwise R is copied into both of its numeric boxes. tb2RGB runs in either case.
    ''' </summary>
    Private Sub TrackBar_ColorR_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorR.ValueChanged
        If OperatingR Then
            Select Case Button_ColorTrackSync.Tag
                Case "RGB", "RG", "RB"
                    ' The numeric box still holds the value from before the move, so the span is
                    ' old minus new. Dragging R from 120 to 100 gives 20, which
                    ' TrackBar_Syncronize subtracts from each linked channel.
                    Dim mySpan As Integer = NumericUpDown_R.Value - TrackBar_ColorR.Value
                    TrackBar_Syncronize(mySpan)
                Case Else
                    NumericUpDown_R.Value = TrackBar_ColorR.Value
                    NumericUpDown_R.Refresh()
                    NumericUpDown_Rx.Value = TrackBar_ColorR.Value
                    NumericUpDown_Rx.Refresh()
            End Select

            tb2RGB()
        End If
    End Sub
    Private Sub TrackBar_ColorG_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorG.ValueChanged
        If OperatingG Then
            Select Case Button_ColorTrackSync.Tag
                ' G takes part in the RGB, RG and GB modes; in RB mode G falls through to the
                ' plain copy.
                Case "RGB", "RG", "GB"
                    Dim mySpan As Integer = NumericUpDown_G.Value - TrackBar_ColorG.Value
                    TrackBar_Syncronize(mySpan)
                Case Else
                    NumericUpDown_G.Value = TrackBar_ColorG.Value
                    NumericUpDown_G.Refresh()
                    NumericUpDown_Gx.Value = TrackBar_ColorG.Value
                    NumericUpDown_Gx.Refresh()
            End Select

            tb2RGB()
        End If
    End Sub
    Private Sub TrackBar_ColorB_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorB.ValueChanged
        If OperatingB Then
            Select Case Button_ColorTrackSync.Tag
                ' B takes part in the RGB, RB and GB modes; in RG mode it is only copied to its
                ' boxes.
                Case "RGB", "RB", "GB"
                    Dim mySpan As Integer = NumericUpDown_B.Value - TrackBar_ColorB.Value
                    TrackBar_Syncronize(mySpan)
                Case Else
                    NumericUpDown_B.Value = TrackBar_ColorB.Value
                    NumericUpDown_B.Refresh()
                    NumericUpDown_Bx.Value = TrackBar_ColorB.Value
                    NumericUpDown_Bx.Refresh()
            End Select

            tb2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires only for user moves, so raising the flag here marks a user-driven change that
    ''' ValueChanged will act on. RGB_Control is shared by all four bars.
    ''' </summary>
    Private Sub TrackBar_ColorA_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorA.Scroll
        OperatingA = True
        RGB_Control = True
    End Sub
    Private Sub TrackBar_ColorR_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorR.Scroll
        OperatingR = True
        RGB_Control = True
    End Sub
    Private Sub TrackBar_ColorG_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorG.Scroll
        OperatingG = True
        RGB_Control = True
    End Sub
    Private Sub TrackBar_ColorB_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar_ColorB.Scroll
        OperatingB = True
        RGB_Control = True
    End Sub

    ''' <summary>
    ''' Releasing the mouse lowers both flags, so later code writes to this bar's Value are ignored
    ''' by its ValueChanged handler. tb2OPA is called once more after the flags are down.
    ''' </summary>
    Private Sub TrackBar_ColorA_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorA.MouseUp
        OperatingA = False
        RGB_Control = False

        tb2OPA()
    End Sub
    ''' <summary>
    ''' A scroll made from the keyboard also raises OperatingR, but only a mouse release on this bar
    ''' clears it.
    ''' </summary>
    Private Sub TrackBar_ColorR_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorR.MouseUp
        OperatingR = False
        RGB_Control = False
    End Sub
    Private Sub TrackBar_ColorG_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorG.MouseUp
        OperatingG = False
        RGB_Control = False
    End Sub
    Private Sub TrackBar_ColorB_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorB.MouseUp
        OperatingB = False
        RGB_Control = False
    End Sub

    ''' <summary>
    ''' Moves every channel linked by the current Tag by one shared amount, subtracting MySpan from
    ''' each. MySpan is first clipped so that no linked numeric box leaves its Minimum..Maximum. The
    ''' results are then written to the bars and to both sets of numeric boxes, and the color is
    ''' forwarded to FrameColorChange.
    ''' </summary>
    Private Sub TrackBar_Syncronize(MySpan As Integer)
        Dim zDiffMin As Integer = 0
        Dim zDiffMax As Integer = 0

        ' DiffMin is how far each channel can still go down (value minus Minimum, 0 or more).
        ' DiffMax is how far it can go up, expressed as a negative number (value minus Maximum, 0
        ' or less).
        Dim rDiffMin As Integer = NumericUpDown_R.Value - NumericUpDown_R.Minimum
        Dim gDiffMin As Integer = NumericUpDown_G.Value - NumericUpDown_G.Minimum
        Dim bDiffMin As Integer = NumericUpDown_B.Value - NumericUpDown_B.Minimum
        Dim rDiffMax As Integer = NumericUpDown_R.Value - NumericUpDown_R.Maximum
        Dim gDiffMax As Integer = NumericUpDown_G.Value - NumericUpDown_G.Maximum
        Dim bDiffMax As Integer = NumericUpDown_B.Value - NumericUpDown_B.Maximum

        ' The tightest limit among the linked channels wins: the smallest room downward and the
        ' negative room upward closest to zero. For Nothing both limits stay 0.
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
            Case "RGB"
                zDiffMin = Math.Min(rDiffMin, gDiffMin)
                zDiffMin = Math.Min(zDiffMin, bDiffMin)
                zDiffMax = Math.Max(rDiffMax, gDiffMax)
                zDiffMax = Math.Max(zDiffMax, bDiffMax)
            Case "RG"
                zDiffMin = Math.Min(rDiffMin, gDiffMin)
                zDiffMax = Math.Max(rDiffMax, gDiffMax)
            Case "GB"
                zDiffMin = Math.Min(gDiffMin, bDiffMin)
                zDiffMax = Math.Max(gDiffMax, bDiffMax)
            Case "RB"
                zDiffMin = Math.Min(rDiffMin, bDiffMin)
                zDiffMax = Math.Max(rDiffMax, bDiffMax)
        End Select

        ' A positive span lowers the channels and is capped at zDiffMin; a zero or negative span
        ' raises them and is capped at zDiffMax. Example in RG mode with R = 100, G = 30, R's
        ' Minimum = 70 and G's Minimum = 0: dragging R to 50 gives span 50 and room 30 for both,
        ' so the span becomes 30 and the result is R = 70, G = 0, keeping the gap of 70.
        Dim bSpanMin As Boolean = MySpan > 0
        If bSpanMin Then
            MySpan = Math.Min(zDiffMin, MySpan)
        Else
            MySpan = Math.Max(zDiffMax, MySpan)
        End If

        Dim rVal As Integer = NumericUpDown_R.Value
        Dim gVal As Integer = NumericUpDown_G.Value
        Dim bVal As Integer = NumericUpDown_B.Value

        ' Unlinked channels keep their current box value, so only the channels named by the Tag
        ' shift.
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
            Case "RGB"
                rVal = NumericUpDown_R.Value - MySpan
                gVal = NumericUpDown_G.Value - MySpan
                bVal = NumericUpDown_B.Value - MySpan
            Case "RG"
                rVal = NumericUpDown_R.Value - MySpan
                gVal = NumericUpDown_G.Value - MySpan
                bVal = NumericUpDown_B.Value
            Case "GB"
                rVal = NumericUpDown_R.Value
                gVal = NumericUpDown_G.Value - MySpan
                bVal = NumericUpDown_B.Value - MySpan
            Case "RB"
                rVal = NumericUpDown_R.Value - MySpan
                gVal = NumericUpDown_G.Value
                bVal = NumericUpDown_B.Value - MySpan
        End Select

        ' The bars are written only if all three results fall within 0..255. Otherwise the bars
        ' keep their values, and the boxes below are reset to match them.
        If (0 <= rVal And rVal <= 255 And _
            0 <= gVal And gVal <= 255 And _
            0 <= bVal And bVal <= 255) Then
            TrackBar_ColorR.Value = rVal
            TrackBar_ColorG.Value = gVal
            TrackBar_ColorB.Value = bVal
        End If

        ' NumericRGB_Operation is False only while the six boxes are overwritten from the bars,
        ' and it is set back to True afterwards. Refresh repaints each box at once.
        NumericRGB_Operation = False
        NumericUpDown_R.Value = TrackBar_ColorR.Value
        NumericUpDown_G.Value = TrackBar_ColorG.Value
        NumericUpDown_B.Value = TrackBar_ColorB.Value
        NumericUpDown_Rx.Value = TrackBar_ColorR.Value
        NumericUpDown_Gx.Value = TrackBar_ColorG.Value
        NumericUpDown_Bx.Value = TrackBar_ColorB.Value
        NumericUpDown_R.Refresh()
        NumericUpDown_G.Refresh()
        NumericUpDown_B.Refresh()
        NumericUpDown_Rx.Refresh()
        NumericUpDown_Gx.Refresh()
        NumericUpDown_Bx.Refresh()
        NumericRGB_Operation = True
        Dim Rx As Integer = NumericUpDown_R.Value
        Dim Gx As Integer = NumericUpDown_G.Value
        Dim Bx As Integer = NumericUpDown_B.Value
        ' FromArgb with three arguments yields a fully opaque color, so alpha is not taken from
        ' TrackBar_ColorA here.
        Dim NewColor As Color = Color.FromArgb(Rx, Gx, Bx)
        FrameColorChange(NewColor)
    End Sub

    ''' <summary>
    ''' Each click steps the link mode through Nothing, RGB, RG, GB, RB and back to Nothing; any
    ''' other Tag value is left unchanged. The new mode's label and limits are then applied.
    ''' </summary>
    Private Sub Button_ColorTrackSync_Click(sender As System.Object, e As System.EventArgs) Handles Button_ColorTrackSync.Click
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                Button_ColorTrackSync.Tag = "RGB"
            Case "RGB"
                Button_ColorTrackSync.Tag = "RG"
            Case "RG"
                Button_ColorTrackSync.Tag = "GB"
            Case "GB"
                Button_ColorTrackSync.Tag = "RB"
            Case "RB"
                Button_ColorTrackSync.Tag = Nothing
        End Select

        ColorTrackSyncModeChange()
    End Sub

    ''' <summary>
    ''' Resets the three numeric boxes to 0..255. For the new mode it then sets the button label and
    ''' color, and narrows each linked box so that the gaps between the linked channels, fixed at
    ''' their current values, fit within 0..255. Unlinked channels keep the full range.
    ''' </summary>
    Private Sub ColorTrackSyncModeChange()
        Dim rMin As Integer = 0
        Dim rMax As Integer = 0
        Dim gMin As Integer = 0
        Dim gMax As Integer = 0
        Dim bMin As Integer = 0
        Dim bMax As Integer = 0
        ' Widening first gives the Nothing mode the full range, and every mode starts from 0..255
        ' before its own limits are applied.
        NumericUpDown_R.Minimum = 0
        NumericUpDown_G.Minimum = 0
        NumericUpDown_B.Minimum = 0
        NumericUpDown_R.Maximum = 255
        NumericUpDown_G.Maximum = 255
        NumericUpDown_B.Maximum = 255
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                Button_ColorTrackSync.Text = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                Button_ColorTrackSync.ForeColor = Color.Black
            Case "RGB"
                Button_ColorTrackSync.Text = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                Button_ColorTrackSync.ForeColor = Color.Red

                ' In RGB mode all three pairwise gaps are passed, and all six returned limits are
                ' applied.
                Dim ColorDiff_RG As Integer = NumericUpDown_R.Value - NumericUpDown_G.Value
                Dim ColorDiff_RB As Integer = NumericUpDown_R.Value - NumericUpDown_B.Value
                Dim ColorDiff_GB As Integer = NumericUpDown_G.Value - NumericUpDown_B.Value
                ColorFixingMinMax(ColorDiff_RG, ColorDiff_RB, ColorDiff_GB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = gMin
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = bMax
            Case "RG"
                Button_ColorTrackSync.Text = "連" & vbCrLf & "動" & vbCrLf & "　" & vbCrLf & "　"
                Button_ColorTrackSync.ForeColor = Color.Red

                ' ColorFixingMinMax also reads the Tag. Passing R - G in all three slots makes it
                ' treat G and B as equal, so only its R and G limits are used and B keeps 0..255.
                ' For R = 200 and G = 150 this gives R 50..255 and G 0..205.
                Dim ColorDiff_RG As Integer = NumericUpDown_R.Value - NumericUpDown_G.Value
                Dim ColorDiff_RB As Integer = NumericUpDown_R.Value - NumericUpDown_G.Value
                Dim ColorDiff_GB As Integer = NumericUpDown_R.Value - NumericUpDown_G.Value
                ColorFixingMinMax(ColorDiff_RG, ColorDiff_RB, ColorDiff_GB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = gMin
                NumericUpDown_B.Minimum = 0
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = 255
            Case "GB"
                Button_ColorTrackSync.Text = "　" & vbCrLf & "　" & vbCrLf & "連" & vbCrLf & "動"
                Button_ColorTrackSync.ForeColor = Color.Red

                ' In GB mode ColorFixingMinMax places R level with G, so G - B alone decides the G
                ' and B limits, and R is reset to the full range.
                Dim ColorDiff_RG As Integer = NumericUpDown_G.Value - NumericUpDown_B.Value
                Dim ColorDiff_RB As Integer = NumericUpDown_G.Value - NumericUpDown_B.Value
                Dim ColorDiff_GB As Integer = NumericUpDown_G.Value - NumericUpDown_B.Value
                ColorFixingMinMax(ColorDiff_RG, ColorDiff_RB, ColorDiff_GB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = 0
                NumericUpDown_G.Minimum = gMin
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = 255
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = bMax
            Case "RB"
                Button_ColorTrackSync.Text = " 連" & vbCrLf & "　" & vbCrLf & "　" & vbCrLf & " 動"
                Button_ColorTrackSync.ForeColor = Color.Red

                ' With R - B in every slot, G is placed level with B, so only the R and B limits
                ' are applied.
                Dim ColorDiff_RG As Integer = NumericUpDown_R.Value - NumericUpDown_B.Value
                Dim ColorDiff_RB As Integer = NumericUpDown_R.Value - NumericUpDown_B.Value
                Dim ColorDiff_GB As Integer = NumericUpDown_R.Value - NumericUpDown_B.Value
                ColorFixingMinMax(ColorDiff_RG, ColorDiff_RB, ColorDiff_GB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = 0
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = 255
                NumericUpDown_B.Maximum = bMax
        End Select
        Button_ColorTrackSync.Refresh()
    End Sub

    ''' <summary>
    ''' Custom-draws the link button from its Tag and ignores the Text set elsewhere. The face is
    ''' filled one pixel inside the client area, and the label is redrawn with its own brush and
    ''' layout. Nothing draws a dark gray face with the five-line label in the button's fore color,
    ''' and RGB draws a green-yellow face with red text. The two-channel modes draw a gray face with
    ''' a green-yellow, black-outlined block marking the linked part.
    ''' </summary>
    Private Sub Button_ColorTrackFixing_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)
        Dim myButton As Button = CType(sender, Button)
        Dim myString = myButton.Text
        Dim buttonRect1 As Rectangle = myButton.ClientRectangle
        Dim ButtonBrush As New SolidBrush(myButton.BackColor)
        Dim PenColor As New Pen(Brushes.Black)
        Dim myFont = myButton.Font
        Dim fmtCenter As New StringFormat()
        ' Near alignment with vertical centering puts the multi-line label at the left edge, in
        ' the middle. The two-channel cases switch to horizontal centering.
        fmtCenter.Alignment = StringAlignment.Near
        fmtCenter.LineAlignment = StringAlignment.Center

        Select Case myButton.Tag
            Case Nothing
                ButtonBrush = New SolidBrush(Color.DarkGray)
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, buttonRect1.Width - 2, buttonRect1.Height - 2)
                ButtonBrush = New SolidBrush(myButton.ForeColor)
                myString = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + 1, buttonRect1.Width - 4, buttonRect1.Height - 2)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
            Case "RGB"
                ButtonBrush = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, buttonRect1.Width - 2, buttonRect1.Height - 2)
                ButtonBrush = New SolidBrush(Color.Red)
                myString = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + 1, buttonRect1.Width - 4, buttonRect1.Height - 2)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
            Case "RG"
                ButtonBrush = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, buttonRect1.Width - 2, buttonRect1.Height - 2)
                ButtonBrush = New SolidBrush(Color.GreenYellow)
                ' The block covers three quarters of the width and two thirds of the height from
                ' the top; on a 20 by 90 client area that is 15 by 60. CInt rounds results that
                ' are not whole numbers to the nearest integer.
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, CInt(buttonRect1.Width / 4 * 3), CInt(buttonRect1.Height / 3 * 2))
                e.Graphics.DrawRectangle(PenColor, buttonRect1.X, buttonRect1.Y, CInt(buttonRect1.Width / 4 * 3), CInt(buttonRect1.Height / 3 * 2))
                fmtCenter.Alignment = StringAlignment.Center
                ButtonBrush = New SolidBrush(Color.Red)
                myString = "連" & vbCrLf & "動"
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + 2, buttonRect1.Width / 4 * 3, buttonRect1.Height / 3 * 2)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
            Case "GB"
                ButtonBrush = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, buttonRect1.Width - 2, buttonRect1.Height - 2)
                ButtonBrush = New SolidBrush(Color.GreenYellow)
                ' The same block starts one third of the way down, so it covers the lower two
                ' thirds.
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + CInt(buttonRect1.Height / 3), CInt(buttonRect1.Width / 4 * 3), CInt(buttonRect1.Height / 3 * 2))
                e.Graphics.DrawRectangle(PenColor, buttonRect1.X, buttonRect1.Y + CInt(buttonRect1.Height / 3), CInt(buttonRect1.Width / 4 * 3), CInt(buttonRect1.Height / 3 * 2))
                fmtCenter.Alignment = StringAlignment.Center
                ButtonBrush = New SolidBrush(Color.Red)
                myString = "連" & vbCrLf & "動"
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + CInt(buttonRect1.Height / 3), buttonRect1.Width / 4 * 3, buttonRect1.Height / 3 * 2)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
            Case "RB"
                ButtonBrush = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + 1, buttonRect1.Width - 2, buttonRect1.Height - 2)
                ButtonBrush = New SolidBrush(Color.Gray)
                ' RB inverts the scheme: the whole face is green-yellow, and a gray band two
                ' thirds wide covers the middle third, leaving the top and bottom thirds
                ' highlighted.
                e.Graphics.FillRectangle(ButtonBrush, buttonRect1.X + 1, buttonRect1.Y + CInt(buttonRect1.Height / 3), CInt(buttonRect1.Width / 3 * 2), CInt(buttonRect1.Height / 3))
                e.Graphics.DrawRectangle(PenColor, buttonRect1.X, buttonRect1.Y + CInt(buttonRect1.Height / 3), CInt(buttonRect1.Width / 3 * 2), CInt(buttonRect1.Height / 3))

                fmtCenter.Alignment = StringAlignment.Center
                ButtonBrush = New SolidBrush(Color.Red)
                myString = "連"
                ' The two characters are drawn separately, one in the top third and one in the
                ' bottom third. The rectangle is taken afresh from ClientRectangle because
                ' buttonRect1 has just been shrunk.
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + 1, buttonRect1.Width - 4, buttonRect1.Height / 3)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
                myString = "動"
                buttonRect1 = myButton.ClientRectangle
                buttonRect1 = New Rectangle(buttonRect1.X + 2, buttonRect1.Y + CInt(buttonRect1.Height / 3 * 2), buttonRect1.Width - 4, buttonRect1.Height / 3)
                e.Graphics.DrawString(myString, myFont, ButtonBrush, buttonRect1, fmtCenter)
        End Select

        ButtonBrush.Dispose()
        fmtCenter.Dispose()
    End Sub

    ''' <summary>
    ''' Computes Minimum and Maximum for each channel so that moving all linked channels by one
    ''' shared amount keeps every channel within 0..255. A channel can go no lower than its distance
    ''' above the lowest channel, and no higher than 255 minus its distance below the highest.
    ''' Results are returned through the ByRef parameters.
    ''' </summary>
    Private Sub ColorFixingMinMax(ByVal ColorDiff_RG As Integer, ByVal ColorDiff_RB As Integer, ByVal ColorDiff_GB As Integer, _
                                  ByRef rMin As Integer, ByRef rMax As Integer, _
                                  ByRef gMin As Integer, ByRef gMax As Integer, _
                                  ByRef bMin As Integer, ByRef bMax As Integer)

        Dim zDiff_RG As Integer = Math.Abs(ColorDiff_RG)
        Dim zDiff_RB As Integer = Math.Abs(ColorDiff_RB)
        Dim zDiff_GB As Integer = Math.Abs(ColorDiff_GB)

        ' Positions are taken relative to R (or, in GB mode, relative to G with R set level with
        ' G), so the comparisons below find which channel is highest and which is lowest.
        Dim ObjColorVal_R As Integer = 0
        Dim ObjColorVal_G As Integer = 0
        Dim ObjColorVal_B As Integer = 0
        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RG", "RB"
                ObjColorVal_R = 0
                ObjColorVal_G = -ColorDiff_RG
                ObjColorVal_B = -ColorDiff_RB
            Case "GB"
                ObjColorVal_R = 0
                ObjColorVal_G = 0
                ObjColorVal_B = -ColorDiff_GB
        End Select

        ' Select Case True runs the first branch whose condition holds. Worked example in RGB mode
        ' with R = 100, G = 50, B = 80: the positions are R 0, G -50 and B -20, so R is highest
        ' and G lowest. The R > G, G < B, R > B branch then gives R 50..255, G 0..205 and B
        ' 30..235.
        Select Case True
            Case ObjColorVal_R = ObjColorVal_G
                Select Case True
                    ' When all channels are equal there is no gap to protect, so each keeps
                    ' 0..255.
                    Case ObjColorVal_G = ObjColorVal_B
                        rMin = 0
                        gMin = 0
                        bMin = 0
                        rMax = 255
                        gMax = 255
                        bMax = 255
                    Case ObjColorVal_G > ObjColorVal_B
                        rMin = 0 + zDiff_RB
                        gMin = 0 + zDiff_GB
                        bMin = 0
                        rMax = 255
                        gMax = 255
                        bMax = 255 - zDiff_GB

                    Case ObjColorVal_G < ObjColorVal_B
                        rMin = 0
                        gMin = 0
                        bMin = 0 + zDiff_GB
                        rMax = 255 - zDiff_RB
                        gMax = 255 - zDiff_GB
                        bMax = 255
                End Select
            Case ObjColorVal_R > ObjColorVal_G
                Select Case True
                    Case ObjColorVal_G = ObjColorVal_B
                        rMin = 0 + zDiff_RG
                        gMin = 0
                        bMin = 0
                        rMax = 255
                        gMax = 255 - zDiff_RG
                        bMax = 255 - zDiff_RB
                    Case ObjColorVal_G > ObjColorVal_B
                        rMin = 0 + zDiff_RB
                        gMin = 0 + zDiff_GB
                        bMin = 0
                        rMax = 255
                        gMax = 255 - zDiff_RG
                        bMax = 255 - zDiff_RB

                    Case ObjColorVal_G < ObjColorVal_B
                        ' With R above G and G below B, comparing R with B decides which one is
                        ' highest and therefore keeps the full upper limit.
                        If ObjColorVal_R > ObjColorVal_B Then
                            rMin = 0 + zDiff_RG
                            gMin = 0
                            bMin = 0 + zDiff_GB
                            rMax = 255
                            gMax = 255 - zDiff_RG
                            bMax = 255 - zDiff_RB
                        Else
                            rMin = 0 + zDiff_RG
                            gMin = 0
                            bMin = 0 + zDiff_GB
                            rMax = 255 - zDiff_RB
                            gMax = 255 - zDiff_GB
                            bMax = 255
                        End If
                End Select
            Case ObjColorVal_R < ObjColorVal_G
                Select Case True
                    Case ObjColorVal_G = ObjColorVal_B
                        rMin = 0
                        gMin = 0 + zDiff_RG
                        bMin = 0 + zDiff_RB
                        rMax = 255 - zDiff_RG
                        gMax = 255
                        bMax = 255

                    Case ObjColorVal_G > ObjColorVal_B
                        ' With R below G and G above B, G is highest, and comparing R with B picks
                        ' the lowest channel: if R is above B, then B is the lowest.
                        If ObjColorVal_R > ObjColorVal_B Then
                            rMin = 0 + zDiff_RB
                            gMin = 0 + zDiff_GB
                            bMin = 0
                            rMax = 255 - zDiff_RG
                            gMax = 255
                            bMax = 255 - zDiff_GB
                        Else
                            rMin = 0
                            gMin = 0 + zDiff_RG
                            bMin = 0 + zDiff_RB
                            rMax = 255 - zDiff_RG
                            gMax = 255
                            bMax = 255 - zDiff_GB
                        End If

                    Case ObjColorVal_G < ObjColorVal_B
                        rMin = 0
                        gMin = 0 + zDiff_RG
                        bMin = 0 + zDiff_RB
                        rMax = 255 - zDiff_RB
                        gMax = 255 - zDiff_GB
                        bMax = 255
                End Select
        End Select
    End Sub
End Class
