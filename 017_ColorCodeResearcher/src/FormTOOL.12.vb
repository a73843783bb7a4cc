' Keeps each color model's three track bars and three numeric boxes in step for CIE XYZ, CIELab,
' YUV and YCbCr, and repaints the preview color from whichever control the user moved. For each
' model, a pair of radio buttons chooses how the numeric boxes are read and written: either as the
' component's own value or as a percentage. The numeric-side routines branch on that choice, while
' the track-bar positions use one fixed scale. An edit flows from the edited control to its
' partner (nv2tb_* or tb2nv_*), then through the model's converter to RGB, Color.FromArgb with
' Alpha(), and Label1ColorChange. Per-control Boolean flags are raised on MouseDown, KeyDown or
' Scroll and lowered on MouseUp or KeyUp. ValueChanged acts only while its flag is up, so values
' written by the partner routine do not echo back. Every conversion routine returns at once while
' the shared init flag is False.
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form


#Region "COLOR SPACE / CIE XYZ"

    ''' <summary>
    ''' Reads the three XYZ numeric boxes, scales them according to the selected radio button, and
    ''' converts the result through XYZcnv.XYZtoRGB into the preview color. Called after nv2tb_XYZ
    ''' by each numeric event handler, so the track bars are already updated when the color changes.
    ''' </summary>
    Private Sub nv2XYZ()
        Dim new_color As Color
        Dim _X As Double = 0
        Dim _Y As Double = 0
        Dim _Z As Double = 0
        Dim c_rgb As RGBcnv.RGB

        ' Shared guard: while init is False, nothing is read or repainted, and the preview keeps
        ' its previous color.
        If (init = False) Then Exit Sub

        ' Select Case True runs the first branch whose radio button is checked. If neither XYZ
        ' button is checked, _X, _Y and _Z stay 0 and those zeros go to the converter.
        Select Case True
            Case rbXYZ_01.Checked
                ' Obtain from coefficient of CIE 1931
                _X = CType(NumericUpDownXYZ_X.Value, Double)
                _Y = CType(NumericUpDownXYZ_Y.Value, Double)
                _Z = CType(NumericUpDownXYZ_Z.Value, Double)

            Case rbXYZ_02.Checked
                ' Obtain from coefficient of CalRGB(from sRGB)
                _X = CType(NumericUpDownXYZ_X.Value / 100, Double) * 0.9505
                _Y = CType(NumericUpDownXYZ_Y.Value / 100, Double)
                _Z = CType(NumericUpDownXYZ_Z.Value / 100, Double) * 1.089

        End Select

        ' Color.FromArgb throws unless each of _Red, _Green and _Blue lies in 0–255, so the
        ' converter's output must already be within that range.
        c_rgb = XYZcnv.XYZtoRGB(_X, _Y, _Z)
        new_color = Color.FromArgb(Alpha(), c_rgb._Red, c_rgb._Green, c_rgb._Blue)
        Label1ColorChange(new_color)

    End Sub

    ''' <summary>
    ''' Moves the XYZ track bars to match the numeric boxes. A track-bar position is a percentage of
    ''' the white-point value in both modes: direct mode divides by the white-point factor, and
    ''' percentage mode copies the value across.
    ''' </summary>
    Private Sub nv2tb_XYZ()


        If (init = False) Then Exit Sub

        Select Case True
            Case rbXYZ_01.Checked
                ' coefficient of CIE 1931
                TrackBarXYZ_X.Value = CType((NumericUpDownXYZ_X.Value * 100) / 0.9505, Integer)
                TrackBarXYZ_Y.Value = CType(NumericUpDownXYZ_Y.Value * 100, Integer)
                TrackBarXYZ_Z.Value = CType((NumericUpDownXYZ_Z.Value * 100) / 1.089, Integer)

            Case rbXYZ_02.Checked
                ' coefficient of CalRGB(from sRGB)
                TrackBarXYZ_X.Value = CType(NumericUpDownXYZ_X.Value, Integer)
                TrackBarXYZ_Y.Value = CType(NumericUpDownXYZ_Y.Value, Integer)
                TrackBarXYZ_Z.Value = CType(NumericUpDownXYZ_Z.Value, Integer)

        End Select


    End Sub


    ' Numeric
    Private Sub NumericUpDownXYZ_X_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownXYZ_X.ValueChanged

        ' MouseWheelで操作する場合は必要
        If NumericXYZ_X_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()
        End If
    End Sub
    ''' <summary>
    ''' All three numeric ValueChanged handlers follow the same rule. They sync only while their
    ''' operation flag is up, which happens between a MouseDown or KeyDown and the matching MouseUp
    ''' or KeyUp on that box. Values written into the box by tb2nv_XYZ therefore do not trigger
    ''' nv2tb_XYZ and start a loop.
    ''' </summary>
    Private Sub NumericUpDownXYZ_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownXYZ_Y.ValueChanged

        ' MouseWheelで操作する場合は必要
        If NumericXYZ_Y_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
    End Sub
    Private Sub NumericUpDownXYZ_Z_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownXYZ_Z.ValueChanged

        ' MouseWheelで操作する場合は必要
        If NumericXYZ_Z_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()
        End If
    End Sub
    ''' <summary>
    ''' Raises the flag so that value changes from the spin buttons made during this press are
    ''' synced while they happen.
    ''' </summary>
    Private Sub NumericUpDownXYZ_X_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_X.MouseDown
        NumericXYZ_X_Operation = True
    End Sub
    Private Sub NumericUpDownXYZ_Y_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Y.MouseDown
        NumericXYZ_Y_Operation = True
    End Sub
    Private Sub NumericUpDownXYZ_Z_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Z.MouseDown
        NumericXYZ_Z_Operation = True
    End Sub

    ''' <summary>
    ''' Runs one final sync for the press, in case no ValueChanged arrived while the flag was up,
    ''' and then lowers the flag.
    ''' </summary>
    Private Sub NumericUpDownXYZ_X_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_X.MouseUp
        If NumericXYZ_X_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
        ' The flag is lowered only after the sync, so the nv2tb_XYZ and nv2XYZ calls above happen
        ' with the flag still up.
        NumericXYZ_X_Operation = False
    End Sub
    Private Sub NumericUpDownXYZ_Y_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Y.MouseUp
        If NumericXYZ_Y_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
        NumericXYZ_Y_Operation = False

    End Sub
    Private Sub NumericUpDownXYZ_Z_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Z.MouseUp
        If NumericXYZ_Z_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
        NumericXYZ_Z_Operation = False

    End Sub
    ''' <summary>
    ''' A wheel change does not go through MouseDown, so the flag stays down and ValueChanged
    ''' ignores the change. This handler therefore syncs without checking the flag.
    ''' </summary>
    Private Sub NumericUpDownXYZ_X_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_X.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_XYZ()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2XYZ()
    End Sub
    Private Sub NumericUpDownXYZ_Y_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Y.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_XYZ()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2XYZ()
    End Sub
    Private Sub NumericUpDownXYZ_Z_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownXYZ_Z.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_XYZ()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2XYZ()

    End Sub
    ''' <summary>
    ''' Keyboard counterpart of MouseDown. It raises the flag so typed or arrow-key changes are
    ''' synced until KeyUp.
    ''' </summary>
    Private Sub NumericUpDownXYZ_X_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_X.KeyDown
        NumericXYZ_X_Operation = True
    End Sub
    Private Sub NumericUpDownXYZ_Y_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_Y.KeyDown
        NumericXYZ_Y_Operation = True
    End Sub
    Private Sub NumericUpDownXYZ_z_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_Z.KeyDown
        NumericXYZ_Z_Operation = True
    End Sub
    ''' <summary>
    ''' Same final sync and lowering of the flag as MouseUp, for changes made with the keyboard.
    ''' </summary>
    Private Sub NumericUpDownXYZ_X_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_X.KeyUp
        If NumericXYZ_X_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
        NumericXYZ_X_Operation = False
    End Sub
    Private Sub NumericUpDownXYZ_Y_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_Y.KeyUp
        If NumericXYZ_Y_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()

        End If
        NumericXYZ_Y_Operation = False
    End Sub
    Private Sub NumericUpDownXYZ_Z_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownXYZ_Z.KeyUp
        If NumericXYZ_Z_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_XYZ()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2XYZ()
        End If
        NumericXYZ_Z_Operation = False

    End Sub
    ' Trackbar
    Private Sub TrackBarXYZ_X_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_X.ValueChanged
        ' TrackBar.ValueChanged also fires when nv2tb_XYZ assigns Value. The check on
        ' OperatingXYZ_X, which only Scroll raises, keeps that assignment from calling tb2nv_XYZ
        ' and overwriting the numeric box the user is editing.
        If OperatingXYZ_X = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_XYZ()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2XYZ()

        End If
    End Sub
    Private Sub TrackBarXYZ_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_Y.ValueChanged
        If OperatingXYZ_Y = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_XYZ()
            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2XYZ()

        End If
    End Sub
    Private Sub TrackBarXYZ_Z_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_Z.ValueChanged
        If OperatingXYZ_Z = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_XYZ()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2XYZ()

        End If
    End Sub
    ''' <summary>
    ''' Scroll marks the start of a user drag or key movement. From now on, ValueChanged on this bar
    ''' pushes its value to the numeric boxes and the preview.
    ''' </summary>
    Private Sub TrackBarXYZ_X_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_X.Scroll
        OperatingXYZ_X = True
    End Sub
    Private Sub TrackBarXYZ_Y_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_Y.Scroll
        OperatingXYZ_Y = True
    End Sub
    Private Sub TrackBarXYZ_Z_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXYZ_Z.Scroll
        OperatingXYZ_Z = True
    End Sub
    ''' <summary>
    ''' Ends the drag for this one bar, so later assignments from the numeric side go through
    ''' silently.
    ''' </summary>
    Private Sub TrackBarXYZ_X_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarXYZ_X.MouseUp

        OperatingXYZ_X = False
    End Sub
    Private Sub TrackBarXYZ_Y_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarXYZ_Y.MouseUp

        OperatingXYZ_Y = False
    End Sub
    Private Sub TrackBarXYZ_Z_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarXYZ_Z.MouseUp

        OperatingXYZ_Z = False
    End Sub
    ''' <summary>
    ''' One handler serves all three bars, so any key release lowers all three XYZ track-bar flags,
    ''' not only the flag of the bar that had focus.
    ''' </summary>
    Private Sub TrackBarXYZ_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarXYZ_X.KeyUp, TrackBarXYZ_Y.KeyUp, TrackBarXYZ_Z.KeyUp
        OperatingXYZ_X = False : OperatingXYZ_Y = False : OperatingXYZ_Z = False
    End Sub

#End Region


#Region "Color Space / CIELab"

    ''' <summary>
    ''' Turns the Lab track-bar positions into L, a and b and repaints the preview. Unlike
    ''' tb2nv_Lab, it does not branch on the radio buttons, because the track-bar scale is the same
    ''' in both modes.
    ''' </summary>
    Private Sub tb2Lab()
        Dim new_color As Color
        Dim _L As Double = 0
        Dim _a As Double = 0
        Dim _b As Double = 0
        Dim b_RGB As Integer, g_RGB As Integer, r_RGB As Integer


        If (init = False) Then Exit Sub

        _L = CType(TrackBarLab_L.Value, Double)

        ' Position 50 is a or b = 0. Below 50 the scale reaches −128 at 0 ((0 − 50) × 256 / 100),
        ' and above 50 it reaches 127 at 100 ((100 − 50) × 254 / 100). This gives the usual
        ' asymmetric a and b range.
        If (TrackBarLab_a.Value < 50) Then
            ' The multiplication is done in Integer before the conversion to Double, so the
            ' division by 100 is exact. For example, position 25 gives −6400 / 100 = −64.0.
            _a = CType((TrackBarLab_a.Value - 50) * 256, Double) / 100
        Else
            _a = CType((TrackBarLab_a.Value - 50) * 254, Double) / 100
        End If
        If (TrackBarLab_b.Value < 50) Then
            _b = CType((TrackBarLab_b.Value - 50) * 256, Double) / 100
        Else
            _b = CType((TrackBarLab_b.Value - 50) * 254, Double) / 100
        End If

        ' LabCnv is called once for each channel with the same L, a and b, giving three separate
        ' conversions for one color.
        r_RGB = LabCnv.LabtoRGB_R(_L, _a, _b)
        g_RGB = LabCnv.LabtoRGB_G(_L, _a, _b)
        b_RGB = LabCnv.LabtoRGB_B(_L, _a, _b)

        new_color = Color.FromArgb(Alpha(), r_RGB, g_RGB, b_RGB)
        Label1ColorChange(new_color)

    End Sub
    ''' <summary>
    ''' Writes the Lab track-bar positions into the numeric boxes in the format chosen by the radio
    ''' buttons. L is copied unchanged in both modes.
    ''' </summary>
    Private Sub tb2nv_Lab()

        If (init = False) Then Exit Sub

        NumericUpDownLab_L.Value = CType(TrackBarLab_L.Value, Decimal)

        Select Case True
            Case rbLab_01.Checked
                If (TrackBarLab_a.Value < 50) Then
                    ' Direct mode shows the same a value that tb2Lab computes. For example,
                    ' position 75 gives 25 × 254 / 100 = 63.5. Each value must lie within the
                    ' numeric box's Minimum and Maximum, or assigning Value throws.
                    NumericUpDownLab_a.Value = CType((TrackBarLab_a.Value - 50) * 256 / 100, Decimal)
                Else
                    NumericUpDownLab_a.Value = CType((TrackBarLab_a.Value - 50) * 254 / 100, Decimal)
                End If
                If (TrackBarLab_b.Value < 50) Then
                    NumericUpDownLab_b.Value = CType((TrackBarLab_b.Value - 50) * 256 / 100, Decimal)
                Else
                    NumericUpDownLab_b.Value = CType((TrackBarLab_b.Value - 50) * 254 / 100, Decimal)
                End If
            Case rbLab_02.Checked

                ' Percentage mode maps 0–100 onto −100 to +100, with 50 as 0. For example,
                ' position 75 shows 50.
                NumericUpDownLab_a.Value = CType(TrackBarLab_a.Value * 2 - 100, Integer)
                NumericUpDownLab_b.Value = CType(TrackBarLab_b.Value * 2 - 100, Integer)
        End Select

        ' Refresh repaints the boxes at once, so they follow the bar during a continuous drag.
        NumericUpDownLab_L.Refresh()
        NumericUpDownLab_a.Refresh()
        NumericUpDownLab_b.Refresh()
    End Sub
    ''' <summary>
    ''' Reads L, a and b from the numeric boxes, converts percentage mode back to real a and b
    ''' values, and repaints the preview through LabCnv.
    ''' </summary>
    Private Sub nv2Lab()
        Dim new_color As Color
        Dim _L As Double = 0
        Dim _a As Double = 0
        Dim _b As Double = 0
        Dim b_RGB As Integer, g_RGB As Integer, r_RGB As Integer

        If (init = False) Then Exit Sub

        _L = CType(NumericUpDownLab_L.Value, Double)
        Select Case True
            Case rbLab_01.Checked
                _a = CType(NumericUpDownLab_a.Value, Double)
                _b = CType(NumericUpDownLab_b.Value, Double)
            Case rbLab_02.Checked
                ' Percentage mode uses the same asymmetric range as the track bar. −100 gives
                ' −128, +100 gives 127, and 50 gives 63.5, which matches what tb2Lab produces for
                ' position 75.
                If NumericUpDownLab_a.Value < 0 Then
                    _a = CType(NumericUpDownLab_a.Value / 100 * 128, Double)
                Else
                    _a = CType(NumericUpDownLab_a.Value / 100 * 127, Double)
                End If
                If NumericUpDownLab_b.Value < 0 Then
                    _b = CType(NumericUpDownLab_b.Value / 100 * 128, Double)
                Else
                    _b = CType(NumericUpDownLab_b.Value / 100 * 127, Double)
                End If
        End Select

        r_RGB = LabCnv.LabtoRGB_R(_L, _a, _b)
        g_RGB = LabCnv.LabtoRGB_G(_L, _a, _b)
        b_RGB = LabCnv.LabtoRGB_B(_L, _a, _b)

        new_color = Color.FromArgb(Alpha(), r_RGB, g_RGB, b_RGB)
        Label1ColorChange(new_color)
    End Sub
    ''' <summary>
    ''' Moves the Lab track bars to match the numeric boxes. It reverses the scaling used in
    ''' tb2nv_Lab, so both sides describe the same color.
    ''' </summary>
    Private Sub nv2tb_Lab()

        If (init = False) Then Exit Sub

        TrackBarLab_L.Value = CType(NumericUpDownLab_L.Value, Integer)

        Select Case True
            Case rbLab_01.Checked
                ' Direct mode reverses the asymmetric scale. −128 gives 0, 0 gives 50, and 127
                ' gives 100. For example, 63.5 gives 63.5 × 100 / 254 + 50 = 75.
                If NumericUpDownLab_a.Value < 0 Then
                    TrackBarLab_a.Value = CType((NumericUpDownLab_a.Value * 100 / 256) + 50, Integer)
                Else
                    TrackBarLab_a.Value = CType((NumericUpDownLab_a.Value * 100 / 254) + 50, Integer)
                End If
                If NumericUpDownLab_b.Value < 0 Then
                    TrackBarLab_b.Value = CType((NumericUpDownLab_b.Value * 100 / 256) + 50, Integer)
                Else
                    TrackBarLab_b.Value = CType((NumericUpDownLab_b.Value * 100 / 254) + 50, Integer)
                End If

            Case rbLab_02.Checked
                ' Percentage mode halves the value after shifting it. 50 gives 75, and an odd
                ' value such as 51 gives 75.5, which rounds to even and becomes 76.
                TrackBarLab_a.Value = CType((NumericUpDownLab_a.Value + 100) / 2, Integer)
                TrackBarLab_b.Value = CType((NumericUpDownLab_b.Value + 100) / 2, Integer)

        End Select

    End Sub
    ''' <summary>
    ''' All Lab numeric handlers below use the same flag scheme as the XYZ handlers, with their own
    ''' NumericLab_*_Operation flags.
    ''' </summary>
    Private Sub NumericUpDownLab_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLab_L.ValueChanged
        If NumericLab_L_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If

    End Sub
    Private Sub NumericUpDownLab_a_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLab_a.ValueChanged
        If NumericLab_a_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If

    End Sub
    Private Sub NumericUpDownLab_b_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLab_b.ValueChanged
        If NumericLab_b_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If

    End Sub

    ''' <summary>
    ''' Raises the flag for the duration of a mouse press on the L box.
    ''' </summary>
    Private Sub NumericUpDownLab_L_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_L.MouseDown
        NumericLab_L_Operation = True
    End Sub
    Private Sub NumericUpDownLab_a_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_a.MouseDown
        NumericLab_a_Operation = True
    End Sub
    Private Sub NumericUpDownLab_b_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_b.MouseDown
        NumericLab_b_Operation = True
    End Sub

    ''' <summary>
    ''' Runs the final sync for the press, then lowers the flag.
    ''' </summary>
    Private Sub NumericUpDownLab_L_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_L.MouseUp
        If NumericLab_L_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_L_Operation = False

    End Sub
    Private Sub NumericUpDownLab_a_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_a.MouseUp
        If NumericLab_a_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_a_Operation = False
    End Sub
    Private Sub NumericUpDownLab_b_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_b.MouseUp
        If NumericLab_b_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_b_Operation = False
    End Sub

    ''' <summary>
    ''' Wheel changes skip MouseDown, so this handler syncs directly instead of relying on
    ''' ValueChanged.
    ''' </summary>
    Private Sub NumericUpDownLab_L_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_L.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_Lab()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2Lab()
    End Sub
    Private Sub NumericUpDownLab_a_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_a.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_Lab()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2Lab()
    End Sub
    Private Sub NumericUpDownLab_b_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownLab_b.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_Lab()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2Lab()
    End Sub

    ''' <summary>
    ''' Raises the flag for keyboard editing of the L box until KeyUp.
    ''' </summary>
    Private Sub NumericUpDownLab_L_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_L.KeyDown
        NumericLab_L_Operation = True
    End Sub
    Private Sub NumericUpDownLab_a_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_a.KeyDown
        NumericLab_a_Operation = True
    End Sub
    Private Sub NumericUpDownLab_b_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_b.KeyDown
        NumericLab_b_Operation = True
    End Sub
    ''' <summary>
    ''' Runs the final sync after a key is released on the L box, then lowers its flag.
    ''' </summary>
    Private Sub NumericUpDownLab_L_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_L.KeyUp
        If NumericLab_L_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_L_Operation = False

    End Sub
    Private Sub NumericUpDownLab_a_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_a.KeyUp
        If NumericLab_a_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_a_Operation = False
    End Sub
    Private Sub NumericUpDownLab_b_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownLab_b.KeyUp
        If NumericLab_b_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_Lab()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2Lab()
        End If
        NumericLab_b_Operation = False

    End Sub

    ''' <summary>
    ''' Runs only during a user scroll, so the track-bar assignments made by nv2tb_Lab do not call
    ''' back into tb2nv_Lab.
    ''' </summary>
    Private Sub TrackBarLab_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarLab_L.ValueChanged
        If OperatingLab_L = True Then

            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_Lab()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2Lab()
        End If
    End Sub
    Private Sub TrackBarLab_a_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarLab_a.ValueChanged
        If OperatingLab_a = True Then

            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_Lab()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2Lab()
        End If

    End Sub
    Private Sub TrackBarLab_b_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarLab_b.ValueChanged
        If OperatingLab_b = True Then

            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_Lab()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2Lab()
        End If
    End Sub
    ''' <summary>
    ''' Raises the drag flag, which allows ValueChanged on this bar to update the numeric boxes and
    ''' the preview.
    ''' </summary>
    Private Sub TrackBarLab_L_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarLab_L.Scroll
        OperatingLab_L = True
    End Sub
    Private Sub TrackBarLab_a_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarLab_a.Scroll
        OperatingLab_a = True
    End Sub
    Private Sub TrackBarLab_b_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarLab_b.Scroll
        OperatingLab_b = True
    End Sub
    ''' <summary>
    ''' Lowers the drag flag for this one bar when the mouse is released.
    ''' </summary>
    Private Sub TrackBarLab_L_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarLab_L.MouseUp

        OperatingLab_L = False
    End Sub
    Private Sub TrackBarLab_a_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarLab_a.MouseUp
        OperatingLab_a = False
    End Sub
    Private Sub TrackBarLab_b_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarLab_b.MouseUp
        OperatingLab_b = False
    End Sub
    ''' <summary>
    ''' Any key release on a Lab bar clears the flags of all three Lab bars at once.
    ''' </summary>
    Private Sub TrackBarLab_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarLab_L.KeyUp, TrackBarLab_a.KeyUp, TrackBarLab_b.KeyUp
        OperatingLab_L = False : OperatingLab_a = False : OperatingLab_b = False
    End Sub

