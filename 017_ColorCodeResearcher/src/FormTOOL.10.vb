' Keeps each HSV component's NumericUpDown and TrackBar in step and repaints the sample colour
' from them. The checked radio button of a component picks the unit its numeric field shows, while
' the conversions treat the track bar as a 0 to 100 scale in every mode. A user edit in a numeric
' field flows to nv2tb_* to move the track bar, then (for hue only) to HueVnv, then to nv2HSV to
' rebuild the colour; track-bar input goes the other way through tb2nv_* and tb2HSV. Per-control
' flags raised by mouse, key and scroll events gate the ValueChanged handlers, so values written
' by code into the partner control do not bounce back. Every conversion routine returns at once
' until init is set.
Partial Public Class FormTOOL
    Inherits Form

    ''' <summary>
    ''' Copies the saturation track bar (0 to 100) into the numeric field in the unit of the checked
    ''' mode: S1 a fraction, S2 the same percent, S3 a signed -100 to 100 range, so 30 shows as 0.3,
    ''' 30 or -40. NumericUpDown.Value rejects numbers outside the field's Minimum and Maximum, so
    ''' those limits must fit the mode. With no mode checked the field keeps its value.
    ''' </summary>
    Private Sub tb2nv_HSV_S()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSV_S1.Checked
                Me.NumericUpDownHSV_S.Value = TrackBarHSV_S.Value / 100
            Case rbHSV_S2.Checked
                Me.NumericUpDownHSV_S.Value = TrackBarHSV_S.Value
            Case rbHSV_S3.Checked
                Me.NumericUpDownHSV_S.Value = (TrackBarHSV_S.Value * 2) - 100
        End Select
        Me.NumericUpDownHSV_S.Refresh()
    End Sub

    ''' <summary>
    ''' Same mapping as tb2nv_HSV_S for the value component; a track bar at 75 shows as 0.75, 75 or
    ''' 50.
    ''' </summary>
    Private Sub tb2nv_HSV_V()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSV_V1.Checked
                Me.NumericUpDownHSV_V.Value = TrackBarHSV_V.Value / 100
            Case rbHSV_V2.Checked
                Me.NumericUpDownHSV_V.Value = TrackBarHSV_V.Value
            Case rbHSV_V3.Checked
                Me.NumericUpDownHSV_V.Value = (TrackBarHSV_V.Value * 2) - 100
        End Select
        Me.NumericUpDownHSV_V.Refresh()
    End Sub

    Private Sub nv2HSV()
        If Not init Then Exit Sub
        Dim nv2HSV_select As Integer = 1

#Region "WinFormImplementation"
        If nv2HSV_select = 0 Then

            Dim rgbColor As Color
            Dim c As HsvColor

            Dim H As Single = 0.0
            Dim S As Single = 0.0
            Dim V As Single = 0.0

            Select Case True
                Case rbHSV_H1.Checked
                    H = NumericUpDownHSV_H.Value
                Case rbHSV_H2.Checked
                    H = NumericUpDownHSV_H.Value * 3.6
                Case rbHSV_H3.Checked
                    H = NumericUpDownHSV_H.Value + 180
                Case rbHSV_H4.Checked
                    H = ((NumericUpDownHSV_H.Value + 100) / 2) * 3.6
                Case rbHSV_H5.Checked
                    H = (NumericUpDownHSV_H.Value + 50) * 3.6
            End Select


            Select Case True
                Case rbHSV_S1.Checked
                    S = NumericUpDownHSV_S.Value
                Case rbHSV_S2.Checked
                    S = NumericUpDownHSV_S.Value / 100
                Case rbHSV_S3.Checked
                    S = (NumericUpDownHSV_S.Value + 100) / 200
            End Select

            Select Case True
                Case rbHSV_V1.Checked
                    V = NumericUpDownHSV_V.Value
                Case rbHSV_V2.Checked
                    V = NumericUpDownHSV_V.Value / 100
                Case rbHSV_V3.Checked
                    V = (NumericUpDownHSV_V.Value + 100) / 200
            End Select

            c = New HsvColor(0, 0, 0)
            If H = 360 Then H = 0
            c.H = H : c.S = S : c.V = V
            If H < 0 Or H > 360 Then
                MessageBox.Show("B *** " + H.ToString)
            End If
            rgbColor = HsvColor.ToRgb(c)

            Label1ColorChange(rgbColor)
        Else
