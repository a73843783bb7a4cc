' Drives the RGB editing part of the form: three TrackBars mirror three NumericUpDowns, and a link
' mode cycled in Button_ColorTrackSync.Tag decides which channels move together. When a bar
' changes, a linked channel goes through TrackBar_Syncronize, which shifts every linked channel by
' the same clamped amount, while an unlinked channel simply copies its value into its
' NumericUpDown; the preview picture boxes are then repainted unless MyPicking or TimerSW is set.
' Scroll and MouseUp handlers toggle the per-channel Operating flags and RGB_Control, and MouseUp
' also captures Label1's current colors as the reference pair used by the PictureBox4 preview. The
' link button cycles its Tag, resets or narrows the NumericUpDown bounds through
' ColorFixingMinMax, and a custom paint routine shows which channels are linked.
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "RGB ToolTipText"
    ''' <summary>
    ''' Builds a four-line tooltip: a heading chosen by RadioButton_ForeColor, then one line per
    ''' channel with the decimal value zero-padded to three digits, the two-digit hex value in
    ''' brackets, and the share of 255 as a percentage right-aligned to eight characters. For
    ''' example, 128 gives "R: 128 [80]" followed by 0.502 in "P" format, about 50.20 with a percent
    ''' sign whose spacing depends on the current culture, and 5 gives "005 [05]".
    ''' </summary>
    Private Function RGB_ToolTipText() As String
        Dim RGB_data As String = ""
        Dim ToolTipStr1 As String
        Dim ToolTipStr2 As String
        Dim ToolTipStr3 As String

        Dim NR As Single
        Dim NG As Single
        Dim NB As Single


        If RadioButton_ForeColor.Checked Then RGB_data = "文字色" Else RGB_data = "下地色"


        ' Dividing by 255 maps each bar value 0..255 onto 0..1, which the "P" format multiplies by
        ' 100, so 255 shows as 100.00 and 0 as 0.00.
        NR = TrackBar_ColorR.Value / 255
        NG = TrackBar_ColorG.Value / 255
        NB = TrackBar_ColorB.Value / 255

        ToolTipStr1 = "R: " & TrackBar_ColorR.Value.ToString.PadLeft(3, "0"c) & " [" & TrackBar_ColorR.Value.ToString("X2") & "]" & NR.ToString("P").PadLeft(8, " "c)
        ToolTipStr2 = "G: " & TrackBar_ColorG.Value.ToString.PadLeft(3, "0"c) & " [" & TrackBar_ColorG.Value.ToString("X2") & "]" & NG.ToString("P").PadLeft(8, " "c)
        ToolTipStr3 = "B: " & TrackBar_ColorB.Value.ToString.PadLeft(3, "0"c) & " [" & TrackBar_ColorB.Value.ToString("X2") & "]" & NB.ToString("P").PadLeft(8, " "c)
        Return RGB_data & vbCrLf & ToolTipStr1 & vbCrLf & ToolTipStr2 & vbCrLf & ToolTipStr3
    End Function
#End Region

#Region "TrackBar ValueChange"
    ''' <summary>
    ''' Runs on every change of the red bar, whether it comes from the user or from code such as
    ''' TrackBar_Syncronize. MySpan is how far the bar now sits below its NumericUpDown: numeric 200
    ''' with bar 150 gives 50, and a move up to 230 gives -30.
    ''' </summary>
    Private Sub TrackBar_ColorR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorR.ValueChanged
        Dim MySpan As Integer
        Dim MyColor As Color

        ' Red takes part in the RGB, RG and RB modes, so only then is the movement spread to its
        ' partner channels; in every other mode the NumericUpDown just follows the bar.
        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RG", "RB"
                MySpan = NumericUpDown_R.Value - TrackBar_ColorR.Value
                TrackBar_Syncronize(MySpan)
            Case Else
                NumericUpDown_R.Value = TrackBar_ColorR.Value
        End Select
        ' Cleared after every change, set again by the Scroll handler and cleared once more on
        ' MouseUp.
        OperatingR = False

        ' While MyPicking or TimerSW is set, the numbers are still kept in step, but the previews
        ' are not repainted.
        If MyPicking Or TimerSW Then Exit Sub

        MyColor = Color.FromArgb(TrackBar_ColorR.Value, TrackBar_ColorG.Value, TrackBar_ColorB.Value)

        PictureBox2_Paint(MyColor)
        PictureBox3_Paint(MyColor)

        ' PictureBox4 receives a foreground and background pair: the edited color takes the role
        ' selected by RadioButton_ForeColor, and the other role comes from the reference colors
        ' captured at the last MouseUp.
        If RadioButton_ForeColor.Checked Then
            PictureBox4_Paint(MyColor, LabelKIJUNcolor2.BackColor)
        Else
            PictureBox4_Paint(LabelKIJUNcolor1.BackColor, MyColor)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the red handler, for green, which is linked in the RGB, RG and GB modes.
    ''' </summary>
    Private Sub TrackBar_ColorG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorG.ValueChanged
        Dim MySpan As Integer
        Dim MyColor As Color

        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RG", "GB"
                MySpan = NumericUpDown_G.Value - TrackBar_ColorG.Value
                TrackBar_Syncronize(MySpan)
            Case Else
                NumericUpDown_G.Value = TrackBar_ColorG.Value
        End Select
        OperatingG = False

        If MyPicking Or TimerSW Then Exit Sub

        MyColor = Color.FromArgb(TrackBar_ColorR.Value, TrackBar_ColorG.Value, TrackBar_ColorB.Value)

        PictureBox2_Paint(MyColor)
        PictureBox3_Paint(MyColor)

        If RadioButton_ForeColor.Checked Then
            PictureBox4_Paint(MyColor, LabelKIJUNcolor2.BackColor)
        Else
            PictureBox4_Paint(LabelKIJUNcolor1.BackColor, MyColor)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the red handler, for blue, which is linked in the RGB, RB and GB modes.
    ''' </summary>
    Private Sub TrackBar_ColorB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorB.ValueChanged
        Dim MySpan As Integer
        Dim MyColor As Color

        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RB", "GB"
                MySpan = NumericUpDown_B.Value - TrackBar_ColorB.Value
                TrackBar_Syncronize(MySpan)
            Case Else
                NumericUpDown_B.Value = TrackBar_ColorB.Value
        End Select
        OperatingB = False

        If MyPicking Or TimerSW Then Exit Sub

        MyColor = Color.FromArgb(TrackBar_ColorR.Value, TrackBar_ColorG.Value, TrackBar_ColorB.Value)

        PictureBox2_Paint(MyColor)
        PictureBox3_Paint(MyColor)
        If RadioButton_ForeColor.Checked Then
            PictureBox4_Paint(MyColor, LabelKIJUNcolor2.BackColor)
        Else
            PictureBox4_Paint(LabelKIJUNcolor1.BackColor, MyColor)
        End If
    End Sub
