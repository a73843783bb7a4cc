' Partial form code that keeps the YCbCr and YPbPr numeric boxes and trackbars in step, converts
' slider positions into a displayed colour, and realigns the three hue sliders (HSV, HSL, HSI)
' when one of them moves. Each channel has two numeric ranges, and the checked range radio button
' picks the formulas on both sides. Per-control flags are set by user input (MouseDown, KeyDown,
' Scroll) and cleared on release. ValueChanged only propagates while its flag is set, so values
' written by code do not echo back and loop. Every converter returns early until the form-level
' init flag is true.
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

#Region "YCbCr"

    '*********************************
    '******Net Value -> Track Bar
    Private Sub nv2tb_YCbCr()
        ' While init is false the method returns without touching any slider, so events raised
        ' before that point have no effect.
        If init = False Then
            Exit Sub
        End If
        ' Select Case True takes the first checked range radio; if neither rbYCbCr_01 nor
        ' rbYCbCr_02 is checked, no slider moves.
        Select Case True

            'GBRRange1
            Case rbYCbCr_01.Checked

                ' Range 1 holds fractions, so each box is scaled by 100 to get a slider position,
                ' and chroma is offset by 50 to centre it: -0.5 maps to 0, 0 to 50 and 0.5 to 100.
                ' The results go into Integer trackbar values through implicit conversion.
                TrackBarYCbCr_Y.Value = NumericUpDownYCbCr_Y.Value * 100
                TrackBarYCbCr_b.Value = CDbl(NumericUpDownYCbCr_b.Value * 100) / 1 + 50
                TrackBarYCbCr_r.Value = CDbl(NumericUpDownYCbCr_r.Value * 100) / 1 + 50

                'GBRRange2
            Case rbYCbCr_02.Checked

                ' Range 2 is 0-100 for Y and -100..100 for chroma; (value + 100) / 2 halves the
                ' chroma span onto the slider, e.g. -100 gives 0, 0 gives 50 and 60 gives 80.
                TrackBarYCbCr_Y.Value = NumericUpDownYCbCr_Y.Value
                TrackBarYCbCr_b.Value = (NumericUpDownYCbCr_b.Value + 100) / 2
                TrackBarYCbCr_r.Value = (NumericUpDownYCbCr_r.Value + 100) / 2

        End Select

    End Sub

    '******Net Value YCbCr
    Private Sub NumericUpDownYCbCr_Y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYCbCr_Y.ValueChanged
        ' Reacts only while the user is operating this box. Writes made by tb2nv_YCbCr also raise
        ' ValueChanged, but they are ignored here, which stops the box and the slider from feeding
        ' each other. The slider is moved first, then nv2YCbCr recomputes the colour from the
        ' boxes.
        If NumericYCbCr_Y_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
    End Sub

    Private Sub NumericUpDownYCbCr_b_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYCbCr_b.ValueChanged
        ' Same gate as the Y box, using the Cb box's own flag.
        If NumericYCbCr_b_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
    End Sub

    Private Sub NumericUpDownYCbCr_r_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYCbCr_r.ValueChanged
        ' Same gate as the Y box, using the r box's own flag.
        If NumericYCbCr_r_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
    End Sub

    Private Sub NumericUpDownYCbCr_Y_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_Y.MouseDown
        ' A mouse press opens the edit window so that ValueChanged propagates; the matching
        ' MouseUp closes it.
        NumericYCbCr_Y_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_b_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_b.MouseDown
        NumericYCbCr_b_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_r_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_r.MouseDown
        NumericYCbCr_r_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_Y_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_Y.MouseUp
        ' Runs one last sync on release, so the final value is applied even if the last step
        ' arrived without a propagated ValueChanged.
        If NumericYCbCr_Y_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        ' The flag is cleared only after the sync; clearing it first would skip that final update.
        NumericYCbCr_Y_Operation = False
    End Sub

    Private Sub NumericUpDownYCbCr_b_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_b.MouseUp
        If NumericYCbCr_b_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        NumericYCbCr_b_Operation = False
    End Sub

    Private Sub NumericUpDownYCbCr_r_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_r.MouseUp
        If NumericYCbCr_r_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        NumericYCbCr_r_Operation = False
    End Sub

    ''' <summary>
    ''' Wheel changes do not go through the operation flag; the sync is queued here to run after
    ''' the box applies the wheel step.
    ''' </summary>
    Private Sub NumericUpDownYCbCr_Y_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_Y.MouseWheel
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf SyncYCbCrFromNumeric))
    End Sub

    Private Sub NumericUpDownYCbCr_b_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_b.MouseWheel
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf SyncYCbCrFromNumeric))
    End Sub

    Private Sub NumericUpDownYCbCr_r_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYCbCr_r.MouseWheel
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf SyncYCbCrFromNumeric))
    End Sub

    ''' <summary>
    ''' This is the common target of the queued wheel calls. It does not check the operation flags,
    ''' so the slider and the colour follow every wheel step.
    ''' </summary>
    Private Sub SyncYCbCrFromNumeric()
        nv2tb_YCbCr()
        nv2YCbCr()
    End Sub

    Private Sub NumericUpDownYCbCr_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_Y.KeyDown
        ' A key press (arrows or typing) opens the edit window the same way a mouse press does.
        NumericYCbCr_Y_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_b_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_b.KeyDown
        NumericYCbCr_b_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_r_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_r.KeyDown
        NumericYCbCr_r_Operation = True
    End Sub

    Private Sub NumericUpDownYCbCr_Y_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_Y.KeyUp
        ' On key release the box gets the same final sync as on mouse release, and then the flag
        ' is closed.
        If NumericYCbCr_Y_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        NumericYCbCr_Y_Operation = False
    End Sub

    Private Sub NumericUpDownYCbCr_b_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_b.KeyUp
        If NumericYCbCr_b_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        NumericYCbCr_b_Operation = False
    End Sub

    ''' <summary>
    ''' The Handles clause wires this to the r box's KeyUp, and it works on the r flag.
    ''' </summary>
    Private Sub NumericUpDownYCbCr_V_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYCbCr_r.KeyUp
        If NumericYCbCr_r_Operation Then
            nv2tb_YCbCr()
            nv2YCbCr()
        End If
        NumericYCbCr_r_Operation = False
    End Sub

    '******Track Bar -> TextBox
    Private Sub TrackBarYCbCr_Y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_Y.ValueChanged
        ' Slider changes propagate only while the Scroll flag is set, so positions written by
        ' nv2tb_YCbCr do not flow back into the boxes. tb2nv_YCbCr updates the boxes first, then
        ' tb2YCbCr recomputes the colour from the slider positions.
        If OperatingYCbCr_Y Then
            tb2nv_YCbCr()
            tb2YCbCr()
        End If
    End Sub

    Private Sub TrackBarYCbCr_b_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_b.ValueChanged
        If OperatingYCbCr_b Then
            tb2nv_YCbCr()
            tb2YCbCr()
        End If
    End Sub

    Private Sub TrackBarYCbCr_r_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_r.ValueChanged
        If OperatingYCbCr_r Then
            tb2nv_YCbCr()
            tb2YCbCr()
        End If
    End Sub

    Private Sub TrackBarYCbCr_Y_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_Y.Scroll
        ' TrackBar raises Scroll only for user-driven movement, not for code that assigns Value,
        ' so this flag marks genuine user edits.
        OperatingYCbCr_Y = True
    End Sub

    Private Sub TrackBarYCbCr_b_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_b.Scroll
        OperatingYCbCr_b = True
    End Sub

    Private Sub TrackBarYCbCr_r_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYCbCr_r.Scroll
        OperatingYCbCr_r = True
    End Sub

    Private Sub TrackBarYCbCr_Y_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYCbCr_Y.MouseUp
        ' Releasing the mouse ends the edit; after this, ValueChanged raised by code assignments
        ' is ignored.
        OperatingYCbCr_Y = False
    End Sub

    Private Sub TrackBarYCbCr_b_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYCbCr_b.MouseUp
        OperatingYCbCr_b = False
    End Sub

    Private Sub TrackBarYCbCr_r_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYCbCr_r.MouseUp
        OperatingYCbCr_r = False
    End Sub
    Private Sub TrackBarYCbCr_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarYCbCr_Y.KeyUp, TrackBarYCbCr_b.KeyUp, TrackBarYCbCr_r.KeyUp
        ' A key release on any one of the three sliders clears all three flags together, not just
        ' that slider's own.
        OperatingYCbCr_Y = False : OperatingYCbCr_b = False : OperatingYCbCr_r = False
    End Sub

#End Region

#Region "YPbPr"

    '*********************************
    '******Track Bar -> YPbPr
    Private Sub tb2YPbPr()
        ' Same init guard as the other converters; until it is true, no colour is computed.
        If init = False Then
            Exit Sub
        End If
        Dim YPbPr2RGB_aRGB As RGBcnv.RGB
        Dim NewColor As Color
        Dim fY As Double = 0
        Dim fB As Double = 0
        Dim fR As Double = 0

        ' Slider positions are decoded the same way nv2YPbPr decodes range 1: Y = pos / 100 and
        ' chroma = (pos - 50) / 100. For example, a Pb slider at 75 gives 0.25 and one at 0 gives
        ' -0.5. VB's / operator keeps the fraction.
        fY = TrackBarYPbPr_Y.Value / 100
        fB = (TrackBarYPbPr_b.Value - 50) * 1 / 100
        fR = (TrackBarYPbPr_r.Value - 50) * 1 / 100

        ' The normalised triple goes to YPbPrCnv.YPbPr2RGB. Its red, green and blue are combined
        ' with the form-level Alpha and passed to Label1ColorChange, the shared display step.
        YPbPr2RGB_aRGB = YPbPrCnv.YPbPr2RGB(fY, fB, fR)
        NewColor = Color.FromArgb(Alpha, YPbPr2RGB_aRGB._Red, YPbPr2RGB_aRGB._Green, YPbPr2RGB_aRGB._Blue)
        Label1ColorChange(NewColor)
    End Sub

    '*********************************
    '******Track Bar -> Net Value
    Private Sub tb2nv_YPbPr()
        If init = False Then
            Exit Sub
        End If

        ' Writes the slider positions back into the boxes in whichever range is active. The boxes
        ' then raise ValueChanged, which is ignored unless the user is operating that box.
        Select Case True

            'GBRRange1
            Case rbYPbPr_01.Checked

                ' This is the range 1 inverse of nv2tb_YPbPr: a Pb slider at 75 becomes 0.25 and
                ' one at 25 becomes -0.25.
                NumericUpDownYPbPr_Y.Value = TrackBarYPbPr_Y.Value / 100
                NumericUpDownYPbPr_b.Value = (TrackBarYPbPr_b.Value - 50) * 1 / 100
                NumericUpDownYPbPr_r.Value = (TrackBarYPbPr_r.Value - 50) * 1 / 100

                'GBRRange2
            Case rbYPbPr_02.Checked

                ' In range 2, Y is copied unchanged and chroma becomes pos * 2 - 100, so 0 gives
                ' -100, 50 gives 0 and 75 gives 50.
                NumericUpDownYPbPr_Y.Value = TrackBarYPbPr_Y.Value
                NumericUpDownYPbPr_b.Value = TrackBarYPbPr_b.Value * 2 - 100
                NumericUpDownYPbPr_r.Value = TrackBarYPbPr_r.Value * 2 - 100

        End Select

        ' Refresh makes the three boxes repaint at once, so the new numbers show while the slider
        ' is still moving.
        NumericUpDownYPbPr_Y.Refresh()
        NumericUpDownYPbPr_b.Refresh()
        NumericUpDownYPbPr_r.Refresh()
    End Sub

    '*********************************
    '******Net Value -> YPbPr
    Private Sub nv2YPbPr()
        If init = False Then
            Exit Sub
        End If
        Dim YPbPr2RGB_aRGB As RGBcnv.RGB
        Dim NewColor As Color
        Dim fY As Double = 0
        Dim fB As Double = 0
        Dim fR As Double = 0

        ' If neither range radio is checked, fY, fB and fR keep their initial 0 and the colour is
        ' computed from (0, 0, 0).
        Select Case True

            Case rbYPbPr_01.Checked
                fY = NumericUpDownYPbPr_Y.Value '0-1
                fB = NumericUpDownYPbPr_b.Value '-0.5-0.5
                fR = NumericUpDownYPbPr_r.Value '-0.5-0.5

            Case rbYPbPr_02.Checked
                ' Range 2 is scaled back to range 1 units, so both ranges reach the converter as Y
                ' 0..1 and chroma -0.5..0.5. For example, Pb 50 gives 0.25, the same value that
                ' slider position 75 yields in tb2YPbPr.
                fY = NumericUpDownYPbPr_Y.Value / 100 '0-100 → 0-1
                fB = (NumericUpDownYPbPr_b.Value / 100) * 0.5   '-100-100 → -0.5-0.5
                fR = (NumericUpDownYPbPr_r.Value / 100) * 0.5   '-100-100 → -0.5-0.5

        End Select

        ' The conversion and display step matches tb2YPbPr, so the slider path and the box path
        ' show the same colour for matching inputs.
        YPbPr2RGB_aRGB = YPbPrCnv.YPbPr2RGB(fY, fB, fR)
        NewColor = Color.FromArgb(Alpha, YPbPr2RGB_aRGB._Red, YPbPr2RGB_aRGB._Green, YPbPr2RGB_aRGB._Blue)
        Label1ColorChange(NewColor)
    End Sub

    '*********************************
    '******Net Value -> Track Bar
    Private Sub nv2tb_YPbPr()
        If init = False Then
            Exit Sub
        End If
        ' Mirrors tb2nv_YPbPr and uses the same formulas as nv2tb_YCbCr. In range 1, Pr 0.25 gives
        ' 25 + 50 = 75; in range 2, Pr 50 gives (50 + 100) / 2 = 75.
        Select Case True

            'GBRRange1
            Case rbYPbPr_01.Checked

                TrackBarYPbPr_Y.Value = NumericUpDownYPbPr_Y.Value * 100
                TrackBarYPbPr_b.Value = CDbl(NumericUpDownYPbPr_b.Value * 100) / 1 + 50
                TrackBarYPbPr_r.Value = CDbl(NumericUpDownYPbPr_r.Value * 100) / 1 + 50

                'GBRRange2
            Case rbYPbPr_02.Checked

                TrackBarYPbPr_Y.Value = NumericUpDownYPbPr_Y.Value
                TrackBarYPbPr_b.Value = (NumericUpDownYPbPr_b.Value + 100) / 2
                TrackBarYPbPr_r.Value = (NumericUpDownYPbPr_r.Value + 100) / 2

        End Select

    End Sub

    '*********************************
    '******Net Value YPbPr
    Private Sub NumericUpDownYPbPr_Y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYPbPr_Y.ValueChanged
        ' Uses the same gating scheme as the YCbCr boxes: propagate only during a user edit, first
        ' to the slider and then to the colour.
        If NumericYPbPr_Y_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
    End Sub

    Private Sub NumericUpDownYPbPr_b_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYPbPr_b.ValueChanged
        ' Same gate as the Y box, using the Pb box's own flag.
        If NumericYPbPr_b_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()

        End If
    End Sub

    Private Sub NumericUpDownYPbPr_r_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownYPbPr_r.ValueChanged
        ' Same gate as the Y box, using the r box's own flag.
        If NumericYPbPr_r_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
    End Sub

    Private Sub NumericUpDownYPbPr_Y_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_Y.MouseDown
        ' Opens the edit window for this box; MouseUp or KeyUp closes it.
        NumericYPbPr_Y_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_b_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_b.MouseDown
        NumericYPbPr_b_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_r_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_r.MouseDown
        NumericYPbPr_r_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_Y_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_Y.MouseUp
        ' On release the box gets one final sync, then the flag is cleared; the order matters for
        ' the same reason as in the YCbCr handlers.
        If NumericYPbPr_Y_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_Y_Operation = False
    End Sub

    Private Sub NumericUpDownYPbPr_b_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_b.MouseUp
        If NumericYPbPr_b_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_b_Operation = False
    End Sub

    Private Sub NumericUpDownYPbPr_r_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_r.MouseUp
        If NumericYPbPr_r_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_r_Operation = False
    End Sub

    Private Sub NumericUpDownYPbPr_Y_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_Y.MouseWheel
        ' These wheel handlers sync straight away inside the wheel event instead of queuing with
        ' BeginInvoke, and they bypass the operation flags.
        nv2tb_YPbPr()
        nv2YPbPr()
    End Sub

    Private Sub NumericUpDownYPbPr_b_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_b.MouseWheel
        nv2tb_YPbPr()
        nv2YPbPr()
    End Sub

    Private Sub NumericUpDownYPbPr_r_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYPbPr_r.MouseWheel
        nv2tb_YPbPr()
        nv2YPbPr()
    End Sub

    Private Sub NumericUpDownYPbPr_Y_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_Y.KeyDown
        ' A key press opens the edit window the same way a mouse press does.
        NumericYPbPr_Y_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_b_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_b.KeyDown
        NumericYPbPr_b_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_r_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_r.KeyDown
        NumericYPbPr_r_Operation = True
    End Sub

    Private Sub NumericUpDownYPbPr_Y_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_Y.KeyUp
        ' On key release the box gets the final sync, then the edit window is closed.
        If NumericYPbPr_Y_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_Y_Operation = False
    End Sub

    Private Sub NumericUpDownYPbPr_b_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_b.KeyUp
        If NumericYPbPr_b_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_b_Operation = False
    End Sub

    ''' <summary>
    ''' The Handles clause wires this to the r box's KeyUp, and it works on the r flag.
    ''' </summary>
    Private Sub NumericUpDownYPbPr_V_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYPbPr_r.KeyUp
        If NumericYPbPr_r_Operation Then
            nv2tb_YPbPr()
            nv2YPbPr()
        End If
        NumericYPbPr_r_Operation = False
    End Sub

    '*********************************
    '******Track Bar -> TextBox
    Private Sub TrackBarYPbPr_Y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_Y.ValueChanged
        ' Slider changes propagate only while the Scroll flag is set. The boxes are updated first,
        ' then the colour is recomputed from the slider positions.
        If OperatingYPbPr_Y Then
            tb2nv_YPbPr()
            tb2YPbPr()
        End If
    End Sub

    Private Sub TrackBarYPbPr_b_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_b.ValueChanged
        If OperatingYPbPr_b Then
            tb2nv_YPbPr()
            tb2YPbPr()
        End If
    End Sub

    Private Sub TrackBarYPbPr_r_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_r.ValueChanged
        If OperatingYPbPr_r Then
            tb2nv_YPbPr()
            tb2YPbPr()
        End If
    End Sub

    Private Sub TrackBarYPbPr_Y_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_Y.Scroll
        ' Scroll is raised only by user movement, so it marks the start of a genuine slider edit.
        OperatingYPbPr_Y = True
    End Sub

    Private Sub TrackBarYPbPr_b_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_b.Scroll
        OperatingYPbPr_b = True
    End Sub

    Private Sub TrackBarYPbPr_r_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBarYPbPr_r.Scroll
        OperatingYPbPr_r = True
    End Sub

    Private Sub TrackBarYPbPr_Y_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYPbPr_Y.MouseUp
        ' Mouse release ends the slider edit; later code assignments to Value will not propagate.
        OperatingYPbPr_Y = False
    End Sub

    Private Sub TrackBarYPbPr_b_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYPbPr_b.MouseUp
        OperatingYPbPr_b = False
    End Sub

    Private Sub TrackBarYPbPr_r_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYPbPr_r.MouseUp
        OperatingYPbPr_r = False
    End Sub
    Private Sub TrackBarYPbPr_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarYPbPr_Y.KeyUp, TrackBarYPbPr_b.KeyUp, TrackBarYPbPr_r.KeyUp
        ' A key release on any YPbPr slider clears all three flags at once.
        OperatingYPbPr_Y = False : OperatingYPbPr_b = False : OperatingYPbPr_r = False
    End Sub

