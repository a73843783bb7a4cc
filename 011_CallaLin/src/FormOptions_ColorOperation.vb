' Keeps one RGB color and the main form's opacity in step across three kinds of input: R/G/B
' trackbars, R/G/B numeric boxes (each mirrored by an "x" twin), and an opacity trackbar with its
' own numeric box. A trackbar's Scroll handler raises its Operating flag and its MouseUp handler
' clears it. The ValueChanged handlers act only while that flag is up, so values that code writes
' into an idle trackbar do not loop back. FrameColorChange is the common sink: it paints the
' sample label and Form1.PictureBox1, then pushes the color back into every control the user is
' not moving. Button_ColorTrackSync.Tag selects a link mode in which dragging one linked trackbar
' shifts the other linked channels by the same amount through TrackBar_Syncronize.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

#Region "変数"

#End Region


    '数字入力で色を設定
    Private Sub nv2RGB()
        ' Builds the color from the R/G/B numeric boxes. FrameColorChange runs before the tooltips
        ' are set because RGB_ToolTipText reads the trackbars, which FrameColorChange has just
        ' aligned with the new color. Color.FromArgb throws if any component lies outside 0 to
        ' 255.
        Dim r As Integer = 0
        Dim g As Integer = 0
        Dim b As Integer = 0
        Dim c As Color

        r = CInt(NumericUpDown_R.Value)
        g = CInt(NumericUpDown_G.Value)
        b = CInt(NumericUpDown_B.Value)
        c = Color.FromArgb(r, g, b)

        FrameColorChange(c)
        ToolTip1.SetToolTip(Me.NumericUpDown_R, RGB_ToolTipText())
        ToolTip1.SetToolTip(Me.NumericUpDown_G, RGB_ToolTipText())
        ToolTip1.SetToolTip(Me.NumericUpDown_B, RGB_ToolTipText())
    End Sub

    'Trackbarで色を設定
    Private Sub tb2RGB()
        ' Same steps as nv2RGB, but the color comes from the trackbars, so the tooltip text
        ' matches the values just used.
        Dim r As Integer = 0
        Dim g As Integer = 0
        Dim b As Integer = 0
        Dim c As Color

        r = TrackBar_ColorR.Value
        g = TrackBar_ColorG.Value
        b = TrackBar_ColorB.Value
        c = Color.FromArgb(r, g, b)

        FrameColorChange(c)
        ToolTip1.SetToolTip(Me.TrackBar_ColorR, RGB_ToolTipText())
        ToolTip1.SetToolTip(Me.TrackBar_ColorG, RGB_ToolTipText())
        ToolTip1.SetToolTip(Me.TrackBar_ColorB, RGB_ToolTipText())
    End Sub

    '数字入力で不透明度を設定
    Private Sub nv2OPA()
        ' Opacity is a fraction from 0 to 1 while the box holds a percentage, so 75 becomes 0.75.
        Form1.Opacity = NumericUpDown_A.Value / 100
    End Sub

    'Trackbarで不透明度を設定
    Private Sub tb2OPA()
        ' Same percent-to-fraction scaling as nv2OPA; a trackbar value of 40 gives an opacity of
        ' 0.4.
        Form1.Opacity = TrackBar_ColorA.Value / 100
    End Sub

    '色指定
    Public Sub FrameColorChange(ByVal c As Color)
        ' While init is False the color is dropped and no control is touched.
        If (init) Then
            Dim S2 As String
            Dim S1 As String
            Dim b As Color = Color.Black

            ' GetBrightness is the HSL lightness from 0 to 1. Light gray (200,200,200) gives about
            ' 0.78 and black text. Pure yellow (255,255,0) gives 0.5 and white text.
            If (c.GetBrightness() > 0.7) Then
                b = Color.Black
            Else
                b = Color.White
            End If

            Me.LabelColorSample.BackColor = c
            Me.LabelColorSample.ForeColor = b
            ' For (255,128,0), S1 is "[ R=255, G=128, B=0 ]" and S2 is "#FF8000", because X2
            ' writes each byte as two uppercase hex digits.
            S1 = "[ R=" & c.R.ToString() & ", G=" & c.G.ToString() & ", B=" & c.B.ToString() & " ]"
            S2 = "#" & c.R.ToString("X2") & c.G.ToString("X2") & c.B.ToString("X2")
            LabelColorSample.Text = "　　" & S1 & "　　" & "( " & S2 & " )" & "　　"
            Form1.PictureBox1.BackColor = c

            '数値入力をしている最中ではない時は値を更新
            If Not NumericR_Operation Then
                ' The main box and its x twin always receive the same component, so the two stay
                ' equal.
                NumericUpDown_R.Value = c.R
                NumericUpDown_Rx.Value = c.R

                NumericUpDown_R.Refresh()
                NumericUpDown_Rx.Refresh()
            End If

            If Not NumericG_Operation Then
                NumericUpDown_G.Value = c.G
                NumericUpDown_Gx.Value = c.G

                NumericUpDown_G.Refresh()
                NumericUpDown_Gx.Refresh()
            End If

            If Not NumericB_Operation Then
                NumericUpDown_B.Value = c.B
                NumericUpDown_Bx.Value = c.B

                NumericUpDown_B.Refresh()
                NumericUpDown_Bx.Refresh()
            End If

            ' A trackbar is not written while its Operating flag is True, so the user's drag is
            ' not overwritten. When the flag is False the write still raises ValueChanged, but
            ' that handler checks the same flag and does nothing.
            If (Not OperatingR) Then
                TrackBar_ColorR.Value = CInt(c.R)
            End If

            If (Not OperatingG) Then
                TrackBar_ColorG.Value = CInt(c.G)
            End If

            If (Not OperatingB) Then
                TrackBar_ColorB.Value = CInt(c.B)
            End If
        End If
    End Sub

    'Tooltip表示処理
    Private Sub TrackBar_ColorS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorR.MouseEnter, TrackBar_ColorG.MouseEnter, TrackBar_ColorB.MouseEnter
        ' Rebuilds the tooltip each time the pointer enters an R, G or B trackbar, so it shows
        ' current values. The cast throws if this handler is wired to a control that is not a
        ' TrackBar.
        Dim mySender As TrackBar = CType(sender, TrackBar)
        ToolTip1.SetToolTip(mySender, RGB_ToolTipText())
    End Sub

    'Tooltip表示内容設定
    Private Function RGB_ToolTipText() As String
        Dim colR As String
        Dim colG As String
        Dim colB As String
        Dim r As Single
        Dim g As Single
        Dim b As Single

        ' Each line shows one trackbar as a zero-padded decimal, two hex digits and a percentage
        ' of 255, all read from the trackbars rather than the boxes. For 128 the line starts "R:
        ' 128 [80]" and ends with about 50.2 percent, right-aligned in 8 characters; the percent
        ' formatting depends on the culture.
        r = CSng(TrackBar_ColorR.Value / 255)
        g = CSng(TrackBar_ColorG.Value / 255)
        b = CSng(TrackBar_ColorB.Value / 255)
        colR = "R: " & TrackBar_ColorR.Value.ToString().PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorR.Value) & "]" & r.ToString("P").PadLeft(8, " "c)
        colG = "G: " & TrackBar_ColorG.Value.ToString().PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorG.Value) & "]" & g.ToString("P").PadLeft(8, " "c)
        colB = "B: " & TrackBar_ColorB.Value.ToString().PadLeft(3, "0"c) & " [" & String.Format("{0:X2}", TrackBar_ColorB.Value) & "]" & b.ToString("P").PadLeft(8, " "c)
        Return colR & vbCrLf & colG & vbCrLf & colB
    End Function

    '不透明度トラックバーの値が変更されたら
    Private Sub TrackBar_ColorA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorA.ValueChanged
        ' Acts only during a user drag (OperatingA is set by Scroll). It copies the trackbar into
        ' the numeric box and applies the opacity.
        If (OperatingA) Then
            NumericUpDown_A.Value = TrackBar_ColorA.Value
            NumericUpDown_A.Refresh()

            tb2OPA()
        End If
    End Sub

    'トラックバーの値が変更されたら
    Private Sub TrackBar_ColorR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorR.ValueChanged
        ' Only a user drag (OperatingR True) is handled. When the mode links R, mySpan is the old
        ' value still held in NumericUpDown_R minus the new trackbar position. Dragging from 100
        ' to 60 gives 40, and TrackBar_Syncronize moves every linked channel by that amount. In
        ' other modes only R's two boxes follow the trackbar. In both cases tb2RGB then shows the
        ' color.
        If (OperatingR) Then
            Dim mySpan As Integer
            Dim stag As Object = Button_ColorTrackSync.Tag

            If stag = "RGB" OrElse stag = "RG" OrElse stag = "RB" Then
                mySpan = CInt(NumericUpDown_R.Value - TrackBar_ColorR.Value)
                TrackBar_Syncronize(mySpan)
            Else
                NumericUpDown_R.Value = TrackBar_ColorR.Value
                NumericUpDown_R.Refresh()
                NumericUpDown_Rx.Value = TrackBar_ColorR.Value
                NumericUpDown_Rx.Refresh()
            End If
            tb2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Same logic as the R handler, for G, which is linked in the RGB, RG and GB modes.
    ''' </summary>
    Private Sub TrackBar_ColorG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorG.ValueChanged
        If (OperatingG) Then
            Dim mySpan As Integer
            Dim stag As Object = Button_ColorTrackSync.Tag

            If stag = "RGB" OrElse stag = "RG" OrElse stag = "GB" Then
                mySpan = CInt(NumericUpDown_G.Value - TrackBar_ColorG.Value)
                TrackBar_Syncronize(mySpan)
            Else
                NumericUpDown_G.Value = TrackBar_ColorG.Value
                NumericUpDown_G.Refresh()
                NumericUpDown_Gx.Value = TrackBar_ColorG.Value
                NumericUpDown_Gx.Refresh()
            End If
            tb2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Same logic for B, which is linked in the RGB, RB and GB modes.
    ''' </summary>
    Private Sub TrackBar_ColorB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorB.ValueChanged
        If (OperatingB) Then
            Dim mySpan As Integer
            Dim stag As Object = Button_ColorTrackSync.Tag

            If stag = "RGB" OrElse stag = "RB" OrElse stag = "GB" Then
                mySpan = CInt(NumericUpDown_B.Value - TrackBar_ColorB.Value)
                TrackBar_Syncronize(mySpan)
            Else
                NumericUpDown_B.Value = TrackBar_ColorB.Value
                NumericUpDown_B.Refresh()
                NumericUpDown_Bx.Value = TrackBar_ColorB.Value
                NumericUpDown_Bx.Refresh()
            End If
            tb2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Scroll marks the changes that follow as user input for the ValueChanged handler, until
    ''' MouseUp clears the flag; RGB_Control is raised with it.
    ''' </summary>
    Private Sub TrackBar_ColorA_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_ColorA.Scroll
        OperatingA = True
        RGB_Control = True
    End Sub

    ''' <summary>
    ''' Same pattern for R, G and B: each flag enables only its own channel's ValueChanged handler.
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

    ''' <summary>
    ''' Clears the drag flags and applies the trackbar's final value to the opacity once more.
    ''' </summary>
    Private Sub TrackBar_ColorA_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar_ColorA.MouseUp
        OperatingA = False
        RGB_Control = False
        tb2OPA()
    End Sub

    ''' <summary>
    ''' After this, code writes to the R trackbar are ignored by its ValueChanged handler, and
    ''' FrameColorChange may update it again.
    ''' </summary>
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


    ''' <summary>
    ''' Subtracts the same MySpan from every channel linked by Button_ColorTrackSync.Tag, so a
    ''' positive span lowers them. The span is clamped so no channel leaves its box's current
    ''' Minimum or Maximum. The result is then copied into the trackbars and boxes and displayed.
    ''' </summary>
    Private Sub TrackBar_Syncronize(ByVal MySpan As Integer)
        'トラックバー固定型
        Dim mnR As Integer = 0
        Dim mxR As Integer = 0

        ' mnc* is each channel's room to go down (value minus Minimum, zero or more). mxc* is its
        ' room to go up, as a number that is zero or less (value minus Maximum).
        Dim mncR As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_R.Minimum)
        Dim mncG As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_G.Minimum)
        Dim mncB As Integer = CInt(NumericUpDown_B.Value - NumericUpDown_B.Minimum)
        Dim mxcR As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_R.Maximum)
        Dim mxcG As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_G.Maximum)
        Dim mxcB As Integer = CInt(NumericUpDown_B.Value - NumericUpDown_B.Maximum)

        Dim ColorReturn As Color
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer

        '同時操作数値を得る
        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                'なにもしない
            Case "RGB"
                ' The tightest room among the linked channels wins. For example, with R=100, G=30,
                ' B=200 and limits 0 to 255, RGB mode gives mnR=30 and mxR=-55. With no mode both
                ' stay 0.
                mnR = System.Math.Min(mncR, mncG)
                mnR = System.Math.Min(mnR, mncB)
                mxR = System.Math.Max(mxcR, mxcG)
                mxR = System.Math.Max(mxR, mxcB)
            Case "RG"
                mnR = System.Math.Min(mncR, mncG)
                mxR = System.Math.Max(mxcR, mxcG)
            Case "GB"
                mnR = System.Math.Min(mncG, mncB)
                mxR = System.Math.Max(mxcG, mxcB)
            Case "RB"
                mnR = System.Math.Min(mncR, mncB)
                mxR = System.Math.Max(mxcR, mxcB)
        End Select

        '補正
        If (MySpan > 0) Then
            ' Continuing the example: dragging R from 100 to 50 asks for 50 but is cut to 30,
            ' giving (70,0,170). Dragging R to 200 asks for -100 but is raised to -55, giving
            ' (155,85,255).
            MySpan = System.Math.Min(mnR, MySpan)
        Else
            MySpan = System.Math.Max(mxR, MySpan)
        End If

        'トラックバー値をセット
        r = CInt(NumericUpDown_R.Value)
        g = CInt(NumericUpDown_G.Value)
        b = CInt(NumericUpDown_B.Value)

        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                'なにもしない
            Case "RGB"
                r = CInt(NumericUpDown_R.Value - MySpan)
                g = CInt(NumericUpDown_G.Value - MySpan)
                b = CInt(NumericUpDown_B.Value - MySpan)
            Case "RG"
                r = CInt(NumericUpDown_R.Value - MySpan)
                g = CInt(NumericUpDown_G.Value - MySpan)
                b = CInt(NumericUpDown_B.Value)
            Case "GB"
                r = CInt(NumericUpDown_R.Value)
                g = CInt(NumericUpDown_G.Value - MySpan)
                b = CInt(NumericUpDown_B.Value - MySpan)
            Case "RB"
                r = CInt(NumericUpDown_R.Value - MySpan)
                g = CInt(NumericUpDown_G.Value)
                b = CInt(NumericUpDown_B.Value - MySpan)
        End Select

        ' The trackbars are written only when all three results lie in 0 to 255. The clamping
        ' keeps this true whenever the box limits lie inside that range.
        If (0 <= r And r <= 255 And 0 <= g And g <= 255 And 0 <= b And b <= 255) Then
            TrackBar_ColorR.Value = r
            TrackBar_ColorG.Value = g
            TrackBar_ColorB.Value = b
        End If

        ' NumericRGB_Operation is lowered while the six boxes are copied from the trackbars, and
        ' it is set True afterwards whatever its value on entry.
        NumericRGB_Operation = False
        NumericUpDown_R.Value = CInt(TrackBar_ColorR.Value)
        NumericUpDown_G.Value = CInt(TrackBar_ColorG.Value)
        NumericUpDown_B.Value = CInt(TrackBar_ColorB.Value)
        NumericUpDown_Rx.Value = CInt(TrackBar_ColorR.Value)
        NumericUpDown_Gx.Value = CInt(TrackBar_ColorG.Value)
        NumericUpDown_Bx.Value = CInt(TrackBar_ColorB.Value)
        NumericUpDown_R.Refresh()
        NumericUpDown_G.Refresh()
        NumericUpDown_B.Refresh()
        NumericUpDown_Rx.Refresh()
        NumericUpDown_Gx.Refresh()
        NumericUpDown_Bx.Refresh()
        NumericRGB_Operation = True

        ' Rebuilding the color from the freshly aligned boxes makes the display, boxes and
        ' trackbars agree.
        r = CInt(NumericUpDown_R.Value)
        g = CInt(NumericUpDown_G.Value)
        b = CInt(NumericUpDown_B.Value)
        ColorReturn = Color.FromArgb(r, g, b)

        FrameColorChange(ColorReturn)
    End Sub

    Private Sub Button_ColorTrackSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ColorTrackSync.Click
        ' Each click moves to the next mode in the cycle none, RGB, RG, GB, RB, then back to none.
        ' A Tag holding any other value is left unchanged. The chosen mode's limits are applied
        ' next.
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
    ''' Shows the current link mode on the button and sets the numeric box ranges that
    ''' TrackBar_Syncronize clamps against. Every range is first reset to 0 to 255, which is what
    ''' unlinked channels and the no-link mode keep. Linked channels then get limits from
    ''' ColorFixingMinMax, based on the gaps between their current values.
    ''' </summary>
    Private Sub ColorTrackSyncModeChange()
        Dim rMin As Integer = 0
        Dim rMax As Integer = 0
        Dim gMin As Integer = 0
        Dim gMax As Integer = 0
        Dim bMin As Integer = 0
        Dim bMax As Integer = 0

        NumericUpDown_R.Minimum = 0
        NumericUpDown_G.Minimum = 0
        NumericUpDown_B.Minimum = 0
        NumericUpDown_R.Maximum = 255
        NumericUpDown_G.Maximum = 255
        NumericUpDown_B.Maximum = 255

        Select Case Button_ColorTrackSync.Tag
            Case Nothing
                ' Black text means no link and red means an active link. The RGB label text equals
                ' the no-link text, so only the color tells those two apart. The two-channel
                ' labels place the characters on the rows of the linked channels.
                Button_ColorTrackSync.Text = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                Button_ColorTrackSync.ForeColor = Color.Black
            Case "RGB"
                Button_ColorTrackSync.Text = "⏋" & vbCrLf & "連" & vbCrLf & "┤" & vbCrLf & "動" & vbCrLf & "⏌"
                Button_ColorTrackSync.ForeColor = Color.Red

                ' RGB mode passes the three pairwise gaps R-G, R-B and G-B. The two-channel modes
                ' below pass their one gap three times, so R=100 and G=30 give 70 in RG mode.
                Dim spanR As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                Dim spanG As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                Dim spanB As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(spanR, spanG, spanB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = gMin
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = bMax
            Case "RG"
                Button_ColorTrackSync.Text = "連" & vbCrLf & "動" & vbCrLf & "　" & vbCrLf & "　"
                Button_ColorTrackSync.ForeColor = Color.Red

                Dim spanR As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                Dim spanG As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)
                Dim spanB As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_G.Value)

                ColorFixingMinMax(spanR, spanG, spanB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = gMin
                ' The channel outside the pair keeps 0 to 255, and whatever ColorFixingMinMax
                ' returned for it is ignored.
                NumericUpDown_B.Minimum = 0
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = 255
            Case "GB"
                Button_ColorTrackSync.Text = "　" & vbCrLf & "　" & vbCrLf & "連" & vbCrLf & "動"
                Button_ColorTrackSync.ForeColor = Color.Red

                Dim spanR As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)
                Dim spanG As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)
                Dim spanB As Integer = CInt(NumericUpDown_G.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(spanR, spanG, spanB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = 0
                NumericUpDown_G.Minimum = gMin
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = 255
                NumericUpDown_G.Maximum = gMax
                NumericUpDown_B.Maximum = bMax
            Case "RB"
                Button_ColorTrackSync.Text = " 連" & vbCrLf & "　" & vbCrLf & "　" & vbCrLf & " 動"
                Button_ColorTrackSync.ForeColor = Color.Red

                Dim spanR As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                Dim spanG As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)
                Dim spanB As Integer = CInt(NumericUpDown_R.Value - NumericUpDown_B.Value)

                ColorFixingMinMax(spanR, spanG, spanB, rMin, rMax, gMin, gMax, bMin, bMax)

                NumericUpDown_R.Minimum = rMin
                NumericUpDown_G.Minimum = 0
                NumericUpDown_B.Minimum = bMin
                NumericUpDown_R.Maximum = rMax
                NumericUpDown_G.Maximum = 255
                NumericUpDown_B.Maximum = bMax
        End Select

        ' Redraws the button at once, so the new text and color appear before control returns.
        Button_ColorTrackSync.Refresh()
    End Sub

End Class
