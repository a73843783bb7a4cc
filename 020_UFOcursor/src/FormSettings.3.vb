' Sets up the settings window when it opens. Settings that the main form keeps as label text, and
' a few label Tags, are copied into shared fields, converted, and pushed into this window's scroll
' bars, numeric boxes, check boxes, radio groups and colour samples. Paint handlers for the sample
' controls and the owner-drawn tab strip are attached first, then ReadSetteiXML runs, and the rest
' of the setup only continues while FuseiBoushi is False. Multi-character codes in label text are
' split by position into radio-button groups, and a comma-separated list from a Tag becomes rows
' of a 19-column Boolean table shown in a grid. Initialized is raised only around calls to helper
' routines and is left True at the end, after the metronome timers, sounds and the saved tab
' selection are set up.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the window loads, and the order matters. Sample Paint handlers are attached,
    ''' then fields are filled from Form1's labels, then ReadSetteiXML runs under Initialized.
    ''' Controls are then set from the fields, derived displays are computed, the custom cycle table
    ''' is built, and timers, sounds and the tab selection come last. An exception from any
    ''' conversion or out-of-range control value stops the rest of this method.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first character of LabelCycleMeter.Text is the meter choice; the second and third
        ' characters are read further down as the repeat count and a 0/1 flag, so the label must
        ' hold at least three characters. For "231", CycleMeter gets "2".
        CycleMeter = Form1.LabelCycleMeter.Text.Substring(0, 1) 'Cycleのメーターの規定値
        ' The sample controls draw themselves through these handlers. They are attached here,
        ' before the form is first shown, so the first paint of each sample already goes through
        ' its handler, which can use the fields filled below.
        AddHandler LabelCarpetWHsample.Paint, AddressOf LabelCarpetWHsample_Paint
        AddHandler LabelAreaSimulatoinSample.Paint, AddressOf LabelAreaSimulationSample_Paint
        AddHandler LabelCarpetAreaSample.Paint, AddressOf LabelCarpetAreaSample_Paint
        AddHandler LabelMacroSample.Paint, AddressOf LabelMacroSample_Paint
        AddHandler PanelCarpetBlinkSample.Paint, AddressOf PanelCarpetBlinkSample_Paint
        AddHandler LabelLengthSample.Paint, AddressOf LabelLengthSample_Paint
        AddHandler LabelMovCsrSmpl.Paint, AddressOf LabelMovCsrSmpl_Paint
        AddHandler LabelScannerCursorMoveSample.Paint, AddressOf LabelScannerCursorMoveSample_Paint
        AddHandler LabelCursorSample.Paint, AddressOf LabelCursorSample_Paint
        AddHandler ButtonUFOsSampleSelect.Paint, AddressOf ButtonUFOsSampleSelect_Paint
        AddHandler ButtonUFOsSampleNormal.Paint, AddressOf ButtonUFOsSampleNormal_Paint
        AddHandler PanelUFOsizeSample.Paint, AddressOf PanelUFOsizeSample_Paint
        AddHandler ExButtonCenter.Paint, AddressOf ExButtonCenter_Paint

        ' The remaining eight ExButton controls get their own Paint handlers in the same way as
        ' ExButtonCenter above.
        AddHandler ExButtonUL.Paint, AddressOf ExButtonUL_Paint
        AddHandler ExButtonML.Paint, AddressOf ExButtonML_Paint
        AddHandler ExButtonBL.Paint, AddressOf ExButtonBL_Paint
        AddHandler ExButtonBM.Paint, AddressOf ExButtonBM_Paint
        AddHandler ExButtonBR.Paint, AddressOf ExButtonBR_Paint
        AddHandler ExButtonMR.Paint, AddressOf ExButtonMR_Paint
        AddHandler ExButtonUR.Paint, AddressOf ExButtonUR_Paint
        AddHandler ExButtonUM.Paint, AddressOf ExButtonUM_Paint

        ' Form1's labels act as the store of current settings, and these fields are filled from
        ' their text. Where a field is not a String, the text is converted implicitly, so text
        ' that cannot be converted stops Load with an exception.
        CyclePattern = Form1.LabelCyclePattern.Text                         'Cycleの規定値
        CycleCROSS = Form1.LabelCycleCROSS.Text 'X規定
        CycleMeter = Form1.LabelCycleMeter.Text.Substring(0, 1) 'Cycleのメーターの規定値
        ' The area and cursor order switches read here are turned into radio-button states after
        ' ReadSetteiXML, further down in this method.
        sw24 = Form1.LabelArea2or4.Text
        sw4C = Form1.Label4CorNZ.Text
        AreaClockWorkSW = Form1.LabelAreaClockWork.Text
        CursorClockWorkSW = Form1.LabelCursorClockWork.Text
        AreaNZworkSW = Form1.LabelAreaNZwork.Text
        CursorNZworkSW = Form1.LabelCursorNZwork.Text
        carpetNormSW = Form1.LabelcarpetNorm.Text
        GijiDekaSW = Form1.LabelGijiDeka.Text
        ' miliSec is the base interval in milliseconds and nanoSec the frame interval in
        ' milliseconds; the tempo, frame rate, scroll bars and per-layer intervals below are all
        ' derived from these two values.
        miliSec = Form1.LabelmiliSec.Text
        nanoSec = Form1.LabelnanoSec.Text
        idouRyou = Form1.LabelidouRyou.Text
        speed = Form1.Labelspeed.Text
        ' The five opacity values come from label Text; opacity6 is the exception and comes from
        ' the Tag of LabelMacroColor.
        opacity1 = Form1.LabelOpacity1.Text
        opacity2 = Form1.LabelOpacity2.Text
        opacity3 = Form1.LabelOpacity3.Text
        opacity4 = Form1.LabelOpacity4.Text
        opacity5 = Form1.LabelOpacity5.Text
        ' LabelMacroColor's Tag holds the macro opacity, while the same label's Text holds the
        ' macro colour as an ARGB integer, read a few lines below.
        opacity6 = Form1.LabelMacroColor.Tag
        WarpSW = Form1.LabelWarpSW.Text
        ' Colours are stored as the decimal text of an ARGB integer, and Color.FromArgb turns that
        ' text back into a colour, alpha included. A text of -16777216 gives opaque black. Only
        ' the RGB part is kept when the sample colours are built below.
        CursorColor = Color.FromArgb(Form1.LabelCursorColor.Text)
        CarpetColor = Color.FromArgb(Form1.LabelCarpetColor.Text)
        MacroColor = Color.FromArgb(Form1.LabelMacroColor.Text)
        AreaColor = Color.FromArgb(Form1.LabelAreaColor.Text)
        UFOsColor = Color.FromArgb(Form1.LabelUFOsColor.Text)
        CarpetSpeedmeterColor = Color.FromArgb(Form1.LabelCarpetSpeedMeterColor.Text)
        CarpetMessageColor = Color.FromArgb(Form1.LabelCarpetMessageColor.Text)
        UFOsSpeedmeterColor = Color.FromArgb(Form1.LabelUFOSpeedMeterColor.Text)
        ' These slower factors multiply the base interval miliSec for each drawing layer; the
        ' products are shown in seconds further down.
        UFOSlower = Form1.LabelUFOslower.Text
        BrinkSlower = Form1.LabelBrinkSlower.Text
        LineSlower = Form1.LabelLineSlower.Text
        ScannerSlower = Form1.LabelScannerSlower.Text
        MacroSlower = Form1.LabelMacroSlower.Text
        ' The macro character size is kept as text here and is converted again with CDbl when the
        ' numeric box is filled.
        MacroCharPts = Form1.LabelMacroCharPts.Text
        through = Form1.Labelthrough.Text
        percaVol = Form1.LabelpercaVol.Text
        percoVol = Form1.LabelpercoVol.Text
        organVol = Form1.LabelorganVol.Text
        LineWidth = Form1.LabelLineWidth.Text
        ClickDepth = Form1.LabelClickDepth.Text
        ' UFOcenter is later assigned to a track bar, so it must convert to an integer inside that
        ' bar's range.
        UFOcenter = Form1.LabelUFOcenter.Text
        AreaLineColor = Color.FromArgb(Form1.LabelAreaLineColor.Text)
        CursorForeColor = Color.FromArgb(Form1.LabelCursorForeColor.Text)
        MacroForeColor = Color.FromArgb(Form1.LabelMacroForeColor.Text)
        MacroLineColor = Color.FromArgb(Form1.LabelMacroLine.Text)
        UFOsForeColor = Color.FromArgb(Form1.LabelUFOsForeColor.Text)
        UFOsize = Form1.LabelUFOsize.Text
        RectFillSW = Form1.LabelRectFill.Text
        MouseCursorMover = Form1.LabelMouseCursorMover.Text
        CursolScanerSW = Form1.Label_CursolScaner.Text
        AfterScanerSW = Form1.Label_AfterScaner.Text
        ' Transmission text is compared as the strings "1", "2", "4" and "8" when the radio
        ' buttons are set near the end of Load.
        Transmission = Form1.LabelTransmission.Text
        ' Shape codes are single characters; the UFO and large cursor groups accept 4, 5, 9, 8 and
        ' 0, and the small cursor group accepts 4, 5 and 0.
        UFOshape = Form1.LabelUFOshape.Text
        CursorShapeL = Form1.LabelCursorShapeL.Text
        CursorShapeS = Form1.LabelCursorShapeS.Text
        ' Double buffering, with all painting done in WM_PAINT, reduces flicker when the sample
        ' controls and the metronome are redrawn.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        LabelMacroSample.Text = ""
        ' Help text is set here and again near the end of Load, once Initialized is True.
        UFOhelpTextProc()
        ' SampleBegin keeps the position LabelMovCsrSmpl has at load; SampleEnd is later derived
        ' from it by adding idouRyou.
        SampleBegin = LabelMovCsrSmpl.Location
        ' The four corner-point boxes accept values from 0 up to the primary screen size. These
        ' limits are set before the stored points are loaded, because the range checks further
        ' down compare against them. On a 1920×1080 screen, x runs from 0 to 1920 and y from 0 to
        ' 1080.
        NumericUpDownP1x.Minimum = 00
        NumericUpDownP1y.Minimum = 00
        NumericUpDownP2x.Minimum = 00
        NumericUpDownP2y.Minimum = 00
        NumericUpDownP1x.Maximum = Screen.PrimaryScreen.Bounds.Width
        NumericUpDownP1y.Maximum = Screen.PrimaryScreen.Bounds.Height
        NumericUpDownP2x.Maximum = Screen.PrimaryScreen.Bounds.Width
        NumericUpDownP2y.Maximum = Screen.PrimaryScreen.Bounds.Height
        SplitContainer1.Panel1Collapsed = False         'ヘルプテキスト表示
        SplitContainer1.Panel2Collapsed = True          '解説ビュワーを閉じる
        ' OwnerDrawFixed makes the tab strip raise DrawItem for each tab header, with all tabs the
        ' same size. The next line routes that event to TabControl1_DrawItem.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl1.DrawItem, AddressOf Me.TabControl1_DrawItem
        AddHandler LabelMetronome.Paint, AddressOf LabelMetronome_Paint
        ' ReadSetteiXML runs with Initialized True, and the flag is reset right after. The fields
        ' read from Form1 above are already in place when it runs.
        Initialized = True
        ReadSetteiXML()
        Initialized = False
        ' When FuseiBoushi is True after reading, this window and Form1 are closed and the
        ' application exits. Exit Sub stops the remaining setup from touching controls of a
        ' disposed form.
        If FuseiBoushi = True Then
            Me.Close()
            Me.Dispose()
            Form1.Close()
            Application.Exit()
            Exit Sub
        End If
        ' default_color records TabPage6's background colour as it is at load time, after
        ' ReadSetteiXML.
        default_color = TabPage6.BackColor

        ' Area24Get is called after ReadSetteiXML and before any control is filled from the
        ' fields.
        Area24Get()

        ' The text converts to a Boolean for Checked. Only the Normal button is set, so False
        ' unchecks it and leaves the other button of the pair as it was.
        RadioButtonAreaClockWorkNormal.Checked = AreaClockWorkSW.ToString
        ' Two-letter codes pick one of four buttons: ZZ, NR, NN or ZR. Any other code leaves the
        ' group in its designer state.
        Select Case AreaNZworkSW
            Case "ZZ"
                RadioButtonAreaNZworkZZ.Checked = True
            Case "NR"
                RadioButtonAreaNZworkNR.Checked = True
            Case "NN"
                RadioButtonAreaNZworkNN.Checked = True
            Case "ZR"
                RadioButtonAreaNZworkZR.Checked = True
        End Select

        ' The cursor group uses the same True/False switch and the same four two-letter codes as
        ' the area group above.
        RadioButtonCursorClockWorkNormal.Checked = CursorClockWorkSW.ToString
        Select Case CursorNZworkSW
            Case "ZZ"
                RadioButtonCursorNZworkZZ.Checked = True
            Case "NR"
                RadioButtonCursorNZworkNR.Checked = True
            Case "NN"
                RadioButtonCursorNZworkNN.Checked = True
            Case "ZR"
                RadioButtonCursorNZworkZR.Checked = True
        End Select

        ' The base interval is shown in seconds with three decimals, so 500 ms becomes "0.500".
        Label_miliSec.Text = (miliSec / 1000).ToString("0.000") '1分間60拍子を作る
        Label_miliSec2.Text = (miliSec / 1000).ToString("0.000") '1分間60拍子を作る
        ' Each layer's interval is the base interval times that layer's slower factor. With
        ' miliSec 500 and LineSlower 2, the line label reads "1.000"; with UFOSlower 0.1, the UFO
        ' label reads "0.050".
        Label_miliSecAreaLine.Text = (miliSec * LineSlower / 1000).ToString("0.000")
        Label_miliSecAreaCarpet.Text = (miliSec * BrinkSlower / 1000).ToString("0.000")
        Label_miliSecUFO.Text = (miliSec * UFOSlower / 1000).ToString("0.000")
        Label_miliSecMacro.Text = (miliSec * MacroSlower / 1000).ToString("0.000")
        ' The scroll bar stores beats per minute minus 10. With miliSec 500, 60000/500 = 120, so
        ' the value is 110. Assigning a value outside the bar's Minimum–Maximum throws, so miliSec
        ' must map into that range.
        HScrollBar_miliSec.Value = Math.Round(60000 / miliSec - 10) 'Basicの中央値(10)を50にしてタイマー間隔の50msごとにカウンタしてる
        ' The track bar mirrors the scroll bar: 240 minus 110 gives 130. The two controls
        ' therefore move in opposite directions for the same tempo.
        TrackBar_miliSec.Value = 240 - HScrollBar_miliSec.Value
        ' The frame interval is shown raw, in seconds, and multiplied by ScannerSlower for the
        ' scanner. With nanoSec 50 and ScannerSlower 2, the labels read "50", "0.050" and "0.100".
        Label_nanoSec.Text = nanoSec.ToString '1秒20コマにする
        Label_nanoSec2.Text = (nanoSec / 1000).ToString("0.000")
        Label_nanoSecScanner.Text = (nanoSec * ScannerSlower / 1000).ToString("0.000")
        ' The scroll bar holds frames per second, so nanoSec 50 gives 1000/50 = 20. Math.Round
        ' keeps the value whole when the division is not exact.
        HScrollBar_nanoSec.Value = Math.Round(1000 / nanoSec)
        Label_idouRyou.Text = idouRyou.ToString '移動量のデフォルト
        ' The scroll bar's Maximum is only widened to the screen size at the end of Load, so
        ' idouRyou must fit the designer range at this point.
        HScrollBar_idouRyou.Value = idouRyou '移動量のデフォルト

        ' NumericUpDown throws ArgumentOutOfRangeException for values outside its Minimum–Maximum,
        ' so speed and through must lie within the designer ranges.
        NumericUpDown_speed.Value = speed '速度
        NumericUpDown_through.Value = through 'バーチャル侵入ドット数
        ' Each opacity value must lie between 0 and 100. The alpha values computed below multiply
        ' it by 2.55, and Color.FromArgb throws for an alpha above 255.
        HScrollBar_Opacity1.Value = opacity1 '不透明度
        HScrollBar_Opacity2.Value = opacity2 '不透明度
        HScrollBar_Opacity3.Value = opacity3 '不透明度
        HScrollBar_Opacity4.Value = opacity4 '不透明度
        HScrollBar_Opacity5.Value = opacity5 '不透明度
        HScrollBar_Opacity6.Value = opacity6 '不透明度
        Label_Opacity1.Text = opacity1.ToString '不透明度
        Label_Opacity2.Text = opacity2.ToString '不透明度
        Label_Opacity3.Text = opacity3.ToString '不透明度
        Label_Opacity4.Text = opacity4.ToString '不透明度
        Label_Opacity5.Text = opacity5.ToString '不透明度
        Label_Opacity6.Text = opacity6.ToString '不透明度

        ' Form1's label text converts to Boolean, so it must read "True" or "False", or hold a
        ' number.
        CheckBoxCarpetNorm.Checked = carpetNormSW.ToString
        CheckBoxSoundCarpet.Checked = Form1.LabelCarpetSound.Text
        CheckBoxSoundCursor.Checked = Form1.LabelCursorSound.Text
        CheckBoxSoundMacro.Checked = Form1.LabelMacroSound.Text
        CheckBoxSoundArea.Checked = Form1.LabelAreaSound.Text
        CheckBoxGijiDeka.Checked = GijiDekaSW.ToString

        ' SelectedIndex must be -1 or a valid item index of the combo box; any other value makes
        ' the assignment throw.
        ComboBoxCyclePattern.SelectedIndex = CyclePattern
        ' Both warp check boxes show the same WarpSW value.
        CheckBoxWarp.Checked = WarpSW.ToString
        CheckBoxWarp2.Checked = WarpSW.ToString
        ' The system double-click time is read, not changed, and is shown in seconds; 500 ms gives
        ' "0.500".
        Label_ControlDoubleClick.Text = (System.Windows.Forms.SystemInformation.DoubleClickTime / 1000).ToString("0.000") 'デフォルト：500(ms)
        ' Alpha is opacity × 2.55 converted to Integer. Opacity 100 gives 255, and 50 gives 127.5,
        ' which rounds to 128 because VB rounds halves to even. The colour's own alpha is replaced
        ' and its RGB kept. Cursor-coloured samples use opacity4, except ButtonUFOsSampleSelect,
        ' which uses opacity1.
        LabelCursorSample.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B) 'スクリーン上のポインタの色をラベルに反映
        ButtonUFOsSampleSelect.BackColor = Color.FromArgb(opacity1 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelMovCsrSmpl.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelScannerCursorMoveSample.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B) 'スクリーン上のポインタの色をラベルに反映

        NumericUpDown_UFOslower.Value = UFOSlower 'デフォルト：0.05(sec)
        NumericUpDown_brinkSlower.Value = BrinkSlower
        NumericUpDown_lineSlower.Value = LineSlower
        NumericUpDown_ScannerSlower.Value = ScannerSlower
        ' The carpet sample uses opacity3, the macro sample opacity6, the area sample opacity2,
        ' and both UFO samples opacity1.
        LabelCarpetSample.BackColor = Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelMacroSample.BackColor = Color.FromArgb(opacity6 * 2.55, MacroColor.R, MacroColor.G, MacroColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelAreaSample.BackColor = Color.FromArgb(opacity2 * 2.55, AreaColor.R, AreaColor.G, AreaColor.B) 'スクリーン上のポインタの色をラベルに反映
        ButtonUFOsSampleNormal.BackColor = Color.FromArgb(opacity1 * 2.55, UFOsColor.R, UFOsColor.G, UFOsColor.B) 'スクリーン上のポインタの色をラベルに反映
        PanelUFOsizeSample.BackColor = Color.FromArgb(opacity1 * 2.55, UFOsColor.R, UFOsColor.G, UFOsColor.B) 'スクリーン上のポインタの色をラベルに反映
        NumericUpDown_LineWidth.Value = LineWidth 'デフォルト：1
        NumericUpDown_ClickDepth.Value = ClickDepth 'デフォルト：10
        ' ClickDepth2 is not read from Form1 in this method, so the box shows whatever value the
        ' field holds at this point.
        NumericUpDown_ClickDepth2.Value = ClickDepth2 'デフォルト：0
        ' The area line uses the mean of opacity2 and opacity5. Values of 80 and 40 give 60 × 2.55
        ' = 153.
        LabelAreaLineSample.BackColor = Color.FromArgb((opacity2 + opacity5) / 2 * 2.55, AreaLineColor.R, AreaLineColor.G, AreaLineColor.B) 'スクリーン上のポインタの色をラベルに反映
        CheckBoxMouseCursorMover.Checked = MouseCursorMover.ToString
        ' Fore colours use the same alpha as the matching back colours. ButtonUFOsSampleSelect
        ' takes the cursor fore colour, while ButtonUFOsSampleNormal takes the UFO fore colour.
        LabelCursorSample.ForeColor = Color.FromArgb(opacity4 * 2.55, CursorForeColor.R, CursorForeColor.G, CursorForeColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelMacroSample.ForeColor = Color.FromArgb(opacity6 * 2.55, MacroForeColor.R, MacroForeColor.G, MacroForeColor.B) 'スクリーン上のポインタの色をラベルに反映
        ButtonUFOsSampleSelect.ForeColor = Color.FromArgb(opacity1 * 2.55, CursorForeColor.R, CursorForeColor.G, CursorForeColor.B) 'スクリーン上のポインタの色をラベルに反映
        ButtonUFOsSampleNormal.ForeColor = Color.FromArgb(opacity1 * 2.55, UFOsForeColor.R, UFOsForeColor.G, UFOsForeColor.B) 'スクリーン上のポインタの色をラベルに反映
        ' UFOsize feeds the scroll bar here and sizes the square sample panel further down, so it
        ' must fit the bar's range.
        HScrollBar_UFOsize.Value = UFOsize
        Label_UFOsize.Text = UFOsize.ToString
        CheckBoxRectFill.Checked = RectFillSW.ToString
        ' TrackBar.Value throws outside its Minimum–Maximum, so UFOcenter must be within the bar's
        ' designer range.
        TrackBarUFOcenter.Value = UFOcenter
        ' The two area sizes are stored as integer text in Form1. CInt rounds decimal text and
        ' throws on text that is not numeric.
        NumericUpDown_Area1Tate.Value = CInt(Form1.Label_Area1Tate.Text)
        NumericUpDown_Area1Yoko.Value = CInt(Form1.Label_Area1Yoko.Text)
        NumericUpDown_Area2Tate.Value = CInt(Form1.Label_Area2Tate.Text)
        NumericUpDown_Area2Yoko.Value = CInt(Form1.Label_Area2Yoko.Text)
        ' These area display and mode switches are converted from label text to Checked in the
        ' same way as the check boxes above.
        CheckBox_AreaButtonsDisp.Checked = Form1.LabelAreaButtonsDisp.Text
        CheckBox_AreaMessageDisp.Checked = Form1.LabelAreaMessageDisp.Text
        CheckBox_SelectedAreaSW.Checked = Form1.Label_SelectedAreaSW.Text
        CheckBox_MovingLimitCarpet.Checked = Form1.Label_MovingLimitCarpet.Text
        CheckBox_AreaModeSW.Checked = Form1.LabelModeSW.Text

        ' The carpet speedmeter and message text colours use opacity3, the same as the carpet
        ' sample.
        LabelCarpetSpeedmeter.ForeColor = Color.FromArgb(opacity3 * 2.55, CarpetSpeedmeterColor.R, CarpetSpeedmeterColor.G, CarpetSpeedmeterColor.B) 'スクリーン上のポインタの色をラベルに反映
        LabelCarpetMessage.ForeColor = Color.FromArgb(opacity3 * 2.55, CarpetMessageColor.R, CarpetMessageColor.G, CarpetMessageColor.B) 'スクリーン上のポインタの色をラベルに反映

        ' Only 1 to 4 select a meter button; any other first character leaves the four buttons as
        ' designed.
        Select Case CycleMeter
            Case 1
                RadioButtonCycleMeter1.Checked = True
                RadioButtonCycleMeter2.Checked = False
                RadioButtonCycleMeter3.Checked = False
                RadioButtonCycleMeter4.Checked = False
            Case 2
                RadioButtonCycleMeter1.Checked = False
                RadioButtonCycleMeter2.Checked = True
                RadioButtonCycleMeter3.Checked = False
                RadioButtonCycleMeter4.Checked = False
            Case 3
                RadioButtonCycleMeter1.Checked = False
                RadioButtonCycleMeter2.Checked = False
                RadioButtonCycleMeter3.Checked = True
                RadioButtonCycleMeter4.Checked = False
            Case 4
                RadioButtonCycleMeter1.Checked = False
                RadioButtonCycleMeter2.Checked = False
                RadioButtonCycleMeter3.Checked = False
                RadioButtonCycleMeter4.Checked = True
        End Select

        ' The alignment codes TL, BL, TR and BR each check exactly one of the four
        ' message-position buttons.
        Select Case Form1.LabelAreaMesgAlign.Text
            Case "TL"
                RadioButtonAreaMsgTL.Checked = True
                RadioButtonAreaMsgBL.Checked = False
                RadioButtonAreaMsgTR.Checked = False
                RadioButtonAreaMsgBR.Checked = False
            Case "BL"
                RadioButtonAreaMsgTL.Checked = False
                RadioButtonAreaMsgBL.Checked = True
                RadioButtonAreaMsgTR.Checked = False
                RadioButtonAreaMsgBR.Checked = False
            Case "TR"
                RadioButtonAreaMsgTL.Checked = False
                RadioButtonAreaMsgBL.Checked = False
                RadioButtonAreaMsgTR.Checked = True
                RadioButtonAreaMsgBR.Checked = False
            Case "BR"
                RadioButtonAreaMsgTL.Checked = False
                RadioButtonAreaMsgBL.Checked = False
                RadioButtonAreaMsgTR.Checked = False
                RadioButtonAreaMsgBR.Checked = True
        End Select


        ' The second character of LabelCycleMeter.Text is the repeat count, so "231" puts 3 in the
        ' box. The value must lie in the box's range.
        NumericUpDownCycleRepeat.Value = CInt(Form1.LabelCycleMeter.Text.Substring(1, 1))
        ' The third character is 0 or 1 and picks RadioButtonThird0 or RadioButtonThird1, so "231"
        ' checks RadioButtonThird1. A non-digit makes CInt throw.
        Select Case CInt(Form1.LabelCycleMeter.Text.Substring(2, 1))
            Case 0
                RadioButtonThird0.Checked = True
                RadioButtonThird1.Checked = False
            Case 1
                RadioButtonThird0.Checked = False
                RadioButtonThird1.Checked = True
        End Select

        ' CBool throws on text that is neither a Boolean nor a number. False selects the one-way
        ' road and True the zigzag road.
        Select Case CBool(Form1.LabelAreaRoadZigZag.Text)
            Case False
                RadioButton_AreaRoadOneWay.Checked = True
                RadioButton_AreaRoadZigZag.Checked = False
            Case True
                RadioButton_AreaRoadOneWay.Checked = False
                RadioButton_AreaRoadZigZag.Checked = True
        End Select

        ' Same rule as above, for the cursor's road pattern.
        Select Case CBool(Form1.LabelCursorRoadZigZag.Text)
            Case False
                RadioButton_CursorRoadOneWay.Checked = True
                RadioButton_CursorRoadZigZag.Checked = False
            Case True
                RadioButton_CursorRoadOneWay.Checked = False
                RadioButton_CursorRoadZigZag.Checked = True
        End Select

        ' Here True selects the rough scan mode and False the smooth one.
        Select Case CBool(Form1.LabelScanModeRough.Text)
            Case False
                RadioButton_ScanModeRough.Checked = False
                RadioButton_ScanModeSmooth.Checked = True
            Case True
                RadioButton_ScanModeRough.Checked = True
                RadioButton_ScanModeSmooth.Checked = False
        End Select


        ' These three display switches come straight from Form1's labels and are converted
        ' implicitly to Checked.
        CheckBoxUFOSpeedMeter.Checked = Form1.LabelUFOSpeedMeter.Text
        CheckBoxCarpetSpeedMeter.Checked = Form1.LabelCarpetSpeedMeter.Text
        CheckBoxCarpetMessageDisp.Checked = Form1.LabelCarpetMessageDisp.Text

        ' The switch is read from Form1 again just before use. C, S and N check the UFO cursor,
        ' UFO scanner or blinking carpet button as the step after an area; any other text leaves
        ' the three buttons unchanged.
        CursolScanerSW = Form1.Label_CursolScaner.Text
        Select Case CursolScanerSW
            Case "C"
                RadioButtonAreaNext_UFOcursor.Checked = True
                RadioButtonAreaNext_UFOscaner.Checked = False
                RadioButtonAreaNext_BrinkCarpet.Checked = False
            Case "S"
                RadioButtonAreaNext_UFOcursor.Checked = False
                RadioButtonAreaNext_UFOscaner.Checked = True
                RadioButtonAreaNext_BrinkCarpet.Checked = False
            Case "N"
                RadioButtonAreaNext_UFOcursor.Checked = False
                RadioButtonAreaNext_UFOscaner.Checked = False
                RadioButtonAreaNext_BrinkCarpet.Checked = True
        End Select

        ' After-scanner codes: C checks the UFO cursor button and A the area select button. Any
        ' other text leaves both unchanged.
        AfterScanerSW = Form1.Label_AfterScaner.Text
        Select Case AfterScanerSW
            Case "C"
                RadioButtonScannerNext_UFOcursor.Checked = True
                RadioButtonScannerNext_AreaSelect.Checked = False
            Case "A"
                RadioButtonScannerNext_UFOcursor.Checked = False
                RadioButtonScannerNext_AreaSelect.Checked = True
        End Select


        ' The shape code is compared as a string. 4, 5, 9, 8 and 0 each check one button of the
        ' five; other codes leave them as designed.
        Select Case UFOshape
            Case "4"
                RadioButtonUFOshape4.Checked = True
                RadioButtonUFOshape5.Checked = False
                RadioButtonUFOshape9.Checked = False
                RadioButtonUFOshape8.Checked = False
                RadioButtonUFOshape0.Checked = False
            Case "5"
                RadioButtonUFOshape4.Checked = False
                RadioButtonUFOshape5.Checked = True
                RadioButtonUFOshape9.Checked = False
                RadioButtonUFOshape8.Checked = False
                RadioButtonUFOshape0.Checked = False
            Case "9"
                RadioButtonUFOshape4.Checked = False
                RadioButtonUFOshape5.Checked = False
                RadioButtonUFOshape9.Checked = True
                RadioButtonUFOshape8.Checked = False
                RadioButtonUFOshape0.Checked = False
            Case "8"
                RadioButtonUFOshape4.Checked = False
                RadioButtonUFOshape5.Checked = False
                RadioButtonUFOshape9.Checked = False
                RadioButtonUFOshape8.Checked = True
                RadioButtonUFOshape0.Checked = False
            Case "0"
                RadioButtonUFOshape4.Checked = False
                RadioButtonUFOshape5.Checked = False
                RadioButtonUFOshape9.Checked = False
                RadioButtonUFOshape8.Checked = False
                RadioButtonUFOshape0.Checked = True
        End Select

        ' For the PLUS group, the codes A, T, C and N check the arrow, triangle, cuneiform and
        ' none buttons respectively.
        Select Case Form1.LabelUFOplusChar.Text
            Case "A"
                RadioButtonCharPLUS_Arrow.Checked = True
                RadioButtonCharPLUS_Triangle.Checked = False
                RadioButtonCharPLUS_Cuneiform.Checked = False
                RadioButtonCharPLUS_None.Checked = False
            Case "T"
                RadioButtonCharPLUS_Arrow.Checked = False
                RadioButtonCharPLUS_Triangle.Checked = True
                RadioButtonCharPLUS_Cuneiform.Checked = False
                RadioButtonCharPLUS_None.Checked = False
            Case "C"
                RadioButtonCharPLUS_Arrow.Checked = False
                RadioButtonCharPLUS_Triangle.Checked = False
                RadioButtonCharPLUS_Cuneiform.Checked = True
                RadioButtonCharPLUS_None.Checked = False
            Case "N"
                RadioButtonCharPLUS_Arrow.Checked = False
                RadioButtonCharPLUS_Triangle.Checked = False
                RadioButtonCharPLUS_Cuneiform.Checked = False
                RadioButtonCharPLUS_None.Checked = True
        End Select
        ' The Bigger and Centering options of the PLUS group come from two more Form1 labels, as
        ' True/False text.
        CheckBoxCharPLUS_Bigger.Checked = Form1.LabelUFOplusBigger.Text
        CheckBoxCharPLUS_Centering.Checked = Form1.LabelUFOplusCentering.Text

        ' The XROS group uses the same A/T/C/N coding as the PLUS group.
        Select Case Form1.LabelUFOxrosChar.Text
            Case "A"
                RadioButtonCharXROS_Arrow.Checked = True
                RadioButtonCharXROS_Triangle.Checked = False
                RadioButtonCharXROS_Cuneiform.Checked = False
                RadioButtonCharXROS_None.Checked = False
            Case "T"
                RadioButtonCharXROS_Arrow.Checked = False
                RadioButtonCharXROS_Triangle.Checked = True
                RadioButtonCharXROS_Cuneiform.Checked = False
                RadioButtonCharXROS_None.Checked = False
            Case "C"
                RadioButtonCharXROS_Arrow.Checked = False
                RadioButtonCharXROS_Triangle.Checked = False
                RadioButtonCharXROS_Cuneiform.Checked = True
                RadioButtonCharXROS_None.Checked = False
            Case "N"
                RadioButtonCharXROS_Arrow.Checked = False
                RadioButtonCharXROS_Triangle.Checked = False
                RadioButtonCharXROS_Cuneiform.Checked = False
                RadioButtonCharXROS_None.Checked = True
        End Select
        CheckBoxCharXROS_Bigger.Checked = Form1.LabelUFOxrosBigger.Text
        CheckBoxCharXROS_Centering.Checked = Form1.LabelUFOxrosCentering.Text


        ' The large cursor shape uses the same five codes as the UFO shape.
        Select Case CursorShapeL
            Case "4"
                RadioButtonCursorShapeL4.Checked = True
                RadioButtonCursorShapeL5.Checked = False
                RadioButtonCursorShapeL9.Checked = False
                RadioButtonCursorShapeL8.Checked = False
                RadioButtonCursorShapeL0.Checked = False
            Case "5"
                RadioButtonCursorShapeL4.Checked = False
                RadioButtonCursorShapeL5.Checked = True
                RadioButtonCursorShapeL9.Checked = False
                RadioButtonCursorShapeL8.Checked = False
                RadioButtonCursorShapeL0.Checked = False
            Case "9"
                RadioButtonCursorShapeL4.Checked = False
                RadioButtonCursorShapeL5.Checked = False
                RadioButtonCursorShapeL9.Checked = True
                RadioButtonCursorShapeL8.Checked = False
                RadioButtonCursorShapeL0.Checked = False
            Case "8"
                RadioButtonCursorShapeL4.Checked = False
                RadioButtonCursorShapeL5.Checked = False
                RadioButtonCursorShapeL9.Checked = False
                RadioButtonCursorShapeL8.Checked = True
                RadioButtonCursorShapeL0.Checked = False
            Case "0"
                RadioButtonCursorShapeL4.Checked = False
                RadioButtonCursorShapeL5.Checked = False
                RadioButtonCursorShapeL9.Checked = False
                RadioButtonCursorShapeL8.Checked = False
                RadioButtonCursorShapeL0.Checked = True
        End Select

        ' The small cursor shape offers only 4, 5 and 0; any other code leaves its three buttons
        ' unchanged.
        Select Case CursorShapeS
            Case "4"
                RadioButtonCursorShapeS4.Checked = True
                RadioButtonCursorShapeS5.Checked = False
                RadioButtonCursorShapeS0.Checked = False
            Case "5"
                RadioButtonCursorShapeS4.Checked = False
                RadioButtonCursorShapeS5.Checked = True
                RadioButtonCursorShapeS0.Checked = False
            Case "0"
                RadioButtonCursorShapeS4.Checked = False
                RadioButtonCursorShapeS5.Checked = False
                RadioButtonCursorShapeS0.Checked = True
        End Select
        ' The cursor character uses the same A/T/C/N coding as the UFO groups.
        Select Case Form1.LabelCursorChar.Text
            Case "A"
                RadioButtonCursorCharArrow.Checked = True
                RadioButtonCursorCharTriangle.Checked = False
                RadioButtonCursorCharCuneiform.Checked = False
                RadioButtonCursorCharNone.Checked = False
            Case "T"
                RadioButtonCursorCharArrow.Checked = False
                RadioButtonCursorCharTriangle.Checked = True
                RadioButtonCursorCharCuneiform.Checked = False
                RadioButtonCursorCharNone.Checked = False
            Case "C"
                RadioButtonCursorCharArrow.Checked = False
                RadioButtonCursorCharTriangle.Checked = False
                RadioButtonCursorCharCuneiform.Checked = True
                RadioButtonCursorCharNone.Checked = False
            Case "N"
                RadioButtonCursorCharArrow.Checked = False
                RadioButtonCursorCharTriangle.Checked = False
                RadioButtonCursorCharCuneiform.Checked = False
                RadioButtonCursorCharNone.Checked = True
        End Select
        CheckBoxCursorCharBigger.Checked = Form1.LabelCursorCharBigger.Text

        ' The check box caption follows its state: 大 when checked and 小 when not. It is set after
        ' the Checked value has been loaded.
        If CheckBoxGijiDeka.Checked = True Then
            CheckBoxGijiDeka.Text = "（大）"
        Else
            CheckBoxGijiDeka.Text = "（小）"
        End If

        ' Driver modes are stored as the words Auto or Manual, and matching is case-sensitive.
        Select Case Form1.LabelArrowsDriver.Text
            Case "Auto"
                RadioButtonArrowsDriverAuto.Checked = True
                RadioButtonArrowsDriverManual.Checked = False
            Case "Manual"
                RadioButtonArrowsDriverAuto.Checked = False
                RadioButtonArrowsDriverManual.Checked = True
        End Select
        Select Case Form1.LabelAreaDriver.Text
            Case "Auto"
                RadioButtonAreaDriverAuto.Checked = True
                RadioButtonAreaDriverManual.Checked = False
            Case "Manual"
                RadioButtonAreaDriverAuto.Checked = False
                RadioButtonAreaDriverManual.Checked = True
        End Select

        ' Stored corner points are range-checked before assignment, because NumericUpDown.Value
        ' throws outside Minimum–Maximum. P1 values outside the screen fall back to 0.
        If CInt(Form1.LabelMyScreenSizeP1x.Text) >= NumericUpDownP1x.Minimum _
            And CInt(Form1.LabelMyScreenSizeP1x.Text) <= NumericUpDownP1x.Maximum Then
            NumericUpDownP1x.Value = CInt(Form1.LabelMyScreenSizeP1x.Text)
        Else
            NumericUpDownP1x.Value = NumericUpDownP1x.Minimum
        End If
        If CInt(Form1.LabelMyScreenSizeP1y.Text) >= NumericUpDownP1y.Minimum _
            And CInt(Form1.LabelMyScreenSizeP1y.Text) <= NumericUpDownP1y.Maximum Then
            NumericUpDownP1y.Value = CInt(Form1.LabelMyScreenSizeP1y.Text)
        Else
            NumericUpDownP1y.Value = NumericUpDownP1y.Minimum
        End If
        ' P2 values out of range fall back to the screen edge instead. On a 1920×1080 screen, a
        ' stored x of 2560 becomes 1920, and a y of -5 becomes 1080.
        If CInt(Form1.LabelMyScreenSizeP2x.Text) >= NumericUpDownP2x.Minimum _
            And CInt(Form1.LabelMyScreenSizeP2x.Text) <= NumericUpDownP2x.Maximum Then
            NumericUpDownP2x.Value = CInt(Form1.LabelMyScreenSizeP2x.Text)
        Else
            NumericUpDownP2x.Value = NumericUpDownP2x.Maximum
        End If
        If CInt(Form1.LabelMyScreenSizeP2y.Text) >= NumericUpDownP2y.Minimum _
            And CInt(Form1.LabelMyScreenSizeP2y.Text) <= NumericUpDownP2y.Maximum Then
            NumericUpDownP2y.Value = CInt(Form1.LabelMyScreenSizeP2y.Text)
        Else
            NumericUpDownP2y.Value = NumericUpDownP2y.Maximum
        End If

        CheckBoxSettingsAllowToEndUser.Checked = Form1.LabelSettingsAllowToEndUser.Text
        CheckBoxCyclePatternSW.Checked = CBool(Form1.LabelCyclePatternSW.Text)
        CheckBox_SelectedAreaSW.Checked = Form1.Label_SelectedAreaSW.Text
        CheckBox_MovingLimitCarpet.Checked = Form1.Label_MovingLimitCarpet.Text
        CheckBox_ClickMouseUP.Checked = Form1.Label_ClickMouseUP.Text
        CheckBoxPrecisionTimer.Checked = Form1.Label_PrecisionTimerSW.Text

        ' The macro line width is kept in LabelMacroLine's Tag, whose Text holds the macro line
        ' colour. The slower factor and character size are parsed as Double and converted to
        ' Decimal by the numeric boxes.
        NumericUpDownMacroLineWidth.Value = CInt(Form1.LabelMacroLine.Tag.ToString)
        NumericUpDown_MacroSlower.Value = CDbl(Form1.LabelMacroSlower.Text)
        NumericUpDownMacroCharPts.Value = CDbl(Form1.LabelMacroCharPts.Text)
        ' LabelMacroSWs carries two flags: numbering in its Text and warp in its Tag. Both go
        ' through CBool.
        CheckBoxMacroNumberingSW.Checked = CBool(Form1.LabelMacroSWs.Text)
        CheckBoxMacroWarpSW.Checked = CBool(Form1.LabelMacroSWs.Tag.ToString)
        ' txA is a digit string of at least six characters, and each position selects one button
        ' of its own group. A shorter string makes Substring throw. For example, "132475" checks
        ' RadioButtonClicksArea111, 213, 312, 421, 500 and 622.
        txA = Form1.LabelClicksAreaSWs.Text
        ' For the first digit, 1–3 check a ClicksArea1xx button and 4–6 a DummyArea12x button.
        ' Digits outside 1–6 leave all six unchanged.
        Select Case txA.Substring(0, 1)     'Area操作後に移行するサイクルはNx
            Case "1"
                RadioButtonClicksArea111.Checked = True
                RadioButtonClicksArea112.Checked = False
                RadioButtonClicksArea113.Checked = False
                RadioButtonDummyArea121.Checked = False
                RadioButtonDummyArea122.Checked = False
                RadioButtonDummyArea123.Checked = False
            Case "2"
                RadioButtonClicksArea111.Checked = False
                RadioButtonClicksArea112.Checked = True
                RadioButtonClicksArea113.Checked = False
                RadioButtonDummyArea121.Checked = False
                RadioButtonDummyArea122.Checked = False
                RadioButtonDummyArea123.Checked = False
            Case "3"
                RadioButtonClicksArea111.Checked = False
                RadioButtonClicksArea112.Checked = False
                RadioButtonClicksArea113.Checked = True
                RadioButtonDummyArea121.Checked = False
                RadioButtonDummyArea122.Checked = False
                RadioButtonDummyArea123.Checked = False
            Case "4"
                RadioButtonClicksArea111.Checked = False
                RadioButtonClicksArea112.Checked = False
                RadioButtonClicksArea113.Checked = False
                RadioButtonDummyArea121.Checked = True
                RadioButtonDummyArea122.Checked = False
                RadioButtonDummyArea123.Checked = False
            Case "5"
                RadioButtonClicksArea111.Checked = False
                RadioButtonClicksArea112.Checked = False
                RadioButtonClicksArea113.Checked = False
                RadioButtonDummyArea121.Checked = False
                RadioButtonDummyArea122.Checked = True
                RadioButtonDummyArea123.Checked = False
            Case "6"
                RadioButtonClicksArea111.Checked = False
                RadioButtonClicksArea112.Checked = False
                RadioButtonClicksArea113.Checked = False
                RadioButtonDummyArea121.Checked = False
                RadioButtonDummyArea122.Checked = False
                RadioButtonDummyArea123.Checked = True
        End Select
        ' Positions 1 to 5 each take a digit from 1 to 7. Digits 1–6 pick the button ending in 11,
        ' 12, 13, 21, 22 or 23, and 7 picks the one ending in 00, under the group number position
        ' + 1. Here position 1 drives the 2xx buttons.
        Select Case txA.Substring(1, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksArea211.Checked = True
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = False
            Case "2"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = True
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = False
            Case "3"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = True
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = False
            Case "4"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = True
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = False
            Case "5"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = True
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = False
            Case "6"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = True
                RadioButtonClicksArea200.Checked = False
            Case "7"
                RadioButtonClicksArea211.Checked = False
                RadioButtonClicksArea212.Checked = False
                RadioButtonClicksArea213.Checked = False
                RadioButtonClicksArea221.Checked = False
                RadioButtonClicksArea222.Checked = False
                RadioButtonClicksArea223.Checked = False
                RadioButtonClicksArea200.Checked = True
        End Select
        ' Position 2 drives the 3xx buttons with the same 1–7 mapping.
        Select Case txA.Substring(2, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksArea311.Checked = True
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = False
            Case "2"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = True
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = False
            Case "3"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = True
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = False
            Case "4"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = True
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = False
            Case "5"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = True
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = False
            Case "6"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = True
                RadioButtonClicksArea300.Checked = False
            Case "7"
                RadioButtonClicksArea311.Checked = False
                RadioButtonClicksArea312.Checked = False
                RadioButtonClicksArea313.Checked = False
                RadioButtonClicksArea321.Checked = False
                RadioButtonClicksArea322.Checked = False
                RadioButtonClicksArea323.Checked = False
                RadioButtonClicksArea300.Checked = True
        End Select
        ' Position 3 drives the 4xx buttons with the same 1–7 mapping.
        Select Case txA.Substring(3, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksArea411.Checked = True
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = False
            Case "2"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = True
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = False
            Case "3"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = True
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = False
            Case "4"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = True
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = False
            Case "5"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = True
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = False
            Case "6"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = True
                RadioButtonClicksArea400.Checked = False
            Case "7"
                RadioButtonClicksArea411.Checked = False
                RadioButtonClicksArea412.Checked = False
                RadioButtonClicksArea413.Checked = False
                RadioButtonClicksArea421.Checked = False
                RadioButtonClicksArea422.Checked = False
                RadioButtonClicksArea423.Checked = False
                RadioButtonClicksArea400.Checked = True
        End Select
        ' Position 4 drives the 5xx buttons with the same 1–7 mapping.
        Select Case txA.Substring(4, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksArea511.Checked = True
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = False
            Case "2"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = True
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = False
            Case "3"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = True
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = False
            Case "4"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = True
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = False
            Case "5"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = True
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = False
            Case "6"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = True
                RadioButtonClicksArea500.Checked = False
            Case "7"
                RadioButtonClicksArea511.Checked = False
                RadioButtonClicksArea512.Checked = False
                RadioButtonClicksArea513.Checked = False
                RadioButtonClicksArea521.Checked = False
                RadioButtonClicksArea522.Checked = False
                RadioButtonClicksArea523.Checked = False
                RadioButtonClicksArea500.Checked = True
        End Select
        ' Position 5 drives the 6xx buttons with the same 1–7 mapping; later characters of txA are
        ' not read.
        Select Case txA.Substring(5, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksArea611.Checked = True
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = False
            Case "2"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = True
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = False
            Case "3"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = True
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = False
            Case "4"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = True
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = False
            Case "5"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = True
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = False
            Case "6"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = True
                RadioButtonClicksArea600.Checked = False
            Case "7"
                RadioButtonClicksArea611.Checked = False
                RadioButtonClicksArea612.Checked = False
                RadioButtonClicksArea613.Checked = False
                RadioButtonClicksArea621.Checked = False
                RadioButtonClicksArea622.Checked = False
                RadioButtonClicksArea623.Checked = False
                RadioButtonClicksArea600.Checked = True
        End Select

        ' txC follows txA's layout and also needs at least six characters. Position 0 takes only
        ' 1–3, for the three Crsr1xx buttons, while positions 1–5 use the same 1–7 mapping as txA.
        txC = Form1.LabelClicksCrsrSWs.Text
        Select Case txC.Substring(0, 1)     'Area操作後に移行するサイクルはNx
            Case "1"
                RadioButtonClicksCrsr111.Checked = True
                RadioButtonClicksCrsr112.Checked = False
                RadioButtonClicksCrsr113.Checked = False
            Case "2"
                RadioButtonClicksCrsr111.Checked = False
                RadioButtonClicksCrsr112.Checked = True
                RadioButtonClicksCrsr113.Checked = False
            Case "3"
                RadioButtonClicksCrsr111.Checked = False
                RadioButtonClicksCrsr112.Checked = False
                RadioButtonClicksCrsr113.Checked = True
        End Select
        ' Position 1 drives the Crsr2xx buttons with the same 1–7 mapping.
        Select Case txC.Substring(1, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksCrsr211.Checked = True
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = False
            Case "2"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = True
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = False
            Case "3"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = True
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = False
            Case "4"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = True
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = False
            Case "5"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = True
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = False
            Case "6"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = True
                RadioButtonClicksCrsr200.Checked = False
            Case "7"
                RadioButtonClicksCrsr211.Checked = False
                RadioButtonClicksCrsr212.Checked = False
                RadioButtonClicksCrsr213.Checked = False
                RadioButtonClicksCrsr221.Checked = False
                RadioButtonClicksCrsr222.Checked = False
                RadioButtonClicksCrsr223.Checked = False
                RadioButtonClicksCrsr200.Checked = True
        End Select
        ' Position 2 drives the Crsr3xx buttons with the same 1–7 mapping.
        Select Case txC.Substring(2, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksCrsr311.Checked = True
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = False
            Case "2"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = True
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = False
            Case "3"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = True
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = False
            Case "4"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = True
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = False
            Case "5"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = True
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = False
            Case "6"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = True
                RadioButtonClicksCrsr300.Checked = False
            Case "7"
                RadioButtonClicksCrsr311.Checked = False
                RadioButtonClicksCrsr312.Checked = False
                RadioButtonClicksCrsr313.Checked = False
                RadioButtonClicksCrsr321.Checked = False
                RadioButtonClicksCrsr322.Checked = False
                RadioButtonClicksCrsr323.Checked = False
                RadioButtonClicksCrsr300.Checked = True
        End Select
        ' Position 3 drives the Crsr4xx buttons with the same 1–7 mapping.
        Select Case txC.Substring(3, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksCrsr411.Checked = True
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = False
            Case "2"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = True
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = False
            Case "3"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = True
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = False
            Case "4"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = True
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = False
            Case "5"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = True
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = False
            Case "6"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = True
                RadioButtonClicksCrsr400.Checked = False
            Case "7"
                RadioButtonClicksCrsr411.Checked = False
                RadioButtonClicksCrsr412.Checked = False
                RadioButtonClicksCrsr413.Checked = False
                RadioButtonClicksCrsr421.Checked = False
                RadioButtonClicksCrsr422.Checked = False
                RadioButtonClicksCrsr423.Checked = False
                RadioButtonClicksCrsr400.Checked = True
        End Select
        ' Position 4 drives the Crsr5xx buttons with the same 1–7 mapping.
        Select Case txC.Substring(4, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksCrsr511.Checked = True
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = False
            Case "2"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = True
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = False
            Case "3"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = True
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = False
            Case "4"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = True
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = False
            Case "5"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = True
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = False
            Case "6"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = True
                RadioButtonClicksCrsr500.Checked = False
            Case "7"
                RadioButtonClicksCrsr511.Checked = False
                RadioButtonClicksCrsr512.Checked = False
                RadioButtonClicksCrsr513.Checked = False
                RadioButtonClicksCrsr521.Checked = False
                RadioButtonClicksCrsr522.Checked = False
                RadioButtonClicksCrsr523.Checked = False
                RadioButtonClicksCrsr500.Checked = True
        End Select
        ' Position 5 drives the Crsr6xx buttons with the same 1–7 mapping.
        Select Case txC.Substring(5, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksCrsr611.Checked = True
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = False
            Case "2"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = True
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = False
            Case "3"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = True
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = False
            Case "4"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = True
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = False
            Case "5"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = True
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = False
            Case "6"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = True
                RadioButtonClicksCrsr600.Checked = False
            Case "7"
                RadioButtonClicksCrsr611.Checked = False
                RadioButtonClicksCrsr612.Checked = False
                RadioButtonClicksCrsr613.Checked = False
                RadioButtonClicksCrsr621.Checked = False
                RadioButtonClicksCrsr622.Checked = False
                RadioButtonClicksCrsr623.Checked = False
                RadioButtonClicksCrsr600.Checked = True
        End Select


        ' txM has four positions, each taking 1–6 for the buttons ending 11, 12, 13, 21, 22 and
        ' 23; there is no 00 choice. For example, "1642" checks Macro111, 223, 321 and 412. The
        ' string must hold at least four characters.
        txM = Form1.LabelClicksMacroSWs.Text
        Select Case txM.Substring(0, 1)     'Area操作後に移行するサイクルはNx
            Case "1"
                RadioButtonClicksMacro111.Checked = True
                RadioButtonClicksMacro112.Checked = False
                RadioButtonClicksMacro113.Checked = False
                RadioButtonClicksMacro121.Checked = False
                RadioButtonClicksMacro122.Checked = False
                RadioButtonClicksMacro123.Checked = False
            Case "2"
                RadioButtonClicksMacro111.Checked = False
                RadioButtonClicksMacro112.Checked = True
                RadioButtonClicksMacro113.Checked = False
                RadioButtonClicksMacro121.Checked = False
                RadioButtonClicksMacro122.Checked = False
                RadioButtonClicksMacro123.Checked = False
            Case "3"
                RadioButtonClicksMacro111.Checked = False
                RadioButtonClicksMacro112.Checked = False
                RadioButtonClicksMacro113.Checked = True
                RadioButtonClicksMacro121.Checked = False
                RadioButtonClicksMacro122.Checked = False
                RadioButtonClicksMacro123.Checked = False
            Case "4"
                RadioButtonClicksMacro111.Checked = False
                RadioButtonClicksMacro112.Checked = False
                RadioButtonClicksMacro113.Checked = False
                RadioButtonClicksMacro121.Checked = True
                RadioButtonClicksMacro122.Checked = False
                RadioButtonClicksMacro123.Checked = False
            Case "5"
                RadioButtonClicksMacro111.Checked = False
                RadioButtonClicksMacro112.Checked = False
                RadioButtonClicksMacro113.Checked = False
                RadioButtonClicksMacro121.Checked = False
                RadioButtonClicksMacro122.Checked = True
                RadioButtonClicksMacro123.Checked = False
            Case "6"
                RadioButtonClicksMacro111.Checked = False
                RadioButtonClicksMacro112.Checked = False
                RadioButtonClicksMacro113.Checked = False
                RadioButtonClicksMacro121.Checked = False
                RadioButtonClicksMacro122.Checked = False
                RadioButtonClicksMacro123.Checked = True
        End Select
        Select Case txM.Substring(1, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksMacro211.Checked = True
                RadioButtonClicksMacro212.Checked = False
                RadioButtonClicksMacro213.Checked = False
                RadioButtonClicksMacro221.Checked = False
                RadioButtonClicksMacro222.Checked = False
                RadioButtonClicksMacro223.Checked = False
            Case "2"
                RadioButtonClicksMacro211.Checked = False
                RadioButtonClicksMacro212.Checked = True
                RadioButtonClicksMacro213.Checked = False
                RadioButtonClicksMacro221.Checked = False
                RadioButtonClicksMacro222.Checked = False
                RadioButtonClicksMacro223.Checked = False
            Case "3"
                RadioButtonClicksMacro211.Checked = False
                RadioButtonClicksMacro212.Checked = False
                RadioButtonClicksMacro213.Checked = True
                RadioButtonClicksMacro221.Checked = False
                RadioButtonClicksMacro222.Checked = False
                RadioButtonClicksMacro223.Checked = False
            Case "4"
                RadioButtonClicksMacro211.Checked = False
                RadioButtonClicksMacro212.Checked = False
                RadioButtonClicksMacro213.Checked = False
                RadioButtonClicksMacro221.Checked = True
                RadioButtonClicksMacro222.Checked = False
                RadioButtonClicksMacro223.Checked = False
            Case "5"
                RadioButtonClicksMacro211.Checked = False
                RadioButtonClicksMacro212.Checked = False
                RadioButtonClicksMacro213.Checked = False
                RadioButtonClicksMacro221.Checked = False
                RadioButtonClicksMacro222.Checked = True
                RadioButtonClicksMacro223.Checked = False
            Case "6"
                RadioButtonClicksMacro211.Checked = False
                RadioButtonClicksMacro212.Checked = False
                RadioButtonClicksMacro213.Checked = False
                RadioButtonClicksMacro221.Checked = False
                RadioButtonClicksMacro222.Checked = False
                RadioButtonClicksMacro223.Checked = True
        End Select
        Select Case txM.Substring(2, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksMacro311.Checked = True
                RadioButtonClicksMacro312.Checked = False
                RadioButtonClicksMacro313.Checked = False
                RadioButtonClicksMacro321.Checked = False
                RadioButtonClicksMacro322.Checked = False
                RadioButtonClicksMacro323.Checked = False
            Case "2"
                RadioButtonClicksMacro311.Checked = False
                RadioButtonClicksMacro312.Checked = True
                RadioButtonClicksMacro313.Checked = False
                RadioButtonClicksMacro321.Checked = False
                RadioButtonClicksMacro322.Checked = False
                RadioButtonClicksMacro323.Checked = False
            Case "3"
                RadioButtonClicksMacro311.Checked = False
                RadioButtonClicksMacro312.Checked = False
                RadioButtonClicksMacro313.Checked = True
                RadioButtonClicksMacro321.Checked = False
                RadioButtonClicksMacro322.Checked = False
                RadioButtonClicksMacro323.Checked = False
            Case "4"
                RadioButtonClicksMacro311.Checked = False
                RadioButtonClicksMacro312.Checked = False
                RadioButtonClicksMacro313.Checked = False
                RadioButtonClicksMacro321.Checked = True
                RadioButtonClicksMacro322.Checked = False
                RadioButtonClicksMacro323.Checked = False
            Case "5"
                RadioButtonClicksMacro311.Checked = False
                RadioButtonClicksMacro312.Checked = False
                RadioButtonClicksMacro313.Checked = False
                RadioButtonClicksMacro321.Checked = False
                RadioButtonClicksMacro322.Checked = True
                RadioButtonClicksMacro323.Checked = False
            Case "6"
                RadioButtonClicksMacro311.Checked = False
                RadioButtonClicksMacro312.Checked = False
                RadioButtonClicksMacro313.Checked = False
                RadioButtonClicksMacro321.Checked = False
                RadioButtonClicksMacro322.Checked = False
                RadioButtonClicksMacro323.Checked = True
        End Select
        Select Case txM.Substring(3, 1)     'aNxとaNxクリック時
            Case "1"
                RadioButtonClicksMacro411.Checked = True
                RadioButtonClicksMacro412.Checked = False
                RadioButtonClicksMacro413.Checked = False
                RadioButtonClicksMacro421.Checked = False
                RadioButtonClicksMacro422.Checked = False
                RadioButtonClicksMacro423.Checked = False
            Case "2"
                RadioButtonClicksMacro411.Checked = False
                RadioButtonClicksMacro412.Checked = True
                RadioButtonClicksMacro413.Checked = False
                RadioButtonClicksMacro421.Checked = False
                RadioButtonClicksMacro422.Checked = False
                RadioButtonClicksMacro423.Checked = False
            Case "3"
                RadioButtonClicksMacro411.Checked = False
                RadioButtonClicksMacro412.Checked = False
                RadioButtonClicksMacro413.Checked = True
                RadioButtonClicksMacro421.Checked = False
                RadioButtonClicksMacro422.Checked = False
                RadioButtonClicksMacro423.Checked = False
            Case "4"
                RadioButtonClicksMacro411.Checked = False
                RadioButtonClicksMacro412.Checked = False
                RadioButtonClicksMacro413.Checked = False
                RadioButtonClicksMacro421.Checked = True
                RadioButtonClicksMacro422.Checked = False
                RadioButtonClicksMacro423.Checked = False
            Case "5"
                RadioButtonClicksMacro411.Checked = False
                RadioButtonClicksMacro412.Checked = False
                RadioButtonClicksMacro413.Checked = False
                RadioButtonClicksMacro421.Checked = False
                RadioButtonClicksMacro422.Checked = True
                RadioButtonClicksMacro423.Checked = False
            Case "6"
                RadioButtonClicksMacro411.Checked = False
                RadioButtonClicksMacro412.Checked = False
                RadioButtonClicksMacro413.Checked = False
                RadioButtonClicksMacro421.Checked = False
                RadioButtonClicksMacro422.Checked = False
                RadioButtonClicksMacro423.Checked = True
        End Select

        ' The codes 1, 2, 4 and 8 are read from Form1's label, which holds the same text as the
        ' Transmission field.
        Select Case Form1.LabelTransmission.Text
            Case "1"
                RadioButtonTransmission1.Checked = True
                RadioButtonTransmission2.Checked = False
                RadioButtonTransmission4.Checked = False
                RadioButtonTransmission8.Checked = False
            Case "2"
                RadioButtonTransmission1.Checked = False
                RadioButtonTransmission2.Checked = True
                RadioButtonTransmission4.Checked = False
                RadioButtonTransmission8.Checked = False
            Case "4"
                RadioButtonTransmission1.Checked = False
                RadioButtonTransmission2.Checked = False
                RadioButtonTransmission4.Checked = True
                RadioButtonTransmission8.Checked = False
            Case "8"
                RadioButtonTransmission1.Checked = False
                RadioButtonTransmission2.Checked = False
                RadioButtonTransmission4.Checked = False
                RadioButtonTransmission8.Checked = True
        End Select
        ' Initialized is raised only while the UFO size, cursor sample size and the four order
        ' displays are computed, and lowered afterwards. The control assignments above therefore
        ' ran with it False.
        Initialized = True
        UFOsizeCompute()
        CursorSampleSize()
        AreaClockWorkDisp()
        AreaNZworkDisp()
        CursorClockWorkDisp()
        CursorNZworkDisp()

        Initialized = False

        ' The move-amount maximum follows the larger screen side plus 9, so 1920×1080 gives 1929.
        ' With a LargeChange of 10, the scroll bar can reach 1920. The Maximum is widened only
        ' after HScrollBar_idouRyou.Value has been assigned.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
            HScrollBar_idouRyou.Maximum = Screen.PrimaryScreen.Bounds.Height + 9
        Else
            HScrollBar_idouRyou.Maximum = Screen.PrimaryScreen.Bounds.Width + 9
        End If
        ' Shows the primary screen's pixel size as a reference for the corner-point values.
        Label_DisplayXY.Text = "参考：このPC" & vbCrLf & _
                               "横(X)=" & Screen.PrimaryScreen.Bounds.Width & "pixel" & vbCrLf & _
                               "縦(Y)=" & Screen.PrimaryScreen.Bounds.Height & "pixel"

        'ここでカーソル移動と連動したメトロノームのためのパラメータ設定とリージョン設定

        Tempo = 60 / miliSec * 1000  '20コマ/sec  60分 1くり 1min=60sec 1sec=1000msであって miliSecは1コマ単位ms/コマだから変換すると1min=60000msだから『1min = 60sec / miliSec x 1000 』
        ' Tempo is beats per minute from the base interval: 60 / 500 × 1000 = 120, shown as
        ' "120拍".
        Label_MetroTempo.Text = Tempo & "拍"
        ' Frames is frames per second from the frame interval: 1000 / 50 = 20, shown as "20ｺﾏ".
        Frames = 1000 / nanoSec
        Label_filmFrames.Text = Frames & "ｺﾏ"

        Initialized = True
        ' CarpetWHsample runs with Initialized True, and the flag is dropped right after.
        CarpetWHsample()
        Initialized = False
        ' The length sample becomes a 10-pixel-high bar as wide as the move amount, and SampleEnd
        ' is the same distance to the right of SampleBegin. A start of (40, 200) with idouRyou 100
        ' gives an end of (140, 200).
        LabelLengthSample.Text = ""
        LabelLengthSample.Height = 10
        LabelLengthSample.Width = idouRyou
        SampleEnd.X = SampleBegin.X + idouRyou
        SampleEnd.Y = SampleBegin.Y
        ' deba_step is the metronome's pixels per tick: the label width divided by the number of
        ' Timer2 ticks in one beat. With width 150, miliSec 500 and interval 15, a beat has 33.3
        ' ticks and the step is 4.5. It uses Timer2's interval as it stands before the assignment
        ' further down.
        deba_step = LabelMetronome.Width / (miliSec / Timer2_nanoSec.Interval)
        ' The UFO size sample panel becomes a square of UFOsize pixels.
        PanelUFOsizeSample.Width = UFOsize
        PanelUFOsizeSample.Height = UFOsize
        ' The volumes are stored as text and converted to the track bars' integer Value, so each
        ' must lie within its bar's range.
        TrackBar_perca.Value = percaVol.ToString
        TrackBar_perco.Value = percoVol.ToString
        TrackBar_organ.Value = organVol.ToString

        Initialized = True
        ' UFOsizeSampleDisp runs with Initialized True, after the panel has been sized.
        UFOsizeSampleDisp()
        Initialized = False

        ' Form1's text is compared with True by implicit conversion. When end users may change
        ' settings the window is not kept on top; otherwise it stays above other windows.
        If Form1.LabelSettingsAllowToEndUser.Text = True Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If

        'テーブル定義
        DataGridViewCSP.Columns.Clear()         '列定義クリアは行よりも先に！
        ' Nineteen Boolean columns, indexed 0 to 18. A row's True column is the pattern number
        ' from the list below, so the column order must not change: 0 is ◎, 11 is ↖ and 18 is ↑.
        dtTblCSP.Columns.Add(New DataColumn("◎", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("□", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("♯", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("[✚]", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("[✖]", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("[✳]", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("▽", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("★", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("■", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("▼", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("◆", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↖", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("←", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↙", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↓", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↘", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("→", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↗", GetType(Boolean)))
        dtTblCSP.Columns.Add(New DataColumn("↑", GetType(Boolean)))
        '+++++行データのロード処理+++++
        Try
            ' The grid shows a DataView of the table named カスタムサイクルパターン in dtSetCSP, with current
            ' rows and no filter or sort. If that fails, the error is shown and Thread.Abort is
            ' called on the current thread, so nothing after the Try runs in that case.
            dtViewCSP = New DataView(dtSetCSP.Tables("カスタムサイクルパターン"), "", "", DataViewRowState.CurrentRows)
            DataGridViewCSP.DataSource = dtViewCSP
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Threading.Thread.CurrentThread.Abort() '↑ここでアプリケーションが終了するから、下へ行く行はない
        End Try
        '#取り出された文字列が設定をカンマごとに区切って読み込まれているから、１つ１つを配列に設定して並び替え代入
        Dim CCut As String = Form1.LabelCyclePattern.Tag.ToString '(カスタムサイクルパターンパターン)読み込み
        Dim CutIndex As Integer = 0 'カンマの位置
        Dim cWorkVar As Integer = 0
        Dim cSCPstr As Integer = 0
        Dim cSCParray() As Integer = {}
        ' Walks CCut comma by comma. Each pass cuts from the current index to the next comma, then
        ' moves the loop variable to that comma so the Next step resumes just after it. For
        ' "3,0,12", index 0 yields 3, index 2 yields 0, and index 4 finds no comma and takes "12".
        ' An empty string skips the loop and gives no entries.
        For cVBTitle4 As Integer = 0 To CCut.Length - 1 'カンマ区切りで取り出して配列セット
            CutIndex = CCut.IndexOf(",", cVBTitle4)
            ' When no comma is left, the rest is taken. If cWorkVar is still 0, no comma was ever
            ' found, so the whole string is one entry; "7" gives a single pattern 7.
            If CutIndex = -1 Then
                If cWorkVar = 0 Then
                    cSCPstr = CCut.Substring(0, CCut.Length)
                Else
                    cSCPstr = CCut.Substring(cVBTitle4, CCut.Length - cVBTitle4)
                End If
                ' ReDim Preserve grows the array by one for each entry and keeps the earlier
                ' values.
                ReDim Preserve cSCParray(cWorkVar)
                cSCParray(cWorkVar) = cSCPstr
                Exit For
            End If
            ' The cut text is stored as an Integer, so each entry must be numeric. A space-padded
            ' "3" converts, but "a" throws.
            cSCPstr = CCut.Substring(cVBTitle4, CutIndex - cVBTitle4)
            ReDim Preserve cSCParray(cWorkVar)
            cSCParray(cWorkVar) = cSCPstr
            cWorkVar += 1
            cVBTitle4 = CutIndex
        Next cVBTitle4
        For cPattern As Integer = 0 To cSCParray.Length - 1
            ' Negative entries produce no row. Each other entry produces one row with only the
            ' column at that index True, so 12 marks ←. An entry of 19 or more matches no column
            ' and gives a row that is all False.
            If cSCParray(cPattern) >= 0 Then
                dtRowCSP = dtTblCSP.NewRow '新しい行オブジェクトを作る
                For cColumn As Integer = 0 To dtTblCSP.Columns.Count - 1 '列数分繰り返す
                    If cColumn = cSCParray(cPattern) Then
                        dtRowCSP(cColumn) = True
                    Else
                        dtRowCSP(cColumn) = False
                    End If
                Next cColumn
                ' Rows are added to dtTblCSP after the grid's DataSource has been set.
                dtTblCSP.Rows.Add(dtRowCSP) '行オブジェクトをテーブルに追加
            End If
        Next cPattern
        '↓CSPデータ取り込み終わり↓
        '+++++行データのロード処理 済み+++++

        'DataGridViewの行数を求めて返す
        DGV_RowsProcess()

        'クリック数バザールの色付け
        RadiobuttonsColoringForClick()

        ' The animation and metronome timers start only if the first tab is selected at this
        ' point. That check happens before the stored tab index is applied at the end of Load.
        If TabControl1.SelectedIndex = 0 Then
            ' Both animation timers tick at the base interval, so miliSec 500 fires twice a
            ' second.
            Timer1_miliSec.Interval = miliSec '←この設定はTimer1_Tickイベントを出す間隔 20=0.02sec
            Timer1_miliSecDX.Interval = miliSec '←この設定はTimer1_Tickイベントを出す間隔 20=0.02sec，15コマ
            Timer1_SelectedStart() 'メイン動画タイマースタート
            ' The metronome timer ticks every 15 ms, about 66.7 times a second. deba_step above
            ' was computed from the interval it had before this assignment.
            Timer2_nanoSec.Interval = 15 '0.2秒 0.2sec/コマ＝250msec 5コマ5回＝20コマ/１秒、 →15＝200コマ/sec＝0.2sec/コマ=250msec
            Timer2_nanoSec.Start() 'メトロノームタイマー起動 Timer1_Tickイベントを出す間隔1000/15=66
        End If

        'ここからメトロノームの半円をリージョンで取り出し
        Dim mtroItem As System.Drawing.Rectangle = _
            New System.Drawing.Rectangle(LabelMetronome.Width * -0.5, _
                                         0, _
                                         LabelMetronome.Width * 2, _
                                         LabelMetronome.Height * 2)
        ' 円弧と２つの直線を追加
        Dim gp As New System.Drawing.Drawing2D.GraphicsPath()
        ' The pie is the top half of an ellipse centred at the label's bottom middle, twice the
        ' label's width and height. For a 200×100 label, the arc peaks at (100, 0) and meets the
        ' left edge near y 13, so the top corners fall outside and the label shows as a dome.
        gp.AddPie(mtroItem, 180, 180)
        ' Setting Region clips both the label's drawing and its mouse hit-testing to the dome
        ' shape.
        LabelMetronome.Region = New System.Drawing.Region(gp)
        gp.Dispose()

        ' From here on Initialized stays True, and Form1.formSettingsAvail is set before the sound
        ' setup.
        Initialized = True
        Form1.formSettingsAvail = True
        ' These set up the three voices whose volumes were loaded into the perca, perco and organ
        ' track bars above.
        SoundInitializerPercKA()
        SoundInitializerPercKO()
        SoundInitializerOrgan()
        UFOhelpTextProc() 'ヘルプテキストの設定

        ' The tab last used is restored from Form1's label text as the final step, once all
        ' controls hold their values. The text converts to Integer and must be a valid tab index.
        TabControl1.SelectedIndex = Form1.LabelsettingTabSelectedIdx.Text
    End Sub
End Class
