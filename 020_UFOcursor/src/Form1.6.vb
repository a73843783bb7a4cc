Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '   all settings in XML file

    ''' <summary>
    ''' Loads settings into settei, from the stored file when LoadFromXmlFile reports one, otherwise
    ''' from settei_init.xml as a first start, then applies them through settingsInn.
    ''' </summary>
    Public Sub ReadSetteiXML()
        If Not Initialized Then Exit Sub

        ' FileThere starts False, so the first-start branch runs unless LoadFromXmlFile sets it to
        ' True through its argument.
        Dim FileThere As Boolean = False
        Call Settings.LoadFromXmlFile(FileThere)
        If FileThere Then       ' 前にアプリを終了した時点にThis.SYOKI_GAMEN=Ture+ Overidesoubi
            ' A separate array of the same length, so settingsOut can fill settei without changing
            ' Settings.Instance.Settei until SaveSetteiXML assigns it back.
            settei = New String(Settings.Instance.Settei.Length - 1) {}
            ' CopyTo needs settei to be at least as long as the source, and the New just above
            ' makes the two the same length. For example, a stored array of 108 items gives settei
            ' indexes 0 to 107, the range settingsInn and settingsOut both use.
            Settings.Instance.Settei.CopyTo(settei, 0)
        Else
            ' SYOKI_GAMEN is set only on this path; the stored-file path leaves it as it was.
            SYOKI_GAMEN = True
            ' ReadXml matches elements by the DataSet, table and column names, so settei_init.xml
            ' has to use these same names for its values to load.
            Dim ds As DataSet = New DataSet("設定")
            Dim dt As DataTable
            dt = ds.Tables.Add("settings")
            ' settei must already be allocated here; its length fixes the column count, and so the
            ' highest index the copy loop below can write.
            For i As Integer = 0 To settei.Length - 1
                ' Columns are named 値0, 値1 and so on, so column j lines up with settei(j); with
                ' 108 elements the last one is 値107. Each column is typed String, so every value
                ' read from the file arrives as text.
                dt.Columns.Add("値" & i.ToString, Type.GetType("System.String"))
            Next
            ' The folder is the per-user application data folder, then the company and product
            ' names of the running application, then FILES; Path.Combine inserts the separators
            ' between them.
            Dim dir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName, Application.ProductName, "FILES")
            Dim fileFdN As String = Path.Combine(dir, "settei_init.xml")
            ' sr is declared outside the Try so that Finally can see it. It stays Nothing if the
            ' StreamReader constructor fails, for example when the file or its folder does not
            ' exist.
            Dim sr As StreamReader = Nothing
            Try
                ' Read in the system ANSI code page unless the file starts with a byte order mark.
                sr = New StreamReader(fileFdN, System.Text.Encoding.Default)
                ' Any exception from opening or parsing lands in the Catch below, not only a
                ' missing file.
                ds.ReadXml(sr)
            Catch ex As Exception
                ' On failure the message is shown and the method leaves without calling
                ' settingsInn, with settei as it was. FuseiBoushi then makes FormClosing skip
                ' SaveSetteiXML, so a failed first start writes nothing.
                MessageBox.Show("必要なファイルがありません。" & vbCrLf & "ＵＦＯカーソルは起動できません。", "不正な起動方法です", MessageBoxButtons.OK, MessageBoxIcon.Error)
                FuseiBoushi = True
                Exit Sub
            Finally
                ' Finally runs both on success and on the Exit Sub in the Catch, so the reader is
                ' closed on either path.
                If sr IsNot Nothing Then
                    sr.Close() ' don't make Nothing
                End If
            End Try
            ' Only the success path reaches this point, so sr is set here. Closing a StreamReader
            ' that is already closed, and then disposing it, has no further effect.
            sr.Close()
            sr.Dispose()
            ' If the file holds several rows, each one overwrites settei and the last row wins; an
            ' empty table leaves settei unchanged.
            For Each dr As DataRow In dt.Rows
                ' dt.Columns.Count equals settei.Length, so j never passes the last index of
                ' settei.
                For j As Integer = 0 To dt.Columns.Count - 1
                    ' An element missing from a row reads as DBNull, and the IsNull check keeps
                    ' the existing settei value for that item. For example, a row holding only 値0
                    ' and 値2 changes settei(0) and settei(2) and leaves the rest alone.
                    If Not dr.IsNull(j) Then settei(j) = dr(j)
                Next
            Next
            ' The values now live in settei, so the table and the set are no longer needed.
            dt.Dispose()
            ds.Dispose()
        End If
        ' Runs after a stored or an initial file has loaded, never after the failure exit above.
        Call settingsInn()
    End Sub
    ''' <summary>
    ''' Handles every close of the form, including the Me.Close calls in Button1_Click and
    ''' Button2_Click. The order is: timers off, then settings saved, then a splash notice that
    ''' holds the close for a fixed wait.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The timers are stopped and disposed first so no tick runs while the thread sleeps below
        ' or after the form is gone.
        Timer1_miliSec.Enabled = False
        Timer1_miliSec.Dispose()
        Timer1_miliSecDX.Enabled = False
        Timer1_miliSecDX.Dispose()
        MMTimerDoubleClick.Stop()
        MMTimerDoubleClick.Dispose()
        '
        If Not Cancelled Then
            ' Skipped after a failed first start in ReadSetteiXML, where FuseiBoushi was set.
            ' SaveSetteiXML also returns early by itself when Quit_UnSAVE is set.
            If Not FuseiBoushi Then Call SaveSetteiXML()
            '************************
            If Label_Restart.Text <> "Restart" Then
                ' When Validity is False, the form closes with no notice and no wait.
                If Not Validity Then
                    Exit Sub
                End If
                '
                Validatings.TrialPeriodChecker()
                ' Hides the main form so that only the splash notice is visible during the wait.
                Me.Visible = False
                ' TopMost keeps the splash above other windows while the closing thread sleeps.
                SplashScreen1.TopMost = True
                If Trial Then
                    ' Format "f" gives the long date with the short time.
                    Dim timeLimit As String = TriPeriod.ToString("f")
                    ' The trial counts as expired once its end time is earlier than the current
                    ' time.
                    If TriPeriod < DateTime.Now Then
                        timeLimit = "試用版　期限切れ" & vbCrLf & timeLimit
                    Else
                        timeLimit = "試用版　利用期限" & vbCrLf & timeLimit
                    End If
                    ' The label gets two lines: the trial status first, then the formatted end
                    ' time.
                    SplashScreen1.LabelLicence.Text = timeLimit
                Else
                    ' Text for a licensed copy; it replaces whatever the label held before.
                    SplashScreen1.LabelLicence.Text = "ライセンス登録済" & vbCrLf & "Thank you for sharing"
                End If
                ' Both labels are made visible before the splash itself, so they appear in its
                ' first paint.
                SplashScreen1.Label1.Visible = True
                SplashScreen1.LabelLicence.Visible = True
                SplashScreen1.Visible = True
                ' Refresh paints at once; Thread.Sleep blocks the UI thread, so without it the
                ' notice could stay unpainted for the whole wait.
                SplashScreen1.Refresh()
                ' Blocks closing for 5 seconds on a trial, 1.5 seconds otherwise.
                If Trial Then
                    Thread.Sleep(5000)
                Else
                    Thread.Sleep(1500)
                End If
            End If
            '************************
        Else
            ' When Cancelled is set, nothing is saved, and the Label_Restart and Validity checks
            ' are not made. The notice is a fixed two-line message followed by the 1.5-second
            ' wait.
            SplashScreen1.TopMost = True
            SplashScreen1.LabelLicence.Text = "バージョンアップ用に" & vbCrLf & "臨時終了中"
            SplashScreen1.LabelLicence.Visible = True
            SplashScreen1.Label1.Visible = True
            SplashScreen1.Visible = True
            SplashScreen1.Refresh()
            ' This blocks the UI thread in the same way as the waits above.
            Thread.Sleep(1500)
        End If
    End Sub
    ''' <summary>
    ''' Skipped before initialization or when Quit_UnSAVE is set, so the stored file keeps its
    ''' previous contents.
    ''' </summary>
    Private Sub SaveSetteiXML()
        If Not Initialized Then Exit Sub
        If Me.Quit_UnSAVE Then Exit Sub
        '
        Call settingsOut()
        '
        '   before application closed now.
        Settings.Instance.Settei = settei
        ' After the assignment above, settei and Settings.Instance.Settei are one array, not two
        ' copies. Later writes to settei also change the instance, until ReadSetteiXML makes a
        ' fresh copy. settingsOut has to run before the assignment so the array holds the current
        ' label values.
        Call Settings.SaveToXmlFile()
    End Sub
    ''' <summary>
    ''' settingsOut の逆：settei の各項目を設定ラベルへ戻し、Form1 が直接使う値を取り出します。
    ''' </summary>
    Private Sub settingsInn()
        ' Before initialization the labels and typed fields are left untouched. Indexes 0 to 107
        ' are read except 3, 6 and 99, so settei needs at least 108 elements. The fillers at 3 and
        ' 6 and the saved Label_Restart text at 99 are never restored.
        If Not Initialized Then Exit Sub
        LabelmiliSec.Text = settei(0)
        LabelnanoSec.Text = settei(1)
        Labelspeed.Text = settei(2)
        LabelidouRyou.Text = settei(4)
        Labelthrough.Text = settei(5)
        LabelOpacity1.Text = settei(7)
        LabelAreaClockWork.Text = settei(8)
        LabelcarpetNorm.Text = settei(9)
        LabelCursorSound.Text = settei(10)
        LabelGijiDeka.Text = settei(11)
        LabelCyclePattern.Text = settei(12)
        LabelCycleCROSS.Text = settei(13)
        LabelCycleMeter.Text = settei(14)
        LabelOpacity2.Text = settei(15)
        LabelOpacity3.Text = settei(16)
        LabelWarpSW.Text = settei(17)
        LabelOpacity4.Text = settei(18)
        LabelCarpetSound.Text = settei(19)
        LabelCursorColor.Text = settei(20)
        LabelBrinkSlower.Text = settei(21)
        LabelpercoVol.Text = settei(22)
        LabelorganVol.Text = settei(23)
        LabelCarpetColor.Text = settei(24)
        LabelAreaColor.Text = settei(25)
        LabelUFOsColor.Text = settei(26)
        LabelArea2or4.Text = settei(27)
        Label4CorNZ.Text = settei(28)
        LabelAreaNZwork.Text = settei(29)
        LabelLineWidth.Text = settei(30)
        LabelClickDepth.Text = settei(31)
        LabelAreaLineColor.Text = settei(32)
        LabelCursorForeColor.Text = settei(33)
        LabelUFOsForeColor.Text = settei(34)
        LabelOpacity5.Text = settei(35)
        LabelpercaVol.Text = settei(36)
        LabelUFOsize.Text = settei(37)
        LabelRectFill.Text = settei(38)
        Label_CursolScaner.Text = settei(39)
        LabelLineSlower.Text = settei(40)
        LabelUFOslower.Text = settei(41)
        LabelUFOshape.Text = settei(42)
        LabelMouseCursorMover.Text = settei(43)
        LabelUFOcenter.Text = settei(44)
        Label_Area1Tate.Text = settei(45)
        Label_Area1Yoko.Text = settei(46)
        LabelsettingTabSelectedIdx.Text = settei(47)
        LabelAreaButtonsDisp.Text = settei(48)
        LabelAreaMessageDisp.Text = settei(49)
        LabelScannerSlower.Text = settei(50)
        LabelAreaRoadZigZag.Text = settei(51)
        LabelScanModeRough.Text = settei(52)
        LabelUFOSpeedMeter.Text = settei(53)
        LabelMyScreenSizeP1x.Text = settei(54)
        LabelMyScreenSizeP1y.Text = settei(55)
        LabelMyScreenSizeP2x.Text = settei(56)
        LabelMyScreenSizeP2y.Text = settei(57)
        LabelSettingsAllowToEndUser.Text = settei(58)
        LabelUFOplusChar.Text = settei(59)
        LabelUFOplusBigger.Text = settei(60)
        LabelUFOplusCentering.Text = settei(61)
        LabelUFOxrosChar.Text = settei(62)
        LabelUFOxrosBigger.Text = settei(63)
        LabelUFOxrosCentering.Text = settei(64)
        LabelCursorShapeL.Text = settei(65)
        LabelCursorChar.Text = settei(66)
        LabelCursorCharBigger.Text = settei(67)
        LabelCursorShapeS.Text = settei(68)
        LabelArrowsDriver.Text = settei(69)
        LabelAreaDriver.Text = settei(70)
        LabelClicksAreaSWs.Text = settei(71)
        LabelClicksCrsrSWs.Text = settei(72)
        LabelCursorClockWork.Text = settei(73)
        LabelCursorNZwork.Text = settei(74)
        LabelCursorRoadZigZag.Text = settei(75)
        Label_Area2Tate.Text = settei(76)
        Label_Area2Yoko.Text = settei(77)
        LabelModeSW.Text = settei(78)
        LabelTransmission.Text = settei(79)
        LabelUFOSpeedMeterColor.Text = settei(80)
        Label_AfterScaner.Text = settei(81)
        LabelCarpetSpeedMeter.Text = settei(82)
        LabelCarpetSpeedMeterColor.Text = settei(83)
        ' Four items go to Tag instead of Text: 84, 87, 90 and 93. Restoring them here gives
        ' settingsOut the Tag it later calls ToString on. If the stored item is Nothing, the Tag
        ' becomes Nothing too.
        LabelCyclePattern.Tag = settei(84)
        LabelCyclePatternSW.Text = settei(85)
        LabelMacroColor.Text = settei(86)
        LabelMacroColor.Tag = settei(87)
        LabelMacroForeColor.Text = settei(88)
        LabelMacroLine.Text = settei(89)
        LabelMacroLine.Tag = settei(90)
        LabelMacroSlower.Text = settei(91)
        LabelMacroSWs.Text = settei(92)
        LabelMacroSWs.Tag = settei(93)
        LabelClicksMacroSWs.Text = settei(94)
        LabelMacroPoints.Text = settei(95)
        LabelMacroSound.Text = settei(96)
        LabelMacroCharPts.Text = settei(97)
        LabelAreaMesgAlign.Text = settei(98)
        LabelCarpetMessageDisp.Text = settei(100)
        LabelCarpetMessageColor.Text = settei(101)
        LabelAreaSound.Text = settei(102)
        Label_SelectedAreaSW.Text = settei(103)
        Label_MovingLimitCarpet.Text = settei(104)
        LabelClickDepth2.Text = settei(105)
        Label_ClickMouseUP.Text = settei(106)
        Label_PrecisionTimerSW.Text = settei(107)
        ' The last steps convert label text into the typed fields Form1 uses, so they read the
        ' labels set just above. CInt rounds decimal text to even, so "2.5" gives 2 and "3.5"
        ' gives 4. Text that is not a number throws InvalidCastException.
        sw24 = CInt(LabelArea2or4.Text)
        ' CBool accepts "True" or "False" in any letter case. It also accepts a number, where 0 is
        ' False and anything else is True, so "0" gives False and "1" gives True.
        sw4C = CBool(Label4CorNZ.Text)
        ' Assigned without an explicit conversion, unlike its neighbours.
        NZworkSW = LabelAreaNZwork.Text
        ClockWorkSW = CBool(LabelAreaClockWork.Text)
        UFOsize = CInt(LabelUFOsize.Text)
        ' miliSec ends up holding settei(0), passed through LabelmiliSec, so it matches what that
        ' label shows.
        miliSec = CInt(LabelmiliSec.Text)
    End Sub

    ''' <summary>
    ''' Copies each setting label's Text, and for four items a Tag, into settei at a fixed index.
    ''' </summary>
    Private Sub settingsOut()
        ' Writes indexes 0 through 107 in the same layout settingsInn reads back. Adding an item
        ' therefore means using the same index in both methods and giving settei_init.xml a
        ' matching 値 element.
        If Not Initialized Then Exit Sub
        '
        settei(0) = Me.LabelmiliSec.Text                '  1
        settei(1) = Me.LabelnanoSec.Text                '  2
        settei(2) = Me.Labelspeed.Text                  '  3
        ' Keeps slot 3 occupied so every later index stays where the stored files expect it.
        settei(3) = "xxx"
        settei(4) = Me.LabelidouRyou.Text               '  4
        settei(5) = Me.Labelthrough.Text                '  5
        ' Like slot 3, slot 6 gets fixed filler text, and settingsInn does not read it back.
        settei(6) = "aaa"
        settei(7) = Me.LabelOpacity1.Text               '  6
        settei(8) = Me.LabelAreaClockWork.Text          '  7
        settei(9) = Me.LabelcarpetNorm.Text             '  8
        settei(10) = Me.LabelCursorSound.Text           '  9
        settei(11) = Me.LabelGijiDeka.Text              ' 10
        settei(12) = Me.LabelCyclePattern.Text          ' 11
        settei(13) = Me.LabelCycleCROSS.Text            ' 12
        settei(14) = Me.LabelCycleMeter.Text            ' 13
        settei(15) = Me.LabelOpacity2.Text              ' 14
        settei(16) = Me.LabelOpacity3.Text              ' 15
        settei(17) = Me.LabelWarpSW.Text                ' 16
        settei(18) = Me.LabelOpacity4.Text              ' 17
        settei(19) = Me.LabelCarpetSound.Text           ' 18
        settei(20) = Me.LabelCursorColor.Text           ' 19
        settei(21) = Me.LabelBrinkSlower.Text           ' 20
        settei(22) = Me.LabelpercoVol.Text              ' 21
        settei(23) = Me.LabelorganVol.Text              ' 22
        settei(24) = Me.LabelCarpetColor.Text           ' 23
        settei(25) = Me.LabelAreaColor.Text             ' 24
        settei(26) = Me.LabelUFOsColor.Text             ' 25
        settei(27) = Me.LabelArea2or4.Text              ' 26
        settei(28) = Me.Label4CorNZ.Text                ' 27
        settei(29) = Me.LabelAreaNZwork.Text            ' 28
        settei(30) = Me.LabelLineWidth.Text             ' 29
        settei(31) = Me.LabelClickDepth.Text            ' 30
        settei(32) = Me.LabelAreaLineColor.Text         ' 31
        settei(33) = Me.LabelCursorForeColor.Text       ' 32
        settei(34) = Me.LabelUFOsForeColor.Text         ' 33
        settei(35) = Me.LabelOpacity5.Text              ' 34
        settei(36) = Me.LabelpercaVol.Text              ' 35
        settei(37) = Me.LabelUFOsize.Text                ' 36
        settei(38) = Me.LabelRectFill.Text              ' 37
        settei(39) = Me.Label_CursolScaner.Text         ' 38
        settei(40) = Me.LabelLineSlower.Text            ' 39
        settei(41) = Me.LabelUFOslower.Text             ' 40
        settei(42) = Me.LabelUFOshape.Text              ' 41
        settei(43) = Me.LabelMouseCursorMover.Text      ' 42
        settei(44) = Me.LabelUFOcenter.Text             ' 43
        settei(45) = Me.Label_Area1Tate.Text            ' 44
        settei(46) = Me.Label_Area1Yoko.Text            ' 45
        settei(47) = Me.LabelsettingTabSelectedIdx.Text ' 46
        settei(48) = Me.LabelAreaButtonsDisp.Text       ' 47
        settei(49) = Me.LabelAreaMessageDisp.Text       ' 48
        settei(50) = Me.LabelScannerSlower.Text         ' 49
        settei(51) = Me.LabelAreaRoadZigZag.Text        ' 50
        settei(52) = Me.LabelScanModeRough.Text         ' 51
        settei(53) = Me.LabelUFOSpeedMeter.Text         ' 52
        settei(54) = Me.LabelMyScreenSizeP1x.Text       ' 53
        settei(55) = Me.LabelMyScreenSizeP1y.Text       ' 54
        settei(56) = Me.LabelMyScreenSizeP2x.Text       ' 55
        settei(57) = Me.LabelMyScreenSizeP2y.Text       ' 56
        settei(58) = Me.LabelSettingsAllowToEndUser.Text ' 57
        settei(59) = Me.LabelUFOplusChar.Text           ' 58
        settei(60) = Me.LabelUFOplusBigger.Text         ' 59
        settei(61) = Me.LabelUFOplusCentering.Text      ' 60
        settei(62) = Me.LabelUFOxrosChar.Text           ' 61
        settei(63) = Me.LabelUFOxrosBigger.Text         ' 62
        settei(64) = Me.LabelUFOxrosCentering.Text      ' 63
        settei(65) = Me.LabelCursorShapeL.Text          ' 64
        settei(66) = Me.LabelCursorChar.Text            ' 65
        settei(67) = Me.LabelCursorCharBigger.Text      ' 66
        settei(68) = Me.LabelCursorShapeS.Text          ' 67
        settei(69) = Me.LabelArrowsDriver.Text          ' 68
        settei(70) = Me.LabelAreaDriver.Text            ' 69
        settei(71) = Me.LabelClicksAreaSWs.Text         ' 70
        settei(72) = Me.LabelClicksCrsrSWs.Text         ' 71
        settei(73) = Me.LabelCursorClockWork.Text       ' 72
        settei(74) = Me.LabelCursorNZwork.Text          ' 73
        settei(75) = Me.LabelCursorRoadZigZag.Text      ' 74
        settei(76) = Me.Label_Area2Tate.Text            ' 75
        settei(77) = Me.Label_Area2Yoko.Text            ' 76
        settei(78) = Me.LabelModeSW.Text                ' 77
        settei(79) = Me.LabelTransmission.Text          ' 78
        settei(80) = Me.LabelUFOSpeedMeterColor.Text    ' 79
        settei(81) = Me.Label_AfterScaner.Text             ' 80
        settei(82) = Me.LabelCarpetSpeedMeter.Text      ' 81
        settei(83) = Me.LabelCarpetSpeedMeterColor.Text ' 82
        ' Tag.ToString needs a non-Nothing Tag on LabelCyclePattern, LabelMacroColor,
        ' LabelMacroLine and LabelMacroSWs, or saving throws before anything is written.
        settei(84) = Me.LabelCyclePattern.Tag.ToString  ' 83
        settei(85) = Me.LabelCyclePatternSW.Text        ' 84
        ' From here on the labels are written without Me., which refers to the same form members.
        settei(86) = LabelMacroColor.Text               ' 85
        ' The Text and Tag of LabelMacroColor go to the neighbouring slots 86 and 87, and
        ' settingsInn restores them to the same two properties.
        settei(87) = LabelMacroColor.Tag.ToString       ' 86
        settei(88) = LabelMacroForeColor.Text           ' 87
        settei(89) = LabelMacroLine.Text                ' 88
        settei(90) = LabelMacroLine.Tag.ToString        ' 89
        settei(91) = LabelMacroSlower.Text              ' 90
        settei(92) = LabelMacroSWs.Text                 ' 91
        settei(93) = LabelMacroSWs.Tag.ToString         ' 92
        settei(94) = LabelClicksMacroSWs.Text           ' 93   
        settei(95) = LabelMacroPoints.Text              ' 94   
        settei(96) = LabelMacroSound.Text               ' 95
        settei(97) = LabelMacroCharPts.Text             ' 96
        settei(98) = LabelAreaMesgAlign.Text            ' 97
        ' Stored like any other item, and read again by FormClosing right after this save to
        ' decide whether the licence notice is shown.
        settei(99) = Label_Restart.Text                 ' 98
        ' Index 99 is skipped on the way back in, so the items from here on are the ones
        ' settingsInn restores after that gap.
        settei(100) = LabelCarpetMessageDisp.Text       ' 99
        settei(101) = LabelCarpetMessageColor.Text      ' 100
        settei(102) = LabelAreaSound.Text               ' 101
        settei(103) = Label_SelectedAreaSW.Text         ' 102
        settei(104) = Label_MovingLimitCarpet.Text      ' 103
        settei(105) = LabelClickDepth2.Text             ' 104
        settei(106) = Label_ClickMouseUP.Text           ' 105
        ' settei must have at least 108 elements, or this write is out of range.
        settei(107) = Label_PrecisionTimerSW.Text       ' 106
    End Sub

    '------------------- buttons on formControl----------------
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Closes the form first, which runs the closing save, then releases it.
        If Not Initialized Then Exit Sub
        Me.Close()
        ' Dispose runs only after Close has returned, that is, after the FormClosing handler and
        ' its wait are done.
        Me.Dispose()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Before initialization the button does nothing.
        If Not Initialized Then Exit Sub
        ' CBool needs "True", "False" or a numeric text here; any other text throws.
        If Not CBool(LabelSettingsAllowToEndUser.Text) Then
            ' When end users may not change settings, the main window is hidden and its timers
            ' disposed; nothing here restarts them.
            Timer1_miliSec.Stop()
            Timer1_miliSec.Dispose()
            Timer1_miliSecDX.Enabled = False
            Timer1_miliSecDX.Dispose()
            Me.WindowState = FormWindowState.Minimized
            Me.TopMost = False
            Me.Visible = False
        End If
        ' FormSettings opens in both cases. When end users may change settings, the main window is
        ' not hidden here.
        FormSettings.Show()
        ' Select gives the settings form the focus once it is shown.
        FormSettings.Select()
        ' FormSettings.Show does not wait, so this reads Quit_UnSAVE as it stands right after the
        ' settings form opens.
        If Me.Quit_UnSAVE Then
            ' Close runs FormClosing first, which can still show the splash notice and wait before
            ' Application.Exit is reached.
            Me.Close()
            ' Quit_UnSAVE also makes SaveSetteiXML return early, so this exit leaves the stored
            ' settings unchanged.
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Picks sound names by volume level; levels 0 to 14 map to the suffixes 0 to 9, then A to E,
    ''' so percaVol 12 gives "perc_Ka_C".
    ''' </summary>
    Private Sub SoundInitializer()
        ' Before initialization nothing changes, so wavPath0, wavPath1 and the organ arrays keep
        ' their earlier values.
        If Not Initialized Then Exit Sub
        ' Level 9 is the default; a volume outside 0 to 14 matches no Case and keeps these names.
        Me.wavPath0 = "perc_Ka_9"
        Me.wavPath1 = "perc_Ko_9"
        ' The eight organ note names are locals; only the two arrays filled at the end keep them
        ' after the method returns.
        Dim wav1 As String = "organ_1C_do_9"
        Dim wav2 As String = "organ_1D_re_9"
        Dim wav3 As String = "organ_1E_mi_9"
        Dim wav4 As String = "organ_1F_fa_9"
        Dim wav5 As String = "organ_1G_so_9"
        Dim wav6 As String = "organ_2A_ra_9"
        Dim wav7 As String = "organ_2B_si_9"
        Dim wav8 As String = "organ_2C_do_9"
        ' Each Case sets one name. For example, percaVol 3 gives "perc_Ka_3", while percaVol 15
        ' matches nothing and keeps "perc_Ka_9".
        Select Case percaVol
            Case 0
                wavPath0 = "perc_Ka_0"
            Case 1
                wavPath0 = "perc_Ka_1"
            Case 2
                wavPath0 = "perc_Ka_2"
            Case 3
                wavPath0 = "perc_Ka_3"
            Case 4
                wavPath0 = "perc_Ka_4"
            Case 5
                wavPath0 = "perc_Ka_5"
            Case 6
                wavPath0 = "perc_Ka_6"
            Case 7
                wavPath0 = "perc_Ka_7"
            Case 8
                wavPath0 = "perc_Ka_8"
            Case 9
                ' Case 9 writes the same name as the default above, so level 9 and an out-of-range
                ' level give the same result.
                wavPath0 = "perc_Ka_9"
            Case 10
                wavPath0 = "perc_Ka_A"
            Case 11
                wavPath0 = "perc_Ka_B"
            Case 12
                wavPath0 = "perc_Ka_C"
            Case 13
                wavPath0 = "perc_Ka_D"
            Case 14
                wavPath0 = "perc_Ka_E"
        End Select
        ' The same mapping applies to percoVol; for example, 10 gives "perc_Ko_A" and 4 gives
        ' "perc_Ko_4".
        Select Case percoVol
            Case 0
                wavPath1 = "perc_Ko_0"
            Case 1
                wavPath1 = "perc_Ko_1"
            Case 2
                wavPath1 = "perc_Ko_2"
            Case 3
                wavPath1 = "perc_Ko_3"
            Case 4
                wavPath1 = "perc_Ko_4"
            Case 5
                wavPath1 = "perc_Ko_5"
            Case 6
                wavPath1 = "perc_Ko_6"
            Case 7
                wavPath1 = "perc_Ko_7"
            Case 8
                wavPath1 = "perc_Ko_8"
            Case 9
                wavPath1 = "perc_Ko_9"
            Case 10
                wavPath1 = "perc_Ko_A"
            Case 11
                wavPath1 = "perc_Ko_B"
            Case 12
                wavPath1 = "perc_Ko_C"
            Case 13
                wavPath1 = "perc_Ko_D"
            Case 14
                wavPath1 = "perc_Ko_E"
        End Select
        ' organVol picks one suffix for all eight notes together, and the note part of each name
        ' stays fixed. For example, 4 makes every name end in "_4", and 13 makes every name end in
        ' "_D".
        Select Case organVol
            Case 0
                wav1 = "organ_1C_do_0"
                wav2 = "organ_1D_re_0"
                wav3 = "organ_1E_mi_0"
                wav4 = "organ_1F_fa_0"
                wav5 = "organ_1G_so_0"
                wav6 = "organ_2A_ra_0"
                wav7 = "organ_2B_si_0"
                wav8 = "organ_2C_do_0"
            Case 1
                wav1 = "organ_1C_do_1"
                wav2 = "organ_1D_re_1"
                wav3 = "organ_1E_mi_1"
                wav4 = "organ_1F_fa_1"
                wav5 = "organ_1G_so_1"
                wav6 = "organ_2A_ra_1"
                wav7 = "organ_2B_si_1"
                wav8 = "organ_2C_do_1"
            Case 2
                wav1 = "organ_1C_do_2"
                wav2 = "organ_1D_re_2"
                wav3 = "organ_1E_mi_2"
                wav4 = "organ_1F_fa_2"
                wav5 = "organ_1G_so_2"
                wav6 = "organ_2A_ra_2"
                wav7 = "organ_2B_si_2"
                wav8 = "organ_2C_do_2"
            Case 3
                wav1 = "organ_1C_do_3"
                wav2 = "organ_1D_re_3"
                wav3 = "organ_1E_mi_3"
                wav4 = "organ_1F_fa_3"
                wav5 = "organ_1G_so_3"
                wav6 = "organ_2A_ra_3"
                wav7 = "organ_2B_si_3"
                wav8 = "organ_2C_do_3"
            Case 4
                wav1 = "organ_1C_do_4"
                wav2 = "organ_1D_re_4"
                wav3 = "organ_1E_mi_4"
                wav4 = "organ_1F_fa_4"
                wav5 = "organ_1G_so_4"
                wav6 = "organ_2A_ra_4"
                wav7 = "organ_2B_si_4"
                wav8 = "organ_2C_do_4"
            Case 5
                wav1 = "organ_1C_do_5"
                wav2 = "organ_1D_re_5"
                wav3 = "organ_1E_mi_5"
                wav4 = "organ_1F_fa_5"
                wav5 = "organ_1G_so_5"
                wav6 = "organ_2A_ra_5"
                wav7 = "organ_2B_si_5"
                wav8 = "organ_2C_do_5"
            Case 6
                wav1 = "organ_1C_do_6"
                wav2 = "organ_1D_re_6"
                wav3 = "organ_1E_mi_6"
                wav4 = "organ_1F_fa_6"
                wav5 = "organ_1G_so_6"
                wav6 = "organ_2A_ra_6"
                wav7 = "organ_2B_si_6"
                wav8 = "organ_2C_do_6"
            Case 7
                wav1 = "organ_1C_do_7"
                wav2 = "organ_1D_re_7"
                wav3 = "organ_1E_mi_7"
                wav4 = "organ_1F_fa_7"
                wav5 = "organ_1G_so_7"
                wav6 = "organ_2A_ra_7"
                wav7 = "organ_2B_si_7"
                wav8 = "organ_2C_do_7"
            Case 8
                wav1 = "organ_1C_do_8"
                wav2 = "organ_1D_re_8"
                wav3 = "organ_1E_mi_8"
                wav4 = "organ_1F_fa_8"
                wav5 = "organ_1G_so_8"
                wav6 = "organ_2A_ra_8"
                wav7 = "organ_2B_si_8"
                wav8 = "organ_2C_do_8"
            ' As in the percussion tables, Case 9 repeats the defaults set above.
            Case 9
                wav1 = "organ_1C_do_9"
                wav2 = "organ_1D_re_9"
                wav3 = "organ_1E_mi_9"
                wav4 = "organ_1F_fa_9"
                wav5 = "organ_1G_so_9"
                wav6 = "organ_2A_ra_9"
                wav7 = "organ_2B_si_9"
                wav8 = "organ_2C_do_9"
            Case 10
                wav1 = "organ_1C_do_A"
                wav2 = "organ_1D_re_A"
                wav3 = "organ_1E_mi_A"
                wav4 = "organ_1F_fa_A"
                wav5 = "organ_1G_so_A"
                wav6 = "organ_2A_ra_A"
                wav7 = "organ_2B_si_A"
                wav8 = "organ_2C_do_A"
            Case 11
                wav1 = "organ_1C_do_B"
                wav2 = "organ_1D_re_B"
                wav3 = "organ_1E_mi_B"
                wav4 = "organ_1F_fa_B"
                wav5 = "organ_1G_so_B"
                wav6 = "organ_2A_ra_B"
                wav7 = "organ_2B_si_B"
                wav8 = "organ_2C_do_B"
            Case 12
                wav1 = "organ_1C_do_C"
                wav2 = "organ_1D_re_C"
                wav3 = "organ_1E_mi_C"
                wav4 = "organ_1F_fa_C"
                wav5 = "organ_1G_so_C"
                wav6 = "organ_2A_ra_C"
                wav7 = "organ_2B_si_C"
                wav8 = "organ_2C_do_C"
            Case 13
                wav1 = "organ_1C_do_D"
                wav2 = "organ_1D_re_D"
                wav3 = "organ_1E_mi_D"
                wav4 = "organ_1F_fa_D"
                wav5 = "organ_1G_so_D"
                wav6 = "organ_2A_ra_D"
                wav7 = "organ_2B_si_D"
                wav8 = "organ_2C_do_D"
            Case 14
                wav1 = "organ_1C_do_E"
                wav2 = "organ_1D_re_E"
                wav3 = "organ_1E_mi_E"
                wav4 = "organ_1F_fa_E"
                wav5 = "organ_1G_so_E"
                wav6 = "organ_2A_ra_E"
                wav7 = "organ_2B_si_E"
                wav8 = "organ_2C_do_E"
        End Select
        ' wavOrgan4 takes the 1st, 3rd, 5th and 8th notes (do, mi, so, high do); it must already
        ' hold at least 4 elements, and wavOrgan8 at least 8.
        wavOrgan4(0) = wav1
        wavOrgan4(1) = wav3
        wavOrgan4(2) = wav5
        wavOrgan4(3) = wav8
        ' wavOrgan8 keeps the scale order do, re, mi, fa, so, ra, si, high do, so element i holds
        ' the note at position i + 1.
        wavOrgan8(0) = wav1
        wavOrgan8(1) = wav2
        wavOrgan8(2) = wav3
        wavOrgan8(3) = wav4
        wavOrgan8(4) = wav5
        wavOrgan8(5) = wav6
        wavOrgan8(6) = wav7
        wavOrgan8(7) = wav8
    End Sub

End Class