#End Region

#Region "TrackBar Scroll"
    ''' <summary>
    ''' Marks red as being operated by the user and sets RGB_Control; the ValueChanged handler
    ''' clears OperatingR again, and MouseUp clears both flags.
    ''' </summary>
    Private Sub TrackBar_ColorR_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorR.Scroll
        OperatingR = True
        RGB_Control = True
    End Sub
    Private Sub TrackBar_ColorG_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorG.Scroll
        OperatingG = True
        RGB_Control = True
    End Sub
    Private Sub TrackBar_ColorB_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorB.Scroll
        OperatingB = True
        RGB_Control = True
    End Sub
#End Region

#Region "TrackBar MouseUP"
    ''' <summary>
    ''' Ends the drag by clearing the flags and storing Label1's text color and
    ''' TableLayoutPanel_Label1's background in the two reference labels. The next PictureBox4
    ''' preview therefore compares against the colors as they stood when the mouse button was
    ''' released.
    ''' </summary>
    Private Sub TrackBar_ColorR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorR.MouseUp
        OperatingR = False
        RGB_Control = False
        LabelKIJUNcolor1.BackColor = Label1.ForeColor
        LabelKIJUNcolor2.BackColor = TableLayoutPanel_Label1.BackColor
    End Sub
    ''' <summary>
    ''' Same as the red MouseUp, for green.
    ''' </summary>
    Private Sub TrackBar_ColorG_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorG.MouseUp
        OperatingG = False
        RGB_Control = False
        LabelKIJUNcolor1.BackColor = Label1.ForeColor
        LabelKIJUNcolor2.BackColor = TableLayoutPanel_Label1.BackColor
    End Sub
    ''' <summary>
    ''' Same as the red MouseUp, for blue.
    ''' </summary>
    Private Sub TrackBar_ColorB_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorB.MouseUp
        OperatingB = False
        RGB_Control = False
        LabelKIJUNcolor1.BackColor = Label1.ForeColor
        LabelKIJUNcolor2.BackColor = TableLayoutPanel_Label1.BackColor
    End Sub
