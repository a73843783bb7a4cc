' Runs the main frame form's lifecycle, persists its settings, and keeps its four split containers
' and the target form in step. Shown validates the licence and reapplies a splitter position.
' FormClosing saves settings and then shows a splash with the licence status. ReadSetteiXML fills
' the shared string array settei from the settings file, and settingsInn spreads it over the
' controls and opt* fields. settingsOut and SaveSetteiXML do the reverse. Splitter, mouse and
' resize handlers record panel offsets in spd1–spd4 through SPD_Saver, replay them while a
' splitter moves, and call Frame to redraw.
Imports FrameCapture.Validatings

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form_Event"

    ''' <summary>
    ''' Runs after Load has put the saved settings in place, so settei already holds the stored
    ''' splitter distance and the radio button choice.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        'Validation By Class Validatings
        ValidationMethod(Validity, Trial, TriPeriod)
        ' Validity and Trial are read straight after the call, so ValidationMethod is expected to
        ' set them before this test.
        If Validity = False Then
            ' Ends the process here: Shown can run inside Load (a saved strip side shows the form
            ' again), and Load would go on with the closed form.
            Environment.Exit(0)
        End If

        ' Records the window state as it is at first show, for use outside this handler.
        MyWindowState = Me.WindowState

        'splitconteiner setting again, now that the form has its shown height (Mono)
        If settei(9) <> "" Then SplitContainer_B.SplitterDistance = CInt(settei(9))

        'ボタン選択
        ButtonShutterSelector()

    End Sub

    ''' <summary>
    ''' フォームスタイル設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub style_SevenVistaXP()
        ' Once Initialized is True this returns at once. As a result the handlers below are
        ' attached at most once per initialization, and Click events do not fire twice.
        If Initialized = True Then Exit Sub
        ' With sw_SevenVistaXP set, the system title bar and control box are used. Otherwise the
        ' custom label buttons on Panel_TitleBar act as close, minimize and maximize.
        If sw_SevenVistaXP Then

            ' The form is shortened by the hidden panel's height so the client area stays the same
            ' size once the system caption takes its place.
            Me.Height = Me.Height - Panel_TitleBar.Height
            Panel_TitleBar.Visible = False
            Me.Text = "Frame Capture"
            ControlBox = True
            ' TitleHeight takes the system caption height only in this branch. In the custom title
            ' bar branch it is left as it was.
            TitleHeight = SystemInformation.CaptionHeight
        Else
            'Assign click event
            AddHandler Label_ControlClose.Click, AddressOf Label_ControlClose_Click
            ' Each label gets the same trio of handlers: click performs the action, and
            ' enter/leave swap its image.
            AddHandler Label_ControlMinimize.Click, AddressOf Label_ControlMinimize_Click
            AddHandler Label_ControlMaximize.Click, AddressOf Label_ControlMaximize_Click

            'Assign mouse event for changing image for UP / DOWN
            AddHandler Label_ControlClose.MouseEnter, AddressOf Label_ControlClose_MouseEnter
            AddHandler Label_ControlMinimize.MouseEnter, AddressOf Label_ControlMinimize_MouseEnter
            AddHandler Label_ControlMaximize.MouseEnter, AddressOf Label_ControlMaximize_MouseEnter
            AddHandler Label_ControlClose.MouseLeave, AddressOf Label_ControlClose_MouseLeave
            AddHandler Label_ControlMinimize.MouseLeave, AddressOf Label_ControlMinimize_MouseLeave
            AddHandler Label_ControlMaximize.MouseLeave, AddressOf Label_ControlMaximize_MouseLeave
        End If
    End Sub

    ''' <summary>
    ''' With Cancelled True, saving is skipped and only the splash with the temporary exit message
    ''' is shown. Otherwise settings are saved first, and an invalid licence returns before any
    ''' splash.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Validation
        If Cancelled = False Then

            If Validity = False Then
                ' With an invalid licence, nothing is saved and no splash is shown.
                Exit Sub
            End If

            'trial period checking
            TrialPeriodChecker()

            '終了になったら
            If Me.WindowState = FormWindowState.Minimized Then
                ' The form is restored before saving because settingsOut only copies the live size
                ' and splitter distances while the state is Normal. Without this, the values kept
                ' from before minimizing would be written.
                Me.WindowState = FormWindowState.Normal
            End If
            ' Frame runs before the save, so the layout is redrawn from the current splitters
            ' first.
            Call Frame()
            'Setting
            SaveSetteiXML()
            '消えるものは消す
            DialogPicture.Visible = False
            ' Hides the picture dialog, the target form and this form so that only the splash is
            ' left on screen while it runs.
            FormTarget.Visible = False
            Me.Visible = False
        End If

        'Splash screen
        Dim splash = New SplashScreen1
        ' The splash is modal and topmost. Its timer is started before ShowDialog, so the timer is
        ' what closes it; the trial branch sets the interval to 5000 ms.
        splash.TopMost = True
        If Cancelled = True Then
            splash.LabelLicence.Text = "バージョンアップ用に" & vbCrLf & "臨時終了中"
        Else
            If Trial Then
                splash.Timer1.Interval = 5000
                ' The "f" format gives the long date plus short time of the trial end.
                Dim pltxt As String = TriPeriod.ToString("f")
                ' An end time earlier than now selects the expired wording. Any later time selects
                ' the usage-limit wording, with the date on the second line.
                If TriPeriod < System.DateTime.Now Then
                    pltxt = "試用版" & ChrW(&H3000) & "期限切れ" & vbCrLf & pltxt
                Else
                    pltxt = "試用版" & ChrW(&H3000) & "利用期限" & vbCrLf & pltxt
                End If
                splash.LabelLicence.Text = pltxt
            Else
                splash.LabelLicence.Text = "ライセンス登録済" & vbCrLf & "Thank you for sharing"
            End If
        End If
        splash.Label1.Visible = True
        splash.LabelLicence.Visible = True
        splash.Timer1.Start()
        splash.ShowDialog()
        ' Dispose releases the splash's resources once ShowDialog returns.
        splash.Dispose()
    End Sub


#End Region

#Region "SaveConfiguration"
    'Setting File
    Private Sub ReadSetteiXML()

        ' This only runs after initialization. If the file load reports failure through InitGood,
        ' settei and every control keep their current values.
        If Initialized = False Then Exit Sub

        Dim InitGood As Boolean = True
        Settings.LoadFromXmlFile(InitGood) 'Load from XML
        If InitGood = False Then Exit Sub

        'Read from Settings file and manage into Doc_Settings instance
        ReDim settei(Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)

        'Define Manegement Value
        Call settingsInn()

    End Sub

    ''' <summary>
    ''' Applies settei by fixed index, and settingsOut writes the same indexes. Each entry is parsed
    ''' with CInt/CBool/CSng/CDbl, so a missing or non-numeric entry throws here. Shared values are
    ''' copied to all four panels (suffixes 1–4) so that each placement shows the same options.
    ''' </summary>
    Private Sub settingsInn()

        If Initialized = False Then Exit Sub

        'Define Values
        'Folder path
        LabelFolderPath1.Text = settei(0)
        LabelFolderPath2.Text = settei(0)
        LabelFolderPath3.Text = settei(0)
        LabelFolderPath4.Text = settei(0)
        'File name
        TextBoxFileName1.Text = settei(1)
        TextBoxFileName2.Text = settei(1)
        TextBoxFileName3.Text = settei(1)
        TextBoxFileName4.Text = settei(1)
        'Numbering
        TextBoxNumbering1.Text = settei(2)
        TextBoxNumbering2.Text = settei(2)
        TextBoxNumbering3.Text = settei(2)
        TextBoxNumbering4.Text = settei(2)
        'Digits
        NumericUpDownKeta1.Value = CInt(settei(3))
        NumericUpDownKeta2.Value = CInt(settei(3))
        NumericUpDownKeta3.Value = CInt(settei(3))
        NumericUpDownKeta4.Value = CInt(settei(3))
        'Location
        Dim selectedindex As Integer = CInt(settei(4))
        ' settei(4) is used as an index into RB1s. A stored value outside 0 to RB1s.Length−1
        ' throws.
        RB1s(selectedindex).Checked = True
        Dim isX As Integer = CInt(settei(5))
        Dim isY As Integer = CInt(settei(6))
        Dim SaveLocation = New Point With {.X = isX, .Y = isY}
        Me.Location = SaveLocation
        ' SVpt and SVsz keep the saved location and size, separate from the live form values.
        SVpt = SaveLocation
        '選択Mode
        Select Case CInt(settei(13))
            Case 1
                RadioButton_B1.Checked = True
            Case 2
                RadioButton_T1.Checked = True
            Case 3
                RadioButton_L1.Checked = True
            Case 4
                RadioButton_R1.Checked = True
        End Select
        'Size
        Me.Width = CInt(settei(7))
        Me.Height = CInt(settei(8))
        SVsz.Width = CInt(settei(7))
        SVsz.Height = CInt(settei(8))
        'splitconteiner setting
        SVspd1 = CInt(settei(9))
        SVspd2 = CInt(settei(10))
        SVspd3 = CInt(settei(11))
        SVspd4 = CInt(settei(12))
        SplitContainer_B.SplitterDistance = CInt(settei(9))
        SplitContainer_T.SplitterDistance = CInt(settei(10))
        SplitContainer_L.SplitterDistance = CInt(settei(11))
        SplitContainer_R.SplitterDistance = CInt(settei(12))
        'Interval
        NumericUpDownSec1.Value = CInt(settei(14))
        NumericUpDownSec2.Value = CInt(settei(14))
        NumericUpDownSec3.Value = CInt(settei(14))
        NumericUpDownSec4.Value = CInt(settei(14))
        'Cursor
        CheckBoxCursor1.Checked = CBool(settei(15))
        CheckBoxCursor2.Checked = CBool(settei(15))
        CheckBoxCursor3.Checked = CBool(settei(15))
        CheckBoxCursor4.Checked = CBool(settei(15))
        CheckBoxCursor1.Tag = settei(16).ToString
        CheckBoxCursor2.Tag = settei(16).ToString
        CheckBoxCursor3.Tag = settei(16).ToString
        CheckBoxCursor4.Tag = settei(16).ToString
        LabelCursor1.Tag = settei(16).ToString
        LabelCursor2.Tag = settei(16).ToString
        LabelCursor3.Tag = settei(16).ToString
        LabelCursor4.Tag = settei(16).ToString
        'FullSCreen
        CheckBoxFullScreen1.Checked = CBool(settei(17))
        CheckBoxFullScreen2.Checked = CBool(settei(17))
        CheckBoxFullScreen3.Checked = CBool(settei(17))
        CheckBoxFullScreen4.Checked = CBool(settei(17))
        'Picture Location 
        Dim isX_pt As Integer = CInt(settei(18))
        Dim isY_pt As Integer = CInt(settei(19))
        '   As I don't want to let confuse user, check if position is valid
        If isX_pt < 0 Or isX_pt > Screen.PrimaryScreen.Bounds.Width Then
            isX_pt = 0
        End If
        If isY_pt < 0 Or isY_pt > Screen.PrimaryScreen.Bounds.Height Then
            isY_pt = 0
        End If
        DiagPicLocation.X = isX_pt
        DiagPicLocation.Y = isY_pt
        'Picture CopyButton
        DiagPicCpyBtnSelect = CInt(settei(20))

        'Modify Save Format
        If settei.Length > 23 Then
            ' The extended block needs more than 23 entries. When it is skipped, every opt* field
            ' keeps its current value.
            optTAB = CInt(settei(23))
            optRBTctD = CBool(settei(24))
            optRBTctX = CBool(settei(25))
            optRBTctW = CBool(settei(26))
            optCHKsd = CBool(settei(27))
            optCMBsdI = CInt(settei(28))
            optCHKbs = CBool(settei(29))
            optNUMbsI = CSng(settei(30))
            optNUMbsC = CInt(settei(31))
            optCHKas = CBool(settei(32))
            ' The frame colour is rebuilt from three stored components (red, green, blue) with
            ' full alpha. settingsOut writes them from SplitContainer_B.BackColor.
            optCOLOR = Drawing.Color.FromArgb( _
                CInt(settei(33)), CInt(settei(34)), CInt(settei(35)))
            optOPACITY = CDbl(settei(36))
            '37 is not read here
            optBrightness = CDbl(settei(38))
            optContrast = CDbl(settei(39))
            optSATURATION = CSng(settei(40))
            optScaleR = CSng(settei(41))
            optScaleG = CSng(settei(42))
            optScaleB = CSng(settei(43))
            optPlusR = CInt(settei(44))
            optPlusG = CInt(settei(45))
            optPlusB = CInt(settei(46))
            optSELFxR = CSng(settei(47))
            optSELFxG = CSng(settei(48))
            optSELFxB = CSng(settei(49))
            optGammaMINUS = CBool(settei(50))
            optGammaPLUS = CBool(settei(51))
            optGammaValue = CSng(settei(52))
            optSIKII = CSng(settei(53))
            optReadFilePath = settei(54)
            optReadFileName = settei(55)
            optReadFilterIndex = CInt(settei(56))
            optRBpm = CInt(settei(57))
            optRBbw = CInt(settei(58))
            optRBsm = CInt(settei(59))
            optFrameHINT = CBool(settei(60))
            optOptionHINT = CBool(settei(61))
            optDiagPicHINT = CBool(settei(62))
            optionSZ.Width = CInt(settei(63))
            optionSZ.Height = CInt(settei(64))
            optZoomUP = CBool(settei(65))
            optDiagPicTimer = CInt(settei(66))
            optJOSUU = CInt(settei(67))
            optTargetOpacity = CDbl(settei(68))
            optJoWAY = CInt(settei(69))
            'applied
            SplitContainer_B.BackColor = optCOLOR
            RadioButton_T1.BackColor = optCOLOR
            RadioButton_T2.BackColor = optCOLOR
            RadioButton_B1.BackColor = optCOLOR
            RadioButton_B2.BackColor = optCOLOR
            RadioButton_L1.BackColor = optCOLOR
            RadioButton_L2.BackColor = optCOLOR
            RadioButton_R1.BackColor = optCOLOR
            RadioButton_R2.BackColor = optCOLOR
            Me.Opacity = optOPACITY
            If optFrameHINT = True Then
                Me.ToolTip1.Active = True
            Else
                Me.ToolTip1.Active = False
            End If

        End If
        ' Sets the saved location once more as the last step, after the size, splitter and opacity
        ' changes above.
        Me.Location = SaveLocation

    End Sub

    ''' <summary>
    ''' 設定をXMLに保存
    ''' </summary>
    ''' <remarks>変更点があれば、保存してください</remarks>
    Private Sub SaveSetteiXML()

        ' Saving is skipped until initialization is done.
        If Initialized = False Then Exit Sub
        'Values
        settingsOut()

        'Write to Settings file
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()

    End Sub

    ''' <summary>
    ''' Writes the same fixed indexes that settingsInn reads. Indexes 21 and 22 are never written,
    ''' so they keep whatever was loaded.
    ''' </summary>
    Private Sub settingsOut()

        If Initialized = False Then Exit Sub
        'form1
        '   splitconteiner1_panel_1
        settei(0) = LabelFolderPath1.Text
        settei(1) = TextBoxFileName1.Text
        settei(2) = TextBoxNumbering1.Text
        settei(3) = NumericUpDownKeta1.Value.ToString
        ' The first checked button in RB1s wins. If none is checked, settei(4) keeps its old
        ' value.
        For i As Integer = 0 To RB1s.Length - 1
            If RB1s(i).Checked Then
                settei(4) = i.ToString
                Exit For
            End If
        Next
        settei(5) = Me.Location.X.ToString
        settei(6) = Me.Location.Y.ToString
        ' The size and splitter distances shown now are kept while the window is Normal.
        If Me.WindowState = FormWindowState.Normal Then
            SVsz = Me.Size
            SVspd1 = SplitContainer_B.SplitterDistance
            SVspd2 = SplitContainer_T.SplitterDistance
            SVspd3 = SplitContainer_L.SplitterDistance
            SVspd4 = SplitContainer_R.SplitterDistance
        End If
        settei(7) = SVsz.Width.ToString
        settei(8) = SVsz.Height.ToString
        settei(9) = SVspd1.ToString
        settei(10) = SVspd2.ToString
        settei(11) = SVspd3.ToString
        settei(12) = SVspd4.ToString
        'Radio Button On Top Right
        Select Case True
            Case RadioButton_B1.Checked
                settei(13) = "1"
            Case RadioButton_T1.Checked
                settei(13) = "2"
            Case RadioButton_L1.Checked
                settei(13) = "3"
            Case RadioButton_R1.Checked
                settei(13) = "4"
        End Select
        'Interval 
        settei(14) = NumericUpDownSec1.Value.ToString
        'Cursor
        settei(15) = CheckBoxCursor1.Checked.ToString
        settei(16) = CheckBoxCursor1.Tag.ToString
        'FullScreen
        settei(17) = CheckBoxFullScreen1.Checked.ToString
        'Picture box Location
        settei(18) = DiagPicLocation.X.ToString
        settei(19) = DiagPicLocation.Y.ToString
        'Picture box Image Copy Button Location
        settei(20) = DiagPicCpyBtnSelect.ToString

        'C TAB PAGE
        If settei.Length < 70 Then
            ' ReDim Preserve grows an older, shorter array to 70 entries and keeps the existing
            ' values, so indexes 23–69 can be assigned below.
            ReDim Preserve settei(69)
        End If

        settei(23) = optTAB.ToString
        settei(24) = optRBTctD.ToString
        settei(25) = optRBTctX.ToString
        settei(26) = optRBTctW.ToString

        settei(27) = optCHKsd.ToString
        settei(28) = optCMBsdI.ToString
        settei(29) = optCHKbs.ToString
        settei(30) = optNUMbsI.ToString
        settei(31) = optNUMbsC.ToString
        settei(32) = optCHKas.ToString
        ' Stores the frame colour as three separate components, read back in settingsInn by
        ' FromArgb.
        settei(33) = SplitContainer_B.BackColor.R.ToString
        settei(34) = SplitContainer_B.BackColor.G.ToString
        settei(35) = SplitContainer_B.BackColor.B.ToString
        settei(36) = Me.Opacity.ToString
        ' Index 37 is written as a string without conversion.
        settei(37) = optAutoReSize
        settei(38) = optBrightness.ToString
        settei(39) = optContrast.ToString
        settei(40) = optSATURATION.ToString
        settei(41) = optScaleR.ToString
        settei(42) = optScaleG.ToString
        settei(43) = optScaleB.ToString
        settei(44) = optPlusR.ToString
        settei(45) = optPlusG.ToString
        settei(46) = optPlusB.ToString
        settei(47) = optSELFxR.ToString
        settei(48) = optSELFxG.ToString
        settei(49) = optSELFxB.ToString
        settei(50) = optGammaMINUS.ToString
        settei(51) = optGammaPLUS.ToString
        settei(52) = optGammaValue.ToString
        settei(53) = optSIKII.ToString
        settei(54) = optReadFilePath
        settei(55) = optReadFileName
        settei(56) = optReadFilterIndex.ToString
        settei(57) = optRBpm.ToString
        settei(58) = optRBbw.ToString
        settei(59) = optRBsm.ToString
        settei(60) = optFrameHINT.ToString
        settei(61) = optOptionHINT.ToString
        settei(62) = optDiagPicHINT.ToString
        settei(63) = optionSZ.Width.ToString
        settei(64) = optionSZ.Height.ToString
        settei(65) = optZoomUP.ToString
        settei(66) = optDiagPicTimer.ToString
        settei(67) = optJOSUU.ToString
        settei(68) = optTargetOpacity.ToString
        settei(69) = optJoWAY.ToString

    End Sub
