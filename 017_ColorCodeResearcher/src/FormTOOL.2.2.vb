' Does for the HSL hue, saturation and lightness controls what the HSV routines do: each
' component's NumericUpDown shows a unit picked by its radio buttons, the track bar holds a 0 to
' 100 scale, and tb2nv_* and nv2tb_* convert between them. tb2HSL builds the colour straight from
' the track bars and nv2HSL from the numeric fields, both through HSLcnv.HSLtoRGB and
' Label1ColorChange with the form's Alpha. Besides the modes HSV has, HSL adds a ninth (H9, S9,
' L9) on a 0 to 240 scale. The numeric ValueChanged handlers act only while their user-operation
' flags are raised, and each routine waits for init.
Partial Public Class FormTOOL


    ''' <summary>
    ''' Builds the colour from the three track bars alone, without reading the numeric fields.
    ''' </summary>
    Private Sub tb2HSL()
        If Not init Then Exit Sub
        Dim tb2HSL_select As Integer = 1

#Region "WinFomImplementation"
        If tb2HSL_select = 0 Then

            Dim rgbColor As Color
            Dim c As HslColor

            Dim H As Single = 0.0
            Dim L As Single = 0.0
            Dim S As Single = 0.0

            Select Case True
                Case rbHSL_H1.Checked, rbHSL_H2.Checked, rbHSL_H9.Checked
                    H = TrackBarHSL_H.Value * 3.6
                Case rbHSL_H3.Checked, rbHSL_H4.Checked, rbHSL_H5.Checked
                    H = ((TrackBarHSL_H.Value + 100) / 2) * 3.6
            End Select

            Select Case True
                Case rbHSL_S1.Checked, rbHSL_S2.Checked, rbHSL_S9.Checked
                    S = TrackBarHSL_S.Value / 100
                Case rbHSL_S3.Checked
                    S = (TrackBarHSL_S.Value + 100) / 200
            End Select

            Select Case True
                Case rbHSL_L1.Checked, rbHSL_L2.Checked, rbHSL_L9.Checked
                    L = TrackBarHSL_L.Value / 100
                Case rbHSL_L3.Checked
                    L = (TrackBarHSL_L.Value + 100) / 200
            End Select

            c = New HslColor(0, 0, 0)
            If H = 360 Then H = 0
            c.H = H : c.S = S : c.L = L
            If H < 0 Or H > 360 Then
                MessageBox.Show("A *** " + H.ToString)
            End If
            rgbColor = HslColor.ToRgb(c)

            Label1ColorChange(rgbColor)
        Else
#End Region
            Dim color_RGB As RGBcnv.RGB
            Dim color_unite As Color

            Dim HSLx As HSLcnv.HSL

            Dim H As Double = 0.0
            Dim L As Double = 0.0
            Dim S As Double = 0.0

            ' Both case groups use one formula because the track bar holds 0 to 100 whatever the
            ' mode: hue is value ×3.6 and saturation and lightness are value ÷100, so bars at 25,
            ' 50, 50 give 90 degrees, 0.5 and 0.5. With no mode checked a component stays 0.
            Select Case True
                Case rbHSL_H1.Checked, rbHSL_H2.Checked, rbHSL_H9.Checked
                    H = TrackBarHSL_H.Value * 3.6
                Case rbHSL_H3.Checked, rbHSL_H4.Checked, rbHSL_H5.Checked
                    H = TrackBarHSL_H.Value * 3.6
            End Select

            Select Case True
                Case rbHSL_S1.Checked, rbHSL_S2.Checked, rbHSL_S9.Checked
                    S = TrackBarHSL_S.Value / 100
                Case rbHSL_S3.Checked
                    S = TrackBarHSL_S.Value / 100
            End Select

            Select Case True
                Case rbHSL_L1.Checked, rbHSL_L2.Checked, rbHSL_L9.Checked
                    L = TrackBarHSL_L.Value / 100
                Case rbHSL_L3.Checked
                    L = TrackBarHSL_L.Value / 100
            End Select

            HSLx = New HSLcnv.HSL(0, 0, 0)
            ' A hue bar at 100 gives exactly 360, which is folded to the equal hue 0.
            If H = 360 Then H = 0
            HSLx._Hue = H
            HSLx._Saturation = S
            HSLx._Luminance = L
            ' An out-of-range hue is only reported; the conversion still runs.
            If H < 0 Or H > 360 Then
                MessageBox.Show("A *** " + H.ToString)
            End If
            color_RGB = HSLcnv.HSLtoRGB(HSLx._Hue, HSLx._Saturation, HSLx._Luminance)
            color_unite = Color.FromArgb(Alpha, color_RGB._Red, color_RGB._Green, color_RGB._Blue)
            Label1ColorChange(color_unite)
        End If
    End Sub

    ''' <summary>
    ''' Track bar (0 to 100) to the numeric field per mode: H1 degrees (×3.6), H2 percent, H3 signed
    ''' degrees (×3.6 − 180), H4 -100 to 100 (×2 − 100), H5 -50 to 50 (−50), H9 0 to 240 (×2.4). A
    ''' bar at 50 shows 180, 50, 0, 0, 0 or 120. NumericUpDown.Value rejects numbers outside the
    ''' field's Minimum and Maximum, so those limits must fit the mode.
    ''' </summary>
    Private Sub tb2nv_HSL_H()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_H1.Checked
                Me.NumericUpDownHSL_H.Value = TrackBarHSL_H.Value * 3.6
            Case rbHSL_H2.Checked
                Me.NumericUpDownHSL_H.Value = TrackBarHSL_H.Value
            Case rbHSL_H3.Checked
                Me.NumericUpDownHSL_H.Value = (TrackBarHSL_H.Value * 3.6) - 180
            Case rbHSL_H4.Checked
                Me.NumericUpDownHSL_H.Value = ((TrackBarHSL_H.Value * 2) - 100)
            Case rbHSL_H5.Checked
                Me.NumericUpDownHSL_H.Value = (TrackBarHSL_H.Value - 50)
            Case rbHSL_H9.Checked
                Me.NumericUpDownHSL_H.Value = TrackBarHSL_H.Value * 2.4
        End Select
        Me.NumericUpDownHSL_H.Refresh()
    End Sub

    ''' <summary>
    ''' Same scheme for saturation, with S9 scaled to 0 to 240: a bar at 25 shows 0.25, 25, -50 or
    ''' 60.
    ''' </summary>
    Private Sub tb2nv_HSL_S()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_S1.Checked
                Me.NumericUpDownHSL_S.Value = TrackBarHSL_S.Value / 100
            Case rbHSL_S2.Checked
                Me.NumericUpDownHSL_S.Value = TrackBarHSL_S.Value
            Case rbHSL_S3.Checked
                Me.NumericUpDownHSL_S.Value = (TrackBarHSL_S.Value * 2) - 100
            Case rbHSL_S9.Checked
                Me.NumericUpDownHSL_S.Value = TrackBarHSL_S.Value * 2.4
        End Select
        Me.NumericUpDownHSL_S.Refresh()
    End Sub

    ''' <summary>
    ''' Lightness uses exactly the saturation mapping.
    ''' </summary>
    Private Sub tb2nv_HSL_L()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_L1.Checked
                Me.NumericUpDownHSL_L.Value = TrackBarHSL_L.Value / 100
            Case rbHSL_L2.Checked
                Me.NumericUpDownHSL_L.Value = TrackBarHSL_L.Value
            Case rbHSL_L3.Checked
                Me.NumericUpDownHSL_L.Value = (TrackBarHSL_L.Value * 2) - 100
            Case rbHSL_L9.Checked
                Me.NumericUpDownHSL_L.Value = TrackBarHSL_L.Value * 2.4
        End Select
        Me.NumericUpDownHSL_L.Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds the colour from the numeric fields, turning each back into degrees or a 0 to 1
    ''' fraction with the inverse of tb2nv_HSL_*, then converting through HSLcnv.HSLtoRGB.
    ''' </summary>
    Private Sub nv2HSL()
        If Not init Then Exit Sub
        Dim nv2HSL_select As Integer = 1

#Region "WinFormImplementation"
        If nv2HSL_select = 0 Then

            Dim rgbColor As Color
            Dim c As HslColor

            Dim H As Single = 0.0
            Dim L As Single = 0.0
            Dim S As Single = 0.0

            Select Case True
                Case rbHSL_H1.Checked
                    H = NumericUpDownHSL_H.Value
                Case rbHSL_H2.Checked
                    H = NumericUpDownHSL_H.Value * 3.6
                Case rbHSL_H3.Checked
                    H = NumericUpDownHSL_H.Value + 180
                Case rbHSL_H4.Checked
                    H = ((NumericUpDownHSL_H.Value + 100) / 2) * 3.6
                Case rbHSL_H5.Checked
                    H = (NumericUpDownHSL_H.Value + 50) * 3.6
                Case rbHSL_H9.Checked
                    H = NumericUpDownHSL_H.Value / 24 * 36
            End Select

            Select Case True
                Case rbHSL_S1.Checked
                    S = NumericUpDownHSL_S.Value
                Case rbHSL_S2.Checked
                    S = NumericUpDownHSL_S.Value / 100
                Case rbHSL_S3.Checked
                    S = (NumericUpDownHSL_S.Value + 100) / 200
                Case rbHSL_S9.Checked
                    S = NumericUpDownHSL_S.Value / 240
            End Select

            Select Case True
                Case rbHSL_L1.Checked
                    L = NumericUpDownHSL_L.Value
                Case rbHSL_L2.Checked
                    L = NumericUpDownHSL_L.Value / 100
                Case rbHSL_L3.Checked
                    L = (NumericUpDownHSL_L.Value + 100) / 200
                Case rbHSL_L9.Checked
                    L = NumericUpDownHSL_L.Value / 240
            End Select


            c = New HslColor(0, 0, 0)
            If H = 360 Then H = 0
            c.H = H : c.S = S : c.L = L
            If H < 0 Or H > 360 Then
                MessageBox.Show("B *** " + H.ToString)
            End If
            rgbColor = HslColor.ToRgb(c)

            Label1ColorChange(rgbColor)
        Else
#End Region
            Dim color_RGB As RGBcnv.RGB
            Dim color_unite As Color
            Dim HSLx As HSLcnv.HSL

            Dim H As Double = 0.0
            Dim S As Double = 0.0
            Dim L As Double = 0.0

            Select Case True
                Case rbHSL_H1.Checked
                    H = NumericUpDownHSL_H.Value
                Case rbHSL_H2.Checked
                    H = NumericUpDownHSL_H.Value * 3.6
                Case rbHSL_H3.Checked
                    H = NumericUpDownHSL_H.Value + 180
                Case rbHSL_H4.Checked
                    H = ((NumericUpDownHSL_H.Value + 100) / 2) * 3.6
                Case rbHSL_H5.Checked
                    H = (NumericUpDownHSL_H.Value + 50) * 3.6
                ' H9's 0 to 240 scale becomes degrees by ÷24 ×36, i.e. ×1.5: 160 gives 240 degrees
                ' and 240 gives 360, which is folded to 0 below.
                Case rbHSL_H9.Checked
                    H = NumericUpDownHSL_H.Value / 24 * 36
            End Select

            ' S9 divides by 240, so 120 gives 0.5; S3 maps -100 to 100 onto 0 to 1.
            Select Case True
                Case rbHSL_S1.Checked
                    S = NumericUpDownHSL_S.Value
                Case rbHSL_S2.Checked
                    S = NumericUpDownHSL_S.Value / 100
                Case rbHSL_S3.Checked
                    S = (NumericUpDownHSL_S.Value + 100) / 200
                Case rbHSL_S9.Checked
                    S = NumericUpDownHSL_S.Value / 240
            End Select

            Select Case True
                Case rbHSL_L1.Checked
                    L = NumericUpDownHSL_L.Value
                Case rbHSL_L2.Checked
                    L = NumericUpDownHSL_L.Value / 100
                Case rbHSL_L3.Checked
                    L = (NumericUpDownHSL_L.Value + 100) / 200
                Case rbHSL_L9.Checked
                    L = NumericUpDownHSL_L.Value / 240
            End Select

            HSLx = New HSLcnv.HSL(0, 0, 0)
            ' 360 and 0 are the same hue, so 360 is folded to 0 before conversion.
            If H = 360 Then H = 0
            HSLx._Hue = H
            HSLx._Saturation = S
            HSLx._Luminance = L
            If H < 0 Or H > 360 Then
                MessageBox.Show("B *** " + H.ToString)
            End If
            color_RGB = HSLcnv.HSLtoRGB(HSLx._Hue, HSLx._Saturation, HSLx._Luminance)
            color_unite = Color.FromArgb(Alpha, color_RGB._Red, color_RGB._Green, color_RGB._Blue)
            Label1ColorChange(color_unite)
        End If
    End Sub

    ''' <summary>
    ''' Numeric field back onto the 0 to 100 track bar, inverting tb2nv_HSL_H; H9 divides by 2.4, so
    ''' 120 sets 50. The result is rounded into the Integer Value: 100 degrees in H1 gives 27.77…
    ''' and sets 28.
    ''' </summary>
    Private Sub nv2tb_HSL_H()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_H1.Checked
                Me.TrackBarHSL_H.Value = NumericUpDownHSL_H.Value / 3.6
            Case rbHSL_H2.Checked
                Me.TrackBarHSL_H.Value = NumericUpDownHSL_H.Value
            Case rbHSL_H3.Checked
                Me.TrackBarHSL_H.Value = (NumericUpDownHSL_H.Value + 180) / 3.6
            Case rbHSL_H4.Checked
                Me.TrackBarHSL_H.Value = ((NumericUpDownHSL_H.Value + 100) / 2)
            Case rbHSL_H5.Checked
                Me.TrackBarHSL_H.Value = NumericUpDownHSL_H.Value + 50
            Case rbHSL_H9.Checked
                Me.TrackBarHSL_H.Value = NumericUpDownHSL_H.Value / 2.4
        End Select
    End Sub

    ''' <summary>
    ''' Saturation inverse: S9 ÷2.4 and S3 as (v+100)/2, so -50 sets 25.
    ''' </summary>
    Private Sub nv2tb_HSL_S()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_S1.Checked
                Me.TrackBarHSL_S.Value = NumericUpDownHSL_S.Value * 100
            Case rbHSL_S2.Checked
                Me.TrackBarHSL_S.Value = NumericUpDownHSL_S.Value
            Case rbHSL_S3.Checked
                Me.TrackBarHSL_S.Value = (NumericUpDownHSL_S.Value + 100) / 2
            Case rbHSL_S9.Checked
                Me.TrackBarHSL_S.Value = NumericUpDownHSL_S.Value / 2.4
        End Select
    End Sub

    ''' <summary>
    ''' Lightness inverse, matching the saturation one.
    ''' </summary>
    Private Sub nv2tb_HSL_L()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSL_L1.Checked
                Me.TrackBarHSL_L.Value = NumericUpDownHSL_L.Value * 100
            Case rbHSL_L2.Checked
                Me.TrackBarHSL_L.Value = NumericUpDownHSL_L.Value
            Case rbHSL_L3.Checked
                Me.TrackBarHSL_L.Value = (NumericUpDownHSL_L.Value + 100) / 2
            Case rbHSL_L9.Checked
                Me.TrackBarHSL_L.Value = NumericUpDownHSL_L.Value / 2.4
        End Select
    End Sub



    ''' <summary>
    ''' Acts only while NumericHSL_H_Operation is raised, so numbers written by tb2nv_HSL_H do not
    ''' move the track bar back. Order: track bar, then HueLnv, then the colour.
    ''' </summary>
    Private Sub NumericUpDownHSL_H_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownHSL_H.ValueChanged
        If NumericHSL_H_Operation = False Then Exit Sub

        nv2tb_HSL_H()
        HueLnv()
        nv2HSL()
    End Sub

    ''' <summary>
    ''' Same gate for saturation, without the hue step.
    ''' </summary>
    Private Sub NumericUpDownHSL_S_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownHSL_S.ValueChanged
        If NumericHSL_S_Operation = False Then Exit Sub

        nv2tb_HSL_S()
        nv2HSL()
    End Sub

End Class