#End Region
            Dim color_RGB As RGBcnv.RGB
            Dim color_unite As Color

            Dim HSVx As HSBcnv.HSB

            Dim H As Double = 0.0
            Dim S As Double = 0.0
            Dim V As Double = 0.0
            ' Hue to degrees: H1 is already degrees, H2 a percent (×3.6), H3 a signed -180 to 180
            ' range shifted by 180, H4 a signed -100 to 100 range first brought to 0 to 100, H5 a
            ' signed -50 to 50 range shifted by 50. Example: H4 at 0 gives (0+100)/2 = 50, and 50
            ' × 3.6 = 180 degrees. With no mode checked H stays 0.
            Select Case True
                Case rbHSV_H1.Checked
                    H = NumericUpDownHSV_H.Value
                Case rbHSV_H2.Checked
                    H = NumericUpDownHSV_H.Value * 3.6
                Case rbHSV_H3.Checked
                    H = NumericUpDownHSV_H.Value + 180
                Case rbHSV_H4.Checked
                    H = ((NumericUpDownHSV_H.Value + 100) / 2) * 3.6
                Case rbHSV_H5.Checked
                    H = (NumericUpDownHSV_H.Value + 50) * 3.6
            End Select

            ' Saturation to a 0 to 1 fraction: S1 is already a fraction, S2 a percent, S3 maps
            ' -100 to 100 onto 0 to 1, so -100 gives 0, 0 gives 0.5 and 100 gives 1.
            Select Case True
                Case rbHSV_S1.Checked
                    S = NumericUpDownHSV_S.Value
                Case rbHSV_S2.Checked
                    S = NumericUpDownHSV_S.Value / 100
                Case rbHSV_S3.Checked
                    S = (NumericUpDownHSV_S.Value + 100) / 200
            End Select

            ' Value uses the same three mappings as saturation, so V2 at 40 gives 0.4.
            Select Case True
                Case rbHSV_V1.Checked
                    V = NumericUpDownHSV_V.Value
                Case rbHSV_V2.Checked
                    V = NumericUpDownHSV_V.Value / 100
                Case rbHSV_V3.Checked
                    V = (NumericUpDownHSV_V.Value + 100) / 200
            End Select

            HSVx = New HSBcnv.HSB(0, 0, 0)
            ' 360 degrees is the same hue as 0, so it is folded to 0 before conversion; H2 at 100
            ' or H3 at 180 lands exactly on 360.
            If H = 360 Then H = 0
            HSVx._Hue = H
            HSVx._Saturation = S
            HSVx._Brightness = V
            ' A hue still outside 0 to 360 is only reported in a message box; the conversion below
            ' runs with it anyway.
            If H < 0 Or H > 360 Then
                MessageBox.Show("A *** " + H.ToString)
            End If
            color_RGB = HSBcnv.HSBtoRGB(HSVx._Hue, HSVx._Saturation, HSVx._Brightness)
            ' The form-wide Alpha is reused, so the sample keeps its current transparency while
            ' only the RGB part changes.
            color_unite = Color.FromArgb(Alpha, color_RGB._Red, color_RGB._Green, color_RGB._Blue)
            Label1ColorChange(color_unite)
        End If
    End Sub

