' Copies the settings form's control states into labels on Form1, then saves them, and paints
' preview samples of the area, carpet and blink appearance. OKcloseProc writes each setting into a
' label's Text or Tag: Booleans and numbers become their string forms, and radio groups become
' short codes. It then calls SaveSetteiXML, so Form1's labels act as the shared store of current
' settings. The Cancel handler copies nothing and calls ReStartProc instead. Every handler returns
' at once while Initialized is False. The paint handlers build brushes and pens from the stored
' colors and opacity fields, and dispose them before returning.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Commits the form by running Area24Set first and then copying every control into its Form1
    ''' label, so Form1 holds the whole new state before SaveSetteiXML runs at the end.
    ''' </summary>
    Private Sub OKcloseProc()
        If Initialized = False Then Exit Sub


        Area24Set()

        ' A Boolean assigned to Text is converted implicitly, so the label holds "True" or
        ' "False"; the other CheckBox and RadioButton assignments below work the same way.
        Form1.LabelAreaClockWork.Text = RadioButtonAreaClockWorkNormal.Checked

        ' Select Case True takes the first radio button that is checked. If none in the group is
        ' checked, no case matches and the label keeps its previous code.
        Select Case True
            Case RadioButtonAreaNZworkZZ.Checked
                Form1.LabelAreaNZwork.Text = "ZZ"
            Case RadioButtonAreaNZworkNR.Checked
                Form1.LabelAreaNZwork.Text = "NR"
            Case RadioButtonAreaNZworkNN.Checked
                Form1.LabelAreaNZwork.Text = "NN"
            Case RadioButtonAreaNZworkZR.Checked
                Form1.LabelAreaNZwork.Text = "ZR"
        End Select


        Form1.LabelCursorClockWork.Text = RadioButtonCursorClockWorkNormal.Checked

        Select Case True
            Case RadioButtonCursorNZworkZZ.Checked
                Form1.LabelCursorNZwork.Text = "ZZ"
            Case RadioButtonCursorNZworkNR.Checked
                Form1.LabelCursorNZwork.Text = "NR"
            Case RadioButtonCursorNZworkNN.Checked
                Form1.LabelCursorNZwork.Text = "NN"
            Case RadioButtonCursorNZworkZR.Checked
                Form1.LabelCursorNZwork.Text = "ZR"
        End Select

        ' s2 stays empty when neither Third radio is checked. The three parts are joined with no
        ' separator: if CycleMeter prints as 3, the repeat count is 2 and Third1 is checked, the
        ' label becomes "321".
        Dim s2 As String = ""
        Select Case True
            Case RadioButtonThird0.Checked
                s2 = "0"
            Case RadioButtonThird1.Checked
                s2 = "1"
        End Select
        Form1.LabelCycleMeter.Text = CycleMeter.ToString & CStr(NumericUpDownCycleRepeat.Value) & s2

        ' Label_miliSec holds seconds as text, parsed with CSng and scaled to whole milliseconds;
        ' for example "0.25" becomes 250. A text that does not parse as a number throws here,
        ' before anything is saved.
        Form1.LabelmiliSec.Text = CInt(CSng(Label_miliSec.Text) * 1000)
        Form1.LabelnanoSec.Text = CInt(Label_nanoSec.Text)

        Form1.Labelspeed.Text = NumericUpDown_speed.Value.ToString()
        Form1.LabelidouRyou.Text = HScrollBar_idouRyou.Value
        Form1.Labelthrough.Text = NumericUpDown_through.Value.ToString()

        Form1.LabelOpacity1.Text = HScrollBar_Opacity1.Value
        Form1.LabelOpacity2.Text = HScrollBar_Opacity2.Value
        Form1.LabelOpacity3.Text = HScrollBar_Opacity3.Value
        Form1.LabelOpacity4.Text = HScrollBar_Opacity4.Value
        Form1.LabelOpacity5.Text = HScrollBar_Opacity5.Value
        ' The sixth opacity goes into the Tag of LabelMacroColor because that label's Text is used
        ' for the macro color's ARGB value.
        Form1.LabelMacroColor.Tag = HScrollBar_Opacity6.Value

        Form1.LabelcarpetNorm.Text = CheckBoxCarpetNorm.Checked
        Form1.LabelGijiDeka.Text = CheckBoxGijiDeka.Checked
        Form1.LabelCyclePattern.Text = ComboBoxCyclePattern.SelectedIndex

        Form1.LabelWarpSW.Text = CheckBoxWarp.Checked

        Form1.LabelCarpetSound.Text = CheckBoxSoundCarpet.Checked
        Form1.LabelCursorSound.Text = CheckBoxSoundCursor.Checked
        Form1.LabelMacroSound.Text = CheckBoxSoundMacro.Checked
        Form1.LabelAreaSound.Text = CheckBoxSoundArea.Checked


        ' ToArgb packs alpha, red, green and blue into one signed Integer, so the label holds a
        ' decimal that can be negative; for example, opaque black is stored as -16777216.
        Form1.LabelCursorColor.Text = CursorColor.ToArgb
        Form1.LabelMacroColor.Text = MacroColor.ToArgb

        Form1.LabelBrinkSlower.Text = NumericUpDown_brinkSlower.Value.ToString
        Form1.LabelLineSlower.Text = NumericUpDown_lineSlower.Value.ToString
        Form1.LabelScannerSlower.Text = NumericUpDown_ScannerSlower.Value.ToString
        Form1.LabelMacroSlower.Text = NumericUpDown_MacroSlower.Value.ToString
        Form1.LabelMacroCharPts.Text = NumericUpDownMacroCharPts.Value.ToString

        Form1.LabelpercaVol.Text = TrackBar_perca.Value.ToString
        Form1.LabelpercoVol.Text = TrackBar_perco.Value.ToString
        Form1.LabelorganVol.Text = TrackBar_organ.Value.ToString

        Form1.LabelCarpetColor.Text = CarpetColor.ToArgb

        Form1.LabelAreaColor.Text = AreaColor.ToArgb
        Form1.LabelUFOsColor.Text = UFOsColor.ToArgb
        Form1.LabelMacroColor.Text = MacroColor.ToArgb

        Form1.LabelLineWidth.Text = NumericUpDown_LineWidth.Value.ToString
        Form1.LabelClickDepth.Text = NumericUpDown_ClickDepth.Value.ToString
        Form1.LabelClickDepth2.Text = NumericUpDown_ClickDepth2.Value.ToString


        Form1.LabelAreaLineColor.Text = AreaLineColor.ToArgb

        Form1.LabelCursorForeColor.Text = CursorForeColor.ToArgb
        Form1.LabelUFOsForeColor.Text = UFOsForeColor.ToArgb
        Form1.LabelMacroForeColor.Text = MacroForeColor.ToArgb


        Form1.LabelMacroLine.Text = MacroLineColor.ToArgb
        ' Text and Tag of one label carry two settings: the macro line color as ARGB, and the
        ' macro line width.
        Form1.LabelMacroLine.Tag = NumericUpDownMacroLineWidth.Value.ToString

        Form1.LabelMacroSWs.Text = CheckBoxMacroNumberingSW.Checked
        ' The numbering switch goes in Text and the warp switch goes in Tag of the same label.
        Form1.LabelMacroSWs.Tag = CheckBoxMacroWarpSW.Checked

        Form1.LabelUFOsize.Text = HScrollBar_UFOsize.Value

        Form1.LabelRectFill.Text = CheckBoxRectFill.Checked


        Form1.Label_CursolScaner.Text = CursolScanerSW
        Form1.Label_AfterScaner.Text = AfterScanerSW
        Form1.LabelUFOslower.Text = NumericUpDown_UFOslower.Value.ToString
        Form1.LabelUFOshape.Text = UFOshape
        Form1.LabelMouseCursorMover.Text = CheckBoxMouseCursorMover.Checked
        Form1.LabelUFOcenter.Text = TrackBarUFOcenter.Value

        'area
        Form1.Label_Area1Tate.Text = NumericUpDown_Area1Tate.Value.ToString
        Form1.Label_Area1Yoko.Text = NumericUpDown_Area1Yoko.Value.ToString
        Form1.Label_Area2Tate.Text = NumericUpDown_Area2Tate.Value.ToString
        Form1.Label_Area2Yoko.Text = NumericUpDown_Area2Yoko.Value.ToString


        ' The index of the selected settings tab is stored alongside the settings.
        Form1.LabelsettingTabSelectedIdx.Text = TabControl1.SelectedIndex


        Form1.LabelAreaButtonsDisp.Text = CheckBox_AreaButtonsDisp.Checked
        Form1.LabelAreaMessageDisp.Text = CheckBox_AreaMessageDisp.Checked
        Form1.LabelAreaRoadZigZag.Text = RadioButton_AreaRoadZigZag.Checked
        Form1.LabelCursorRoadZigZag.Text = RadioButton_CursorRoadZigZag.Checked
        Form1.LabelScanModeRough.Text = RadioButton_ScanModeRough.Checked

        Form1.LabelUFOSpeedMeter.Text = CheckBoxUFOSpeedMeter.Checked
        Form1.LabelCarpetSpeedMeter.Text = CheckBoxCarpetSpeedMeter.Checked
        Form1.LabelCarpetMessageDisp.Text = CheckBoxCarpetMessageDisp.Checked

        ' The two corner points of the screen size are copied as the Decimal values of their
        ' NumericUpDown controls.
        Form1.LabelMyScreenSizeP1x.Text = NumericUpDownP1x.Value
        Form1.LabelMyScreenSizeP1y.Text = NumericUpDownP1y.Value
        Form1.LabelMyScreenSizeP2x.Text = NumericUpDownP2x.Value
        Form1.LabelMyScreenSizeP2y.Text = NumericUpDownP2y.Value

        Form1.LabelSettingsAllowToEndUser.Text = CheckBoxSettingsAllowToEndUser.Checked
        Form1.LabelCyclePatternSW.Text = CheckBoxCyclePatternSW.Checked

        Form1.Label_SelectedAreaSW.Text = CheckBox_SelectedAreaSW.Checked
        Form1.Label_MovingLimitCarpet.Text = CheckBox_MovingLimitCarpet.Checked
        Form1.Label_ClickMouseUP.Text = CheckBox_ClickMouseUP.Checked
        Form1.Label_PrecisionTimerSW.Text = CheckBoxPrecisionTimer.Checked

        ' The arrow, triangle, cuneiform and none choices are stored as the codes A, T, C and N.
        ' The XROS group and the cursor character group below use the same codes.
        Select Case True
            Case RadioButtonCharPLUS_Arrow.Checked
                Form1.LabelUFOplusChar.Text = "A"
            Case RadioButtonCharPLUS_Triangle.Checked
                Form1.LabelUFOplusChar.Text = "T"
            Case RadioButtonCharPLUS_Cuneiform.Checked
                Form1.LabelUFOplusChar.Text = "C"
            Case RadioButtonCharPLUS_None.Checked
                Form1.LabelUFOplusChar.Text = "N"
        End Select

        Form1.LabelUFOplusBigger.Text = CheckBoxCharPLUS_Bigger.Checked
        Form1.LabelUFOplusCentering.Text = CheckBoxCharPLUS_Centering.Checked

        Select Case True
            Case RadioButtonCharXROS_Arrow.Checked
                Form1.LabelUFOxrosChar.Text = "A"
            Case RadioButtonCharXROS_Triangle.Checked
                Form1.LabelUFOxrosChar.Text = "T"
            Case RadioButtonCharXROS_Cuneiform.Checked
                Form1.LabelUFOxrosChar.Text = "C"
            Case RadioButtonCharXROS_None.Checked
                Form1.LabelUFOxrosChar.Text = "N"
        End Select

        Form1.LabelUFOxrosBigger.Text = CheckBoxCharXROS_Bigger.Checked
        Form1.LabelUFOxrosCentering.Text = CheckBoxCharXROS_Centering.Checked

        Form1.LabelCursorShapeL.Text = CursorShapeL
        Form1.LabelCursorShapeS.Text = CursorShapeS

        Select Case True
            Case RadioButtonCursorCharArrow.Checked
                Form1.LabelCursorChar.Text = "A"
            Case RadioButtonCursorCharTriangle.Checked
                Form1.LabelCursorChar.Text = "T"
            Case RadioButtonCursorCharCuneiform.Checked
                Form1.LabelCursorChar.Text = "C"
            Case RadioButtonCursorCharNone.Checked
                Form1.LabelCursorChar.Text = "N"
        End Select

        Form1.LabelCursorCharBigger.Text = CheckBoxCursorCharBigger.Checked

        Select Case True
            Case RadioButtonArrowsDriverAuto.Checked
                Form1.LabelArrowsDriver.Text = "Auto"
            Case RadioButtonArrowsDriverManual.Checked
                Form1.LabelArrowsDriver.Text = "Manual"
        End Select

        Select Case True
            Case RadioButtonAreaDriverAuto.Checked
                Form1.LabelAreaDriver.Text = "Auto"
            Case RadioButtonAreaDriverManual.Checked
                Form1.LabelAreaDriver.Text = "Manual"
        End Select

        ' txA, txC and txM are stored as they are, with no conversion.
        Form1.LabelClicksAreaSWs.Text = txA
        Form1.LabelClicksCrsrSWs.Text = txC
        Form1.LabelClicksMacroSWs.Text = txM

        ' The transmission choice is stored as the digit 1, 2, 4 or 8.
        Select Case True
            Case RadioButtonTransmission1.Checked
                Form1.LabelTransmission.Text = "1"
            Case RadioButtonTransmission2.Checked
                Form1.LabelTransmission.Text = "2"
            Case RadioButtonTransmission4.Checked
                Form1.LabelTransmission.Text = "4"
            Case RadioButtonTransmission8.Checked
                Form1.LabelTransmission.Text = "8"
        End Select

        Form1.LabelUFOSpeedMeterColor.Text = UFOsSpeedmeterColor.ToArgb
        Form1.LabelCarpetSpeedMeterColor.Text = CarpetSpeedmeterColor.ToArgb
        Form1.LabelCarpetMessageColor.Text = CarpetMessageColor.ToArgb


        Select Case True
            Case RadioButtonAreaMsgTL.Checked
                Form1.LabelAreaMesgAlign.Text = "TL"
            Case RadioButtonAreaMsgBL.Checked
                Form1.LabelAreaMesgAlign.Text = "BL"
            Case RadioButtonAreaMsgTR.Checked
                Form1.LabelAreaMesgAlign.Text = "TR"
            Case RadioButtonAreaMsgBR.Checked
                Form1.LabelAreaMesgAlign.Text = "BR"
        End Select

        ' This runs after every label has been assigned, so anything it reads from these labels is
        ' already current.
        SaveSetteiXML()

    End Sub


    ''' <summary>
    ''' Cancel calls ReStartProc and writes nothing to Form1, so the labels keep the values from the
    ''' last commit.
    ''' </summary>
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        If Initialized = False Then Exit Sub
        ReStartProc()
    End Sub


    ''' <summary>
    ''' Draws a black one-pixel outline of the w by h field sizes, not the label's own size.
    ''' Subtracting 1 keeps the right and bottom edges inside a w by h area, because DrawRectangle
    ''' covers width+1 by height+1 pixels.
    ''' </summary>
    Private Sub LabelCarpetWHsample_Paint(sender As Object, e As PaintEventArgs)
        If Initialized = False Then Exit Sub

        With LabelCarpetWHsample
            Dim p As New Pen(Brushes.Black, 1)
            e.Graphics.DrawRectangle(p, 0, 0, w - 1, h - 1)
            p.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Previews an area: the label takes the line color, or it draws a top line and a left line and
    ''' fills the rest with the area color.
    ''' </summary>
    Private Sub LabelAreaSimulationSample_Paint(sender As Object, e As PaintEventArgs)
        If Initialized = False Then Exit Sub

        With LabelAreaSimulatoinSample

            ' Opacity is multiplied by 2.55 to give the alpha value, so 40 gives 102. FromArgb
            ' accepts alpha only from 0 to 255, so opacity is expected to stay between 0 and 100.
            Dim sb2 As New SolidBrush(Color.FromArgb(opacity2 * 2.55, AreaColor.R, AreaColor.G, AreaColor.B))
            Dim sb5 As New SolidBrush(Color.FromArgb(opacity5 * 2.55, AreaLineColor.R, AreaLineColor.G, AreaLineColor.B))
            Dim p As New Pen(sb5, NumericUpDown_LineWidth.Value)

            ' With fill on, the sample becomes one solid block in the line color at the fifth
            ' opacity, and no lines are drawn.
            If CheckBoxRectFill.Checked Then
                .BackColor = Color.FromArgb(opacity5 * 2.55, AreaLineColor.R, AreaLineColor.G, AreaLineColor.B)
            Else
                .BackColor = Color.Transparent
                ' A pen strokes along the centre of its path, so placing the line at half the
                ' width puts its band at rows 0 to width. With width 4, the line sits at y=2,
                ' covers rows 0 to 4, and the fill starts at (4,4).
                e.Graphics.DrawLine(p, 0, NumericUpDown_LineWidth.Value / 2, .Width, NumericUpDown_LineWidth.Value / 2)
                ' When the label is no taller than the line width, only the top line is drawn; the
                ' left line and the fill are skipped because their height would be zero or
                ' negative.
                If .Height - NumericUpDown_LineWidth.Value > 0 Then
                    e.Graphics.DrawLine(p, NumericUpDown_LineWidth.Value / 2, NumericUpDown_LineWidth.Value,
                             NumericUpDown_LineWidth.Value / 2, .Height)
                    e.Graphics.FillRectangle(sb2, NumericUpDown_LineWidth.Value, NumericUpDown_LineWidth.Value,
                                     .Width - NumericUpDown_LineWidth.Value,
                                     .Height - NumericUpDown_LineWidth.Value)
                End If
            End If

            sb2.Dispose()
            sb5.Dispose()
            p.Dispose()
        End With
    End Sub


    ''' <summary>
    ''' Previews the carpet: it fills and outlines a rectangle of (w+wm) by (h+hm) in the carpet
    ''' color, then draws the label's own text at the top left in the message color, both at the
    ''' third opacity.
    ''' </summary>
    Private Sub LabelCarpetAreaSample_Paint(sender As Object, e As PaintEventArgs)
        If Initialized = False Then Exit Sub

        With LabelCarpetAreaSample
            Dim sb As New SolidBrush(Color.FromArgb(opacity3 * 2.55, CarpetMessageColor.R, CarpetMessageColor.G, CarpetMessageColor.B))
            Dim sb2 As New SolidBrush(Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B))
            Dim p As New Pen(sb2, 1)

            ' wm and hm are added to the w and h fields, so this sample can be larger than the
            ' outline drawn by LabelCarpetWHsample.
            Dim w2 As Integer = w + wm
            Dim h2 As Integer = h + hm


            h2 -= 1  'pen wide is 1pix

            w2 -= 1  'pen wide is 1pix


            e.Graphics.FillRectangle(sb2, 0, 0, w2, h2)
            e.Graphics.DrawRectangle(p, 0, 0, w2, h2)
            e.Graphics.DrawString(.Text, .Font, sb, New Point(0, 0))

            sb.Dispose()
            sb2.Dispose()
            p.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Previews the blink state. When CarpetBlinkSW is on, the sample is filled and outlined in the
    ''' carpet color and the speed meter and message labels can show. When it is off, the fill is
    ''' transparent, the outline is dashed black, and both labels are hidden.
    ''' </summary>
    Private Sub PanelCarpetBlinkSample_Paint(sender As Object, e As PaintEventArgs)
        If Initialized = False Then Exit Sub

        With PanelCarpetBlinkSample
            Dim sb As SolidBrush = New SolidBrush(Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B))
            Dim p As Pen = New Pen(Brushes.Black, 1)

            Dim h2 As Integer = h
            Dim w2 As Integer = w

            h2 -= 1

            w2 -= 1  'pen wide is 1pix


            If CarpetBlinkSW Then
                ' The black pen is disposed before a pen of the carpet brush replaces it, so the
                ' first pen is not left undisposed.
                p.Dispose()
                p = New Pen(sb, 1)

                ' When the switch is on but a checkbox is off, that label's visibility and color
                ' are left unchanged, so an earlier paint can still show it.
                If CheckBoxCarpetSpeedMeter.Checked Then
                    LabelCarpetSpeedmeter.BackColor = Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B)
                    LabelCarpetSpeedmeter.Visible = True
                End If
                If CheckBoxCarpetMessageDisp.Checked Then
                    LabelCarpetMessage.BackColor = Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B)
                    ' The message is placed in the bottom-right corner; with a 200 by 100 panel
                    ' and a 50 by 20 label it goes to (150,80).
                    LabelCarpetMessage.Location = New Point(PanelCarpetBlinkSample.Width - LabelCarpetMessage.Width,
                                                            PanelCarpetBlinkSample.Height - LabelCarpetMessage.Height)
                    LabelCarpetMessage.Visible = True
                End If

            Else
                ' The carpet brush is disposed before the transparent brush replaces it. The
                ' existing black pen is kept but made dashed, so the off state shows only a dashed
                ' outline.
                sb.Dispose()
                sb = New SolidBrush(Color.Transparent)
                p.DashStyle = Drawing2D.DashStyle.Dash
                LabelCarpetSpeedmeter.BackColor = Color.Transparent
                LabelCarpetSpeedmeter.Visible = False
                LabelCarpetMessage.BackColor = Color.Transparent
                LabelCarpetMessage.Visible = False

            End If

            e.Graphics.FillRectangle(sb, 0, 0, w2, h2)
            e.Graphics.DrawRectangle(p, 0, 0, w2, h2)


            ' This disposes whichever brush and pen the branch above left in sb and p.
            sb.Dispose()
            p.Dispose()
        End With
    End Sub


End Class
