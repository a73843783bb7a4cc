' Spreads one colour over every tab of the tool form: alpha and RGB, HSV, HSL, HSI, CMYK, XYZ,
' Lab, YUV, YCbCr and YPbPr, each shown as numeric up-downs paired with track bars. colorValues
' runs the colour through the converter classes and scales each component to the unit picked by
' that component's radio buttons. Per-control flags (Operating*, Numeric*_Operation) leave alone
' whatever control is currently being edited. Each radio-button handler first calls a reset that
' sets the up-down's range and decimals for the new unit, then calls colorValues again with
' Label1.BackColor, so the new range is in place before the value is written.
Partial Public Class FormTOOL
    Inherits Form

    ''' <summary>
    ''' Writes colour c into every up-down and track bar on the form. NumericUpDown.Value and
    ''' TrackBar.Value throw ArgumentOutOfRangeException outside Minimum..Maximum, so every scaled
    ''' value below must fit the range that the matching reset routine set for the chosen unit.
    ''' </summary>
    Private Sub colorValues(ByVal c As System.Drawing.Color)
        ' Nothing is spread before Shown, which spreads Form1's colour: Mono's track bars check
        ' their range while InitializeComponent is still setting it.
        If Not init Then Exit Sub

        '座標値を埋める
        Dim RGBh, RGB2, RGB255 As Integer
        ' RGBc takes the alpha channel, and RGBh, RGB2 and RGB255 take red, green and blue. All
        ' four are 0..255.
        Dim RGBc As Integer
        RGBc = c.A
        RGBh = c.R
        RGB2 = c.G
        RGB255 = c.B

        '数値入力コントロールに代入
        If Not NumericA_Operation Then
            ' With rbALPHA1 checked, both alpha up-downs show the raw 0..255 value. Otherwise only
            ' NumericUpDown_A is written, as a percentage, and NumericUpDown_Ax keeps its old
            ' value.
            If Me.rbALPHA1.Checked Then
                NumericUpDown_A.Value = RGBc
                NumericUpDown_Ax.Value = RGBc
                NumericUpDown_A.Refresh()
                NumericUpDown_Ax.Refresh()
            Else
                ' Percentage of 255. For example, alpha 128 gives 128 / 2.55 ≈ 50.2, and 255 gives
                ' 100.
                NumericUpDown_A.Value = RGBc / 2.55
                NumericUpDown_A.Refresh()
            End If
        End If

        If Not NumericR_Operation Then
            ' Each channel's Numeric*_Operation flag guards its pair of up-downs. While the flag
            ' is set, neither up-down is written, so a value being typed stays as entered.
            NumericUpDown_R.Value = CDec(RGBh)
            NumericUpDown_Rx.Value = CDec(RGBh)   '20170824
            NumericUpDown_R.Refresh()
            NumericUpDown_Rx.Refresh()
        End If
        If Not NumericG_Operation Then
            NumericUpDown_G.Value = CDec(RGB2)
            NumericUpDown_Gx.Value = CDec(RGB2)   '20170824
            NumericUpDown_G.Refresh()
            NumericUpDown_Gx.Refresh()
        End If
        If Not NumericB_Operation Then
            NumericUpDown_B.Value = CDec(RGB255)
            NumericUpDown_Bx.Value = CDec(RGB255)   '20170824
            NumericUpDown_B.Refresh()
            NumericUpDown_Bx.Refresh()
        End If

        ' RGB and alpha track bars always take the raw 0..255 channel, whatever unit the alpha
        ' up-down shows.
        If Not OperatingA Then
            TrackBar_ColorA.Value = RGBc
        End If
        If Not OperatingR Then
            TrackBar_ColorR.Value = RGBh
        End If
        If Not OperatingG Then
            TrackBar_ColorG.Value = RGB2
        End If
        If Not OperatingB Then
            TrackBar_ColorB.Value = RGB255
        End If


        'HSV系 および HSL系 および HSI系 Tab Control
        Dim CnvHSV As New HSBcnv.HSB(0, 0, 0)
        ' The code below treats each hue as degrees (compared with 180, divided by 3.6 for
        ' percent). It treats saturation, brightness, luminance and intensity as 0..1 fractions
        ' (multiplied by 100 for track bars).
        CnvHSV = HSBcnv.RGBtoHSB(c.R, c.G, c.B)
        Dim Hue_V As Double = CnvHSV._Hue
        Dim Brightness As Double = CnvHSV._Brightness
        Dim Saturation As Double = CnvHSV._Saturation

        Dim CnvHSL As New HSLcnv.HSL(0, 0, 0)
        CnvHSL = HSLcnv.RGBtoHSL(c.R, c.G, c.B)
        Dim Hue_L As Double = CnvHSL._Hue
        Dim Luminance_L As Double = CnvHSL._Luminance
        Dim Saturation_L As Double = CnvHSL._Saturation

        Dim CnvHSI As New HsiColor(0, 0, 0)
        ' HsiColor hands back Single components, unlike the Double results of the HSV and HSL
        ' converters.
        CnvHSI = HsiColor.FromRgb(c)
        Dim Hue_I As Single = CnvHSI.H
        Dim Saturation_I As Single = CnvHSI.S
        Dim Intensity_I As Single = CnvHSI.I

#Region "Tab HSV"
        ' Nothing on the HSV tab is written while any of its own six controls is being operated.
        ' The empty Then branch is only that skip.
        If OperatingHSV_H Or OperatingHSV_S Or OperatingHSV_V _
            Or NumericHSV_H_Operation Or NumericHSV_S_Operation Or NumericHSV_V_Operation Then
        Else
            ' The hue of every hue-based tab is also held back while an HSL or HSI control is
            ' being operated. This inner guard wraps only the hue up-down and track bar, so S and
            ' V below still update in that case.
            If OperatingHSL_H Or OperatingHSL_S Or OperatingHSL_L Or NumericHSL_H_Operation Or NumericHSL_S_Operation Or NumericHSL_L_Operation _
                Or OperatingHSI_H Or OperatingHSI_S Or OperatingHSI_I Or NumericHSI_H_Operation Or NumericHSI_S_Operation Or NumericHSI_I_Operation Then
            Else
                If Not NumericHSV_H_Operation Then
                    ' Select Case True runs the first case whose radio button is checked. If none
                    ' is checked, the up-down keeps its value and is only refreshed.
                    Select Case True
                        Case Me.rbHSV_H1.Checked
                            NumericUpDownHSV_H.Value = CDec(Hue_V)
                        Case Me.rbHSV_H2.Checked
                            ' Hue as percent of a turn, for the 0..100 range. For example, 90°
                            ' gives 25.
                            NumericUpDownHSV_H.Value = CDec(Hue_V / 3.6)
                        Case Me.rbHSV_H3.Checked
                            If Hue_V > 180 Then
                                ' Signed degrees for the -180..180 range: hues above 180 become
                                ' hue - 360. For example, 270° gives -90, and exactly 180° stays
                                ' +180.
                                NumericUpDownHSV_H.Value = CDec((360 - Hue_V) * -1)
                            Else
                                NumericUpDownHSV_H.Value = CDec(Hue_V)
                            End If
                        Case Me.rbHSV_H4.Checked
                            If Hue_V > 180 Then
                                ' Signed scale of -100..100: percent doubled, wrapping above 180°.
                                ' For example, 270° gives (100 - 75) * -2 = -50, and 90° gives 25
                                ' * 2 = 50.
                                NumericUpDownHSV_H.Value = CDec((100 - Hue_V / 3.6) * -2)
                            Else
                                NumericUpDownHSV_H.Value = CDec((Hue_V / 3.6) * 2)
                            End If
                        Case Me.rbHSV_H5.Checked
                            If Hue_V > 180 Then
                                ' Signed scale of -50..50. For example, 270° gives (100 - 75) * -1
                                ' = -25, and 90° gives 25.
                                NumericUpDownHSV_H.Value = CDec((100 - Hue_V / 3.6) * -1)
                            Else
                                NumericUpDownHSV_H.Value = CDec(Hue_V / 3.6)
                            End If
                    End Select
                    NumericUpDownHSV_H.Refresh()
                End If
                If Not OperatingHSV_H Then
                    ' Hs_T is the hue as a whole percent. CInt rounds halves to even, so 0.5 steps
                    ' may round down.
                    Dim Hs_T As Integer = CInt(Hue_V / 3.6)
                    ' In the unsigned hue modes the track bar shows the plain percent. The signed
                    ' modes shift it by half a turn, so that 0° sits mid-bar.
                    If Me.rbHSV_H1.Checked = True Or Me.rbHSV_H2.Checked = True Then
                        TrackBarHSV_H.Value = CInt(Hue_V / 3.6)
                    Else
                        ' Maps percent 0..50 to 50..100 and 51..100 to 1..50. For example, 90°
                        ' (25) lands at 75, 270° (75) at 25, and 180° (50) at 100.
                        If Hs_T > 50 Then
                            TrackBarHSV_H.Value = (50 - Hs_T) * -1
                        Else
                            TrackBarHSV_H.Value = Hs_T + 50
                        End If
                    End If
                End If
            End If

            '数値入力コントロールに代入
            If Not NumericHSV_S_Operation Then
                Select Case True
                    Case Me.rbHSV_S1.Checked
                        NumericUpDownHSV_S.Value = CDec(Saturation)
                    Case Me.rbHSV_S2.Checked
                        NumericUpDownHSV_S.Value = CDec(Saturation * 100)
                    Case Me.rbHSV_S3.Checked
                        ' Signed -100..100 scale. Both branches come to Ss - 100. For example,
                        ' saturation 0.25 gives 50 - 100 = -50, and 0.75 gives 150 - 100 = 50.
                        Dim Ss As Integer = CInt(Saturation * 200)
                        If Ss > 100 Then
                            NumericUpDownHSV_S.Value = CDec(Ss - 100)
                        Else
                            NumericUpDownHSV_S.Value = CDec((100 - Ss) * -1)
                        End If
                End Select
                ' Refresh repaints the up-down at once, rather than waiting for the next paint
                ' message.
                NumericUpDownHSV_S.Refresh()
            End If


            '数値入力コントロールに代入
            If Not NumericHSV_V_Operation Then
                Select Case True
                    Case Me.rbHSV_V1.Checked
                        NumericUpDownHSV_V.Value = CDec(Brightness)
                    Case Me.rbHSV_V2.Checked
                        NumericUpDownHSV_V.Value = CDec(Brightness * 100)
                    Case Me.rbHSV_V3.Checked
                        ' Same signed mapping as saturation. For example, brightness 0.6 gives 120
                        ' - 100 = 20.
                        Dim Vs As Integer = CInt(Brightness * 200)
                        If Vs > 100 Then
                            NumericUpDownHSV_V.Value = CDec(Vs - 100)
                        Else
                            NumericUpDownHSV_V.Value = CDec((100 - Vs) * -1)
                        End If
                End Select
                NumericUpDownHSV_V.Refresh()
            End If


            ' These two track bars always take a 0..100 percent, whichever unit their up-downs
            ' show.
            If Not OperatingHSV_S Then TrackBarHSV_S.Value = CInt(Saturation * 100)
            If Not OperatingHSV_V Then TrackBarHSV_V.Value = CInt(Brightness * 100)

        End If
#End Region

#Region "Tab HSL"
        ' The HSL tab follows the HSV pattern, with the same nested guard around hue only. It adds
        ' a 240-based unit (rbHSL_H9, S9, L9).
        If OperatingHSL_H Or OperatingHSL_S Or OperatingHSL_L _
            Or NumericHSL_H_Operation Or NumericHSL_S_Operation Or NumericHSL_L_Operation Then
        Else
            If OperatingHSV_H Or OperatingHSV_S Or OperatingHSV_V Or NumericHSV_H_Operation Or NumericHSV_S_Operation Or NumericHSV_V_Operation _
                Or OperatingHSI_H Or OperatingHSI_S Or OperatingHSI_I Or NumericHSI_H_Operation Or NumericHSI_S_Operation Or NumericHSI_I_Operation Then
            Else
                If Not NumericHSL_H_Operation Then
                    Select Case True
                        Case Me.rbHSL_H1.Checked
                            NumericUpDownHSL_H.Value = CDec(Hue_L)
                        Case Me.rbHSL_H2.Checked
                            NumericUpDownHSL_H.Value = CDec(Hue_L / 3.6)
                        Case Me.rbHSL_H3.Checked
                            If Hue_L > 180 Then
                                NumericUpDownHSL_H.Value = CDec((360 - Hue_L) * -1)
                            Else
                                NumericUpDownHSL_H.Value = CDec(Hue_L)
                            End If
                        Case Me.rbHSL_H4.Checked
                            If Hue_L > 180 Then
                                NumericUpDownHSL_H.Value = CDec((100 - Hue_L / 3.6) * -2)
                            Else
                                NumericUpDownHSL_H.Value = CDec((Hue_L / 3.6) * 2)
                            End If
                        Case Me.rbHSL_H5.Checked
                            If Hue_L > 180 Then
                                NumericUpDownHSL_H.Value = CDec((100 - Hue_L / 3.6) * -1)
                            Else
                                NumericUpDownHSL_H.Value = CDec(Hue_L / 3.6)
                            End If
                        Case Me.rbHSL_H9.Checked
                            ' 240-step hue. For example, 180° gives 50 * 2.4 = 120, and 360° gives
                            ' 240.
                            NumericUpDownHSL_H.Value = CDec((Hue_L / 3.6) * 2.4)
                    End Select
                    NumericUpDownHSL_H.Refresh()
                End If
                If Not OperatingHSL_H Then
                    Dim Hs_T As Integer = CInt(Hue_L / 3.6)
                    ' rbHSL_H9 shares the unsigned track-bar mapping with H1 and H2. Only the
                    ' signed modes get the half-turn shift.
                    If Me.rbHSL_H1.Checked = True Or Me.rbHSL_H2.Checked = True Or Me.rbHSL_H9.Checked = True Then
                        TrackBarHSL_H.Value = CInt(Hue_L / 3.6)
                    Else
                        If Hs_T > 50 Then
                            TrackBarHSL_H.Value = (50 - Hs_T) * -1
                        Else
                            TrackBarHSL_H.Value = Hs_T + 50
                        End If
                    End If
                End If
            End If

            '数値入力コントロールに代入
            If Not NumericHSL_S_Operation Then
                Select Case True
                    Case Me.rbHSL_S1.Checked
                        NumericUpDownHSL_S.Value = CDec(Saturation_L)
                    Case Me.rbHSL_S2.Checked
                        NumericUpDownHSL_S.Value = CDec(Saturation_L * 100)
                    Case Me.rbHSL_S3.Checked
                        ' The signed scale works as for HSV. For example, Saturation_L 0.9 gives
                        ' 180 - 100 = 80.
                        Dim Ss As Integer = CInt(Saturation_L * 200)
                        If Ss > 100 Then
                            NumericUpDownHSL_S.Value = CDec(Ss - 100)
                        Else
                            NumericUpDownHSL_S.Value = CDec((100 - Ss) * -1)
                        End If
                    Case Me.rbHSL_S9.Checked
                        ' 240-step saturation. For example, 0.5 gives 120.
                        NumericUpDownHSL_S.Value = CDec(Saturation_L * 240)
                End Select
                NumericUpDownHSL_S.Refresh()
            End If
            '数値入力コントロールに代入
            If Not NumericHSL_L_Operation Then
                Select Case True
                    Case Me.rbHSL_L1.Checked
                        NumericUpDownHSL_L.Value = CDec(Luminance_L)
                    Case Me.rbHSL_L2.Checked
                        NumericUpDownHSL_L.Value = CDec(Luminance_L * 100)
                    Case Me.rbHSL_L3.Checked
                        ' Luminance uses the same signed mapping. For example, 0.5 gives 100 - 100
                        ' = 0.
                        Dim Ls As Integer = CInt(Luminance_L * 200)
                        If Ls > 100 Then
                            NumericUpDownHSL_L.Value = CDec(Ls - 100)
                        Else
                            NumericUpDownHSL_L.Value = CDec((100 - Ls) * -1)
                        End If
                    Case Me.rbHSL_L9.Checked
                        ' 240-step luminance. For example, 0.25 gives 60.
                        NumericUpDownHSL_L.Value = CDec(Luminance_L * 240)
                End Select
                NumericUpDownHSL_L.Refresh()
            End If

            ' HSL track bars, like HSV's, always take percent of the 0..1 component.
            If Not OperatingHSL_S Then TrackBarHSL_S.Value = CInt(Saturation_L * 100)
            If Not OperatingHSL_L Then TrackBarHSL_L.Value = CInt(Luminance_L * 100)
        End If
#End Region

#Region "Tab HSI"
        ' The HSI tab repeats the HSV layout: it is skipped while any HSI control is being
        ' operated, and its hue is held while an HSV or HSL control is.
        If OperatingHSI_H Or OperatingHSI_S Or OperatingHSI_I _
            Or NumericHSI_H_Operation Or NumericHSI_S_Operation Or NumericHSI_I_Operation Then
        Else
            If OperatingHSV_H Or OperatingHSV_S Or OperatingHSV_V Or NumericHSV_H_Operation Or NumericHSV_S_Operation Or NumericHSV_V_Operation _
                Or OperatingHSL_H Or OperatingHSL_S Or OperatingHSL_L Or NumericHSL_H_Operation Or NumericHSL_S_Operation Or NumericHSL_L_Operation Then
            Else
                If Not NumericHSI_H_Operation Then
                    Select Case True
                        Case Me.rbHSI_H1.Checked
                            NumericUpDownHSI_H.Value = CDec(Hue_I)
                        Case Me.rbHSI_H2.Checked
                            NumericUpDownHSI_H.Value = CDec(Hue_I / 3.6)
                        Case Me.rbHSI_H3.Checked
                            If Hue_I > 180 Then
                                NumericUpDownHSI_H.Value = CDec((360 - Hue_I) * -1)
                            Else
                                NumericUpDownHSI_H.Value = CDec(Hue_I)
                            End If
                        Case Me.rbHSI_H4.Checked
                            If Hue_I > 180 Then
                                ' Hue_I / 36 * 10 equals Hue_I / 3.6, so this branch matches the
                                ' HSV and HSL signed -100..100 mapping. For example, 270 gives
                                ' -50.
                                NumericUpDownHSI_H.Value = CDec((100 - Hue_I / 36 * 10) * -2)
                            Else
                                NumericUpDownHSI_H.Value = CDec(Hue_I / 3.6 * 2)
                            End If
                        Case Me.rbHSI_H5.Checked
                            If Hue_I > 180 Then
                                NumericUpDownHSI_H.Value = CDec((100 - Hue_I / 3.6) * -1)
                            Else
                                NumericUpDownHSI_H.Value = CDec(Hue_I / 3.6)
                            End If
                    End Select
                    NumericUpDownHSI_H.Refresh()
                End If
                If Not OperatingHSI_H Then
                    ' Same half-turn track-bar shift as HSV. For example, Hue_I 90 gives Hs_T 25
                    ' and a track value of 75.
                    Dim Hs_T As Integer = CInt(Hue_I / 3.6)
                    If Me.rbHSI_H1.Checked = True Or Me.rbHSI_H2.Checked = True Then
                        TrackBarHSI_H.Value = CInt(Hue_I / 3.6)
                    Else
                        If Hs_T > 50 Then
                            TrackBarHSI_H.Value = (50 - Hs_T) * -1
                        Else
                            TrackBarHSI_H.Value = Hs_T + 50
                        End If
                    End If
                End If
            End If

            '数値入力コントロールに代入
            If Not NumericHSI_S_Operation Then
                Select Case True
                    Case Me.rbHSI_S1.Checked
                        NumericUpDownHSI_S.Value = CDec(Saturation_I)
                    Case Me.rbHSI_S2.Checked
                        NumericUpDownHSI_S.Value = CDec(Saturation_I * 100)
                    Case Me.rbHSI_S3.Checked
                        ' Signed mapping. For example, Saturation_I 0.1 gives 20 - 100 = -80.
                        Dim Ss As Integer = CInt(Saturation_I * 200)
                        If Ss > 100 Then
                            NumericUpDownHSI_S.Value = CDec(Ss - 100)
                        Else
                            NumericUpDownHSI_S.Value = CDec((100 - Ss) * -1)
                        End If
                End Select
                NumericUpDownHSI_S.Refresh()
            End If
            '数値入力コントロールに代入
            If Not NumericHSI_I_Operation Then
                Select Case True
                    Case Me.rbHSI_I1.Checked
                        NumericUpDownHSI_I.Value = CDec(Intensity_I)
                    Case Me.rbHSI_I2.Checked
                        NumericUpDownHSI_I.Value = CDec(Intensity_I * 100)
                    Case Me.rbHSI_I3.Checked
                        ' Signed mapping. For example, Intensity_I 1 gives 200 - 100 = 100.
                        Dim Im As Integer = CInt(Intensity_I * 200)
                        If Im > 100 Then
                            NumericUpDownHSI_I.Value = CDec(Im - 100)
                        Else
                            NumericUpDownHSI_I.Value = CDec((100 - Im) * -1)
                        End If
                End Select
                NumericUpDownHSI_I.Refresh()
            End If

            If Not OperatingHSI_S Then TrackBarHSI_S.Value = CInt(Saturation_I * 100)
            ' Intensity goes onto its track bar as a 0..100 percent.
            If Not OperatingHSI_I Then TrackBarHSI_I.Value = CInt(Intensity_I * 100)
        End If
#End Region


        'CMYK Tab Control
        Dim CnvCMYK As New CMYK(0, 0, 0, 0)
        ' CMYK components are multiplied by 100 here, so both the up-downs and the track bars work
        ' in percent.
        CnvCMYK = CMYKcnv.RGBtoCMYK(c.R, c.G, c.B)
        Dim CMYK_C As Double = CnvCMYK.Cyan * 100
        Dim CMYK_M As Double = CnvCMYK.Magenta * 100
        Dim CMYK_Y As Double = CnvCMYK.Yellow * 100
        Dim CMYK_K As Double = CnvCMYK.Black * 100

        ' The whole CMYK tab is skipped while any one of its eight controls is being operated, so
        ' the four components are written together or not at all.
        If NumericCMYK_C_Operation Or NumericCMYK_M_Operation Or NumericCMYK_Y_Operation _
        Or NumericCMYK_K_Operation Or OperatingCMYK_C Or OperatingCMYK_M Or OperatingCMYK_Y Or OperatingCMYK_K Then
        Else

            '数値入力コントロールに代入
            NumericUpDownCMYK_C.Value = CDec(CMYK_C)
            NumericUpDownCMYK_M.Value = CDec(CMYK_M)
            NumericUpDownCMYK_Y.Value = CDec(CMYK_Y)
            NumericUpDownCMYK_K.Value = CDec(CMYK_K)
            NumericUpDownCMYK_C.Refresh()
            NumericUpDownCMYK_M.Refresh()
            NumericUpDownCMYK_Y.Refresh()
            NumericUpDownCMYK_K.Refresh()
            'トラックバーへの代入
            TrackBarCMYK_C.Value = CInt(CMYK_C)
            TrackBarCMYK_M.Value = CInt(CMYK_M)
            TrackBarCMYK_Y.Value = CInt(CMYK_Y)
            TrackBarCMYK_K.Value = CInt(CMYK_K)
        End If

        'XYZ系 Tab Control
        Dim XYZ_X As Double = 0
        Dim XYZ_Y As Double = 0
        Dim XYZ_Z As Double = 0
        ' Each XYZ component comes from its own converter call on the same red, green and blue.
        XYZ_X = XYZcnv.RGBtoXYZ_X(c.R, c.G, c.B)
        XYZ_Y = XYZcnv.RGBtoXYZ_Y(c.R, c.G, c.B)
        XYZ_Z = XYZcnv.RGBtoXYZ_Z(c.R, c.G, c.B)

        ' The XYZ tab is written all at once, and only when none of its six controls is being
        ' operated.
        If NumericXYZ_X_Operation Or NumericXYZ_Y_Operation Or NumericXYZ_Z_Operation _
            Or OperatingXYZ_X Or OperatingXYZ_Y Or OperatingXYZ_Z Then
        Else
            '数値入力コントロールに代入
            Select Case True
                Case Me.rbXYZ_01.Checked
                    ' Unit rbXYZ_01 shows the converter's values unscaled.
                    NumericUpDownXYZ_X.Value = CDec(XYZ_X)
                    NumericUpDownXYZ_Y.Value = CDec(XYZ_Y)
                    NumericUpDownXYZ_Z.Value = CDec(XYZ_Z)
                Case Me.rbXYZ_02.Checked
                    ' Unit rbXYZ_02 puts each axis on a 0..100 scale: X is divided by 0.9505, Y is
                    ' taken as is, and Z is divided by 1.089. For example, X 0.47525 gives 50, and
                    ' Z 1.089 gives 100.
                    NumericUpDownXYZ_X.Value = CDec(XYZ_X * 100 / 0.9505)
                    NumericUpDownXYZ_Y.Value = CDec(XYZ_Y * 100)
                    NumericUpDownXYZ_Z.Value = CDec(XYZ_Z * 100 / 1.089)
            End Select
            NumericUpDownXYZ_X.Refresh()
            NumericUpDownXYZ_Y.Refresh()
            NumericUpDownXYZ_Z.Refresh()
            'トラックバーへの代入
            TrackBarXYZ_X.Value = CInt(XYZ_X * 100 / 0.9505)
            TrackBarXYZ_Y.Value = CInt(XYZ_Y * 100)
            TrackBarXYZ_Z.Value = CInt(XYZ_Z * 100 / 1.089)
        End If


        'Lab系 Tab Control
        Dim Lab_L As Double = 0
        Dim Lab_a As Double = 0
        Dim Lab_b As Double = 0
        Lab_L = LabCnv.RGBtoLab_L(c.R, c.G, c.B)
        Lab_a = LabCnv.RGBtoLab_a(c.R, c.G, c.B)
        Lab_b = LabCnv.RGBtoLab_b(c.R, c.G, c.B)

        If NumericLab_L_Operation Or NumericLab_a_Operation Or NumericLab_b_Operation _
            Or OperatingLab_L Or OperatingLab_a Or OperatingLab_b Then
        Else
            '数値入力コントロールに代入
            NumericUpDownLab_L.Value = CDec(Lab_L)
            Select Case True
                Case Me.rbLab_01.Checked
                    NumericUpDownLab_a.Value = CDec(Lab_a)
                    NumericUpDownLab_b.Value = CDec(Lab_b)
                Case Me.rbLab_02.Checked
                    ' Asymmetric scaling onto -100..100: negatives are divided by 128 and
                    ' positives by 127. For example, a = -128 gives -100, a = 127 gives 100, and a
                    ' = -64 gives -50.
                    If Lab_a < 0 Then
                        NumericUpDownLab_a.Value = CDec(Lab_a * 100 / 128)
                    Else
                        NumericUpDownLab_a.Value = CDec(Lab_a * 100 / 127)
                    End If
                    If Lab_b < 0 Then
                        NumericUpDownLab_b.Value = CDec(Lab_b * 100 / 128)
                    Else
                        NumericUpDownLab_b.Value = CDec(Lab_b * 100 / 127)
                    End If
            End Select
            NumericUpDownLab_L.Refresh()
            NumericUpDownLab_a.Refresh()
            NumericUpDownLab_b.Refresh()
            'トラックバーへの代入
            TrackBarLab_L.Value = CInt(Lab_L)
            ' The track bar centres a and b at 50. For example, a = -128 gives 0, a = 0 gives 50,
            ' a = 127 gives 100, and a = -64 gives 25.
            If Lab_a < 0 Then
                TrackBarLab_a.Value = CInt((Lab_a * 50 / 128) + 50)
            Else
                TrackBarLab_a.Value = CInt((Lab_a * 50 / 127) + 50)
            End If
            If Lab_b < 0 Then
                TrackBarLab_b.Value = CInt((Lab_b * 50 / 128) + 50)
            Else
                TrackBarLab_b.Value = CInt((Lab_b * 50 / 127) + 50)
            End If
        End If

        'YUV Tab Control
        Dim CnvYUV As New YUVcnv.YUV(0, 0, 0)
        ' The YUV values are read from the returned structure's _Y, _U and _V fields.
        CnvYUV = YUVcnv.RGBtoYUV(c.R, c.G, c.B)
        Dim YUV_Y As Double = CnvYUV._Y
        Dim YUV_U As Double = CnvYUV._U
        Dim YUV_V As Double = CnvYUV._V

        If NumericYUV_Y_Operation Or NumericYUV_U_Operation Or NumericYUV_V_Operation _
            Or OperatingYUV_Y Or OperatingYUV_U Or OperatingYUV_V Then
        Else
            '数値入力コントロールに代入
            Select Case True
                Case Me.rbYUV_01.Checked
                    ' Unit rbYUV_01 shows the converter's Y, U and V unscaled.
                    NumericUpDownYUV_Y.Value = CDec(YUV_Y)
                    NumericUpDownYUV_U.Value = CDec(YUV_U)
                    NumericUpDownYUV_V.Value = CDec(YUV_V)
                Case Me.rbYUV_02.Checked
                    NumericUpDownYUV_Y.Value = CDec(YUV_Y * 100)
                    ' Unit rbYUV_02 divides U by 0.436 and V by 0.615 before the ×100. For
                    ' example, U = 0.218 gives 50, and V = -0.615 gives -100.
                    NumericUpDownYUV_U.Value = CDec(YUV_U * 100 / 0.436)
                    NumericUpDownYUV_V.Value = CDec(YUV_V * 100 / 0.615)
            End Select
            NumericUpDownYUV_Y.Refresh()
            NumericUpDownYUV_U.Refresh()
            NumericUpDownYUV_V.Refresh()
            'トラックバーへの代入
            TrackBarYUV_Y.Value = CInt(YUV_Y * 100)
            ' U and V are centred at 50 on their track bars. For example, U = 0.436 gives 100, U =
            ' -0.436 gives 0, and U = 0.218 gives 75. Y is a plain percent.
            TrackBarYUV_U.Value = CInt(YUV_U * 50 / 0.436 + 50)
            TrackBarYUV_V.Value = CInt(YUV_V * 50 / 0.615 + 50)
        End If

        'YCbCr Tab Control
        Dim CnvYCbCr As New YCbCrCnv.YCbCr(0, 0, 0)
        CnvYCbCr = YCbCrCnv.RGB2YCbCr(c.R, c.G, c.B)
        Dim YCbCr_Y As Double = CnvYCbCr._Y
        Dim YCbCr_b As Double = CnvYCbCr._Cb
        Dim YCbCr_r As Double = CnvYCbCr._Cr

        If NumericYCbCr_Y_Operation Or NumericYCbCr_b_Operation Or NumericYCbCr_r_Operation _
        Or OperatingYCbCr_Y Or OperatingYCbCr_b Or OperatingYCbCr_r Then
        Else
            '数値入力コントロールに代入 20170824
            Select Case True
                Case Me.rbYCbCr_01.Checked
                    NumericUpDownYCbCr_Y.Value = CDec(YCbCr_Y)
                    NumericUpDownYCbCr_b.Value = CDec(YCbCr_b)
                    NumericUpDownYCbCr_r.Value = CDec(YCbCr_r)
                Case Me.rbYCbCr_02.Checked
                    NumericUpDownYCbCr_Y.Value = CDec(YCbCr_Y * 100)
                    ' Cb and Cr are divided by 0.5 before ×100. For example, Cb = 0.25 gives 50,
                    ' and Cr = -0.5 gives -100.
                    NumericUpDownYCbCr_b.Value = CDec(YCbCr_b * 100 / 0.5)
                    NumericUpDownYCbCr_r.Value = CDec(YCbCr_r * 100 / 0.5)
            End Select
            NumericUpDownYCbCr_Y.Refresh()
            NumericUpDownYCbCr_b.Refresh()
            NumericUpDownYCbCr_r.Refresh()
            'トラックバーへの代入
            TrackBarYCbCr_Y.Value = CInt(YCbCr_Y * 100)
            ' The chroma track bars are centred at 50. For example, Cb = -0.5 gives 0, Cb = 0
            ' gives 50, and Cb = 0.25 gives 75.
            TrackBarYCbCr_b.Value = CInt(YCbCr_b * 50 / 0.5 + 50)
            TrackBarYCbCr_r.Value = CInt(YCbCr_r * 50 / 0.5 + 50)
        End If

        'YPbPr Tab Control
        Dim CnvYPbPr As New YPbPrCnv.YPbPr(0, 0, 0)
        CnvYPbPr = YPbPrCnv.RGB2YPbPr(c.R, c.G, c.B)
        Dim YPbPr_Y As Double = CnvYPbPr._Y
        Dim YPbPr_b As Double = CnvYPbPr._Pb
        Dim YPbPr_r As Double = CnvYPbPr._Pr

        If NumericYPbPr_Y_Operation Or NumericYPbPr_b_Operation Or NumericYPbPr_r_Operation _
        Or OperatingYPbPr_Y Or OperatingYPbPr_b Or OperatingYPbPr_r Then
        Else
            '数値入力コントロールに代入
            Select Case True
                Case Me.rbYPbPr_01.Checked
                    NumericUpDownYPbPr_Y.Value = CDec(YPbPr_Y)
                    NumericUpDownYPbPr_b.Value = CDec(YPbPr_b)
                    NumericUpDownYPbPr_r.Value = CDec(YPbPr_r)
                Case Me.rbYPbPr_02.Checked
                    NumericUpDownYPbPr_Y.Value = CDec(YPbPr_Y * 100)
                    ' Same scaling as YCbCr. For example, Pb = -0.25 gives -50.
                    NumericUpDownYPbPr_b.Value = CDec(YPbPr_b * 100 / 0.5)
                    NumericUpDownYPbPr_r.Value = CDec(YPbPr_r * 100 / 0.5)
            End Select
            NumericUpDownYPbPr_Y.Refresh()
            NumericUpDownYPbPr_b.Refresh()
            NumericUpDownYPbPr_r.Refresh()
            'トラックバーへの代入
            TrackBarYPbPr_Y.Value = CInt(YPbPr_Y * 100)
            ' Pb and Pr are centred at 50 on their track bars. For example, Pr = 0.5 gives 100.
            TrackBarYPbPr_b.Value = CInt(YPbPr_b * 50 / 0.5 + 50)
            TrackBarYPbPr_r.Value = CInt(YPbPr_r * 50 / 0.5 + 50)
        End If

    End Sub

#Region "HSV系 Tab Control"
    ''' <summary>
    ''' Changing the hue unit on the HSV tab first resets the hue up-down to the new range, then
    ''' spreads the colour again. The colour is read back from Label1's background.
    ''' </summary>
    Private Sub rbHSV_Hs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSV_H4.CheckedChanged, rbHSV_H5.CheckedChanged, rbHSV_H3.CheckedChanged, rbHSV_H2.CheckedChanged, rbHSV_H1.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires for the button being unchecked as well as the one being checked.
        ' Returning on the unchecked one makes the reset and refresh run once per switch, after
        ' the new button is already checked.
        If rb.Checked = False Then
            Return
        End If
        ' The reset must come before colorValues. Otherwise the converted hue could fall outside
        ' the old range, for example 270 into -50..50, and setting Value would throw.
        Call rhHSV_H_reset()
        Call colorValues(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' Sets the HSV hue up-down's range to the ranges that colorValues' hue branches produce:
    ''' 0..360, 0..100, -180..180, -100..100 and -50..50.
    ''' </summary>
    Private Sub rhHSV_H_reset()
        ' 0 lies inside every range set below, so switching Minimum and Maximum never clashes with
        ' a stale value.
        Me.NumericUpDownHSV_H.Value = 0
        ' Only the track bar's value is cleared here. Its range is not touched, and colorValues
        ' maps every hue mode onto 0..100.
        Me.TrackBarHSV_H.Value = 0
        ' CheckBox_DecimalPlaces.Tag must hold something CInt can turn into a decimal-place count.
        Me.NumericUpDownHSV_H.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag)
        Select Case True
            Case Me.rbHSV_H1.Checked
                Me.NumericUpDownHSV_H.Minimum = 0
                Me.NumericUpDownHSV_H.Maximum = 360
            Case Me.rbHSV_H2.Checked
                Me.NumericUpDownHSV_H.Minimum = 0
                Me.NumericUpDownHSV_H.Maximum = 100
            Case Me.rbHSV_H3.Checked
                Me.NumericUpDownHSV_H.Minimum = -180
                Me.NumericUpDownHSV_H.Maximum = 180
            Case Me.rbHSV_H4.Checked
                Me.NumericUpDownHSV_H.Minimum = -100
                Me.NumericUpDownHSV_H.Maximum = 100
            Case Me.rbHSV_H5.Checked
                Me.NumericUpDownHSV_H.Minimum = -50
                Me.NumericUpDownHSV_H.Maximum = 50
        End Select
    End Sub
    Private Sub rbHSV_Ss_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSV_S3.CheckedChanged, rbHSV_S2.CheckedChanged, rbHSV_S1.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSV_S_reset()
        Call colorValues(Label1.BackColor)
    End Sub
    ''' <summary>
    ''' Fits the HSV saturation up-down to the chosen unit: a 0..1 fraction, 0..100 percent or
    ''' signed -100..100.
    ''' </summary>
    Private Sub rhHSV_S_reset()
        Me.NumericUpDownHSV_S.Value = 0
        Me.TrackBarHSV_S.Value = 0
        Select Case True
            Case Me.rbHSV_S1.Checked
                ' The fraction unit gets two more decimal places and a 0.01 step, so it shows the
                ' same precision as the percent unit. For example, 0.25 matches 25.
                Me.NumericUpDownHSV_S.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag) + 2
                Me.NumericUpDownHSV_S.Increment = 0.01
                Me.NumericUpDownHSV_S.Minimum = 0
                Me.NumericUpDownHSV_S.Maximum = 1
            Case Me.rbHSV_S2.Checked
                Me.NumericUpDownHSV_S.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag)
                Me.NumericUpDownHSV_S.Increment = 1
                Me.NumericUpDownHSV_S.Minimum = 0
                Me.NumericUpDownHSV_S.Maximum = 100
            Case Me.rbHSV_S3.Checked
                Me.NumericUpDownHSV_S.DecimalPlaces = CInt(CheckBox_DecimalPlaces.Tag)
                Me.NumericUpDownHSV_S.Increment = 1
                Me.NumericUpDownHSV_S.Minimum = -100
                Me.NumericUpDownHSV_S.Maximum = 100
        End Select
    End Sub

    ''' <summary>
    ''' Same pattern for the brightness unit: it ignores the unchecked button, resets through
    ''' rhHSV_V_reset, then spreads Label1.BackColor again.
    ''' </summary>
    Private Sub rbHSV_Vs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSV_V2.CheckedChanged, rbHSV_V3.CheckedChanged, rbHSV_V1.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSV_V_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region

#Region "HSL系 Tab Control"
    ''' <summary>
    ''' The HSL hue handler also covers rbHSL_H9, the 240-based unit. Its reset has to allow 0..240
    ''' for the value written in colorValues.
    ''' </summary>
    Private Sub rbHSL_Hs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSL_H5.CheckedChanged, rbHSL_H4.CheckedChanged, rbHSL_H3.CheckedChanged, rbHSL_H9.CheckedChanged, rbHSL_H2.CheckedChanged, rbHSL_H1.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSL_H_reset()
        Call colorValues(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' HSL saturation unit change, including the 240-based rbHSL_S9. It resets through
    ''' rhHSL_S_reset before spreading the colour again.
    ''' </summary>
    Private Sub rbHSL_Ss_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSL_S1.CheckedChanged, rbHSL_S3.CheckedChanged, rbHSL_S2.CheckedChanged, rbHSL_S9.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSL_S_reset()
        Call colorValues(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' HSL luminance unit change, including rbHSL_L9. It resets before spreading the colour again.
    ''' </summary>
    Private Sub rbHSL_Ls_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSL_L3.CheckedChanged, rbHSL_L9.CheckedChanged, rbHSL_L1.CheckedChanged, rbHSL_L2.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSL_L_reset()
        Call colorValues(Label1.BackColor)
    End Sub

