' Keeps the color-model input controls in step with the chosen units, and turns HSV slider
' positions into a color. Each reset routine sets its model's numeric boxes and sliders to 0. It
' then sets each box's decimal places, step and range from whichever unit radio button is checked.
' The decimal-places checkbox handler stores 0 or 2 in the checkbox's Tag, which every reset
' reads. It then reruns all the resets and refreshes the display from Label1's back color. tb2HSV
' and tb2nv_HSV_H go the other way, from slider positions to a color or a number, and both do
' nothing until init is True.
Option Explicit On

Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    'Reset
    Private Sub rhHSV_V_reset()
        ' Zeroing comes first, and every range set below includes 0. So the later Minimum and
        ' Maximum changes never have to clamp a leftover value. The assignment itself cannot throw
        ' while the box's current range includes 0. Every reset in this file follows the same
        ' pattern.
        NumericUpDownHSV_V.Value = 0
        ' TrackBar.Value throws when set outside the slider's Minimum to Maximum. This relies on 0
        ' lying in the slider's range, which is not changed here.
        TrackBarHSV_V.Value = 0

        ' Select Case True runs only the first branch whose radio button is checked. If none is
        ' checked, the box keeps its old precision, step and range, and only its value is zeroed.
        Select Case True
            Case rbHSV_V1.Checked
                ' The 0 to 1 fraction mode gets two more decimals than the checkbox setting, so
                ' 0.01 steps stay visible: Tag 0 gives 2 places and Tag 2 gives 4. CInt is needed
                ' because Tag is an Object that must be added to.
                NumericUpDownHSV_V.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                NumericUpDownHSV_V.Increment = 0.01
                NumericUpDownHSV_V.Minimum = 0.0
                NumericUpDownHSV_V.Maximum = 1.0
            Case rbHSV_V2.Checked
                ' Percent mode uses the checkbox setting as it stands, 0 or 2 places, with
                ' whole-number steps from 0 to 100.
                NumericUpDownHSV_V.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSV_V.Increment = 1
                NumericUpDownHSV_V.Minimum = 0
                NumericUpDownHSV_V.Maximum = 100
            Case rbHSV_V3.Checked
                ' Signed mode keeps percent precision and step but allows -100 to 100, which is
                ' centered on 0.
                NumericUpDownHSV_V.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSV_V.Increment = 1
                NumericUpDownHSV_V.Minimum = -100
                NumericUpDownHSV_V.Maximum = 100
        End Select


    End Sub
    ''' <summary>
    ''' Unlike the HSV saturation and brightness resets, no branch here sets Increment. So the hue
    ''' box keeps whatever step it already had, whichever mode is chosen.
    ''' </summary>
    Private Sub rhHSL_H_reset()
        NumericUpDownHSL_H.Value = 0
        TrackBarHSL_H.Value = 0
        Select Case True
            ' Degrees mode: 0 to 360 with the checkbox's decimal places.
            Case rbHSL_H1.Checked
                NumericUpDownHSL_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_H.Minimum = 0.0
                NumericUpDownHSL_H.Maximum = 360.0
            Case rbHSL_H2.Checked
                NumericUpDownHSL_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_H.Minimum = 0
                NumericUpDownHSL_H.Maximum = 100
            ' Signed degrees mode: -180 to 180, so the midpoint of the full turn sits at 0.
            Case rbHSL_H3.Checked
                NumericUpDownHSL_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_H.Minimum = -180
                NumericUpDownHSL_H.Maximum = 180
            Case rbHSL_H4.Checked
                NumericUpDownHSL_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_H.Minimum = -100
                NumericUpDownHSL_H.Maximum = 100
            Case rbHSL_H5.Checked
                NumericUpDownHSL_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_H.Minimum = -50
                NumericUpDownHSL_H.Maximum = 50
            ' This mode ignores the checkbox: it always uses whole numbers from 0 to 240.
            Case rbHSL_H9.Checked
                NumericUpDownHSL_H.DecimalPlaces = 0
                NumericUpDownHSL_H.Minimum = 0
                NumericUpDownHSL_H.Maximum = 240
        End Select
    End Sub
    Private Sub rhHSL_S_reset()
        NumericUpDownHSL_S.Value = 0
        TrackBarHSL_S.Value = 0
        Select Case True
            Case rbHSL_S1.Checked
                ' Same fraction rule as the value box: Tag 0 gives 2 places and Tag 2 gives 4,
                ' with 0.01 steps from 0 to 1.
                NumericUpDownHSL_S.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                NumericUpDownHSL_S.Increment = 0.01
                NumericUpDownHSL_S.Minimum = 0.0
                NumericUpDownHSL_S.Maximum = 1.0
            Case rbHSL_S2.Checked
                NumericUpDownHSL_S.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_S.Increment = 1
                NumericUpDownHSL_S.Minimum = 0
                NumericUpDownHSL_S.Maximum = 100
            Case rbHSL_S3.Checked
                NumericUpDownHSL_S.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_S.Increment = 1
                NumericUpDownHSL_S.Minimum = -100
                NumericUpDownHSL_S.Maximum = 100
            ' As with hue, the 0 to 240 mode uses fixed whole numbers whatever the checkbox says.
            Case rbHSL_S9.Checked
                NumericUpDownHSL_S.DecimalPlaces = 0
                NumericUpDownHSL_S.Increment = 1
                NumericUpDownHSL_S.Minimum = 0
                NumericUpDownHSL_S.Maximum = 240
        End Select
    End Sub
    Private Sub rhHSL_L_reset()
        NumericUpDownHSL_L.Value = 0
        TrackBarHSL_L.Value = 0
        Select Case True
            Case rbHSL_L1.Checked
                NumericUpDownHSL_L.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                NumericUpDownHSL_L.Increment = 0.01
                NumericUpDownHSL_L.Minimum = 0.0
                NumericUpDownHSL_L.Maximum = 1.0
            Case rbHSL_L2.Checked
                NumericUpDownHSL_L.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_L.Increment = 1
                NumericUpDownHSL_L.Minimum = 0
                NumericUpDownHSL_L.Maximum = 100
            Case rbHSL_L3.Checked
                NumericUpDownHSL_L.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSL_L.Increment = 1
                NumericUpDownHSL_L.Minimum = -100
                NumericUpDownHSL_L.Maximum = 100
            ' Lightness gets the same fixed whole-number 0 to 240 mode as saturation.
            Case rbHSL_L9.Checked
                NumericUpDownHSL_L.DecimalPlaces = 0
                NumericUpDownHSL_L.Increment = 1
                NumericUpDownHSL_L.Minimum = 0
                NumericUpDownHSL_L.Maximum = 240
        End Select
    End Sub
    Private Sub rhHSI_H_reset()
        NumericUpDownHSI_H.Value = 0
        TrackBarHSI_H.Value = 0
        ' All five hue modes share the checkbox precision, so it is set once before the branch. No
        ' mode here sets Increment.
        NumericUpDownHSI_H.DecimalPlaces = CheckBox_DecimalPlaces.Tag
        Select Case True
            Case rbHSI_H1.Checked
                NumericUpDownHSI_H.Minimum = 0.0
                NumericUpDownHSI_H.Maximum = 360.0
            Case rbHSI_H2.Checked
                NumericUpDownHSI_H.Minimum = 0
                NumericUpDownHSI_H.Maximum = 100
            Case rbHSI_H3.Checked
                NumericUpDownHSI_H.Minimum = -180
                NumericUpDownHSI_H.Maximum = 180
            Case rbHSI_H4.Checked
                NumericUpDownHSI_H.Minimum = -100
                NumericUpDownHSI_H.Maximum = 100
            Case rbHSI_H5.Checked
                NumericUpDownHSI_H.Minimum = -50
                NumericUpDownHSI_H.Maximum = 50
        End Select
    End Sub
    Private Sub rhHSI_S_reset()
        NumericUpDownHSI_S.Value = 0
        TrackBarHSI_S.Value = 0
        Select Case True
            Case rbHSI_S1.Checked
                ' Fraction mode again adds two decimals to the checkbox setting for 0.01 steps.
                NumericUpDownHSI_S.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                NumericUpDownHSI_S.Increment = 0.01
                NumericUpDownHSI_S.Minimum = 0.0
                NumericUpDownHSI_S.Maximum = 1.0
            Case rbHSI_S2.Checked
                NumericUpDownHSI_S.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSI_S.Increment = 1
                NumericUpDownHSI_S.Minimum = 0
                NumericUpDownHSI_S.Maximum = 100
            Case rbHSI_S3.Checked
                NumericUpDownHSI_S.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSI_S.Increment = 1
                NumericUpDownHSI_S.Minimum = -100
                NumericUpDownHSI_S.Maximum = 100
        End Select
    End Sub
    Private Sub rhHSI_I_reset()
        NumericUpDownHSI_I.Value = 0
        TrackBarHSI_I.Value = 0
        Select Case True
            Case rbHSI_I1.Checked
                ' Intensity follows the same three-mode layout as HSI saturation: fraction,
                ' percent, signed percent.
                NumericUpDownHSI_I.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                NumericUpDownHSI_I.Increment = 0.01
                NumericUpDownHSI_I.Minimum = 0.0
                NumericUpDownHSI_I.Maximum = 1.0
            Case rbHSI_I2.Checked
                NumericUpDownHSI_I.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSI_I.Increment = 1
                NumericUpDownHSI_I.Minimum = 0
                NumericUpDownHSI_I.Maximum = 100
            Case rbHSI_I3.Checked
                NumericUpDownHSI_I.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownHSI_I.Increment = 1
                NumericUpDownHSI_I.Minimum = -100
                NumericUpDownHSI_I.Maximum = 100
        End Select
    End Sub
    ''' <summary>
    ''' CMYK has no unit modes. Only the four values, four slider positions and decimal places are
    ''' reset, and step and range stay as they were.
    ''' </summary>
    Private Sub rhCMYK_reset()
        NumericUpDownCMYK_C.Value = 0
        NumericUpDownCMYK_M.Value = 0
        NumericUpDownCMYK_Y.Value = 0
        NumericUpDownCMYK_K.Value = 0
        TrackBarCMYK_C.Value = 0
        TrackBarCMYK_M.Value = 0
        TrackBarCMYK_Y.Value = 0
        TrackBarCMYK_K.Value = 0
        NumericUpDownCMYK_C.DecimalPlaces = CheckBox_DecimalPlaces.Tag
        NumericUpDownCMYK_M.DecimalPlaces = CheckBox_DecimalPlaces.Tag
        NumericUpDownCMYK_Y.DecimalPlaces = CheckBox_DecimalPlaces.Tag
        NumericUpDownCMYK_K.DecimalPlaces = CheckBox_DecimalPlaces.Tag
    End Sub
    Private Sub rhXYZ_reset()
        NumericUpDownXYZ_X.Value = 0
        NumericUpDownXYZ_Y.Value = 0
        NumericUpDownXYZ_Z.Value = 0
        TrackBarXYZ_X.Value = 0
        TrackBarXYZ_Y.Value = 0
        TrackBarXYZ_Z.Value = 0
        Select Case True
            ' Fraction mode ignores the checkbox and uses a fixed 4 decimals with 0.0001 steps.
            ' Each axis gets its own upper limit, so the three boxes do not share one range.
            Case rbXYZ_01.Checked
                NumericUpDownXYZ_X.DecimalPlaces = 4
                NumericUpDownXYZ_X.Increment = 0.0001
                NumericUpDownXYZ_X.Minimum = 0.0
                NumericUpDownXYZ_X.Maximum = 0.9505
                NumericUpDownXYZ_Y.DecimalPlaces = 4
                NumericUpDownXYZ_Y.Increment = 0.0001
                NumericUpDownXYZ_Y.Minimum = 0.0
                NumericUpDownXYZ_Y.Maximum = 1.0
                NumericUpDownXYZ_Z.DecimalPlaces = 4
                NumericUpDownXYZ_Z.Increment = 0.0001
                NumericUpDownXYZ_Z.Minimum = 0.0
                NumericUpDownXYZ_Z.Maximum = 1.089
            Case rbXYZ_02.Checked
                ' Percent mode gives all three axes 0 to 100, with the checkbox's decimals and
                ' whole steps.
                NumericUpDownXYZ_X.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownXYZ_X.Increment = 1
                NumericUpDownXYZ_X.Minimum = 0
                NumericUpDownXYZ_X.Maximum = 100
                NumericUpDownXYZ_Y.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownXYZ_Y.Increment = 1
                NumericUpDownXYZ_Y.Minimum = 0
                NumericUpDownXYZ_Y.Maximum = 100
                NumericUpDownXYZ_Z.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownXYZ_Z.Increment = 1
                NumericUpDownXYZ_Z.Minimum = 0
                NumericUpDownXYZ_Z.Maximum = 100
        End Select
    End Sub
    Private Sub rhLab_reset()
        NumericUpDownLab_L.Value = 0
        NumericUpDownLab_a.Value = 0
        NumericUpDownLab_b.Value = 0
        TrackBarLab_L.Value = 0
        TrackBarLab_a.Value = 0
        TrackBarLab_b.Value = 0
        ' Lightness range and step are the same in both modes, so they are set before the branch.
        ' Only its decimal places differ between the modes.
        NumericUpDownLab_L.Increment = 1
        NumericUpDownLab_L.Minimum = 0
        NumericUpDownLab_L.Maximum = 100
        Select Case True
            Case rbLab_01.Checked
                ' Mode 01 ignores the checkbox: whole numbers throughout, with a and b from -127
                ' to 127.
                NumericUpDownLab_L.DecimalPlaces = 0
                NumericUpDownLab_a.DecimalPlaces = 0
                NumericUpDownLab_a.Increment = 1
                NumericUpDownLab_a.Minimum = -127
                NumericUpDownLab_a.Maximum = 127
                NumericUpDownLab_b.DecimalPlaces = 0
                NumericUpDownLab_b.Increment = 1
                NumericUpDownLab_b.Minimum = -127
                NumericUpDownLab_b.Maximum = 127
            Case rbLab_02.Checked
                ' Mode 02 uses the checkbox decimals, with a and b from -100 to 100.
                NumericUpDownLab_L.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownLab_a.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownLab_a.Increment = 1
                NumericUpDownLab_a.Minimum = -100
                NumericUpDownLab_a.Maximum = 100
                NumericUpDownLab_b.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownLab_b.Increment = 1
                NumericUpDownLab_b.Minimum = -100
                NumericUpDownLab_b.Maximum = 100
        End Select
    End Sub
    Private Sub rhYUV_reset()
        NumericUpDownYUV_Y.Value = 0
        NumericUpDownYUV_U.Value = 0
        NumericUpDownYUV_V.Value = 0
        TrackBarYUV_Y.Value = 0
        TrackBarYUV_U.Value = 0
        TrackBarYUV_V.Value = 0
        Select Case True
            Case rbYUV_01.Checked
                ' Fraction mode uses a fixed 3 decimals and 0.001 steps. U and V are symmetric
                ' about 0 but have different limits.
                NumericUpDownYUV_Y.DecimalPlaces = 3
                NumericUpDownYUV_Y.Increment = 0.001
                NumericUpDownYUV_Y.Minimum = 0.0
                NumericUpDownYUV_Y.Maximum = 1.0
                NumericUpDownYUV_U.DecimalPlaces = 3
                NumericUpDownYUV_U.Increment = 0.001
                NumericUpDownYUV_U.Minimum = -0.436
                NumericUpDownYUV_U.Maximum = +0.436
                NumericUpDownYUV_V.DecimalPlaces = 3
                NumericUpDownYUV_V.Increment = 0.001
                NumericUpDownYUV_V.Minimum = -0.615
                NumericUpDownYUV_V.Maximum = +0.615
            Case rbYUV_02.Checked
                ' Percent mode: Y from 0 to 100, with U and V from -100 to 100, all at the
                ' checkbox's decimals.
                NumericUpDownYUV_Y.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYUV_Y.Increment = 1
                NumericUpDownYUV_Y.Minimum = 0
                NumericUpDownYUV_Y.Maximum = 100
                NumericUpDownYUV_U.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYUV_U.Increment = 1
                NumericUpDownYUV_U.Minimum = -100
                NumericUpDownYUV_U.Maximum = 100
                NumericUpDownYUV_V.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYUV_V.Increment = 1
                NumericUpDownYUV_V.Minimum = -100
                NumericUpDownYUV_V.Maximum = 100
        End Select
    End Sub
    Private Sub rhYCbCr_reset()
        NumericUpDownYCbCr_Y.Value = 0
        NumericUpDownYCbCr_b.Value = 0
        NumericUpDownYCbCr_r.Value = 0
        TrackBarYCbCr_Y.Value = 0
        TrackBarYCbCr_b.Value = 0
        TrackBarYCbCr_r.Value = 0
        Select Case True
            ' Same layout as rhYUV_reset, but both chroma boxes share the limits -0.5 to +0.5 in
            ' fraction mode.
            Case rbYCbCr_01.Checked
                NumericUpDownYCbCr_Y.DecimalPlaces = 3
                NumericUpDownYCbCr_Y.Increment = 0.001
                NumericUpDownYCbCr_Y.Minimum = 0.0
                NumericUpDownYCbCr_Y.Maximum = 1.0
                NumericUpDownYCbCr_b.DecimalPlaces = 3
                NumericUpDownYCbCr_b.Increment = 0.001
                NumericUpDownYCbCr_b.Minimum = -0.5
                NumericUpDownYCbCr_b.Maximum = +0.5
                NumericUpDownYCbCr_r.DecimalPlaces = 3
                NumericUpDownYCbCr_r.Increment = 0.001
                NumericUpDownYCbCr_r.Minimum = -0.5
                NumericUpDownYCbCr_r.Maximum = +0.5
            Case rbYCbCr_02.Checked
                NumericUpDownYCbCr_Y.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYCbCr_Y.Increment = 1
                NumericUpDownYCbCr_Y.Minimum = 0
                NumericUpDownYCbCr_Y.Maximum = 100
                NumericUpDownYCbCr_b.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYCbCr_b.Increment = 1
                NumericUpDownYCbCr_b.Minimum = -100
                NumericUpDownYCbCr_b.Maximum = 100
                NumericUpDownYCbCr_r.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYCbCr_r.Increment = 1
                NumericUpDownYCbCr_r.Minimum = -100
                NumericUpDownYCbCr_r.Maximum = 100
        End Select
    End Sub
    Private Sub rhYPbPr_reset()
        NumericUpDownYPbPr_Y.Value = 0
        NumericUpDownYPbPr_b.Value = 0
        NumericUpDownYPbPr_r.Value = 0
        TrackBarYPbPr_Y.Value = 0
        TrackBarYPbPr_b.Value = 0
        TrackBarYPbPr_r.Value = 0
        Select Case True
            ' Identical in shape to the YCbCr reset: fixed 3 decimals, luma 0 to 1, chroma -0.5 to
            ' +0.5.
            Case rbYPbPr_01.Checked
                NumericUpDownYPbPr_Y.DecimalPlaces = 3
                NumericUpDownYPbPr_Y.Increment = 0.001
                NumericUpDownYPbPr_Y.Minimum = 0.0
                NumericUpDownYPbPr_Y.Maximum = 1.0
                NumericUpDownYPbPr_b.DecimalPlaces = 3
                NumericUpDownYPbPr_b.Increment = 0.001
                NumericUpDownYPbPr_b.Minimum = -0.5
                NumericUpDownYPbPr_b.Maximum = +0.5
                NumericUpDownYPbPr_r.DecimalPlaces = 3
                NumericUpDownYPbPr_r.Increment = 0.001
                NumericUpDownYPbPr_r.Minimum = -0.5
                NumericUpDownYPbPr_r.Maximum = +0.5
            Case rbYPbPr_02.Checked
                NumericUpDownYPbPr_Y.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYPbPr_Y.Increment = 1
                NumericUpDownYPbPr_Y.Minimum = 0
                NumericUpDownYPbPr_Y.Maximum = 100
                NumericUpDownYPbPr_b.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYPbPr_b.Increment = 1
                NumericUpDownYPbPr_b.Minimum = -100
                NumericUpDownYPbPr_b.Maximum = 100
                NumericUpDownYPbPr_r.DecimalPlaces = CheckBox_DecimalPlaces.Tag
                NumericUpDownYPbPr_r.Increment = 1
                NumericUpDownYPbPr_r.Minimum = -100
                NumericUpDownYPbPr_r.Maximum = 100
        End Select
    End Sub

    'Events
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DecimalPlaces.CheckedChanged
        ' The Tag is the shared decimal-places setting that every reset reads: 2 when checked, 0
        ' when not.
        If CheckBox_DecimalPlaces.Checked Then
            CheckBox_DecimalPlaces.Tag = 2
        Else
            CheckBox_DecimalPlaces.Tag = 0
        End If

        ' Each reset zeroes its values, so toggling the checkbox discards all current numbers and
        ' slider positions while the controls are reconfigured.
        rhHSV_H_reset()
        rhHSV_S_reset()
        rhHSV_V_reset()

        rhHSL_H_reset()
        rhHSL_S_reset()
        rhHSL_L_reset()

        rhHSI_H_reset()
        rhHSI_S_reset()
        rhHSI_I_reset()

        rhCMYK_reset()

        rhXYZ_reset()

        rhLab_reset()

        rhYUV_reset()
        rhYCbCr_reset()
        rhYPbPr_reset()

        ' This runs after all the resets, so anything it writes into the controls from Label1's
        ' current back color is not zeroed by them.
        colorValues(Label1.BackColor)
        ' Label2's text comes from Y_s_color applied to that same back color.
        Label2.Text = Y_s_color(Label1.BackColor)
    End Sub

    'Methods
    Private Sub tb2HSV()
        ' Slider events raised while init is False leave the color untouched.
        If init = False Then Exit Sub

        ' These zeros stay in effect for any component whose mode radio buttons are all unchecked.
        Dim hue As Double = 0
        Dim sat As Double = 0
        Dim bri As Double = 0

        Select Case True
            Case rbHSV_H1.Checked, rbHSV_H2.Checked
                ' The slider position is scaled to degrees: 25 gives 90 and 100 gives 360.
                hue = TrackBarHSV_H.Value * 3.6
            Case rbHSV_H3.Checked, rbHSV_H4.Checked, rbHSV_H5.Checked
                ' The slider also runs from 0 to 100 in these modes, so it scales to degrees the
                ' same way. Positions 0, 50 and 100 give 0, 180 and 360.
                hue = TrackBarHSV_H.Value * 3.6
        End Select

        Select Case True
            Case rbHSV_S1.Checked, rbHSV_S2.Checked
                ' VB's / always yields a Double, so a slider at 50 gives 0.5 rather than an
                ' integer 0. Both branches compute the same fraction.
                sat = TrackBarHSV_S.Value / 100
            Case rbHSV_S3.Checked
                sat = TrackBarHSV_S.Value / 100
        End Select

        Select Case True
            Case rbHSV_V1.Checked, rbHSV_V2.Checked
                ' Brightness uses the same scaling, so a slider at 75 gives 0.75.
                bri = TrackBarHSV_V.Value / 100
            Case rbHSV_V3.Checked
                bri = TrackBarHSV_V.Value / 100
        End Select

        Dim hsb As New HSBcnv.HSB(0, 0, 0)

        ' A full turn wraps to 0: a slider at 100 gives 360, which is stored as hue 0.
        If hue = 360 Then hue = 0

        hsb._Hue = hue
        hsb._Saturation = sat
        hsb._Brightness = bri

        ' An out-of-range hue is shown in a message box, but execution still continues to the
        ' conversion.
        If hue < 0 Or hue > 360 Then
            MessageBox.Show("A *** " & hue.ToString)
        End If

        ' The hue is passed in degrees, and saturation and brightness as 0 to 1 fractions, exactly
        ' as computed above.
        Dim rgb As RGBcnv.RGB = HSBcnv.HSBtoRGB(hsb._Hue, hsb._Saturation, hsb._Brightness)

        Dim clr As Color
        ' Color.FromArgb throws ArgumentException if the alpha or any channel lies outside 0 to
        ' 255. The form's Alpha is reused, so the opacity does not change with the sliders.
        clr = Color.FromArgb(Alpha, rgb._Red, rgb._Green, rgb._Blue)
        Label1ColorChange(clr)
    End Sub
    ''' <summary>
    ''' The hue slider's position is shown in the numeric box in the unit of the checked mode. The
    ''' result must lie within the box's Minimum to Maximum, or the Value setter throws.
    ''' </summary>
    Private Sub tb2nv_HSV_H()
        If init = False Then Exit Sub
        Select Case True
            Case rbHSV_H1.Checked
                ' Degrees: a slider at 50 gives 180.
                NumericUpDownHSV_H.Value = TrackBarHSV_H.Value * 3.6
            Case rbHSV_H2.Checked
                ' The raw position is shown unchanged, 0 to 100.
                NumericUpDownHSV_H.Value = TrackBarHSV_H.Value
            Case rbHSV_H3.Checked
                ' Centered degrees: 0 gives -180, 50 gives 0 and 100 gives 180.
                NumericUpDownHSV_H.Value = TrackBarHSV_H.Value * 3.6 - 180
            Case rbHSV_H4.Checked
                ' Doubled and shifted: 0 gives -100, 50 gives 0 and 100 gives 100.
                NumericUpDownHSV_H.Value = TrackBarHSV_H.Value * 2 - 100
            Case rbHSV_H5.Checked
                ' Shifted only: 0 gives -50 and 100 gives 50.
                NumericUpDownHSV_H.Value = TrackBarHSV_H.Value - 50
        End Select
        ' Refresh forces the box to repaint immediately with the new value.
        NumericUpDownHSV_H.Refresh()
    End Sub


End Class