#End Region

    ''' <summary>
    ''' Moves every channel linked by the current mode by the same amount, clamped so that none
    ''' leaves its NumericUpDown range, then writes the result back to the bars and NumericUpDowns
    ''' and recolors Label1. MySpan is the amount to subtract: a positive value moves the channels
    ''' down and a negative value moves them up.
    ''' </summary>
    Private Sub TrackBar_Syncronize(ByVal MySpan As Integer)
        Dim MyColor As Color

        Dim MySpanMin As Integer
        Dim MySpanMax As Integer

        Dim numericR_Span1 As Integer
        Dim numericG_Span1 As Integer
        Dim numericB_Span1 As Integer
        Dim numericR_Span2 As Integer
        Dim numericG_Span2 As Integer
        Dim numericB_Span2 As Integer

        Dim TrackR As Integer
        Dim TrackG As Integer
        Dim TrackB As Integer


        MySpanMin = 0
        MySpanMax = 0
        ' Span1 is the room left below each value, zero or more, and Span2 is the room left above
        ' it as a zero-or-negative number, both measured against the bounds set by
        ' ColorTrackSyncModeChange.
        numericR_Span1 = NumericUpDown_R.Value - NumericUpDown_R.Minimum
        numericG_Span1 = NumericUpDown_G.Value - NumericUpDown_G.Minimum
        numericB_Span1 = NumericUpDown_B.Value - NumericUpDown_B.Minimum
        numericR_Span2 = NumericUpDown_R.Value - NumericUpDown_R.Maximum
        numericG_Span2 = NumericUpDown_G.Value - NumericUpDown_G.Maximum
        numericB_Span2 = NumericUpDown_B.Value - NumericUpDown_B.Maximum

        ' Only the linked channels set the limit, so the tightest of them wins. Example in RG mode
        ' with R=200, G=30 and bounds 0..255: MySpanMin = Min(200, 30) = 30 and MySpanMax =
        ' Max(-55, -225) = -55.
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
            Case "RGB"
                MySpanMin = Math.Min(numericR_Span1, numericG_Span1)
                MySpanMin = Math.Min(MySpanMin, numericB_Span1)
                MySpanMax = Math.Max(numericR_Span2, numericG_Span2)
                MySpanMax = Math.Max(MySpanMax, numericB_Span2)
            Case "RG"
                MySpanMin = Math.Min(numericR_Span1, numericG_Span1)
                MySpanMax = Math.Max(numericR_Span2, numericG_Span2)
            Case "GB"
                MySpanMin = Math.Min(numericG_Span1, numericB_Span1)
                MySpanMax = Math.Max(numericG_Span2, numericB_Span2)
            Case "RB"
                MySpanMin = Math.Min(numericR_Span1, numericB_Span1)
                MySpanMax = Math.Max(numericR_Span2, numericB_Span2)
        End Select

        ' Clamping the step keeps the difference between the linked channels intact. Continuing
        ' the example, dragging R from 200 to 150 gives MySpan 50, cut to 30, so R becomes 170 and
        ' G becomes 0. Dragging R up to 255 gives -55, which already fits, so G becomes 85. A zero
        ' step takes the else branch and stays zero as long as each value lies within its bounds.
        If MySpan > 0 Then
            MySpan = Math.Min(MySpanMin, MySpan)
        Else
            MySpan = Math.Max(MySpanMax, MySpan)
        End If

        ' Starts from the NumericUpDown values rather than the bars, because the moved bar already
        ' holds its new value while its NumericUpDown still holds the old one; unlinked channels
        ' keep their value.
        TrackR = NumericUpDown_R.Value
        TrackG = NumericUpDown_G.Value
        TrackB = NumericUpDown_B.Value

        Select Case Button_ColorTrackSync.Tag
            Case Nothing
            Case "RGB"
                TrackR = NumericUpDown_R.Value - MySpan
                TrackG = NumericUpDown_G.Value - MySpan
                TrackB = NumericUpDown_B.Value - MySpan
            Case "RG"
                TrackR = NumericUpDown_R.Value - MySpan
                TrackG = NumericUpDown_G.Value - MySpan
                TrackB = NumericUpDown_B.Value
            Case "GB"
                TrackR = NumericUpDown_R.Value
                TrackG = NumericUpDown_G.Value - MySpan
                TrackB = NumericUpDown_B.Value - MySpan
            Case "RB"
                TrackR = NumericUpDown_R.Value - MySpan
                TrackG = NumericUpDown_G.Value
                TrackB = NumericUpDown_B.Value - MySpan
        End Select

        ' The bars are written only when all three results lie in 0..255. Each linked bar whose
        ' value actually changes raises its own ValueChanged, which calls this method again before
        ' the NumericUpDowns below are written.
        If (0 <= TrackR And TrackR <= 255) And (0 <= TrackG And TrackG <= 255) And (0 <= TrackB And TrackB <= 255) Then
            TrackBar_ColorR.Value = TrackR
            TrackBar_ColorG.Value = TrackG
            TrackBar_ColorB.Value = TrackB
        End If
        ' NumericRGB_Operation is False only while the NumericUpDowns are copied from the bars,
        ' and is set back to True right after.
        NumericRGB_Operation = False
        NumericUpDown_R.Value = TrackBar_ColorR.Value
        NumericUpDown_G.Value = TrackBar_ColorG.Value
        NumericUpDown_B.Value = TrackBar_ColorB.Value
        NumericRGB_Operation = True

        ' The final color is read back from the NumericUpDowns, so Label1 shows the values the
        ' controls actually hold.
        TrackR = NumericUpDown_R.Value
        TrackG = NumericUpDown_G.Value
        TrackB = NumericUpDown_B.Value

        MyColor = Color.FromArgb(TrackR, TrackG, TrackB)

        Label1ColorChange(MyColor)
    End Sub