#End Region

#Region "HSI系 Tab Control"
    ''' <summary>
    ''' HSI hue unit change. Like the HSV version, it resets the range before colorValues writes the
    ''' rescaled hue.
    ''' </summary>
    Private Sub rbHSI_Hs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSI_H1.CheckedChanged, rbHSI_H5.CheckedChanged, rbHSI_H4.CheckedChanged, rbHSI_H3.CheckedChanged, rbHSI_H2.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSI_H_reset()
        Call colorValues(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' HSI saturation unit change. It resets before spreading the colour again.
    ''' </summary>
    Private Sub rbHSI_Ss_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSI_S3.CheckedChanged, rbHSI_S1.CheckedChanged, rbHSI_S2.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSI_S_reset()
        Call colorValues(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' HSI intensity unit change. It resets before spreading the colour again.
    ''' </summary>
    Private Sub rbHSI_Is_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHSI_I2.CheckedChanged, rbHSI_I1.CheckedChanged, rbHSI_I3.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhHSI_I_reset()
        Call colorValues(Label1.BackColor)
    End Sub

#End Region

#Region "XYZ系 Tab Control"
    ''' <summary>
    ''' Switching between raw and percent XYZ resets the XYZ controls, then spreads the colour
    ''' again. The track bars stay on the percent scale in both units.
    ''' </summary>
    Private Sub rbXYZs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbXYZ_02.CheckedChanged, rbXYZ_01.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhXYZ_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region

#Region "Lab系 Tab Control"
    ''' <summary>
    ''' Switching the a and b units of Lab resets the Lab controls before spreading the colour
    ''' again, since the raw and -100..100 units need different ranges.
    ''' </summary>
    Private Sub rbLabs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbLab_02.CheckedChanged, rbLab_01.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhLab_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region

#Region "YUV系 Tab Control"
    ''' <summary>
    ''' Switching the YUV units resets the YUV controls, then spreads Label1.BackColor again.
    ''' </summary>
    Private Sub rbYUVs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbYUV_02.CheckedChanged, rbYUV_01.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhYUV_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region

#Region "YCbCr系 Tab Control"
    ''' <summary>
    ''' Switching the YCbCr units resets the YCbCr controls, then spreads Label1.BackColor again.
    ''' </summary>
    Private Sub rbYCbCrs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbYCbCr_01.CheckedChanged, rbYCbCr_02.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhYCbCr_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region

#Region "YPbPr系 Tab Control"
    ''' <summary>
    ''' Switching the YPbPr units resets the YPbPr controls, then spreads Label1.BackColor again.
    ''' </summary>
    Private Sub rbYPbPrs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbYPbPr_02.CheckedChanged, rbYPbPr_01.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = False Then
            Return
        End If
        Call rhYPbPr_reset()
        Call colorValues(Label1.BackColor)
    End Sub
#End Region


End Class
