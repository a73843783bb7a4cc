' Keeps a slider and a numeric box in step for each channel of the HSL, HSI, CMYK and XYZ colour
' controls, and turns the current channel values into a preview colour. Each numeric box raises an
' Operation flag on mouse or key down. While that flag is set, its handlers copy the box into the
' slider and rebuild the colour, and the flag is cleared again on release. Each slider raises an
' Operating flag on Scroll, copies itself into the box while the flag is set, and clears the flag
' on mouse or key up. Because a handler only acts while its own flag is set, a value written into
' the opposite control by code is not sent back. Radio buttons choose the unit each box displays.
' Every conversion routine here returns at once until init is True, applies the form's Alpha and
' passes the colour to Label1ColorChange.
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The box's value is propagated only while a press on this box is in progress. When
    ''' tb2nv_HSL_L writes the box from the slider, the flag is False, so the change does not loop
    ''' back into the slider.
    ''' </summary>
    Private Sub NumericUpDownHSL_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHSL_L.ValueChanged
        If NumericHSL_L_Operation Then
            nv2tb_HSL_L()
            nv2HSL()
        End If
    End Sub

    ''' <summary>
    ''' Marks the start of a user edit on the hue box, so that its ValueChanged and MouseUp handlers
    ''' will propagate the new value.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_H.MouseDown
        NumericHSL_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSL_S_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_S.MouseDown
        NumericHSL_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSL_L_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_L.MouseDown
        NumericHSL_L_Operation = True
    End Sub

    ''' <summary>
    ''' The up/down arrows may already have changed the value while the button was held. Syncing
    ''' once more on release makes sure the final value reaches the slider and the colour before the
    ''' flag is dropped.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_H.MouseUp
        If NumericHSL_H_Operation Then
            nv2tb_HSL_H()
            HueLnv()
            nv2HSL()
        End If
        NumericHSL_H_Operation = False
    End Sub
    Private Sub NumericUpDownHSL_S_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_S.MouseUp
        If NumericHSL_S_Operation Then
            nv2tb_HSL_S()
            nv2HSL()
        End If
        NumericHSL_S_Operation = False
    End Sub
    Private Sub NumericUpDownHSL_L_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_L.MouseUp
        If NumericHSL_L_Operation Then
            nv2tb_HSL_L()
            nv2HSL()
        End If
        NumericHSL_L_Operation = False
    End Sub

    ''' <summary>
    ''' A wheel turn does not raise MouseDown, so no Operation flag is set. The sync therefore runs
    ''' directly here instead of through ValueChanged.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_H.MouseWheel
        nv2tb_HSL_H()
        HueLnv()
        nv2HSL()
    End Sub
    Private Sub NumericUpDownHSL_S_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_S.MouseWheel
        nv2tb_HSL_S()
        nv2HSL()
    End Sub
    Private Sub NumericUpDownHSL_L_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSL_L.MouseWheel
        nv2tb_HSL_L()
        nv2HSL()
    End Sub

    ''' <summary>
    ''' Typing or arrow keys count as a user edit in the same way as a mouse press. The flag stays
    ''' set until KeyUp.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_H.KeyDown
        NumericHSL_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSL_S_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_S.KeyDown
        NumericHSL_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSL_L_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_L.KeyDown
        NumericHSL_L_Operation = True
    End Sub

    ''' <summary>
    ''' Commits the typed or key-stepped hue. The slider is written first, then HueLnv runs, and the
    ''' colour is computed last.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_H.KeyUp
        If NumericHSL_H_Operation Then
            nv2tb_HSL_H()
            HueLnv()
            nv2HSL()
        End If
        NumericHSL_H_Operation = False
    End Sub
    Private Sub NumericUpDownHSL_S_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_S.KeyUp
        If NumericHSL_S_Operation Then
            nv2tb_HSL_S()
            nv2HSL()
        End If
        NumericHSL_S_Operation = False
    End Sub
    Private Sub NumericUpDownHSL_L_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSL_L.KeyUp
        If NumericHSL_L_Operation Then
            nv2tb_HSL_L()
            nv2HSL()
        End If
        NumericHSL_L_Operation = False
    End Sub

    ''' <summary>
    ''' Only user-driven slider moves are pushed to the box and the colour. Writes made by
    ''' nv2tb_HSL_H leave OperatingHSL_H False and are ignored here.
    ''' </summary>
    Private Sub TrackBarHSL_H_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSL_H.ValueChanged
        If OperatingHSL_H Then
            tb2nv_HSL_H()
            HueLtb()
            tb2HSL()
        End If
    End Sub
    Private Sub TrackBarHSL_S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSL_S.ValueChanged
        If OperatingHSL_S Then
            tb2nv_HSL_S()
            tb2HSL()
        End If
    End Sub
    Private Sub TrackBarHSL_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSL_L.ValueChanged
        If OperatingHSL_L Then
            tb2nv_HSL_L()
            tb2HSL()
        End If
    End Sub

    ''' <summary>
    ''' Scroll is raised for user moves, so it is where a slider edit is recognised. Programmatic
    ''' Value writes do not set this flag.
    ''' </summary>
    Private Sub TrackBarHSL_H_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSL_H.Scroll
        OperatingHSL_H = True
    End Sub
    Private Sub TrackBarHSL_S_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSL_S.Scroll
        OperatingHSL_S = True
    End Sub
    Private Sub TrackBarHSL_L_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSL_L.Scroll
        OperatingHSL_L = True
    End Sub

    ''' <summary>
    ''' Ends the slider edit. Later code writes to this slider will not be propagated.
    ''' </summary>
    Private Sub TrackBarHSL_H_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSL_H.MouseUp
        OperatingHSL_H = False
    End Sub
    Private Sub TrackBarHSL_S_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSL_S.MouseUp
        OperatingHSL_S = False
    End Sub
    Private Sub TrackBarHSL_L_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSL_L.MouseUp
        OperatingHSL_L = False
    End Sub
    ''' <summary>
    ''' One handler serves all three HSL sliders. A key release on any of them clears every HSL
    ''' slider flag.
    ''' </summary>
    Private Sub TrackBarHSL_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarHSL_H.KeyUp, TrackBarHSL_S.KeyUp, TrackBarHSL_L.KeyUp
        OperatingHSL_H = False : OperatingHSL_S = False : OperatingHSL_L = False
    End Sub

    ''' <summary>
    ''' Builds the HSI colour from the three slider positions, not from the boxes. The slider scale
    ''' is the same whichever display unit is selected, so each radio group only changes the box,
    ''' not this conversion.
    ''' </summary>
    Private Sub tb2HSI()
        ' Control events raised before init is True, for example while the form is being set up,
        ' produce no colour change.
        If init = False Then Exit Sub


        Dim HSICol As HsiColor

        Dim H_I As Single = 0
        Dim I_I As Single
        Dim S_I As Single = 0
        I_I = 0

        'Hue値変換
        Select Case True
            Case rbHSI_H1.Checked, rbHSI_H2.Checked
                ' Slider position to degrees. A position of 25 gives 90 and a position of 100
                ' gives 360. If no hue radio is checked, H_I keeps its initial 0.
                H_I = (TrackBarHSI_H.Value * 3.6)
            Case rbHSI_H3.Checked, rbHSI_H4.Checked, rbHSI_H5.Checked
                ' The slider keeps the same 0 to 100 position in every mode: 50 gives 180.
                H_I = (TrackBarHSI_H.Value * 3.6)
        End Select

        'Saturation値変換
        Select Case True
            Case rbHSI_S1.Checked, rbHSI_S2.Checked
                ' Slider percent to the 0 to 1 fraction that HsiColor uses. A position of 40 gives
                ' 0.4.
                S_I = (TrackBarHSI_S.Value / 100)
            Case rbHSI_S3.Checked
                ' The slider keeps the same 0 to 100 position in every mode: 25 gives 0.25.
                S_I = (TrackBarHSI_S.Value / 100)
        End Select

        'Intensity値変換
        Select Case True
            Case rbHSI_I1.Checked, rbHSI_I2.Checked
                ' Intensity is scaled like saturation: a position of 70 gives 0.7. With no
                ' intensity radio checked, I_I stays 0.
                I_I = (TrackBarHSI_I.Value / 100)
            Case rbHSI_I3.Checked
                I_I = (TrackBarHSI_I.Value / 100)
        End Select


        HSICol = New HsiColor(0, 0, 0)

        ' 360 degrees is the same hue as 0, so a slider at its top position wraps to 0 before it
        ' is stored.
        If H_I = 360 Then
            H_I = 0
        End If
        HSICol.H = H_I
        HSICol.S = S_I
        HSICol.I = I_I
        ' Reports a hue outside 0 to 360 with the prefix "A", which separates this path from the
        ' "B" report in nv2HSI.
        If H_I < 0 Or H_I > 360 Then MessageBox.Show("A *** " + (H_I.ToString))
        Dim cR As Color = HsiColor.ToRgb(HSICol)
        ' Keeps the converted red, green and blue values but replaces the alpha with the form's
        ' Alpha setting.
        cR = Color.FromArgb(Alpha, cR.R, cR.G, cR.B)

        Label1ColorChange(cR)

    End Sub

    ''' <summary>
    ''' Writes the hue slider position into the hue box in the selected unit. For a position of 75,
    ''' H1 shows 270, H2 75, H3 90, H4 50 and H5 25.
    ''' </summary>
    Private Sub tb2nv_HSI_H()
        If init = False Then Exit Sub
        'Hue値
        Select Case True
            Case rbHSI_H1.Checked
                ' The Double result is converted to Decimal on assignment. NumericUpDown.Value
                ' throws if the result lies outside the box's Minimum and Maximum, so the box
                ' range must cover the selected unit.
                NumericUpDownHSI_H.Value = (TrackBarHSI_H.Value * 3.6)
            Case rbHSI_H2.Checked
                NumericUpDownHSI_H.Value = (TrackBarHSI_H.Value)
            Case rbHSI_H3.Checked
                ' Centres the degree scale on zero. A position of 0 gives -180 and a position of
                ' 100 gives 180.
                NumericUpDownHSI_H.Value = (TrackBarHSI_H.Value * 3.6 - 180)
            Case rbHSI_H4.Checked
                ' Maps the 0 to 100 slider to -100 to 100 in steps of 2. A position of 30 gives
                ' -40.
                NumericUpDownHSI_H.Value = (TrackBarHSI_H.Value * 2 - 100)
            Case rbHSI_H5.Checked
                NumericUpDownHSI_H.Value = (TrackBarHSI_H.Value - 50)
        End Select

        ' Repaints the box straight away so that it follows the slider while it is being dragged.
        NumericUpDownHSI_H.Refresh()
    End Sub
    ''' <summary>
    ''' Saturation box units are S1 as a fraction, S2 as a percent and S3 centred on zero. A slider
    ''' position of 40 shows as 0.4, 40 or -20.
    ''' </summary>
    Private Sub tb2nv_HSI_S()
        If init = False Then Exit Sub
        'Saturation値
        Select Case True
            Case rbHSI_S1.Checked
                NumericUpDownHSI_S.Value = (TrackBarHSI_S.Value / 100)
            Case rbHSI_S2.Checked
                NumericUpDownHSI_S.Value = (TrackBarHSI_S.Value)
            Case rbHSI_S3.Checked
                NumericUpDownHSI_S.Value = (TrackBarHSI_S.Value * 2 - 100)
        End Select
        NumericUpDownHSI_S.Refresh()
    End Sub
    ''' <summary>
    ''' Intensity uses the same three unit schemes as saturation. A position of 90 shows as 0.9, 90
    ''' or 80.
    ''' </summary>
    Private Sub tb2nv_HSI_I()
        If init = False Then Exit Sub
        'Intensity値
        Select Case True
            Case rbHSI_I1.Checked
                NumericUpDownHSI_I.Value = (TrackBarHSI_I.Value / 100)
            Case rbHSI_I2.Checked
                NumericUpDownHSI_I.Value = (TrackBarHSI_I.Value)
            Case rbHSI_I3.Checked
                NumericUpDownHSI_I.Value = (TrackBarHSI_I.Value * 2 - 100)
        End Select
        NumericUpDownHSI_I.Refresh()
    End Sub

    ''' <summary>
    ''' Reverses each unit mapping of tb2nv_HSI_* to rebuild degrees and fractions from the boxes,
    ''' so the colour follows the typed value without being rounded to a slider step.
    ''' </summary>
    Private Sub nv2HSI()
        If init = False Then Exit Sub
        Dim HSICol As HsiColor
        Dim H_I As Single = 0
        Dim I_I As Single
        Dim S_I As Single = 0
        I_I = 0

        'Hue値変換
        Select Case True
            Case rbHSI_H1.Checked
                ' In H1 the box already holds degrees, so no scaling is needed.
                H_I = NumericUpDownHSI_H.Value
            Case rbHSI_H2.Checked
                H_I = ((Convert.ToDouble(NumericUpDownHSI_H.Value)) * 3.6)
            Case rbHSI_H3.Checked
                ' Undoes the -180 offset. A box value of -90 gives 90 degrees.
                H_I = ((NumericUpDownHSI_H.Value) + 180)
            Case rbHSI_H4.Checked
                H_I = (Convert.ToDouble(((NumericUpDownHSI_H.Value) + 100) / 2) * 3.6)
            Case rbHSI_H5.Checked
                ' A box value of -25 gives 25 * 3.6 = 90 degrees.
                H_I = (Convert.ToDouble(NumericUpDownHSI_H.Value + 50) * 3.6)
        End Select
        'Saturation値変換
        Select Case True
            Case rbHSI_S1.Checked
                S_I = (NumericUpDownHSI_S.Value)
            Case rbHSI_S2.Checked
                S_I = (NumericUpDownHSI_S.Value / 100)
            Case rbHSI_S3.Checked
                ' Maps -100 to 100 back onto 0 to 1. A box value of -20 gives 80 / 200 = 0.4.
                S_I = (((NumericUpDownHSI_S.Value) + 100) / 200)
        End Select
        'Intensity値変換
        Select Case True
            Case rbHSI_I1.Checked
                I_I = (NumericUpDownHSI_I.Value)
            Case rbHSI_I2.Checked
                I_I = (NumericUpDownHSI_I.Value / 100)
            Case rbHSI_I3.Checked
                I_I = (((NumericUpDownHSI_I.Value) + 100) / 200)
        End Select


        HSICol = New HsiColor(0, 0, 0)

        ' Wraps 360 to 0 in the same way tb2HSI does, so a hue typed as 360, or as 180 in H3,
        ' matches 0.
        If H_I = 360 Then
            H_I = 0
        End If
        HSICol.H = H_I
        HSICol.S = S_I
        HSICol.I = I_I
        ' Same range report as in tb2HSI, prefixed "B" to show it came from the box path.
        If H_I < 0 Or H_I > 360 Then MessageBox.Show("B *** " + (H_I.ToString))
        Dim cR As Color = HsiColor.ToRgb(HSICol)
        cR = Color.FromArgb(Alpha, cR.R, cR.G, cR.B)

        Label1ColorChange(cR)

    End Sub

    ''' <summary>
    ''' Inverse of tb2nv_HSI_H. It turns the box value back into a slider position. Writing
    ''' TrackBar.Value raises the slider's ValueChanged, but OperatingHSI_H is False at that point,
    ''' so nothing is sent back.
    ''' </summary>
    Private Sub nv2tb_HSI_H()
        If init = False Then Exit Sub
        'Hue値
        Select Case True
            Case rbHSI_H1.Checked
                ' Degrees to position. A box value of 270 gives 75, and results that are not whole
                ' numbers are rounded to an integer position. A position outside the slider's
                ' Minimum and Maximum makes TrackBar.Value throw.
                TrackBarHSI_H.Value = (Convert.ToDouble(NumericUpDownHSI_H.Value)) / 3.6
            Case rbHSI_H2.Checked
                TrackBarHSI_H.Value = (Convert.ToInt32(NumericUpDownHSI_H.Value))
            Case rbHSI_H3.Checked
                ' A box value of -90 gives (-90 + 180) / 3.6 = 25.
                TrackBarHSI_H.Value = (Convert.ToDouble((NumericUpDownHSI_H.Value) + 180)) / 3.6
            Case rbHSI_H4.Checked
                ' A box value of 50 gives (50 + 100) / 2 = 75. Convert.ToInt32 rounds a half to
                ' the even integer, so -99 gives 0.5 and lands on 0.
                TrackBarHSI_H.Value = Convert.ToInt32((NumericUpDownHSI_H.Value + 100) / 2)
            Case rbHSI_H5.Checked
                ' A box value of -25 gives position 25.
                TrackBarHSI_H.Value = Convert.ToInt32((NumericUpDownHSI_H.Value) + 50)
        End Select
    End Sub
    Private Sub nv2tb_HSI_S()
        If init = False Then Exit Sub
        'Saturation値
        Select Case True
            Case rbHSI_S1.Checked
                ' A box value of 0.4 gives position 40. Two decimal places are the finest value
                ' the slider can hold.
                TrackBarHSI_S.Value = Convert.ToInt32(NumericUpDownHSI_S.Value * 100)
            Case rbHSI_S2.Checked
                TrackBarHSI_S.Value = Convert.ToInt32(NumericUpDownHSI_S.Value)
            Case rbHSI_S3.Checked
                ' A box value of -20 gives (-20 + 100) / 2 = 40.
                TrackBarHSI_S.Value = Convert.ToInt32((NumericUpDownHSI_S.Value + 100) / 2)
        End Select
    End Sub
    Private Sub nv2tb_HSI_I()
        If init = False Then Exit Sub
        'Intensity値
        Select Case True
            Case rbHSI_I1.Checked
                TrackBarHSI_I.Value = Convert.ToInt32(NumericUpDownHSI_I.Value * 100)
            Case rbHSI_I2.Checked
                TrackBarHSI_I.Value = Convert.ToInt32(NumericUpDownHSI_I.Value)
            Case rbHSI_I3.Checked
                ' Same centred mapping as saturation. A box value of 80 gives position 90.
                TrackBarHSI_I.Value = Convert.ToInt32((NumericUpDownHSI_I.Value + 100) / 2)
        End Select
    End Sub

    ''' <summary>
    ''' The hue update order is: move the slider, run HueInv, then recompute the colour from the box
    ''' values.
    ''' </summary>
    Private Sub NumericUpDownHSI_H_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHSI_H.ValueChanged
        If NumericHSI_H_Operation Then
            nv2tb_HSI_H()
            HueInv()
            nv2HSI()
        End If
    End Sub
    Private Sub NumericUpDownHSI_S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHSI_S.ValueChanged
        If NumericHSI_S_Operation Then
            nv2tb_HSI_S()
            nv2HSI()
        End If
    End Sub
    Private Sub NumericUpDownHSI_I_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHSI_I.ValueChanged
        If NumericHSI_I_Operation Then
            nv2tb_HSI_I()
            nv2HSI()
        End If
    End Sub

    Private Sub NumericUpDownHSI_H_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_H.MouseDown
        NumericHSI_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSI_S_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_S.MouseDown
        NumericHSI_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSI_I_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_I.MouseDown
        NumericHSI_I_Operation = True
    End Sub

    ''' <summary>
    ''' Release after an arrow-button press. It re-runs the sync for the final value, then ends the
    ''' edit so later code writes to the box are ignored.
    ''' </summary>
    Private Sub NumericUpDownHSI_H_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_H.MouseUp
        If NumericHSI_H_Operation Then
            nv2tb_HSI_H()
            HueInv()
            nv2HSI()
        End If
        NumericHSI_H_Operation = False
    End Sub
    Private Sub NumericUpDownHSI_S_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_S.MouseUp
        If NumericHSI_S_Operation Then
            nv2tb_HSI_S()
            nv2HSI()
        End If
        NumericHSI_S_Operation = False
    End Sub
    Private Sub NumericUpDownHSI_I_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_I.MouseUp
        If NumericHSI_I_Operation Then
            nv2tb_HSI_I()
            nv2HSI()
        End If
        NumericHSI_I_Operation = False
    End Sub

    ''' <summary>
    ''' The wheel bypasses the Operation flag, so the sync is called directly on every wheel event.
    ''' </summary>
    Private Sub NumericUpDownHSI_H_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_H.MouseWheel
        nv2tb_HSI_H()
        HueInv()
        nv2HSI()
    End Sub
    Private Sub NumericUpDownHSI_S_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_S.MouseWheel
        nv2tb_HSI_S()
        nv2HSI()
    End Sub
    Private Sub NumericUpDownHSI_I_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSI_I.MouseWheel
        nv2tb_HSI_I()
        nv2HSI()
    End Sub

    ''' <summary>
    ''' Marks a keyboard edit. ValueChanged will now propagate each change until KeyUp clears the
    ''' flag.
    ''' </summary>
    Private Sub NumericUpDownHSI_H_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_H.KeyDown
        NumericHSI_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSI_S_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_S.KeyDown
        NumericHSI_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSI_I_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_I.KeyDown
        NumericHSI_I_Operation = True
    End Sub

    Private Sub NumericUpDownHSI_H_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_H.KeyUp
        If NumericHSI_H_Operation Then
            nv2tb_HSI_H()
            HueInv()
            nv2HSI()
        End If
        NumericHSI_H_Operation = False
    End Sub
    Private Sub NumericUpDownHSI_S_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_S.KeyUp
        If NumericHSI_S_Operation Then
            nv2tb_HSI_S()
            nv2HSI()
        End If
        NumericHSI_S_Operation = False
    End Sub
    Private Sub NumericUpDownHSI_I_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSI_I.KeyUp
        If NumericHSI_I_Operation Then
            nv2tb_HSI_I()
            nv2HSI()
        End If
        NumericHSI_I_Operation = False
    End Sub

    ''' <summary>
    ''' Reacts only while OperatingHSI_H is set by Scroll. The box is updated first, then HueItb
    ''' runs, and then the colour is rebuilt from the slider positions.
    ''' </summary>
    Private Sub TrackBarHSI_H_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSI_H.ValueChanged
        If OperatingHSI_H Then
            tb2nv_HSI_H()
            HueItb()
            tb2HSI()
        End If
    End Sub
    Private Sub TrackBarHSI_S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSI_S.ValueChanged
        If OperatingHSI_S Then
            tb2nv_HSI_S()
            tb2HSI()
        End If
    End Sub
    Private Sub TrackBarHSI_I_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHSI_I.ValueChanged
        If OperatingHSI_I Then
            tb2nv_HSI_I()
            tb2HSI()
        End If
    End Sub

    ''' <summary>
    ''' User slider movement enables propagation for the hue slider until mouse or key release.
    ''' </summary>
    Private Sub TrackBarHSI_H_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSI_H.Scroll
        OperatingHSI_H = True
    End Sub
    Private Sub TrackBarHSI_S_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSI_S.Scroll
        OperatingHSI_S = True
    End Sub
    Private Sub TrackBarHSI_I_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarHSI_I.Scroll
        OperatingHSI_I = True
    End Sub

    Private Sub TrackBarHSI_H_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSI_H.MouseUp
        OperatingHSI_H = False
    End Sub
    Private Sub TrackBarHSI_S_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSI_S.MouseUp
        OperatingHSI_S = False
    End Sub
    Private Sub TrackBarHSI_I_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSI_I.MouseUp
        OperatingHSI_I = False
    End Sub
    ''' <summary>
    ''' A key release on any HSI slider clears all three HSI slider flags.
    ''' </summary>
    Private Sub TrackBarHSI_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarHSI_H.KeyUp, TrackBarHSI_S.KeyUp, TrackBarHSI_I.KeyUp
        OperatingHSI_H = False : OperatingHSI_S = False : OperatingHSI_I = False
    End Sub

    ''' <summary>
    ''' Builds the colour from the four CMYK sliders. Each 0 to 100 position becomes a 0 to 1
    ''' fraction, so C 20, M 40, Y 0, K 10 are passed as 0.2, 0.4, 0 and 0.1.
    ''' </summary>
    Private Sub tb2CMYK()
        If init = False Then Exit Sub
        Dim cR As Color
        Dim CMYK_C As Double = 0
        Dim CMYK_K As Double
        Dim CMYK_M As Double = 0
        Dim CMYK_Y As Double = 0
        CMYK_K = 0

        CMYK_C = TrackBarCMYK_C.Value / 100
        CMYK_M = TrackBarCMYK_M.Value / 100
        CMYK_Y = TrackBarCMYK_Y.Value / 100
        CMYK_K = TrackBarCMYK_K.Value / 100

        cR = CMYKcnv.CMYKtoRGB(CMYK_C, CMYK_M, CMYK_Y, CMYK_K)
        ' Only the red, green and blue values are taken from the converter. The alpha always comes
        ' from the form's Alpha.
        cR = Color.FromArgb(Alpha, cR.R, cR.G, cR.B)
        Label1ColorChange(cR)
    End Sub
    ''' <summary>
    ''' Copies all four sliders into their boxes, whichever slider moved, because the CMYK box and
    ''' slider use the same 0 to 100 scale.
    ''' </summary>
    Private Sub tb2nv_CMYK()
        If init = False Then Exit Sub
        NumericUpDownCMYK_C.Value = TrackBarCMYK_C.Value
        NumericUpDownCMYK_M.Value = TrackBarCMYK_M.Value
        NumericUpDownCMYK_Y.Value = TrackBarCMYK_Y.Value
        NumericUpDownCMYK_K.Value = TrackBarCMYK_K.Value
        NumericUpDownCMYK_C.Refresh()
        NumericUpDownCMYK_M.Refresh()
        NumericUpDownCMYK_Y.Refresh()
        NumericUpDownCMYK_K.Refresh()
    End Sub

    ''' <summary>
    ''' Same conversion as tb2CMYK but read from the boxes. This keeps any fractional box value, so
    ''' a box value of 12.5 becomes 0.125.
    ''' </summary>
    Private Sub nv2CMYK()
        If init = False Then Exit Sub
        Dim cR As Color
        Dim CMYK_C As Double = 0
        Dim CMYK_K As Double
        Dim CMYK_M As Double = 0
        Dim CMYK_Y As Double = 0
        CMYK_K = 0

        CMYK_C = (NumericUpDownCMYK_C.Value / 100)
        CMYK_M = (NumericUpDownCMYK_M.Value / 100)
        CMYK_Y = (NumericUpDownCMYK_Y.Value / 100)
        CMYK_K = (NumericUpDownCMYK_K.Value / 100)

        cR = CMYKcnv.CMYKtoRGB(CMYK_C, CMYK_M, CMYK_Y, CMYK_K)
        cR = Color.FromArgb(Alpha, cR.R, cR.G, cR.B)
        Label1ColorChange(cR)
    End Sub
    ''' <summary>
    ''' Copies all four boxes into the sliders. Convert.ToInt32 rounds a half to the even integer,
    ''' so a box value of 12.5 gives slider position 12 and 13.5 gives 14.
    ''' </summary>
    Private Sub nv2tb_CMYK()
        If init = False Then Exit Sub
        TrackBarCMYK_C.Value = Convert.ToInt32(NumericUpDownCMYK_C.Value)
        TrackBarCMYK_M.Value = Convert.ToInt32(NumericUpDownCMYK_M.Value)
        TrackBarCMYK_Y.Value = Convert.ToInt32(NumericUpDownCMYK_Y.Value)
        TrackBarCMYK_K.Value = Convert.ToInt32(NumericUpDownCMYK_K.Value)
    End Sub

    ''' <summary>
    ''' Any CMYK box change re-syncs all four sliders, not just cyan, before the colour is
    ''' recomputed from the boxes.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCMYK_C.ValueChanged
        If NumericCMYK_C_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
    End Sub
    Private Sub NumericUpDownCMYK_M_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCMYK_M.ValueChanged
        If NumericCMYK_M_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
    End Sub
    Private Sub NumericUpDownCMYK_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCMYK_Y.ValueChanged
        If NumericCMYK_Y_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
    End Sub
    Private Sub NumericUpDownCMYK_K_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCMYK_K.ValueChanged
        If NumericCMYK_K_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
    End Sub

    ''' <summary>
    ''' Starts a user edit on the cyan box. The M, Y and K boxes follow the same pattern with their
    ''' own flags.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_C.MouseDown
        NumericCMYK_C_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_M_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_M.MouseDown
        NumericCMYK_M_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_Y_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_Y.MouseDown
        NumericCMYK_Y_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_K_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_K.MouseDown
        NumericCMYK_K_Operation = True
    End Sub

    ''' <summary>
    ''' Final sync on release, then the flag is cleared so later code writes to the cyan box are not
    ''' propagated.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_C.MouseUp
        If NumericCMYK_C_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_C_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_M_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_M.MouseUp
        If NumericCMYK_M_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_M_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_Y_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_Y.MouseUp
        If NumericCMYK_Y_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_Y_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_K_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_K.MouseUp
        If NumericCMYK_K_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_K_Operation = False
    End Sub

    ''' <summary>
    ''' The wheel raises no MouseDown, so the full CMYK sync runs here without checking a flag.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_C.MouseWheel
        nv2tb_CMYK()
        nv2CMYK()
    End Sub
    Private Sub NumericUpDownCMYK_M_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_M.MouseWheel
        nv2tb_CMYK()
        nv2CMYK()
    End Sub
    Private Sub NumericUpDownCMYK_Y_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_Y.MouseWheel
        nv2tb_CMYK()
        nv2CMYK()
    End Sub
    Private Sub NumericUpDownCMYK_K_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownCMYK_K.MouseWheel
        nv2tb_CMYK()
        nv2CMYK()
    End Sub

    ''' <summary>
    ''' Keyboard edits set the same flag as a mouse press, and it stays set until KeyUp.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_C.KeyDown
        NumericCMYK_C_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_M_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_M.KeyDown
        NumericCMYK_M_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_Y_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_Y.KeyDown
        NumericCMYK_Y_Operation = True
    End Sub
    Private Sub NumericUpDownCMYK_K_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_K.KeyDown
        NumericCMYK_K_Operation = True
    End Sub

    ''' <summary>
    ''' Commits the keyed value and then ends the keyboard edit on the cyan box.
    ''' </summary>
    Private Sub NumericUpDownCMYK_C_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_C.KeyUp
        If NumericCMYK_C_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_C_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_M_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_M.KeyUp
        If NumericCMYK_M_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_M_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_Y_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_Y.KeyUp
        If NumericCMYK_Y_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_Y_Operation = False
    End Sub
    Private Sub NumericUpDownCMYK_K_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownCMYK_K.KeyUp
        If NumericCMYK_K_Operation Then
            nv2tb_CMYK()
            nv2CMYK()
        End If
        NumericCMYK_K_Operation = False
    End Sub

    ''' <summary>
    ''' Only user slider moves, flagged by Scroll, update the four boxes and the colour. Writes made
    ''' by nv2tb_CMYK are ignored.
    ''' </summary>
    Private Sub TrackBarCMYK_C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_C.ValueChanged
        If OperatingCMYK_C Then
            tb2nv_CMYK()
            tb2CMYK()
        End If
    End Sub
    Private Sub TrackBarCMYK_M_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_M.ValueChanged
        If OperatingCMYK_M Then
            tb2nv_CMYK()
            tb2CMYK()
        End If
    End Sub
    Private Sub TrackBarCMYK_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_Y.ValueChanged
        If OperatingCMYK_Y Then
            tb2nv_CMYK()
            tb2CMYK()
        End If
    End Sub
    Private Sub TrackBarCMYK_K_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_K.ValueChanged
        If OperatingCMYK_K Then
            tb2nv_CMYK()
            tb2CMYK()
        End If
    End Sub

    ''' <summary>
    ''' Scroll marks the cyan slider as being moved by the user, until MouseUp or KeyUp.
    ''' </summary>
    Private Sub TrackBarCMYK_C_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_C.Scroll
        OperatingCMYK_C = True
    End Sub
    Private Sub TrackBarCMYK_M_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_M.Scroll
        OperatingCMYK_M = True
    End Sub
    Private Sub TrackBarCMYK_Y_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_Y.Scroll
        OperatingCMYK_Y = True
    End Sub
    Private Sub TrackBarCMYK_K_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarCMYK_K.Scroll
        OperatingCMYK_K = True
    End Sub

    Private Sub TrackBarCMYK_C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCMYK_C.MouseUp
        OperatingCMYK_C = False
    End Sub
    Private Sub TrackBarCMYK_M_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCMYK_M.MouseUp
        OperatingCMYK_M = False
    End Sub
    Private Sub TrackBarCMYK_Y_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCMYK_Y.MouseUp
        OperatingCMYK_Y = False
    End Sub
    Private Sub TrackBarCMYK_K_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarCMYK_K.MouseUp
        OperatingCMYK_K = False
    End Sub
    ''' <summary>
    ''' One handler for all four CMYK sliders. Any key release clears every CMYK slider flag.
    ''' </summary>
    Private Sub TrackBarCMYK_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarCMYK_C.KeyUp, TrackBarCMYK_M.KeyUp, TrackBarCMYK_Y.KeyUp, TrackBarCMYK_K.KeyUp
        OperatingCMYK_C = False : OperatingCMYK_M = False : OperatingCMYK_Y = False : OperatingCMYK_K = False
    End Sub

    ''' <summary>
    ''' Turns the three XYZ slider percentages into tristimulus values and converts them to RGB. X
    ''' is scaled so that 100 gives 0.9505, Y so that 100 gives 1, and Z so that 100 gives 1.089.
    ''' Positions of 50 give 0.47525, 0.5 and 0.5445.
    ''' </summary>
    Private Sub tb2XYZ()
        If Not init Then Exit Sub
        Dim cXYZ As RGBcnv.RGB
        Dim cR As Color
        Dim X_X As Double = 0
        Dim X_Y As Double = 0
        Dim X_Z As Double = 0
        X_X = (TrackBarXYZ_X.Value) / 100 * 0.9505
        X_Y = (TrackBarXYZ_Y.Value) / 100
        X_Z = (TrackBarXYZ_Z.Value) / 100 * 1.089

        ' The converter returns an RGBcnv.RGB structure, whose _Red, _Green and _Blue fields are
        ' combined with the form's Alpha.
        cXYZ = XYZcnv.XYZtoRGB(X_X, X_Y, X_Z)
        cR = Color.FromArgb(Alpha, cXYZ._Red, cXYZ._Green, cXYZ._Blue)
        Label1ColorChange(cR)
    End Sub

    ''' <summary>
    ''' Shows the XYZ sliders in the boxes either as the scaled tristimulus values (rbXYZ_01),
    ''' matching tb2XYZ, or as the raw slider percentages (rbXYZ_02). If neither radio is checked,
    ''' the boxes keep their values but are still repainted.
    ''' </summary>
    Private Sub tb2nv_XYZ()
        If Not init Then Exit Sub
        Select Case True
            Case rbXYZ_01.Checked
                ' With a slider at 100, the boxes show 0.9505, 1 and 1.089. The box ranges and
                ' decimal places must allow these values, or the Value assignment throws.
                NumericUpDownXYZ_X.Value = (TrackBarXYZ_X.Value) / 100 * 0.9505
                NumericUpDownXYZ_Y.Value = (TrackBarXYZ_Y.Value) / 100
                NumericUpDownXYZ_Z.Value = (TrackBarXYZ_Z.Value) / 100 * 1.089
            Case rbXYZ_02.Checked
                NumericUpDownXYZ_X.Value = (TrackBarXYZ_X.Value)
                NumericUpDownXYZ_Y.Value = (TrackBarXYZ_Y.Value)
                NumericUpDownXYZ_Z.Value = (TrackBarXYZ_Z.Value)
        End Select
        NumericUpDownXYZ_X.Refresh()
        NumericUpDownXYZ_Y.Refresh()
        NumericUpDownXYZ_Z.Refresh()
    End Sub

End Class