#End Region

#Region "SPL_Event"

    '[2013/10/19]SplitterMoved event 
    Private Sub SplitContainer_B_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles _
        SplitContainer_B.SplitterMoved
        ' Each of the four splitter handlers redraws the frame with Frame once the move is
        ' finished.
        Call Frame()
    End Sub

    Private Sub SplitContainer_T_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles _
        SplitContainer_T.SplitterMoved
        Call Frame()
    End Sub
    Private Sub SplitContainer_L_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles _
        SplitContainer_L.SplitterMoved
        Call Frame()
    End Sub
    Private Sub SplitContainer_R_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles _
        SplitContainer_R.SplitterMoved
        Call Frame()
    End Sub

    '[2013/10/20]ボタン選択（Location test)関数
    Private Sub ButtonShutterSelector()
        ' Compares the constant True with each Checked value. The shutter button for the first
        ' checked side in B, T, L, R order gets focus. If none is checked, focus does not change.
        Dim use_TopRight_buttons As Boolean = True
        If use_TopRight_buttons = RadioButton_B1.Checked Then
            ButtonShutter1.Select()
        ElseIf use_TopRight_buttons = RadioButton_T1.Checked Then
            ButtonShutter2.Select()
        ElseIf use_TopRight_buttons = RadioButton_L1.Checked Then
            ButtonShutter3.Select()
        ElseIf use_TopRight_buttons = RadioButton_R1.Checked Then
            ButtonShutter4.Select()
        End If
    End Sub
    ''' <summary>
    ''' SplitContainer 初期値調整用
    ''' THIS ONE IS DEOCRATIVE RE ASSIGNMENT DURING WHICH 
    ''' LISTENING TO SPLITMOVING AS PRE EVENT SO THAT USER COULD NOT CHANGE OVER THIS LINE.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SplitContainer_B_SplitterMoving(sender As Object, e As SplitterCancelEventArgs) Handles SplitContainer_B.SplitterMoving
        ' While the bottom splitter is dragged, the top container is held at its distance recorded
        ' at mouse down. As a result, the top panel does not shift.
        SplitContainer_T.SplitterDistance = spd2
    End Sub

    Private Sub SplitContainer_L_SplitterMoving(sender As Object, e As SplitterCancelEventArgs) Handles SplitContainer_L.SplitterMoving
        ' Holds the right container's second panel at its recorded width, measured from the right
        ' edge. For example, with width 800 and spd4 = 150, the distance is reset to 650 on each
        ' move.
        SplitContainer_R.SplitterDistance = SplitContainer_R.Width - spd4
    End Sub

    ''' <summary>
    ''' TableLayoutPanel_S上の隠されたSplitContainerのSPLを保存 UP用
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SplitContainer_B_MouseDown(sender As Object, e As MouseEventArgs) Handles SplitContainer_B.MouseDown
        ' The offsets are recorded at mouse down, so the SplitterMoving handlers have current
        ' values to restore during the drag.
        SPD_Saver()
    End Sub
    Private Sub SplitContainer_L_MouseDown(sender As Object, e As MouseEventArgs) Handles SplitContainer_L.MouseDown
        SPD_Saver()
    End Sub
    ''' <summary>
    ''' TableLayoutPanel_S上の隠されたSplitContainerのSPLを保存 DOWN用
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SplitContainer_B_Mouseup(sender As Object, e As MouseEventArgs) Handles SplitContainer_B.MouseUp
        ' After a drag, focus goes back to the shutter button of the current side, and the new
        ' offsets are recorded.
        ButtonShutterSelector()
        SPD_Saver()
    End Sub
    Private Sub SplitContainer_T_Mouseup(sender As Object, e As MouseEventArgs) Handles SplitContainer_T.MouseUp
        ButtonShutterSelector()
        SPD_Saver()
    End Sub
    Private Sub SplitContainer_L_Mouseup(sender As Object, e As MouseEventArgs) Handles SplitContainer_L.MouseUp
        ButtonShutterSelector()
        SPD_Saver()
    End Sub
    Private Sub SplitContainer_R_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitContainer_R.MouseUp
        ButtonShutterSelector()
        SPD_Saver()
    End Sub
    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' The offsets are recorded again after each size change, so a resize never leaves the
        ' Moving handlers with stale values.
        SPD_Saver()
    End Sub

    Private Sub SPD_Saver()
        ' spd1 and spd4 are measured from the bottom and right edges, while spd2 and spd3 are
        ' distances from the top and left. For example, height 600 with distance 520 gives spd1 =
        ' 80.
        spd1 = SplitContainer_B.Height - SplitContainer_B.SplitterDistance
        spd2 = SplitContainer_T.SplitterDistance
        spd3 = SplitContainer_L.SplitterDistance
        spd4 = SplitContainer_R.Width - SplitContainer_R.SplitterDistance
    End Sub
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        '[2014/03/03] time to draw TitleBar Lables
        Call draw_ControlBoxLabels()

        ' Minimizing sets _Minimized and returns. The first Normal resize after that only clears
        ' the flag and returns, so restoring from the taskbar skips Frame and TopMost. A Maximized
        ' resize always continues.
        If Me.WindowState = FormWindowState.Minimized Then
            _Minimized = True
            Exit Sub
        ElseIf Me.WindowState = FormWindowState.Normal Then
            If _Minimized Then
                _Minimized = False
                Exit Sub
            End If
        End If

        '[2013/9/8] call for event by property
        '[2013/10/30] ChangebyProp(UP/DOWN Button method)
        If ChgByPG Then
            ChgByPG = False
        End If

        Call Frame()
        ' TopMost is set again after every full resize.
        Me.TopMost = True

    End Sub


    ''' <summary>
    ''' Failsafe for Aero Snap
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>Target Form will respond by this status</remarks>
    Private Sub Form1_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeBegin
        ' Marks f2Available when a form with FormTarget's name is among the open forms. It is only
        ' set to True here.
        For Each f As Form In My.Application.OpenForms
            If f.Name = FormTarget.Name Then
                f2Available = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resize・Move が終わったら.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd

        ' The target form takes this form's location and size, and is then redrawn, only when it
        ' was found open at ResizeBegin. Scope_reSHOW runs either way.
        If f2Available Then
            FormTarget.Location = Me.Location
            FormTarget.Size = Me.Size
            Call Scope_reDraw()
        End If
        Call Scope_reSHOW()

    End Sub

#End Region

End Class
