' Keeps the application's numbered settings array settei in step with hidden labels on Form1,
' turns some of those texts into typed runtime fields and timer intervals, and writes them to the
' XML settings store. Saving runs SaveSetteiXML → settingsOut (which first calls
' CyclePatternCustomOut) → Settings.SaveToXmlFile → Form1.ReadSetteiXML, while settingsInn copies
' array to labels to fields the other way. The settei array, the Initialized flag and Form1's
' labels are shared by all of these steps. The remaining handlers show help text, open an overview
' page and the mouse control panel, and size the cursor preview label.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each settei slot to its Form1 label by fixed index, then parses selected labels into
    ''' typed fields. The index for each label here must match the one used in settingsOut, or a
    ''' save and reload would move values between labels.
    ''' </summary>
    Private Sub settingsInn()
        ' Does nothing while Initialized is False, as do the other methods guarded the same way.
        If Not Initialized Then Exit Sub
        Form1.LabelmiliSec.Text = settei(0)
        Form1.LabelnanoSec.Text = settei(1)
        Form1.Labelspeed.Text = settei(2)
        Form1.LabelidouRyou.Text = settei(4)
        Form1.Labelthrough.Text = settei(5)
        Form1.LabelOpacity1.Text = settei(7)
        Form1.LabelAreaClockWork.Text = settei(8)
        Form1.LabelcarpetNorm.Text = settei(9)
        Form1.LabelCursorSound.Text = settei(10)
        Form1.LabelGijiDeka.Text = settei(11)
        Form1.LabelCyclePattern.Text = settei(12)
        Form1.LabelCycleCROSS.Text = settei(13)
        Form1.LabelCycleMeter.Text = settei(14)
        Form1.LabelOpacity2.Text = settei(15)
        Form1.LabelOpacity3.Text = settei(16)
        Form1.LabelWarpSW.Text = settei(17)
        Form1.LabelOpacity4.Text = settei(18)
        Form1.LabelCarpetSound.Text = settei(19)
        Form1.LabelCursorColor.Text = settei(20)
        Form1.LabelBrinkSlower.Text = settei(21)
        Form1.LabelpercoVol.Text = settei(22)
        Form1.LabelorganVol.Text = settei(23)
        Form1.LabelCarpetColor.Text = settei(24)
        Form1.LabelAreaColor.Text = settei(25)
        Form1.LabelUFOsColor.Text = settei(26)
        Form1.LabelArea2or4.Text = settei(27)
        Form1.Label4CorNZ.Text = settei(28)
        Form1.LabelAreaNZwork.Text = settei(29)
        Form1.LabelLineWidth.Text = settei(30)
        Form1.LabelClickDepth.Text = settei(31)
        Form1.LabelAreaLineColor.Text = settei(32)
        Form1.LabelCursorForeColor.Text = settei(33)
        Form1.LabelUFOsForeColor.Text = settei(34)
        Form1.LabelOpacity5.Text = settei(35)
        Form1.LabelpercaVol.Text = settei(36)
        Form1.LabelUFOsize.Text = settei(37)
        Form1.LabelRectFill.Text = settei(38)
        Form1.Label_CursolScaner.Text = settei(39)
        Form1.LabelLineSlower.Text = settei(40)
        Form1.LabelUFOslower.Text = settei(41)
        Form1.LabelUFOshape.Text = settei(42)
        Form1.LabelMouseCursorMover.Text = settei(43)
        Form1.LabelUFOcenter.Text = settei(44)
        Form1.Label_Area1Tate.Text = settei(45)
        Form1.Label_Area1Yoko.Text = settei(46)
        Form1.LabelsettingTabSelectedIdx.Text = settei(47)
        Form1.LabelAreaButtonsDisp.Text = settei(48)
        Form1.LabelAreaMessageDisp.Text = settei(49)
        Form1.LabelScannerSlower.Text = settei(50)
        Form1.LabelAreaRoadZigZag.Text = settei(51)
        Form1.LabelScanModeRough.Text = settei(52)
        Form1.LabelUFOSpeedMeter.Text = settei(53)
        Form1.LabelMyScreenSizeP1x.Text = settei(54)
        Form1.LabelMyScreenSizeP1y.Text = settei(55)
        Form1.LabelMyScreenSizeP2x.Text = settei(56)
        Form1.LabelMyScreenSizeP2y.Text = settei(57)
        Form1.LabelSettingsAllowToEndUser.Text = settei(58)
        Form1.LabelUFOplusChar.Text = settei(59)
        Form1.LabelUFOplusBigger.Text = settei(60)
        Form1.LabelUFOplusCentering.Text = settei(61)
        Form1.LabelUFOxrosChar.Text = settei(62)
        Form1.LabelUFOxrosBigger.Text = settei(63)
        Form1.LabelUFOxrosCentering.Text = settei(64)
        Form1.LabelCursorShapeL.Text = settei(65)
        Form1.LabelCursorChar.Text = settei(66)
        Form1.LabelCursorCharBigger.Text = settei(67)
        Form1.LabelCursorShapeS.Text = settei(68)
        Form1.LabelArrowsDriver.Text = settei(69)
        Form1.LabelAreaDriver.Text = settei(70)
        Form1.LabelClicksAreaSWs.Text = settei(71)
        Form1.LabelClicksCrsrSWs.Text = settei(72)
        Form1.LabelCursorClockWork.Text = settei(73)
        Form1.LabelCursorNZwork.Text = settei(74)
        Form1.LabelCursorRoadZigZag.Text = settei(75)
        Form1.Label_Area2Tate.Text = settei(76)
        Form1.Label_Area2Yoko.Text = settei(77)
        Form1.LabelModeSW.Text = settei(78)
        Form1.LabelTransmission.Text = settei(79)
        Form1.LabelUFOSpeedMeterColor.Text = settei(80)
        Form1.Label_AfterScaner.Text = settei(81)
        Form1.LabelCarpetSpeedMeter.Text = settei(82)
        Form1.LabelCarpetSpeedMeterColor.Text = settei(83)
        ' Slot 84 goes to the Tag, not the Text, of LabelCyclePattern. It holds the comma-joined
        ' column list built by CyclePatternCustomOut. Slots 87, 90 and 93 are Tags in the same
        ' way.
        Form1.LabelCyclePattern.Tag = settei(84)
        Form1.LabelCyclePatternSW.Text = settei(85)
        Form1.LabelMacroColor.Text = settei(86)
        Form1.LabelMacroColor.Tag = settei(87)
        Form1.LabelMacroForeColor.Text = settei(88)
        Form1.LabelMacroLine.Text = settei(89)
        Form1.LabelMacroLine.Tag = settei(90)
        Form1.LabelMacroSlower.Text = settei(91)
        Form1.LabelMacroSWs.Text = settei(92)
        Form1.LabelMacroSWs.Tag = settei(93)
        Form1.LabelClicksMacroSWs.Text = settei(94)
        Form1.LabelMacroPoints.Text = settei(95)
        Form1.LabelMacroSound.Text = settei(96)
        Form1.LabelMacroCharPts.Text = settei(97)
        Form1.LabelAreaMesgAlign.Text = settei(98)
        ' Slot 99 is skipped: settingsOut writes Label_Restart there, but this method does not
        ' copy it back to a label. Slots 3 and 6 are not read either.
        Form1.LabelCarpetMessageDisp.Text = settei(100)
        Form1.LabelCarpetMessageColor.Text = settei(101)
        Form1.LabelAreaSound.Text = settei(102)
        Form1.Label_SelectedAreaSW.Text = settei(103)
        Form1.Label_MovingLimitCarpet.Text = settei(104)
        Form1.LabelClickDepth2.Text = settei(105)
        Form1.Label_ClickMouseUP.Text = settei(106)
        Form1.Label_PrecisionTimerSW.Text = settei(107)

        ' CBool accepts texts such as "True" or "False" and throws InvalidCastException on other
        ' text. The numeric conversions below throw the same way, so each of these labels must
        ' already hold parseable text.
        AreaClockWorkSW = CBool(Form1.LabelAreaClockWork.Text)
        ' The NZwork values are assigned as raw text, unlike the ClockWork flags beside them.
        AreaNZworkSW = Form1.LabelAreaNZwork.Text
        CursorClockWorkSW = CBool(Form1.LabelCursorClockWork.Text)
        CursorNZworkSW = Form1.LabelCursorNZwork.Text

        ' Both timer intervals are miliSec scaled by the LineSlower text itself, not by the
        ' LineSlower field set further down, so the order of these lines does not change the
        ' result. For example, "10" × "1.5" gives 15 ms. CInt rounds halves to even, so 10 × 1.25
        ' = 12.5 becomes 12. A product that rounds to 0 or below is rejected by Timer.Interval.
        miliSec = CInt(Form1.LabelmiliSec.Text)
        Form1.Timer1_miliSec.Interval = CInt(miliSec * CDbl(Form1.LabelLineSlower.Text))
        Form1.Timer1_miliSecDX.Interval = CInt(miliSec * CDbl(Form1.LabelLineSlower.Text))
        through = CInt(Form1.Labelthrough.Text)
        speed = CInt(Form1.Labelspeed.Text)
        UFOSlower = CDbl(Form1.LabelUFOslower.Text)
        BrinkSlower = CDbl(Form1.LabelBrinkSlower.Text)
        LineSlower = CDbl(Form1.LabelLineSlower.Text)
        ScannerSlower = CDbl(Form1.LabelScannerSlower.Text)
        LineWidth = CInt(Form1.LabelLineWidth.Text)
        ClickDepth = CInt(Form1.LabelClickDepth.Text)
        ClickDepth2 = CInt(Form1.LabelClickDepth2.Text)
        UFOshape = Form1.LabelUFOshape.Text
        CursorShapeL = Form1.LabelCursorShapeL.Text
        CursorShapeS = Form1.LabelCursorShapeS.Text
        UFOcenter = CInt(Form1.LabelUFOcenter.Text)
    End Sub

    ''' <summary>
    ''' Persists the current label state. The order matters: the array must be refilled from the
    ''' labels before it is handed to Settings and written out.
    ''' </summary>
    Private Sub SaveSetteiXML()
        If Not Initialized Then Exit Sub
        settingsOut()
        ' Hands the same array reference to the settings singleton that SaveToXmlFile then
        ' serializes.
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
        ' Runs only after the file write returns.
        Form1.ReadSetteiXML()
    End Sub

    ''' <summary>
    ''' The reverse of settingsInn. Every index from 0 to 107 is assigned, most from a label's Text,
    ''' so the array has no gaps when it is saved.
    ''' </summary>
    Private Sub settingsOut()
        If Not Initialized Then Exit Sub
        ' Must run first, so that slot 84 below reads the freshly rebuilt Tag of
        ' LabelCyclePattern.
        CyclePatternCustomOut()


        settei(0) = Form1.LabelmiliSec.Text
        settei(1) = Form1.LabelnanoSec.Text
        settei(2) = Form1.Labelspeed.Text
        ' Slots 3 and 6 get fixed text instead of a label value. settingsInn never reads them
        ' back.
        settei(3) = "xxx"
        settei(4) = Form1.LabelidouRyou.Text
        settei(5) = Form1.Labelthrough.Text
        settei(6) = "aaa"
        settei(7) = Form1.LabelOpacity1.Text
        settei(8) = Form1.LabelAreaClockWork.Text
        settei(9) = Form1.LabelcarpetNorm.Text
        settei(10) = Form1.LabelCursorSound.Text
        settei(11) = Form1.LabelGijiDeka.Text
        settei(12) = Form1.LabelCyclePattern.Text
        settei(13) = Form1.LabelCycleCROSS.Text
        settei(14) = Form1.LabelCycleMeter.Text
        settei(15) = Form1.LabelOpacity2.Text
        settei(16) = Form1.LabelOpacity3.Text
        settei(17) = Form1.LabelWarpSW.Text
        settei(18) = Form1.LabelOpacity4.Text
        settei(19) = Form1.LabelCarpetSound.Text
        settei(20) = Form1.LabelCursorColor.Text
        settei(21) = Form1.LabelBrinkSlower.Text
        settei(22) = Form1.LabelpercoVol.Text
        settei(23) = Form1.LabelorganVol.Text
        settei(24) = Form1.LabelCarpetColor.Text
        settei(25) = Form1.LabelAreaColor.Text
        settei(26) = Form1.LabelUFOsColor.Text
        settei(27) = Form1.LabelArea2or4.Text
        settei(28) = Form1.Label4CorNZ.Text
        settei(29) = Form1.LabelAreaNZwork.Text
        settei(30) = Form1.LabelLineWidth.Text
        settei(31) = Form1.LabelClickDepth.Text
        settei(32) = Form1.LabelAreaLineColor.Text
        settei(33) = Form1.LabelCursorForeColor.Text
        settei(34) = Form1.LabelUFOsForeColor.Text
        settei(35) = Form1.LabelOpacity5.Text
        settei(36) = Form1.LabelpercaVol.Text
        settei(37) = Form1.LabelUFOsize.Text
        settei(38) = Form1.LabelRectFill.Text
        settei(39) = Form1.Label_CursolScaner.Text
        settei(40) = Form1.LabelLineSlower.Text
        settei(41) = Form1.LabelUFOslower.Text
        settei(42) = Form1.LabelUFOshape.Text
        settei(43) = Form1.LabelMouseCursorMover.Text
        settei(44) = Form1.LabelUFOcenter.Text
        settei(45) = Form1.Label_Area1Tate.Text
        settei(46) = Form1.Label_Area1Yoko.Text
        settei(47) = Form1.LabelsettingTabSelectedIdx.Text
        settei(48) = Form1.LabelAreaButtonsDisp.Text
        settei(49) = Form1.LabelAreaMessageDisp.Text
        settei(50) = Form1.LabelScannerSlower.Text
        settei(51) = Form1.LabelAreaRoadZigZag.Text
        settei(52) = Form1.LabelScanModeRough.Text
        settei(53) = Form1.LabelUFOSpeedMeter.Text
        settei(54) = Form1.LabelMyScreenSizeP1x.Text
        settei(55) = Form1.LabelMyScreenSizeP1y.Text
        settei(56) = Form1.LabelMyScreenSizeP2x.Text
        settei(57) = Form1.LabelMyScreenSizeP2y.Text
        settei(58) = Form1.LabelSettingsAllowToEndUser.Text
        settei(59) = Form1.LabelUFOplusChar.Text
        settei(60) = Form1.LabelUFOplusBigger.Text
        settei(61) = Form1.LabelUFOplusCentering.Text
        settei(62) = Form1.LabelUFOxrosChar.Text
        settei(63) = Form1.LabelUFOxrosBigger.Text
        settei(64) = Form1.LabelUFOxrosCentering.Text
        settei(65) = Form1.LabelCursorShapeL.Text
        settei(66) = Form1.LabelCursorChar.Text
        settei(67) = Form1.LabelCursorCharBigger.Text
        settei(68) = Form1.LabelCursorShapeS.Text
        settei(69) = Form1.LabelArrowsDriver.Text
        settei(70) = Form1.LabelAreaDriver.Text
        settei(71) = Form1.LabelClicksAreaSWs.Text
        settei(72) = Form1.LabelClicksCrsrSWs.Text
        settei(73) = Form1.LabelCursorClockWork.Text
        settei(74) = Form1.LabelCursorNZwork.Text
        settei(75) = Form1.LabelCursorRoadZigZag.Text
        settei(76) = Form1.Label_Area2Tate.Text
        settei(77) = Form1.Label_Area2Yoko.Text
        settei(78) = Form1.LabelModeSW.Text
        settei(79) = Form1.LabelTransmission.Text
        settei(80) = Form1.LabelUFOSpeedMeterColor.Text
        settei(81) = Form1.Label_AfterScaner.Text
        settei(82) = Form1.LabelCarpetSpeedMeter.Text
        settei(83) = Form1.LabelCarpetSpeedMeterColor.Text
        ' These four slots call Tag.ToString, so each Tag must be non-Nothing by this point or a
        ' NullReferenceException ends the save.
        settei(84) = Form1.LabelCyclePattern.Tag.ToString
        settei(85) = Form1.LabelCyclePatternSW.Text
        settei(86) = Form1.LabelMacroColor.Text
        settei(87) = Form1.LabelMacroColor.Tag.ToString
        settei(88) = Form1.LabelMacroForeColor.Text
        settei(89) = Form1.LabelMacroLine.Text
        settei(90) = Form1.LabelMacroLine.Tag.ToString
        settei(91) = Form1.LabelMacroSlower.Text
        settei(92) = Form1.LabelMacroSWs.Text
        settei(93) = Form1.LabelMacroSWs.Tag.ToString
        settei(94) = Form1.LabelClicksMacroSWs.Text
        settei(95) = Form1.LabelMacroPoints.Text
        settei(96) = Form1.LabelMacroSound.Text
        settei(97) = Form1.LabelMacroCharPts.Text
        settei(98) = Form1.LabelAreaMesgAlign.Text
        ' Written here but not restored by settingsInn.
        settei(99) = Form1.Label_Restart.Text
        settei(100) = Form1.LabelCarpetMessageDisp.Text
        settei(101) = Form1.LabelCarpetMessageColor.Text
        settei(102) = Form1.LabelAreaSound.Text
        settei(103) = Form1.Label_SelectedAreaSW.Text
        settei(104) = Form1.Label_MovingLimitCarpet.Text
        settei(105) = Form1.LabelClickDepth2.Text
        settei(106) = Form1.Label_ClickMouseUP.Text
        settei(107) = Form1.Label_PrecisionTimerSW.Text


    End Sub

    ''' <summary>
    ''' Encodes the checked cells of DataGridViewCSP as the comma-separated column indexes of every
    ''' cell whose value is True. Rows are scanned top to bottom and columns left to right, and the
    ''' row number is not recorded. For example, checks at (row 0, col 1) and (row 0, col 3) give
    ''' "1,3". The same column checked in two rows appears twice, as "2,2". A grid with no checks
    ''' gives "".
    ''' </summary>
    Private Sub CyclePatternCustomOut()
        If Not Initialized Then Exit Sub
        With Me.DataGridViewCSP
            Dim tagSTR As String = ""
            For y As Integer = 0 To .RowCount - 1
                For x As Integer = 0 To .ColumnCount - 1
                    ' Cells holding DBNull are skipped before the comparison with True is made.
                    If IsDBNull(.Item(x, y).Value) Then
                        Continue For
                    ElseIf .Item(x, y).Value = True Then

                        ' The first match is written with no comma in front, so the result never
                        ' begins with a separator.
                        If tagSTR = "" Then
                            tagSTR = x.ToString
                        Else
                            tagSTR &= "," & x.ToString
                        End If

                    End If

                Next
            Next
            '下記　Form１　にコピーすればよい
            Form1.LabelCyclePattern.Tag = tagSTR
        End With
    End Sub


    ''' <summary>
    ''' Joins three resource texts with a blank line between each, and uses ChrW(&amp;H3000), an
    ''' ideographic space, in the title. Focus returns to Button_AppEXIT after the box closes.
    ''' </summary>
    Private Sub ButtonDescription_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDescription.Click
        Dim sb1 As String = My.Resources.SETTEI_MESSAGE1
        Dim sb2 As String = My.Resources.SETTEI_MESSAGE2
        Dim sb3 As String = My.Resources.SETTEI_MESSAGE3
        Dim sbR As String = vbNewLine

        MessageBox.Show(sb1 & sbR & sbR & sb2 & sbR & sbR & sb3, "簡易説明" & ChrW(&H3000) & "（初期説明の要旨）", _
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        Button_AppEXIT.Select()
    End Sub


    Private Sub ButtonBrowsr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonBrowser.Click

        ' Stops both Form1 timers and minimizes and hides Form1 before the page is opened. Nothing
        ' in this handler makes Form1 visible again or restarts the timers.
        Form1.Timer1_miliSec.Stop()
        Form1.Timer1_miliSecDX.Enabled = False
        Form1.WindowState = FormWindowState.Minimized
        Form1.Visible = False

        Dim url As String = "https://app-site.example/Overview/UFOcursor.html"
        ' brabetroNet.webAccess receives the fixed URL. Activate is called before and after the
        ' message box, so this form is brought forward both when the box is shown and after it
        ' closes.
        brabetroNet.webAccess(url)
        Activate()
        MessageBox.Show("お使いのインターネット・ブラウザを使って" & vbNewLine _
                        & "当アプリの概要ページを呼び出しました。" & vbNewLine _
                        & "（WEBブラウザが未起動だった場合などには" & vbNewLine _
                        & ChrW(&H3000) & "ページの呼び出しまでに時間がかかることがあります。）" & vbNewLine _
                        & vbNewLine _
                        & "ブラウザの画面は、当アプリの背後に表示されます。" & vbNewLine _
                        & "当アプリの起動中などで閲覧しづらい場合には" & vbNewLine _
                        & "当アプリを一旦終了させてからご確認ください。" & vbNewLine _
                        & vbNewLine _
                        & "概要ページには、詳細ページへのリンクもございますので" & vbNewLine _
                        & "併せてご確認ください", "WEB説明", _
                        System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        Activate()
        Button_AppEXIT.Select()

    End Sub


    ''' <summary>
    ''' Hides this form, starts the main.cpl control panel applet, and waits on a modal message box.
    ''' The form is shown and activated again only when that box returns OK.
    ''' </summary>
    Private Sub ButtonControlpanelMouse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonControlpanelMouse.Click
        Me.Visible = False
        System.Diagnostics.Process.Start("main.cpl")
        Dim ret As DialogResult = MessageBox.Show("コントロールパネルの「マウスのプロパティ」画面を開きました。" & vbNewLine _
             & vbNewLine _
             & "ダブルクリックの速度（間隔）はそこで設定を変更できますが" & vbNewLine _
             & "既に適正に設定されている場合が多いので" & vbNewLine _
             & "実際に変更する際は十分注意してください。" & vbNewLine _
             & vbNewLine _
             & "設定後は下のＯＫボタンで再開します。", "ＵＦＯカーソル・ダブルクリック間隔の設定", _
             MessageBoxButtons.OK, MessageBoxIcon.Information)
        Select Case ret
            Case DialogResult.OK
                Me.Visible = True
                Activate()
        End Select
        ' The double-click time is read again after the box closes, so a change made in the
        ' control panel shows here. The value is in milliseconds and is shown in seconds; for
        ' example, 500 becomes "0.500".
        Label_ControlDoubleClick.Text = (SystemInformation.DoubleClickTime / 1000).ToString("0.000")
    End Sub

    ''' <summary>
    ''' Sets the check box caption to large or small, then sizes the cursor sample.
    ''' </summary>
    Private Sub CheckBoxGijiDeka_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxGijiDeka.CheckedChanged
        If CheckBoxGijiDeka.Checked Then
            CheckBoxGijiDeka.Text = "（大）"
        Else
            CheckBoxGijiDeka.Text = "（小）"
        End If
        ' When unchecked with shape L5 selected, the sample still gets the large 50×50 size at the
        ' origin. This branch is not gated by Initialized, unlike CursorSampleSize.
        If Not CheckBoxGijiDeka.Checked And RadioButtonCursorShapeL5.Checked Then
            LabelCursorSample.Location = New Point(0, 0)
            LabelCursorSample.Height = 50
            LabelCursorSample.Width = 50
            LabelCursorSample.Refresh()
        Else
            Call CursorSampleSize()
        End If
        ' Setting the text to a space and then to empty makes at least one real text change, and
        ' the label ends empty.
        LabelCursorSample.Text = " "
        LabelCursorSample.Text = ""
    End Sub

    ''' <summary>
    ''' Two fixed layouts share the centre point (25,25): a 10×10 box at (20,20) when unchecked, and
    ''' a 50×50 box at (0,0) when checked.
    ''' </summary>
    Private Sub CursorSampleSize()
        If Not Initialized Then Exit Sub
        If Not CheckBoxGijiDeka.Checked Then
            LabelCursorSample.Location = New Point(20, 20)
            LabelCursorSample.Height = 10
            LabelCursorSample.Width = 10
        Else
            LabelCursorSample.Location = New Point(0, 0)
            LabelCursorSample.Height = 50
            LabelCursorSample.Width = 50
        End If
    End Sub


End Class