#Region "HSV"
    ''' <summary>
    ''' Inverse of the hue mapping in nv2HSV, projecting the numeric field onto the 0 to 100 track
    ''' bar. The result is converted to the Integer track-bar Value, so fractions are rounded: 200
    ''' degrees in H1 gives 55.55… and sets 56. TrackBar.Value also rejects numbers outside its
    ''' Minimum and Maximum.
    ''' </summary>
    Private Sub nv2tb_HSV_H()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSV_H1.Checked
                Me.TrackBarHSV_H.Value = Me.NumericUpDownHSV_H.Value / 3.6
            Case rbHSV_H2.Checked
                Me.TrackBarHSV_H.Value = Me.NumericUpDownHSV_H.Value
            Case rbHSV_H3.Checked
                Me.TrackBarHSV_H.Value = (Me.NumericUpDownHSV_H.Value + 180) / 3.6
            Case rbHSV_H4.Checked
                Me.TrackBarHSV_H.Value = ((Me.NumericUpDownHSV_H.Value + 100) / 2)
            Case rbHSV_H5.Checked
                Me.TrackBarHSV_H.Value = Me.NumericUpDownHSV_H.Value + 50
        End Select
    End Sub

    ''' <summary>
    ''' Saturation inverse: a fraction ×100, a percent unchanged, the signed S3 range as (v+100)/2,
    ''' so -40 sets 30.
    ''' </summary>
    Private Sub nv2tb_HSV_S()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSV_S1.Checked
                Me.TrackBarHSV_S.Value = Me.NumericUpDownHSV_S.Value * 100
            Case rbHSV_S2.Checked
                Me.TrackBarHSV_S.Value = Me.NumericUpDownHSV_S.Value
            Case rbHSV_S3.Checked
                Me.TrackBarHSV_S.Value = (Me.NumericUpDownHSV_S.Value + 100) / 2
        End Select
    End Sub

    Private Sub nv2tb_HSV_V()
        If Not init Then Exit Sub
        Select Case True
            Case rbHSV_V1.Checked
                Me.TrackBarHSV_V.Value = Me.NumericUpDownHSV_V.Value * 100
            Case rbHSV_V2.Checked
                Me.TrackBarHSV_V.Value = Me.NumericUpDownHSV_V.Value
            Case rbHSV_V3.Checked
                Me.TrackBarHSV_V.Value = (Me.NumericUpDownHSV_V.Value + 100) / 2
        End Select
    End Sub

    ''' <summary>
    ''' Acts only while NumericHSV_H_Operation is raised by a mouse or key press on this field, so
    ''' numbers written in by tb2nv_* do not push the track bar back. Order: track bar, then HueVnv,
    ''' then the colour.
    ''' </summary>
    Private Sub NumericUpDownHSV_H_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownHSV_H.ValueChanged
        If NumericHSV_H_Operation = False Then Exit Sub

        nv2tb_HSV_H()
        HueVnv()
        nv2HSV()
    End Sub

    ''' <summary>
    ''' Same gate for saturation; only the hue handlers add the HueVnv step.
    ''' </summary>
    Private Sub NumericUpDownHSV_S_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownHSV_S.ValueChanged
        If NumericHSV_S_Operation = False Then Exit Sub

        nv2tb_HSV_S()
        nv2HSV()
    End Sub

    Private Sub NumericUpDownHSV_V_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownHSV_V.ValueChanged
        If NumericHSV_V_Operation = False Then Exit Sub

        nv2tb_HSV_V()
        nv2HSV()
    End Sub

    ''' <summary>
    ''' Marks the edit as user-driven so ValueChanged and the matching MouseUp act on it.
    ''' </summary>
    Private Sub NumericUpDownHSV_H_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_H.MouseDown
        NumericHSV_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSV_S_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_S.MouseDown
        NumericHSV_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSV_V_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_V.MouseDown
        NumericHSV_V_Operation = True
    End Sub
    ''' <summary>
    ''' On release the same sync runs once more with the final value, then the flag is cleared so
    ''' later changes made by code are ignored again.
    ''' </summary>
    Private Sub NumericUpDownHSV_H_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_H.MouseUp
        If NumericHSV_H_Operation = False Then Exit Sub
        nv2tb_HSV_H()
        HueVnv()
        nv2HSV()
        NumericHSV_H_Operation = False
    End Sub

    Private Sub NumericUpDownHSV_S_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_S.MouseUp
        If NumericHSV_S_Operation = False Then Exit Sub
        nv2tb_HSV_S()
        nv2HSV()
        NumericHSV_S_Operation = False
    End Sub

    Private Sub NumericUpDownHSV_V_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_V.MouseUp
        If NumericHSV_V_Operation = False Then Exit Sub
        nv2tb_HSV_V()
        nv2HSV()
        NumericHSV_V_Operation = False
    End Sub


    ''' <summary>
    ''' Wheel scrolling sets no operation flag, so this handler syncs itself instead of relying on
    ''' ValueChanged. The sync is posted so it runs after the field has applied the wheel step.
    ''' </summary>
    Private Sub NumericUpDownHSV_H_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_H.MouseWheel
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             nv2tb_HSV_H()
                                             HueVnv()
                                             nv2HSV()
                                         End Sub))
    End Sub

    Private Sub NumericUpDownHSV_S_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_S.MouseWheel
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             nv2tb_HSV_S()
                                             nv2HSV()
                                         End Sub))
    End Sub

    Private Sub NumericUpDownHSV_V_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownHSV_V.MouseWheel
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             nv2tb_HSV_V()
                                             nv2HSV()
                                         End Sub))
    End Sub

    ''' <summary>
    ''' A key press raises the same flag as a mouse press, so typed or arrow-key changes count as
    ''' user edits.
    ''' </summary>
    Private Sub NumericUpDownHSV_H_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_H.KeyDown
        NumericHSV_H_Operation = True
    End Sub
    Private Sub NumericUpDownHSV_S_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_S.KeyDown
        NumericHSV_S_Operation = True
    End Sub
    Private Sub NumericUpDownHSV_V_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_V.KeyDown
        NumericHSV_V_Operation = True
    End Sub


    Private Sub NumericUpDownHSV_H_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_H.KeyUp
        If NumericHSV_H_Operation = False Then Exit Sub
        nv2tb_HSV_H()
        HueVnv()
        nv2HSV()
        NumericHSV_H_Operation = False
    End Sub

    Private Sub NumericUpDownHSV_S_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_S.KeyUp
        If NumericHSV_S_Operation = False Then Exit Sub
        nv2tb_HSV_S()
        nv2HSV()
        NumericHSV_S_Operation = False
    End Sub

    Private Sub NumericUpDownHSV_V_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownHSV_V.KeyUp
        If NumericHSV_V_Operation = False Then Exit Sub
        nv2tb_HSV_V()
        nv2HSV()
        NumericHSV_V_Operation = False
    End Sub

#End Region

#Region "TrackBar"
    ''' <summary>
    ''' Acts only while OperatingHSV_H is raised by a Scroll event, so track-bar values written by
    ''' nv2tb_HSV_H do not write back into the numeric field. Hue adds HueVtb before tb2HSV rebuilds
    ''' the colour.
    ''' </summary>
    Private Sub TrackBarHSV_H_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBarHSV_H.ValueChanged
        If OperatingHSV_H = False Then Exit Sub

        tb2nv_HSV_H()
        HueVtb()
        tb2HSV()
    End Sub

    Private Sub TrackBarHSV_S_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBarHSV_S.ValueChanged
        If OperatingHSV_S = False Then Exit Sub

        tb2nv_HSV_S()
        tb2HSV()
    End Sub

    Private Sub TrackBarHSV_V_ValueChanged(sender As Object, e As System.EventArgs) Handles TrackBarHSV_V.ValueChanged
        If OperatingHSV_V = False Then Exit Sub

        tb2nv_HSV_V()
        tb2HSV()
    End Sub

    ''' <summary>
    ''' Scroll comes from mouse or keyboard movement of the bar, which marks the change as
    ''' user-driven.
    ''' </summary>
    Private Sub TrackBarHSV_H_Scroll(sender As Object, e As System.EventArgs) Handles TrackBarHSV_H.Scroll
        OperatingHSV_H = True
    End Sub

    Private Sub TrackBarHSV_S_Scroll(sender As Object, e As System.EventArgs) Handles TrackBarHSV_S.Scroll
        OperatingHSV_S = True
    End Sub

    Private Sub TrackBarHSV_V_Scroll(sender As Object, e As System.EventArgs) Handles TrackBarHSV_V.Scroll
        OperatingHSV_V = True
    End Sub


    ''' <summary>
    ''' Releasing the mouse ends the user operation, so later code-driven changes to the bar pass
    ''' through ValueChanged without effect.
    ''' </summary>
    Private Sub TrackBarHSV_H_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSV_H.MouseUp
        OperatingHSV_H = False
    End Sub
    Private Sub TrackBarHSV_S_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSV_S.MouseUp
        OperatingHSV_S = False
    End Sub
    Private Sub TrackBarHSV_V_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TrackBarHSV_V.MouseUp
        OperatingHSV_V = False
    End Sub

    ''' <summary>
    ''' A key release likewise ends keyboard scrolling.
    ''' </summary>
    Private Sub TrackBarHSV_H_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarHSV_H.KeyUp
        OperatingHSV_H = False
    End Sub
    Private Sub TrackBarHSV_S_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarHSV_S.KeyUp
        OperatingHSV_S = False
    End Sub
    Private Sub TrackBarHSV_V_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarHSV_V.KeyUp
        OperatingHSV_V = False
    End Sub

#End Region

End Class
