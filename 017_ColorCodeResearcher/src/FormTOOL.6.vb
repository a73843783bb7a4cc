' Keeps the form's alpha and RGB controls in step: the main NumericUpDown boxes, their x companion
' boxes and the four TrackBars each turn their values into a color and hand it to
' Label1ColorChange. Label1ColorChange repaints the preview labels and writes the color back into
' the controls the user is not operating. Flags set on Enter and Scroll, and cleared on KeyUp,
' Leave and MouseUp, mark the control in use, so that values written by code do not echo back
' through the gated ValueChanged handlers. When Button_ColorTrackSync's Tag selects a linked mode,
' dragging one color TrackBar moves the linked channels by the same amount. That move is clamped
' so no linked channel leaves its box's range, and ColorTrackSyncModeChange narrows those ranges
' whenever the mode changes.
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    'NumericUpDown_Gx/Bx Key UP
    Private Sub NumericUpDown_Gx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Gx.KeyUp

        ' Enter arms this flag, so only the first key release after focus arrives copies Gx into G
        ' and the green TrackBar. nv2RGB then rebuilds the color from the main boxes.
        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            ' TrackBar.Value throws ArgumentOutOfRangeException outside the bar's
            ' Minimum..Maximum, so Gx must stay in that range. TrackBar_ColorG_ValueChanged
            ' ignores this write unless OperatingG is set.
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If

        ' Clearing here means a later Leave does not copy again. The next key press arms it again.
        NumericGx_Operation = False
    End Sub

    ''' <summary>
    ''' Works like the Gx handler: it copies into B and the blue TrackBar only while the flag set on
    ''' Enter is still armed.
    ''' </summary>
    Private Sub NumericUpDown_Bx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Bx.KeyUp

        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If

        NumericBx_Operation = False
    End Sub

    'NumericUpDown_Ax/Rx/Gx/Bx Enter
    Private Sub NumericUpDown_Ax_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Ax.Enter

        ' Each Enter handler only arms its flag. The copy into the main box happens later, in the
        ' Leave handler, or for Gx and Bx in the first KeyUp.
        NumericAx_Operation = True
    End Sub

    Private Sub NumericUpDown_Rx_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Rx.Enter

        NumericRx_Operation = True
    End Sub

    Private Sub NumericUpDown_Gx_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Gx.Enter

        NumericGx_Operation = True
    End Sub

    Private Sub NumericUpDown_Bx_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bx.Enter

        NumericBx_Operation = True
    End Sub

    'NumericUpDown_Ax/Rx/Gx/Bx Leave
    Private Sub NumericUpDown_Ax_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Ax.Leave

        ' Copies Ax into A and the alpha TrackBar only while the Enter flag is still armed, then
        ' disarms it so a second Leave does nothing.
        If NumericAx_Operation Then
            NumericUpDown_A.Value = NumericUpDown_Ax.Value
            NumericUpDown_A.Refresh()
            TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_Ax.Value)
            nv2RGB()
        End If

        NumericAx_Operation = False
    End Sub

    Private Sub NumericUpDown_Rx_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Rx.Leave

        If NumericRx_Operation Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
            nv2RGB()
        End If

        NumericRx_Operation = False
    End Sub

    Private Sub NumericUpDown_Gx_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Gx.Leave

        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If

        NumericGx_Operation = False
    End Sub

    Private Sub NumericUpDown_Bx_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bx.Leave

        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If

        NumericBx_Operation = False
    End Sub

    'NumericUpDown_A/R/G/B Change Value
    Private Sub nv2RGB()

        Dim c As Color
        Dim a As Integer = 0
        Dim r_Val As Integer = 0
        Dim g_Val As Integer = 0
        Dim b_Val As Integer = 0

        If rbALPHA1.Checked Then
            a = Convert.ToInt32(NumericUpDown_A.Value)
        Else
            a = CInt(Convert.ToDouble(NumericUpDown_A.Value) * 2.55)
        End If

        ' The color is built from the main R/G/B boxes, not the TrackBars. Any value outside
        ' 0..255 makes Color.FromArgb throw ArgumentException.
        r_Val = Convert.ToInt32(NumericUpDown_R.Value)
        g_Val = Convert.ToInt32(NumericUpDown_G.Value)
        b_Val = Convert.ToInt32(NumericUpDown_B.Value)

        ' The alpha channel comes from Alpha() rather than straight from a control.
        c = Color.FromArgb(Alpha(), r_Val, g_Val, b_Val)

        ' Label1ColorChange normally pushes c into the TrackBars, and RGB_ToolTipText reads the
        ' TrackBars, so the tooltips are set after this call.
        Label1ColorChange(c)

        Me.ToolTip1.SetToolTip(Me.NumericUpDown_A, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_R, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_G, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_B, RGB_ToolTipText())
    End Sub

    'TrackBar_ColorS Change Value
    Private Sub tb2RGB()

        Dim c As Color
        Dim a As Integer = 0
        Dim r_Val As Integer = 0
        Dim g_Val As Integer = 0
        Dim b_Val As Integer = 0

        ' Unlike nv2RGB, alpha is taken straight from the alpha TrackBar's 0..255 value.
        a = Me.TrackBar_ColorA.Value

        r_Val = Me.TrackBar_ColorR.Value
        g_Val = Me.TrackBar_ColorG.Value
        b_Val = Me.TrackBar_ColorB.Value

        c = Color.FromArgb(a, r_Val, g_Val, b_Val)

        ' Feeding the bar color through Label1ColorChange moves the boxes after the bars; the bar
        ' being dragged is skipped there by its Operating flag.
        Label1ColorChange(c)

        Me.ToolTip1.SetToolTip(Me.TrackBar_ColorA, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.TrackBar_ColorR, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.TrackBar_ColorG, RGB_ToolTipText())
        Me.ToolTip1.SetToolTip(Me.TrackBar_ColorB, RGB_ToolTipText())
    End Sub

    'Label Color Change
    Sub Label1ColorChange(ByVal c As Color)

        ' Everything below is skipped while init is False, so calls made then leave every control
        ' as it is.
        If init Then
            '初期化中で無い時のみ、メインメソッドを実行する
            Dim d As Color = Color.Black

            ' GetBrightness is HSL lightness, (max+min)/2. Gray (200,200,200) gives about 0.78 and
            ' black text; pure yellow (255,255,0) gives 0.5 and white text.
            If c.GetBrightness > 0.7F Then
                d = Color.Black
            Else
                d = Color.White
            End If

            '戻り値設定
            Me.Label1.BackColor = c
            Me.Label1.ForeColor = d
            ' For a color built with FromArgb this yields #RRGGBB and drops alpha; (255,18,52,86)
            ' shows as #123456.
            Me.Label1.Text = ColorTranslator.ToHtml(c)

            Me.Label2.BackColor = c
            Me.Label2.ForeColor = d
            Me.Label2.Text = Y_s_color(c)

            Me.CheckBox_DecimalPlaces.BackColor = c
            Me.CheckBox_DecimalPlaces.ForeColor = d
            Me.CheckBoxYs.BackColor = c
            Me.CheckBoxYs.ForeColor = d

            ' Boxes flagged as in use are skipped, so an edit is not overwritten by its own
            ' result. In sync modes the R/G/B boxes have narrowed ranges, and a value outside them
            ' makes the Value setter throw.
            If Not NumericA_Operation Then
                If Me.rbALPHA1.Checked Then
                    Me.NumericUpDown_A.Value = c.A
                    Me.NumericUpDown_Ax.Value = c.A
                    Me.NumericUpDown_A.Refresh()
                    Me.NumericUpDown_Ax.Refresh()
                Else
                    ' Percent mode: alpha 128 becomes 128/2.55, about 50.2. In this mode Ax is
                    ' left unchanged.
                    Me.NumericUpDown_A.Value = CDec(c.A / 2.55)
                    Me.NumericUpDown_A.Refresh()
                End If
            End If

            If Not NumericR_Operation Then
                Me.NumericUpDown_R.Value = c.R
                Me.NumericUpDown_Rx.Value = c.R
                Me.NumericUpDown_R.Refresh()
                Me.NumericUpDown_Rx.Refresh()
            End If

            If Not NumericG_Operation Then
                Me.NumericUpDown_G.Value = c.G
                Me.NumericUpDown_Gx.Value = c.G
                Me.NumericUpDown_G.Refresh()
                Me.NumericUpDown_Gx.Refresh()
            End If

            If Not NumericB_Operation Then
                Me.NumericUpDown_B.Value = c.B
                Me.NumericUpDown_Bx.Value = c.B
                Me.NumericUpDown_B.Refresh()
                Me.NumericUpDown_Bx.Refresh()
            End If

            ' A bar is written only when its Operating flag is False. Its ValueChanged handler
            ' acts only when that flag is True, so these writes do not loop back.
            If Not OperatingA Then
                Me.TrackBar_ColorA.Value = c.A
            End If

            If Not OperatingR Then
                Me.TrackBar_ColorR.Value = c.R
            End If

            If Not OperatingG Then
                Me.TrackBar_ColorG.Value = c.G
            End If

            If Not OperatingB Then
                Me.TrackBar_ColorB.Value = c.B
            End If
        End If
    End Sub

    'ToolTip_TrackBar_ColorS
    Private Sub TrackBar_ColorS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TrackBar_ColorB.MouseEnter, TrackBar_ColorG.MouseEnter, TrackBar_ColorR.MouseEnter, TrackBar_ColorA.MouseEnter
        ' The text is rebuilt on hover, so the tooltip shows the bars' current values.
        Dim tb As TrackBar = DirectCast(sender, TrackBar)
        Me.ToolTip1.SetToolTip(tb, RGB_ToolTipText())
    End Sub

    Private Function RGB_ToolTipText() As String
        Dim rtnhead As String = ""
        Dim rtnR As String
        Dim rtnG As String
        Dim rtnB As String
        ' These fractions feed the percent column; for example, 128/255 is about 0.502, which the
        ' P format shows as about 50.20%.
        Dim r As Single = CSng(TrackBar_ColorR.Value / 255)
        Dim g As Single = CSng(TrackBar_ColorG.Value / 255)
        Dim b As Single = CSng(TrackBar_ColorB.Value / 255)

        ' For a value of 5 each line begins "R: 005 [05]": the decimal padded to three digits,
        ' then two-digit hex. The percent follows, left-padded to eight characters so the three
        ' lines line up.
        rtnR = "R: " & TrackBar_ColorR.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorR.Value) & "]" & r.ToString("P").PadLeft(8, " "c)
        rtnG = "G: " & TrackBar_ColorG.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorG.Value) & "]" & g.ToString("P").PadLeft(8, " "c)
        rtnB = "B: " & TrackBar_ColorB.Value.ToString.PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorB.Value) & "]" & b.ToString("P").PadLeft(8, " "c)

        Return rtnR & ControlChars.NewLine & rtnG & ControlChars.NewLine & rtnB
    End Function

    'TrackBar_ColorS ValueChanged
    Private Sub TrackBar_ColorA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorA.ValueChanged
        ' Acts only while the user drags the bar, since Scroll sets OperatingA. The color itself
        ' is not rebuilt here; TrackBar_ColorA_MouseUp calls tb2RGB instead.
        If OperatingA Then
            If Me.rbALPHA1.Checked Then
                Me.NumericUpDown_A.Value = Me.TrackBar_ColorA.Value
                Me.NumericUpDown_A.Refresh()
                Me.NumericUpDown_Ax.Value = Me.TrackBar_ColorA.Value
                Me.NumericUpDown_Ax.Refresh()
            Else
                ' A bar value of 204 becomes 80 in percent mode.
                Me.NumericUpDown_A.Value = CDec(Me.TrackBar_ColorA.Value / 2.55)
                Me.NumericUpDown_A.Refresh()
            End If
        End If
    End Sub

    Private Sub TrackBar_ColorR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorR.ValueChanged
        If OperatingR Then
            Dim tag As Object = Button_ColorTrackSync.Tag
            ' Tag is an Object, so these comparisons are late-bound. A Tag of Nothing compares
            ' unequal to every string, so the off state takes the Else branch.
            If tag = "RGB" OrElse tag = "RG" OrElse tag = "RB" Then
                ' The span is the old box value minus the new bar value. With box 100 and the bar
                ' dragged to 110 the span is -10, which TrackBar_Syncronize subtracts from every
                ' linked channel.
                Dim r As Integer = CInt(NumericUpDown_R.Value - Me.TrackBar_ColorR.Value)
                TrackBar_Syncronize(r)
            Else
                Me.NumericUpDown_R.Value = Me.TrackBar_ColorR.Value
                Me.NumericUpDown_R.Refresh()
                Me.NumericUpDown_Rx.Value = Me.TrackBar_ColorR.Value
                Me.NumericUpDown_Rx.Refresh()
            End If

            ' Rebuilds the color from all four bars after either branch.
            Me.tb2RGB()
        End If
    End Sub

    Private Sub TrackBar_ColorG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorG.ValueChanged
        If OperatingG Then
            Dim tag As Object = Button_ColorTrackSync.Tag
            ' Same as the red handler; green is linked in the RGB, RG and GB modes.
            If tag = "RGB" OrElse tag = "RG" OrElse tag = "GB" Then
                Dim g As Integer = CInt(NumericUpDown_G.Value - Me.TrackBar_ColorG.Value)
                TrackBar_Syncronize(g)
            Else
                Me.NumericUpDown_G.Value = Me.TrackBar_ColorG.Value
                Me.NumericUpDown_G.Refresh()
                Me.NumericUpDown_Gx.Value = Me.TrackBar_ColorG.Value
                Me.NumericUpDown_Gx.Refresh()
            End If

            Me.tb2RGB()
        End If
    End Sub

    Private Sub TrackBar_ColorB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorB.ValueChanged
        If OperatingB Then
            Dim tag As Object = Button_ColorTrackSync.Tag
            ' Same as the red handler; blue is linked in the RGB, RB and GB modes.
            If tag = "RGB" OrElse tag = "RB" OrElse tag = "GB" Then
                Dim b As Integer = CInt(NumericUpDown_B.Value - Me.TrackBar_ColorB.Value)
                TrackBar_Syncronize(b)
            Else
                Me.NumericUpDown_B.Value = Me.TrackBar_ColorB.Value
                Me.NumericUpDown_B.Refresh()
                Me.NumericUpDown_Bx.Value = Me.TrackBar_ColorB.Value
                Me.NumericUpDown_Bx.Refresh()
            End If

            Me.tb2RGB()
        End If
    End Sub

    'TrackBar_ColorS Scroll
    Private Sub TrackBar_ColorA_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorA.Scroll
        ' Marks the bar as user-driven. This lets its ValueChanged handler act and keeps
        ' Label1ColorChange from overwriting it. RGB_Control is set alongside and cleared by
        ' MouseUp or KeyUp.
        OperatingA = True
        RGB_Control = True
    End Sub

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

    'TrackBar_ColorS MouseUp
    Private Sub TrackBar_ColorA_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorA.MouseUp
        ' Only the alpha bar rebuilds the color on release, because its ValueChanged handler does
        ' not.
        OperatingA = False
        RGB_Control = False
        Me.tb2RGB()
    End Sub

    Private Sub TrackBar_ColorR_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorR.MouseUp
        OperatingR = False
        RGB_Control = False
    End Sub

    Private Sub TrackBar_ColorG_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorG.MouseUp
        OperatingG = False
        RGB_Control = False
    End Sub

    Private Sub TrackBar_ColorB_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorB.MouseUp
        OperatingB = False
        RGB_Control = False
    End Sub
    Private Sub TrackBar_ColorS_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBar_ColorA.KeyUp, TrackBar_ColorR.KeyUp, TrackBar_ColorG.KeyUp, TrackBar_ColorB.KeyUp
        ' A key release on any bar clears all four flags at once, whichever bar set them.
        OperatingA = False : OperatingR = False : OperatingG = False : OperatingB = False : RGB_Control = False
    End Sub

    'Color Track Syncronize
    Private Sub TrackBar_Syncronize(ByVal MySpan As Integer)
        Dim r As Integer = 0
        Dim g As Integer = 0

        ' Room each channel has to move down (value minus Minimum) and to move up, as a negative
        ' number (value minus Maximum). Both use the boxes' current ranges, which may be narrowed.
        Dim r_plus As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_R.Minimum)
        Dim g_plus As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_G.Minimum)
        Dim b_plus As Integer = CInt(NumericUpDown_B.Value - NumericUpDown_B.Minimum)

        Dim r_minus As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_R.Maximum)
        Dim g_minus As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_G.Maximum)
        Dim b_minus As Integer = CInt(NumericUpDown_B.Value - NumericUpDown_B.Maximum)

        'Tag_Sync
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
            Case "RGB"
                ' r becomes the smallest downward room and g the upward room closest to zero among
                ' the linked channels. The tightest channel therefore limits the shared move.
                r = Math.Min(r_plus, g_plus)
                r = Math.Min(r, b_plus)
                g = Math.Max(r_minus, g_minus)
                g = Math.Max(g, b_minus)
            Case "RG"
                r = Math.Min(r_plus, g_plus)
                g = Math.Max(r_minus, g_minus)
            Case "GB"
                r = Math.Min(g_plus, b_plus)
                g = Math.Max(g_minus, b_minus)
            Case "RB"
                r = Math.Min(r_plus, b_plus)
                g = Math.Max(r_minus, b_minus)
        End Select

        ' A positive span lowers the values and is capped by r; zero or a negative span raises
        ' them and is capped by g. Example in RG with R=100, G=240 and range 0..255: dragging R to
        ' 130 gives span -30 and g = max(-155,-15) = -15, so both rise by 15 to R=115 and G=255.
        If MySpan > 0 Then
            MySpan = Math.Min(r, MySpan)
        Else
            MySpan = Math.Max(g, MySpan)
        End If

        Dim rr As Integer = CInt(NumericUpDown_R.Value)
        Dim gg As Integer = CInt(NumericUpDown_G.Value)
        Dim bb As Integer = CInt(NumericUpDown_B.Value)

        'Tag_Sync
        Select Case Button_ColorTrackSync.Tag
            ' With a Tag of Nothing, rr, gg and bb keep the box values unchanged.
            Case Nothing
            ' Every channel shifts by the same clamped span, which keeps the differences between
            ' them.
            Case "RGB"
                rr = CInt(NumericUpDown_R.Value - MySpan)
                gg = CInt(NumericUpDown_G.Value - MySpan)
                bb = CInt(NumericUpDown_B.Value - MySpan)
            Case "RG"
                rr = CInt(NumericUpDown_R.Value - MySpan)
                gg = CInt(NumericUpDown_G.Value - MySpan)
                bb = CInt(NumericUpDown_B.Value)
            Case "GB"
                rr = CInt(NumericUpDown_R.Value)
                gg = CInt(NumericUpDown_G.Value - MySpan)
                bb = CInt(NumericUpDown_B.Value - MySpan)
            Case "RB"
                rr = CInt(NumericUpDown_R.Value - MySpan)
                gg = CInt(NumericUpDown_G.Value)
                bb = CInt(NumericUpDown_B.Value - MySpan)
        End Select

        ' The bars are written only if all three results fit 0..255. Otherwise they stay as they
        ' are, and the boxes below copy whatever the bars hold.
        If (0 <= rr And rr <= 255) And (0 <= gg And gg <= 255) And (0 <= bb And bb <= 255) Then
            TrackBar_ColorR.Value = rr
            TrackBar_ColorG.Value = gg
            TrackBar_ColorB.Value = bb
        End If

        ' NumericRGB_Operation is held False while the six boxes are written, and set True again
        ' afterwards.
        NumericRGB_Operation = False

        ' Each bar value must lie within its box's Minimum..Maximum, or the Value setter throws.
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

        '' Change Value
        rr = CInt(NumericUpDown_R.Value)
        ' The values are reread from the boxes, which now match the bars, and passed with Alpha()
        ' to Label1ColorChange to refresh the preview.
        gg = CInt(NumericUpDown_G.Value)
        bb = CInt(NumericUpDown_B.Value)

        '' Return Value
        Dim cc As Color = Color.FromArgb(Alpha(), rr, gg, bb)

        '' Control Change Event
        Label1ColorChange(cc)

    End Sub

    Private Sub Button_ColorTrackSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ColorTrackSync.Click

        Dim btn_obj As Object = Button_ColorTrackSync.Tag

        ' Each click advances the mode Nothing -> RGB -> RG -> GB -> RB -> Nothing. A Tag outside
        ' these values is left unchanged, though the ranges are still recomputed.
        Select Case btn_obj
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

    Private Sub ColorTrackSyncModeChange()

        Dim r_Minimum As Integer = 0
        Dim r_Maximum As Integer = 0
        Dim g_Minimum As Integer = 0
        Dim g_Maximum As Integer = 0
        Dim b_Minimum As Integer = 0
        Dim b_Maximum As Integer = 0
        Dim diff_rg, diff_rb, diff_gb As Integer

        ' Ranges are reset to 0..255 first so limits from the previous mode do not carry over. The
        ' unlinked channel of a two-channel mode keeps this full range.
        NumericUpDown_R.Minimum = 0
        NumericUpDown_G.Minimum = 0
        NumericUpDown_B.Minimum = 0

        NumericUpDown_R.Maximum = 255
        NumericUpDown_G.Maximum = 255
        NumericUpDown_B.Maximum = 255

        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                Button_ColorTrackSync.Text = "⏋" + ControlChars.NewLine + _
                                             "連" + ControlChars.NewLine + _
                                             "┤" + ControlChars.NewLine + _
                                             "動" + ControlChars.NewLine + _
                                             "⏌"

                ' A black caption marks sync off; every linked mode uses red text.
                Button_ColorTrackSync.ForeColor = Color.Black
            Case "RGB"
                Button_ColorTrackSync.Text = "⏋" + ControlChars.NewLine + _
                                             "連" + ControlChars.NewLine + _
                                             "┤" + ControlChars.NewLine + _
                                             "動" + ControlChars.NewLine + _
                                             "⏌"

                Button_ColorTrackSync.ForeColor = Color.Red

                ' The limits handed to ColorFixingMinMax, together with the pairwise differences
                ' of the current values, are then applied to all three boxes.
                diff_rg = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                diff_rb = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                diff_gb = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(diff_rg, diff_rb, diff_gb, _
                                  r_Minimum, r_Maximum, g_Minimum, g_Maximum, b_Minimum, b_Maximum)

                NumericUpDown_R.Minimum = r_Minimum
                NumericUpDown_G.Minimum = g_Minimum
                NumericUpDown_B.Minimum = b_Minimum

                NumericUpDown_R.Maximum = r_Maximum
                NumericUpDown_G.Maximum = g_Maximum
                NumericUpDown_B.Maximum = b_Maximum
            Case "RG"
                Button_ColorTrackSync.Text = "連" + ControlChars.NewLine + _
                                             "動" + ControlChars.NewLine + _
                                             "　" + ControlChars.NewLine + _
                                             "　"

                Button_ColorTrackSync.ForeColor = Color.Red

                ' In two-channel modes all three difference arguments carry the same pair
                ' difference, here R minus G.
                diff_rg = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                diff_rb = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                diff_gb = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)

                ColorFixingMinMax(diff_rg, diff_rb, diff_gb, _
                                  r_Minimum, r_Maximum, g_Minimum, g_Maximum, b_Minimum, b_Maximum)

                NumericUpDown_R.Minimum = r_Minimum
                NumericUpDown_G.Minimum = g_Minimum
                NumericUpDown_B.Minimum = 0

                NumericUpDown_R.Maximum = r_Maximum
                NumericUpDown_G.Maximum = g_Maximum
                NumericUpDown_B.Maximum = 255
            Case "GB"
                Button_ColorTrackSync.Text = "　" + ControlChars.NewLine + _
                                             "　" + ControlChars.NewLine + _
                                             "連" + ControlChars.NewLine + _
                                             "動"

                Button_ColorTrackSync.ForeColor = Color.Red

                ' All three difference arguments carry G minus B, and red keeps 0..255.
                diff_rg = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)
                diff_rb = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)
                diff_gb = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(diff_rg, diff_rb, diff_gb, _
                                  r_Minimum, r_Maximum, g_Minimum, g_Maximum, b_Minimum, b_Maximum)

                NumericUpDown_R.Minimum = 0
                NumericUpDown_G.Minimum = g_Minimum
                NumericUpDown_B.Minimum = b_Minimum

                NumericUpDown_R.Maximum = 255
                NumericUpDown_G.Maximum = g_Maximum
                NumericUpDown_B.Maximum = b_Maximum
            Case "RB"
                Button_ColorTrackSync.Text = " 連" + ControlChars.NewLine + _
                                             "　" + ControlChars.NewLine + _
                                             "　" + ControlChars.NewLine + _
                                             " 動"

                Button_ColorTrackSync.ForeColor = Color.Red

                ' All three difference arguments carry R minus B, and green keeps 0..255.
                diff_rg = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                diff_rb = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                diff_gb = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(diff_rg, diff_rb, diff_gb, _
                                  r_Minimum, r_Maximum, g_Minimum, g_Maximum, b_Minimum, b_Maximum)

                NumericUpDown_R.Minimum = r_Minimum
                NumericUpDown_G.Minimum = 0
                NumericUpDown_B.Minimum = b_Minimum

                NumericUpDown_R.Maximum = r_Maximum
                NumericUpDown_G.Maximum = 255
                NumericUpDown_B.Maximum = b_Maximum
        End Select

        ' Repaints the button at once so the new caption and color show.
        Button_ColorTrackSync.Refresh()
    End Sub
End Class