#Region "TrackBar ColorChange Mode"
    ''' <summary>
    ''' Each click advances the link mode one step: none, RGB, RG, GB, RB, then none again. A Tag
    ''' holding any other value is left unchanged.
    ''' </summary>
    Private Sub Button_ColorTrackSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ColorTrackSync.Click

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

        ' The bounds and the button face are refreshed immediately after the Tag changes, because
        ' TrackBar_Syncronize measures its room against those bounds.
        ColorTrackSyncModeChange()
    End Sub
    Private Sub ColorTrackSyncModeChange()
        Dim MyIntR As Integer
        Dim MyIntG As Integer
        Dim MyIntB As Integer

        Dim MinR As Integer = 0
        Dim MinG As Integer = 0
        Dim MinB As Integer = 0
        Dim MaxR As Integer = 0
        Dim MaxG As Integer = 0
        Dim MaxB As Integer = 0

        ' The bounds are first reset to the full 0..255, so a new mode never inherits the narrower
        ' bounds of the previous one; the no-link mode keeps exactly these.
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
                ' The three pairwise differences of the current values go to ColorFixingMinMax
                ' together with the six bound variables, and MinR through MaxB are then applied as
                ' the NumericUpDown bounds.
                MyIntR = NumericUpDown_R.Value - NumericUpDown_G.Value
                MyIntG = NumericUpDown_R.Value - NumericUpDown_B.Value
                MyIntB = NumericUpDown_G.Value - NumericUpDown_B.Value
                ColorFixingMinMax(MyIntR, MyIntG, MyIntB, MinR, MaxR, MinG, MaxG, MinB, MaxB)
                NumericUpDown_R.Minimum = MinR
                NumericUpDown_G.Minimum = MinG
                NumericUpDown_B.Minimum = MinB
                NumericUpDown_R.Maximum = MaxR
                NumericUpDown_G.Maximum = MaxG
                NumericUpDown_B.Maximum = MaxB
            Case "RG"
                Button_ColorTrackSync.Text = "連" & vbCrLf & "動" & vbCrLf & "　" & vbCrLf & "　"
                Button_ColorTrackSync.ForeColor = Color.Red
                ' In a two-channel mode the same R−G difference fills all three slots, and the
                ' unlinked blue channel is put back to 0..255 whatever MinB and MaxB hold.
                MyIntR = NumericUpDown_R.Value - NumericUpDown_G.Value
                MyIntG = NumericUpDown_R.Value - NumericUpDown_G.Value
                MyIntB = NumericUpDown_R.Value - NumericUpDown_G.Value
                ColorFixingMinMax(MyIntR, MyIntG, MyIntB, MinR, MaxR, MinG, MaxG, MinB, MaxB)
                NumericUpDown_R.Minimum = MinR
                NumericUpDown_G.Minimum = MinG
                NumericUpDown_B.Minimum = 0
                NumericUpDown_R.Maximum = MaxR
                NumericUpDown_G.Maximum = MaxG
                NumericUpDown_B.Maximum = 255
            Case "GB"
                Button_ColorTrackSync.Text = "　" & vbCrLf & "　" & vbCrLf & "連" & vbCrLf & "動"
                Button_ColorTrackSync.ForeColor = Color.Red
                ' Same as RG, for the G−B pair, with red put back to 0..255.
                MyIntR = NumericUpDown_G.Value - NumericUpDown_B.Value
                MyIntG = NumericUpDown_G.Value - NumericUpDown_B.Value
                MyIntB = NumericUpDown_G.Value - NumericUpDown_B.Value
                ColorFixingMinMax(MyIntR, MyIntG, MyIntB, MinR, MaxR, MinG, MaxG, MinB, MaxB)
                NumericUpDown_R.Minimum = 0
                NumericUpDown_G.Minimum = MinG
                NumericUpDown_B.Minimum = MinB
                NumericUpDown_R.Maximum = 255
                NumericUpDown_G.Maximum = MaxG
                NumericUpDown_B.Maximum = MaxB
            Case "RB"
                Button_ColorTrackSync.Text = " 連" & vbCrLf & "　" & vbCrLf & "　" & vbCrLf & " 動"
                Button_ColorTrackSync.ForeColor = Color.Red
                ' Same as RG, for the R−B pair, with green put back to 0..255.
                MyIntR = NumericUpDown_R.Value - NumericUpDown_B.Value
                MyIntG = NumericUpDown_R.Value - NumericUpDown_B.Value
                MyIntB = NumericUpDown_R.Value - NumericUpDown_B.Value
                ColorFixingMinMax(MyIntR, MyIntG, MyIntB, MinR, MaxR, MinG, MaxG, MinB, MaxB)
                NumericUpDown_R.Minimum = MinR
                NumericUpDown_G.Minimum = 0
                NumericUpDown_B.Minimum = MinB
                NumericUpDown_R.Maximum = MaxR
                NumericUpDown_G.Maximum = 255
                NumericUpDown_B.Maximum = MaxB
        End Select
        ' Refresh forces an immediate repaint of the button with its new Text and ForeColor.
        Button_ColorTrackSync.Refresh()
    End Sub
    ''' <summary>
    ''' Draws a button face from its Tag by splitting it into three horizontal bands for R, G and B
    ''' from top to bottom. The GreenYellow area marks the linked bands, and the link text is drawn
    ''' in red. Each brush is disposed before it is reassigned and once more at the end, and a Tag
    ''' matching no case draws nothing.
    ''' </summary>
    Private Sub Button_ColorTrackFixing_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim MyButton As Button = DirectCast(sender, Button)

        Dim DrawText As String = MyButton.Text
        Dim DrawRectangle As Rectangle = MyButton.ClientRectangle
        Dim sb As SolidBrush = New SolidBrush(MyButton.BackColor)
        Dim dp As Pen = New Pen(Brushes.Black)
        Dim df As Font = MyButton.Font

        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center

        ' With no link, the whole face inside a one-pixel border is dark gray, and the text uses
        ' the button's ForeColor, which ColorTrackSyncModeChange sets to black in this mode.
        Select Case MyButton.Tag
            Case Nothing
                sb.Dispose()
                sb = New SolidBrush(Color.DarkGray)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, DrawRectangle.Width - 2, DrawRectangle.Height - 2)
                sb.Dispose()
                sb = New SolidBrush(MyButton.ForeColor)
                DrawText = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + 1, DrawRectangle.Width - 4, DrawRectangle.Height - 2)
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)
            Case "RGB"
                sb.Dispose()
                sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, DrawRectangle.Width - 2, DrawRectangle.Height - 2)
                sb.Dispose()
                sb = New SolidBrush(Color.Red)
                DrawText = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + 1, DrawRectangle.Width - 4, DrawRectangle.Height - 2)
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)
            Case "RG"
                sb.Dispose()
                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, DrawRectangle.Width - 2, DrawRectangle.Height - 2)
                sb.Dispose()
                sb = New SolidBrush(Color.GreenYellow)
                ' The highlight covers three quarters of the width and the top two thirds of the
                ' height, so a 40×90 client area gives 30 by 60. CInt rounds halves to even, so a
                ' width of 42 gives 31.5 and becomes 32.
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))
                ' The outline starts one pixel left of and above the fill, because the fill is
                ' offset by one from the client origin.
                e.Graphics.DrawRectangle(dp, DrawRectangle.X, DrawRectangle.Y, CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))

                sf.Alignment = StringAlignment.Center
                sb.Dispose()
                sb = New SolidBrush(Color.Red)
                DrawText = "連" & vbCrLf & "動"
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + 2, CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)
            Case "GB"
                sb.Dispose()
                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, DrawRectangle.Width - 2, DrawRectangle.Height - 2)
                sb.Dispose()
                sb = New SolidBrush(Color.GreenYellow)
                ' Same box as in RG, moved down by a third of the height so it covers the green
                ' and blue bands; a height of 90 starts it at Y+30.
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + CInt(DrawRectangle.Height / 3), CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))
                e.Graphics.DrawRectangle(dp, DrawRectangle.X, DrawRectangle.Y + CInt(DrawRectangle.Height / 3), CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))

                sf.Alignment = StringAlignment.Center
                sb.Dispose()
                sb = New SolidBrush(Color.Red)
                DrawText = "連" & vbCrLf & "動"
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + CInt(DrawRectangle.Height / 3), CInt(DrawRectangle.Width / 4 * 3), CInt(DrawRectangle.Height / 3 * 2))
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)
            Case "RB"
                sb.Dispose()
                ' RB fills the whole face GreenYellow and then grays out the middle band, two
                ' thirds wide and one third tall, for the unlinked green channel.
                sb = New SolidBrush(Color.GreenYellow)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + 1, DrawRectangle.Width - 2, DrawRectangle.Height - 2)
                sb.Dispose()
                sb = New SolidBrush(Color.Gray)
                e.Graphics.FillRectangle(sb, DrawRectangle.X + 1, DrawRectangle.Y + CInt(DrawRectangle.Height / 3), CInt(DrawRectangle.Width / 3 * 2), CInt(DrawRectangle.Height / 3))
                e.Graphics.DrawRectangle(dp, DrawRectangle.X, DrawRectangle.Y + CInt(DrawRectangle.Height / 3), CInt(DrawRectangle.Width / 3 * 2), CInt(DrawRectangle.Height / 3))

                sf.Alignment = StringAlignment.Center
                sb.Dispose()
                sb = New SolidBrush(Color.Red)
                DrawText = "連"
                ' Here the text rectangle shrinks to the top band, so DrawRectangle is reset to
                ' the client area before the bottom band is computed. Without the reset, the
                ' bottom band would be measured inside the top one.
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + 1, DrawRectangle.Width - 4, CInt(DrawRectangle.Height / 3))
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)

                DrawText = "動"
                DrawRectangle = MyButton.ClientRectangle
                DrawRectangle = New Rectangle(DrawRectangle.X + 2, DrawRectangle.Y + CInt(DrawRectangle.Height / 3 * 2), DrawRectangle.Width - 4, CInt(DrawRectangle.Height / 3))
                e.Graphics.DrawString(DrawText, df, sb, DrawRectangle, sf)
        End Select
        ' Disposes the last brush, the pen and the StringFormat; the Font belongs to the button
        ' and is not disposed here.
        sb.Dispose()
        dp.Dispose()
        sf.Dispose()
    End Sub
#End Region
End Class