#End Region

#Region "Synchronization HSV/HSL/HSI at Hue change"

    'Hueにおいて、どれか一か所の設定だけを変更したときに他の設定もそれにあわせるサブルーチンが
    '必要だということです。

    '①新色相②HSLの設定値③HSIの設定値の全てを見てコンバートします。

    Private Sub HueVtb()
        ' Copies the HSV hue slider onto the HSL and HSI hue sliders. The outer case asks which
        ' radio group HSV is in, and each inner case asks the same of the target. If both are in
        ' the same group, the position is copied unchanged; if the groups differ, it is shifted by
        ' 50.
        Select Case True

            ' VB's Or on Booleans evaluates every operand. Here that only reads Checked
            ' properties, so the result is the same as a short-circuit test.
            Case (rbHSV_H1.Checked Or rbHSV_H2.Checked)
                Select Case True

                    Case (rbHSL_H1.Checked Or rbHSL_H2.Checked Or rbHSL_H9.Checked)
                        ' HSV and HSL are in the same group (for HSL this group also includes
                        ' rbHSL_H9), so the position is copied directly.
                        TrackBarHSL_H.Value = TrackBarHSV_H.Value

                    Case Else
                        ' The groups differ, so the position is shifted by half of the 0-100 span
                        ' and wraps around: 30 gives 80, 50 gives 100, 51 gives 1 and 70 gives 20.
                        ' The result stays within 0..100 as long as the source does.
                        If (TrackBarHSV_H.Value <= 50) Then
                            TrackBarHSL_H.Value = TrackBarHSV_H.Value + 50
                        Else
                            TrackBarHSL_H.Value = TrackBarHSV_H.Value - 50
                        End If

                End Select
                Select Case True

                    Case (rbHSI_H1.Checked Or rbHSI_H2.Checked)
                        ' HSI's group counts only rbHSI_H1 and rbHSI_H2; when HSI is in it, the
                        ' position is copied unchanged.
                        TrackBarHSI_H.Value = TrackBarHSV_H.Value

                    Case Else
                        If (TrackBarHSV_H.Value <= 50) Then
                            TrackBarHSI_H.Value = TrackBarHSV_H.Value + 50
                        Else
                            TrackBarHSI_H.Value = TrackBarHSV_H.Value - 50
                        End If

                End Select

            ' HSV is outside its H1/H2 group, so the rule flips: a target inside its own group
            ' gets the shifted value, and a target outside it gets a straight copy.
            Case Else
                Select Case True

                    Case (rbHSL_H1.Checked Or rbHSL_H2.Checked Or rbHSL_H9.Checked)
                        If (TrackBarHSV_H.Value <= 50) Then
                            TrackBarHSL_H.Value = TrackBarHSV_H.Value + 50
                        Else
                            TrackBarHSL_H.Value = TrackBarHSV_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSL_H.Value = TrackBarHSV_H.Value

                End Select
                Select Case True

                    Case (rbHSI_H1.Checked Or rbHSI_H2.Checked)
                        If (TrackBarHSV_H.Value <= 50) Then
                            TrackBarHSI_H.Value = TrackBarHSV_H.Value + 50
                        Else
                            TrackBarHSI_H.Value = TrackBarHSV_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSI_H.Value = TrackBarHSV_H.Value

                End Select

        End Select
        ' Once both sliders are placed, tb2nv_HSL_H and tb2nv_HSI_H are called for the two sliders
        ' just moved; HSV's own controls are not touched here.
        tb2nv_HSL_H()
        tb2nv_HSI_H()
    End Sub

    ''' <summary>
    ''' Same scheme with HSL as the source. HSL's group includes rbHSL_H9 as well as H1 and H2, so
    ''' H9 counts as the same group as HSV H1/H2 and HSI H1/H2.
    ''' </summary>
    Private Sub HueLtb()
        Select Case True

            Case (rbHSL_H1.Checked Or rbHSL_H2.Checked Or rbHSL_H9.Checked)
                Select Case True

                    Case (rbHSV_H1.Checked Or rbHSV_H2.Checked)
                        TrackBarHSV_H.Value = TrackBarHSL_H.Value

                    Case Else
                        ' The groups differ, so the position is shifted with wrap-around: an HSL
                        ' position of 20 puts HSV at 70, and 90 puts it at 40.
                        If (TrackBarHSL_H.Value <= 50) Then
                            TrackBarHSV_H.Value = TrackBarHSL_H.Value + 50
                        Else
                            TrackBarHSV_H.Value = TrackBarHSL_H.Value - 50
                        End If

                End Select

                Select Case True

                    Case (rbHSI_H1.Checked Or rbHSI_H2.Checked)
                        TrackBarHSI_H.Value = TrackBarHSL_H.Value

                    Case Else
                        If (TrackBarHSL_H.Value <= 50) Then
                            TrackBarHSI_H.Value = TrackBarHSL_H.Value + 50
                        Else
                            TrackBarHSI_H.Value = TrackBarHSL_H.Value - 50
                        End If

                End Select

            ' HSL is outside its group, so targets inside their own group get the shifted position
            ' and the others get a straight copy.
            Case Else

                Select Case True

                    Case (rbHSV_H1.Checked Or rbHSV_H2.Checked)
                        If (TrackBarHSL_H.Value <= 50) Then
                            TrackBarHSV_H.Value = TrackBarHSL_H.Value + 50
                        Else
                            TrackBarHSV_H.Value = TrackBarHSL_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSV_H.Value = TrackBarHSL_H.Value

                End Select

                Select Case True

                    Case (rbHSI_H1.Checked Or rbHSI_H2.Checked)
                        If (TrackBarHSL_H.Value <= 50) Then
                            TrackBarHSI_H.Value = TrackBarHSL_H.Value + 50
                        Else
                            TrackBarHSI_H.Value = TrackBarHSL_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSI_H.Value = TrackBarHSL_H.Value

                End Select


        End Select
        ' The two target sliders, HSV and HSI, then get tb2nv_HSV_H and tb2nv_HSI_H; the source
        ' HSL is left as it is.
        tb2nv_HSV_H()
        tb2nv_HSI_H()
    End Sub

    ''' <summary>
    ''' Same scheme with HSI as the source, whose group is only H1/H2. An HSL target still counts
    ''' rbHSL_H9 as part of its group.
    ''' </summary>
    Private Sub HueItb()
        Select Case True

            Case (rbHSI_H1.Checked Or rbHSI_H2.Checked)
                Select Case True

                    Case (rbHSV_H1.Checked Or rbHSV_H2.Checked)
                        TrackBarHSV_H.Value = TrackBarHSI_H.Value

                    Case Else
                        ' The groups differ, so the position is shifted with wrap-around: 50 gives
                        ' 100 and 100 gives 50.
                        If (TrackBarHSI_H.Value <= 50) Then
                            TrackBarHSV_H.Value = TrackBarHSI_H.Value + 50
                        Else
                            TrackBarHSV_H.Value = TrackBarHSI_H.Value - 50
                        End If

                End Select

                Select Case True

                    Case (rbHSL_H1.Checked Or rbHSL_H2.Checked Or rbHSL_H9.Checked)
                        TrackBarHSL_H.Value = TrackBarHSI_H.Value

                    Case Else
                        If (TrackBarHSI_H.Value <= 50) Then
                            TrackBarHSL_H.Value = TrackBarHSI_H.Value + 50
                        Else
                            TrackBarHSL_H.Value = TrackBarHSI_H.Value - 50
                        End If

                End Select

            ' HSI is outside its group, so the shift and the straight copy trade places, as in the
            ' other two hue routines.
            Case Else
                Select Case True

                    Case (rbHSV_H1.Checked Or rbHSV_H2.Checked)
                        If (TrackBarHSI_H.Value <= 50) Then
                            TrackBarHSV_H.Value = TrackBarHSI_H.Value + 50
                        Else
                            TrackBarHSV_H.Value = TrackBarHSI_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSV_H.Value = TrackBarHSI_H.Value

                End Select

                Select Case True

                    Case (rbHSL_H1.Checked Or rbHSL_H2.Checked Or rbHSL_H9.Checked)
                        If (TrackBarHSI_H.Value <= 50) Then
                            TrackBarHSL_H.Value = TrackBarHSI_H.Value + 50
                        Else
                            TrackBarHSL_H.Value = TrackBarHSI_H.Value - 50
                        End If

                    Case Else
                        TrackBarHSL_H.Value = TrackBarHSI_H.Value

                End Select

        End Select
        ' The HSV and HSL sliders just moved then get tb2nv_HSV_H and tb2nv_HSL_H, in that order.
        tb2nv_HSV_H()
        tb2nv_HSL_H()
    End Sub

#End Region

End Class