#End Region


#Region "Color System / YUV"

    ''' <summary>
    ''' Turns the YUV track-bar positions into Y in 0–1 and signed U and V, then repaints the
    ''' preview through YUVcnv.YUVtoRGB.
    ''' </summary>
    Private Sub tb2YUV()
        Dim new_color As Color
        Dim _Y As Double = 0
        Dim _U As Double = 0
        Dim _V As Double = 0

        Dim c_rgb As RGBcnv.RGB

        If (init = False) Then Exit Sub


        _Y = CType(TrackBarYUV_Y.Value / 100, Double)
        ' Position 50 is zero chroma. U spans ±0.436 (0 gives −50 × 0.872 / 100 = −0.436) and V
        ' spans ±0.615 (100 gives 50 × 1.23 / 100 = 0.615).
        _U = CType(TrackBarYUV_U.Value - 50, Double) * 0.872 / 100
        _V = CType(TrackBarYUV_V.Value - 50, Double) * 1.23 / 100

        c_rgb = YUVcnv.YUVtoRGB(_Y, _U, _V)
        new_color = Color.FromArgb(Alpha(), c_rgb._Red, c_rgb._Green, c_rgb._Blue)
        Label1ColorChange(new_color)

    End Sub
    ''' <summary>
    ''' Writes the YUV track-bar positions into the numeric boxes, either as the values tb2YUV
    ''' computes or as percentages.
    ''' </summary>
    Private Sub tb2nv_YUV()


        If (init = False) Then Exit Sub

        Select Case True
            Case rbYUV_01.Checked
                ' Direct mode uses the same formulas as tb2YUV, so the boxes show exactly what is
                ' sent to the converter. For example, position 75 on U shows 0.218.
                NumericUpDownYUV_Y.Value = CType(TrackBarYUV_Y.Value / 100, Decimal)
                NumericUpDownYUV_U.Value = CType((TrackBarYUV_U.Value - 50) * 0.872 / 100, Decimal)
                NumericUpDownYUV_V.Value = CType((TrackBarYUV_V.Value - 50) * 1.23 / 100, Decimal)
            Case rbYUV_02.Checked
                NumericUpDownYUV_Y.Value = CType(TrackBarYUV_Y.Value, Integer)
                ' Percentage mode shows Y as 0–100 and U and V as −100 to +100, with 50 on the bar
                ' as 0.
                NumericUpDownYUV_U.Value = CType(TrackBarYUV_U.Value * 2 - 100, Integer)
                NumericUpDownYUV_V.Value = CType(TrackBarYUV_V.Value * 2 - 100, Integer)
        End Select

        NumericUpDownYUV_Y.Refresh()
        NumericUpDownYUV_U.Refresh()
        NumericUpDownYUV_V.Refresh()

    End Sub
    ''' <summary>
    ''' Reads the YUV numeric boxes, turns percentages back into real components, and repaints the
    ''' preview.
    ''' </summary>
    Private Sub nv2YUV()
        Dim new_color As Color
        Dim _Y As Double = 0
        Dim _U As Double = 0
        Dim _V As Double = 0

        Dim c_rgb As RGBcnv.RGB

        If (init = False) Then Exit Sub

        Select Case True
            Case rbYUV_01.Checked
                _Y = CType(NumericUpDownYUV_Y.Value, Double)
                _U = CType(NumericUpDownYUV_U.Value, Double)
                _V = CType(NumericUpDownYUV_V.Value, Double)

            Case rbYUV_02.Checked
                _Y = CType(NumericUpDownYUV_Y.Value / 100, Double)
                ' +100% gives the chroma limits, U = 0.436 and V = 0.615, which match the ends of
                ' the track-bar scale in tb2YUV.
                _U = CType(NumericUpDownYUV_U.Value / 100, Double) * 0.436
                _V = CType(NumericUpDownYUV_V.Value / 100, Double) * 0.615


        End Select

        c_rgb = YUVcnv.YUVtoRGB(_Y, _U, _V)
        new_color = Color.FromArgb(Alpha(), c_rgb._Red, c_rgb._Green, c_rgb._Blue)

        Label1ColorChange(new_color)

    End Sub
    ''' <summary>
    ''' Moves the YUV track bars to match the numeric boxes, reversing the scaling used in
    ''' tb2nv_YUV.
    ''' </summary>
    Private Sub nv2tb_YUV()


        If (init = False) Then Exit Sub

        Select Case True
            Case rbYUV_01.Checked
                TrackBarYUV_Y.Value = CType(NumericUpDownYUV_Y.Value * 100, Integer)
                ' Direct mode example: U = 0.436 gives 0.436 × 100 / 0.872 + 50 = 100, and V =
                ' −0.615 gives −50 + 50 = 0. Results are rounded to Integer and must lie within
                ' the track bar's range.
                TrackBarYUV_U.Value = CType(NumericUpDownYUV_U.Value * 100 / 0.872 + 50, Integer)
                TrackBarYUV_V.Value = CType(NumericUpDownYUV_V.Value * 100 / 1.23 + 50, Integer)
            Case rbYUV_02.Checked
                TrackBarYUV_Y.Value = CType(NumericUpDownYUV_Y.Value, Integer)
                ' Percentage mode shifts the value and halves it. For example, −100 gives 0, 0
                ' gives 50, and 100 gives 100.
                TrackBarYUV_U.Value = CType((NumericUpDownYUV_U.Value + 100) / 2, Integer)
                TrackBarYUV_V.Value = CType((NumericUpDownYUV_V.Value + 100) / 2, Integer)
        End Select

    End Sub

    ''' <summary>
    ''' The YUV numeric handlers use the same flag-gated sync as the other models, here through the
    ''' NumericYUV_*_Operation flags.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownYUV_Y.ValueChanged

        If NumericYUV_Y_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
    End Sub
    Private Sub NumericUpDownYUV_U_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownYUV_U.ValueChanged

        If NumericYUV_U_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If

    End Sub
    Private Sub NumericUpDownYUV_V_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownYUV_V.ValueChanged

        If NumericYUV_V_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If

    End Sub
    ''' <summary>
    ''' Raises the flag for the duration of a mouse press on the Y box.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_Y.MouseDown
        NumericYUV_Y_Operation = True
    End Sub
    Private Sub NumericUpDownYUV_U_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_U.MouseDown
        NumericYUV_U_Operation = True
    End Sub
    Private Sub NumericUpDownYUV_V_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_V.MouseDown
        NumericYUV_V_Operation = True
    End Sub

    ''' <summary>
    ''' Runs the final sync for the press on the Y box, then lowers its flag.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_Y.MouseUp
        If NumericYUV_Y_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_Y_Operation = False

    End Sub
    Private Sub NumericUpDownYUV_U_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_U.MouseUp
        If NumericYUV_U_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_U_Operation = False

    End Sub
    Private Sub NumericUpDownYUV_V_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_V.MouseUp
        If NumericYUV_V_Operation = True Then
            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_V_Operation = False

    End Sub

    ''' <summary>
    ''' Wheel changes bypass the flag, so this handler syncs unconditionally.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_Y.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_YUV()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2YUV()
    End Sub
    Private Sub NumericUpDownYUV_U_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_U.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_YUV()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2YUV()
    End Sub
    Private Sub NumericUpDownYUV_V_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownYUV_V.MouseWheel
        ' NumericUpDownをもとにTrackBarの値を設定
        nv2tb_YUV()

        ' NumericUpDownをもとにLabelColors.BackColorを変更する
        nv2YUV()
    End Sub
    ''' <summary>
    ''' Raises the flag for keyboard editing of the Y box.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_Y.KeyDown
        NumericYUV_Y_Operation = True
    End Sub
    Private Sub NumericUpDownYUV_U_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_U.KeyDown
        NumericYUV_U_Operation = True
    End Sub
    Private Sub NumericUpDownYUV_V_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_V.KeyDown
        NumericYUV_V_Operation = True
    End Sub
    ''' <summary>
    ''' Runs the final sync after a key is released on the Y box, then lowers its flag.
    ''' </summary>
    Private Sub NumericUpDownYUV_Y_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_Y.KeyUp
        If NumericYUV_Y_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_Y_Operation = False
    End Sub
    Private Sub NumericUpDownYUV_U_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_U.KeyUp
        If NumericYUV_U_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_U_Operation = False
    End Sub
    Private Sub NumericUpDownYUV_V_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownYUV_V.KeyUp
        If NumericYUV_V_Operation = True Then

            ' NumericUpDownをもとにTrackBarの値を設定
            nv2tb_YUV()

            ' NumericUpDownをもとにLabelColors.BackColorを変更する
            nv2YUV()
        End If
        NumericYUV_V_Operation = False
    End Sub

    ''' <summary>
    ''' Acts only between Scroll and release, so the assignments made by nv2tb_YUV do not loop back
    ''' into tb2nv_YUV.
    ''' </summary>
    Private Sub TrackBarYUV_Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarYUV_Y.ValueChanged
        If OperatingYUV_Y = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_YUV()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2YUV()

        End If
    End Sub
    Private Sub TrackBarYUV_U_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarYUV_U.ValueChanged
        If OperatingYUV_U = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_YUV()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2YUV()

        End If

    End Sub
    Private Sub TrackBarYUV_V_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarYUV_V.ValueChanged
        If OperatingYUV_V = True Then
            ' TrackBarをもとにNumericUpDownの値を設定
            tb2nv_YUV()

            ' TrackBarをもとにLabelColors.BackColorを設定する
            tb2YUV()

        End If

    End Sub
    ''' <summary>
    ''' Raises the drag flag for the Y bar.
    ''' </summary>
    Private Sub TrackBarYUV_Y_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarYUV_Y.Scroll
        OperatingYUV_Y = True
    End Sub
    Private Sub TrackBarYUV_U_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarYUV_U.Scroll
        OperatingYUV_U = True
    End Sub
    Private Sub TrackBarYUV_V_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarYUV_V.Scroll
        OperatingYUV_V = True
    End Sub
    ''' <summary>
    ''' Lowers the drag flag for the Y bar when the mouse is released.
    ''' </summary>
    Private Sub TrackBarYUV_Y_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYUV_Y.MouseUp

        OperatingYUV_Y = False
    End Sub
    Private Sub TrackBarYUV_U_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYUV_U.MouseUp

        OperatingYUV_U = False
    End Sub
    Private Sub TrackBarYUV_V_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarYUV_V.MouseUp

        OperatingYUV_V = False
    End Sub
    ''' <summary>
    ''' A key release on any YUV bar clears all three YUV drag flags.
    ''' </summary>
    Private Sub TrackBarYUV_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TrackBarYUV_Y.KeyUp, TrackBarYUV_U.KeyUp, TrackBarYUV_V.KeyUp
        OperatingYUV_Y = False : OperatingYUV_U = False : OperatingYUV_V = False
    End Sub

#End Region


#Region "Color Space / YCbCr"

    ''' <summary>
    ''' Turns the YCbCr track-bar positions into Y in 0–1 and Cb and Cr in −0.5 to +0.5, then
    ''' repaints the preview through YCbCrCnv.YCbCr2RGB.
    ''' </summary>
    Private Sub tb2YCbCr()
        Dim new_color As Color
        Dim _Y As Double = 0
        Dim b As Double = 0
        Dim r As Double = 0

        Dim c_rgb As RGBcnv.RGB

        If (init = False) Then Exit Sub


        _Y = CType(TrackBarYCbCr_Y.Value / 100, Double)
        ' Position 50 is zero, 0 is −0.5 and 100 is +0.5. Multiplying by 1.0 leaves the value
        ' unchanged.
        b = CType(TrackBarYCbCr_b.Value - 50, Double) * 1.0 / 100
        r = CType(TrackBarYCbCr_r.Value - 50, Double) * 1.0 / 100

        c_rgb = YCbCrCnv.YCbCr2RGB(_Y, b, r)
        new_color = Color.FromArgb(Alpha(), c_rgb._Red, c_rgb._Green, c_rgb._Blue)
        Label1ColorChange(new_color)

    End Sub
    ''' <summary>
    ''' Writes the YCbCr track-bar positions into the numeric boxes, either as the values tb2YCbCr
    ''' computes or as percentages.
    ''' </summary>
    Private Sub tb2nv_YCbCr()
        If (init = False) Then Exit Sub

        Select Case True
            Case rbYCbCr_01.Checked
                NumericUpDownYCbCr_Y.Value = CType(TrackBarYCbCr_Y.Value / 100, Decimal)
                NumericUpDownYCbCr_b.Value = CType((TrackBarYCbCr_b.Value - 50) * 1.0 / 100, Decimal)
                NumericUpDownYCbCr_r.Value = CType((TrackBarYCbCr_r.Value - 50) * 1.0 / 100, Decimal)
            Case rbYCbCr_02.Checked
                NumericUpDownYCbCr_Y.Value = CType(TrackBarYCbCr_Y.Value, Integer)
                ' Percentage mode shows Cb and Cr as −100 to +100. For example, position 25 shows
                ' −50.
                NumericUpDownYCbCr_b.Value = CType(TrackBarYCbCr_b.Value * 2 - 100, Integer)
                NumericUpDownYCbCr_r.Value = CType(TrackBarYCbCr_r.Value * 2 - 100, Integer)
        End Select

        NumericUpDownYCbCr_Y.Refresh()
        NumericUpDownYCbCr_b.Refresh()
        NumericUpDownYCbCr_r.Refresh()
    End Sub
    ''' <summary>
    ''' Reads the YCbCr numeric boxes, turns percentages back into real components, and repaints the
    ''' preview.
    ''' </summary>
    Private Sub nv2YCbCr()

        Dim new_color As Color
        Dim _Y As Double = 0
        Dim b As Double = 0
        Dim r As Double = 0

        Dim c_rgb As RGBcnv.RGB

        If (init = False) Then Exit Sub

        Select Case True
            Case rbYCbCr_01.Checked
                _Y = CType(NumericUpDownYCbCr_Y.Value, Double)
                b = CType(NumericUpDownYCbCr_b.Value, Double)
                r = CType(NumericUpDownYCbCr_r.Value, Double)

            Case rbYCbCr_02.Checked
                _Y = CType(NumericUpDownYCbCr_Y.Value / 100, Double)
                ' +100% gives 0.5 and −100% gives −0.5, which matches the ends of the track-bar
                ' scale in tb2YCbCr.
                b = CType(NumericUpDownYCbCr_b.Value / 100, Double) * 0.5
                r = CType(NumericUpDownYCbCr_r.Value / 100, Double) * 0.5

        End Select

        ' As with the other models, each channel returned by the converter must lie in 0–255 for
        ' Color.FromArgb to accept it.
        c_rgb = YCbCrCnv.YCbCr2RGB(_Y, b, r)
        new_color = Color.FromArgb(Alpha(), c_rgb._Red, c_rgb._Green, c_rgb._Blue)
        Label1ColorChange(new_color)

    End Sub

#End Region

End Class
