' Edits the capture options that Form1 keeps in its opt fields and in its settei array, and
' returns them to Form1. The Load handler copies Form1's stored values and the current frame
' position and size into the controls. The Shown handler then runs the refresh routines, which
' depend on those loaded values. The OK button validates the input, writes every value back to
' Form1 and closes the dialog with an OK result. The FormClosing handler saves the tab, size and
' position on every close, and the FormClosed handler disposes the form.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FormOptionのLoad用 起動時に、一度だけセットする。
    ''' </summary>
    Private Sub FormOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Button_ColorTrackSync is painted by the same handler as the fixing button, so both
        ' buttons share one drawing routine.
        AddHandler Button_ColorTrackSync.Paint, AddressOf Button_ColorTrackFixing_Paint
        '・画面反映前のコントロール類への設定操作
        TimerAttatch.Interval = 100
        ' DropDownList stops free typing. OwnerDrawVariable means ComboBox1_DrawItem paints each
        ' item, so the handler is attached before the first selection is drawn. Setting
        ' SelectedIndex to 0 needs at least one item in the list, or it throws.
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox1.DrawMode = DrawMode.OwnerDrawVariable
        AddHandler ComboBox1.DrawItem, AddressOf ComboBox1_DrawItem '.OwnerDrawVariable の時
        ComboBox1.SelectedIndex = 0

        ' Each array index matches the number in the control name. The stored indexes optRBpm,
        ' optRBbw and optRBsm are used directly as indexes, so they must stay within 0–8, 0–9 and
        ' 0–10.
        rbPMs = New RadioButton() {RadioButtonParam0, _
                                   RadioButtonParam1, _
                                   RadioButtonParam2, _
                                   RadioButtonParam3, _
                                   RadioButtonParam4, _
                                   RadioButtonParam5, _
                                   RadioButtonParam6, _
                                   RadioButtonParam7, _
                                   RadioButtonParam8}
        rbBWs = New RadioButton() {RadioButtonBW0, _
                                   RadioButtonBW1, _
                                   RadioButtonBW2, _
                                   RadioButtonBW3, _
                                   RadioButtonBW4, _
                                   RadioButtonBW5, _
                                   RadioButtonBW6, _
                                   RadioButtonBW7, _
                                   RadioButtonBW8, _
                                   RadioButtonBW9}
        rbSMs = New RadioButton() {RadioButtonSimul00, _
                                   RadioButtonSimul01, _
                                   RadioButtonSimul02, _
                                   RadioButtonSimul03, _
                                   RadioButtonSimul04, _
                                   RadioButtonSimul05, _
                                   RadioButtonSimul06, _
                                   RadioButtonSimul07, _
                                   RadioButtonSimul08, _
                                   RadioButtonSimul09, _
                                   RadioButtonSimul10}

        '（多段Src／複数）
        NumericUpDownSizeWidth.Minimum = 1
        ' All ranges are set before any Value is assigned, because a NumericUpDown throws when it
        ' is given a Value outside Minimum..Maximum.
        NumericUpDownSizeHeight.Minimum = 1
        NumericUpDownSizeWidth.Maximum = 99999
        NumericUpDownSizeHeight.Maximum = 99999
        NumericUpDownPointX.Minimum = 0
        NumericUpDownPointY.Minimum = 0
        ' The point limits start at 0..screen size and are only widened below when the frame sits
        ' at negative screen coordinates.
        NumericUpDownPointX.Maximum = Form1.PMSZ.Width
        NumericUpDownPointY.Maximum = Form1.PMSZ.Height
        NumericUpDownInterval.Minimum = 0.1
        NumericUpDownInterval.Maximum = 60
        NumericUpDownCount.Minimum = 1
        NumericUpDownCount.Maximum = 100
        ' The size and tab saved by FormClosing are restored here.
        Me.Size = Form1.optionSZ
        TabControl1.SelectedIndex = Form1.optTAB
        '対象域
        CheckBoxSIZE.Checked = Form1.optCHKsz
        ' The size fields always start from the frame's current Width and Height, not from the
        ' stored optNUMszW and optNUMszH.
        NumericUpDownSizeWidth.Value = Form1.PictureBox1.Width
        NumericUpDownSizeHeight.Value = Form1.PictureBox1.Height
        CheckBoxPOINT.Checked = Form1.optCHKpt
        RadioButtonPointLT.Checked = Form1.optRBTpLT
        RadioButtonPointCT.Checked = Form1.optRBTpCT
        With Form1.PictureBox1.ClientRectangle
            Dim sz As Size = .Size
            ' PointToScreen turns the client origin into screen coordinates. The result can be
            ' negative when the frame is partly off the left or top edge.
            Dim lt As Point = Form1.PictureBox1.PointToScreen(.Location) '画面内の現在位置を探す
            ' With lt=(100,50) and a 400×300 client area, the center works out to (300,200).
            Dim ct As Point = New Point(lt.X + sz.Width / 2, lt.Y + sz.Height / 2) 'カレントセンター算出
            ' The tags keep the computed start points, so ButtonOK can tell whether the user
            ' edited the coordinates.
            RadioButtonPointLT.Tag = lt
            RadioButtonPointCT.Tag = ct
            ' This is a Select Case True pattern: the first Case whose checked state is True runs.
            ' LT wins if both are checked, and if neither is checked the point fields are left
            ' unset.
            Const booLT As Boolean = True
            Select Case booLT
                Case RadioButtonPointLT.Checked
                    ' Minimum is lowered before Value is assigned, so a negative coordinate does
                    ' not throw.
                    If lt.X < 0 Then NumericUpDownPointX.Minimum = lt.X
                    If lt.Y < 0 Then NumericUpDownPointY.Minimum = lt.Y
                    NumericUpDownPointX.Value = lt.X
                    NumericUpDownPointY.Value = lt.Y
                Case RadioButtonPointCT.Checked
                    If ct.X < 0 Then NumericUpDownPointX.Minimum = ct.X
                    If ct.Y < 0 Then NumericUpDownPointY.Minimum = ct.Y
                    NumericUpDownPointX.Value = ct.X
                    NumericUpDownPointY.Value = ct.Y
            End Select
        End With
        CheckBoxCENTER.Checked = Form1.optCHKct
        RadioButtonCenterD.Checked = Form1.optRBTctD
        RadioButtonCenterX.Checked = Form1.optRBTctX
        RadioButtonCenterW.Checked = Form1.optRBTctW
        '音
        CheckBoxSound.Checked = Form1.optCHKsd
        Dim soundArr As String() = {}
        If Form1.SoundSW Then
            ' The resource text gives one combo item per line, and SoundSW chooses which list is
            ' loaded. optCMBsdI must be a valid index into that list.
            soundArr = My.Resources.SoundFiles.Split(vbCrLf)
        Else
            soundArr = My.Resources.SoundNames.Split(vbCrLf)
        End If
        For i = 0 To soundArr.Length - 1
            ComboBoxSound.Items.Add(soundArr(i))
        Next i
        ComboBoxSound.SelectedIndex = Form1.optCMBsdI
        '連写
        CheckBoxBURST.Checked = Form1.optCHKbs
        NumericUpDownInterval.Value = Form1.optNUMbsI
        NumericUpDownCount.Value = Form1.optNUMbsC
        '上級者向け設定
        CheckBoxAUTOSAVE.Checked = Form1.optCHKas
        ' Color components are 0–255, so the trackbars and both sets of R/G/B boxes are filled
        ' with the same values.
        With Form1.SplitContainer_B.BackColor
            TrackBar_ColorR.Value = .R
            TrackBar_ColorG.Value = .G
            TrackBar_ColorB.Value = .B
            NumericUpDown_R.Value = .R
            NumericUpDown_G.Value = .G
            NumericUpDown_B.Value = .B
            NumericUpDown_Rx.Value = .R
            NumericUpDown_Gx.Value = .G
            NumericUpDown_Bx.Value = .B
            ' These tooltips only appear while ToolTip1.Active is True, which the hint checkbox
            ' sets further down.
            ToolTip1.SetToolTip(NumericUpDown_R, RGB_ToolTipText)
            ToolTip1.SetToolTip(NumericUpDown_G, RGB_ToolTipText)
            ToolTip1.SetToolTip(NumericUpDown_B, RGB_ToolTipText)
            ToolTip1.SetToolTip(NumericUpDown_Rx, RGB_ToolTipText)
            ToolTip1.SetToolTip(NumericUpDown_Gx, RGB_ToolTipText)
            ToolTip1.SetToolTip(NumericUpDown_Bx, RGB_ToolTipText)
        End With
        ' Opacity is a fraction, shown here as a percent: 0.85 becomes 85.
        TrackBar_ColorA.Value = Form1.Opacity * 100
        NumericUpDown_A.Value = Form1.Opacity * 100
        NumericUpDown_tgtA.Value = Form1.optTargetOpacity * 100 '対象域の透明度
        NumericUpDownBrightness.Value = Form1.optBrightness '明度
        NumericUpDownContrast.Value = Form1.optContrast 'コントラスト
        NumericUpDownSATURATION.Value = Form1.optSATURATION '彩度変更
        '(RGBぞれぞれを変更する際に掛け合わせ)
        NumericUpDownRGBr.Value = Form1.optScaleR
        NumericUpDownRGBg.Value = Form1.optScaleG
        NumericUpDownRGBb.Value = Form1.optScaleB
        NumericUpDownRGBplusR.Value = Form1.optPlusR
        NumericUpDownRGBplusG.Value = Form1.optPlusG
        NumericUpDownRGBplusB.Value = Form1.optPlusB
        NumericUpDownJOSUU.Value = Form1.optJOSUU
        NumericUpDownGAMMA.Value = Form1.optGammaValue
        NumericUpDownSIKII.Value = Form1.optSIKII
        rbPMs(Form1.optRBpm).Checked = True
        rbBWs(Form1.optRBbw).Checked = True
        rbSMs(Form1.optRBsm).Checked = True
        '個々に最小数などを指定
        NumericUpDownGAMMA.Minimum = 0.25
        TrackBarGAMMA.Minimum = 25
        NumericUpDownJOSUU.Minimum = 2
        TrackBarJOSUU.Minimum = 2
        CheckBoxGammaMINUS.Checked = Form1.optGammaMINUS 'マイナス有り
        CheckBoxGammaPLUS.Checked = Form1.optGammaPLUS  'プラス有り
        ' A stored optJoWAY other than 1, 2 or 3 leaves all three radio buttons unchecked.
        Select Case Form1.optJoWAY
            Case 1
                RadioButtonJoWAY1.Checked = True
            Case 2
                RadioButtonJoWAY2.Checked = True
            Case 3
                RadioButtonJoWAY3.Checked = True
        End Select
        CheckBoxFrameHINT.Checked = Form1.optFrameHINT 'フレームのステータス・ヒントをチェック
        CheckBoxOptionHINT.Checked = Form1.optOptionHINT 'オプション関連のヒントを表示する・通知
        CheckBoxDiagPicHINT.Checked = Form1.optDiagPicHINT '確認画面関連のヒントを表示する
        If CheckBoxOptionHINT.Checked Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If
        CheckBoxZoomUP.Checked = Form1.optZoomUP 'カーソル位置拡大表示
        ' While DialogPicture is open, its live checkboxes are the source of truth. Otherwise the
        ' values come from settei, and an empty entry keeps the designer default. settei(21) holds
        ' a numeric CheckState and settei(22) holds "True" or "False", both as written by
        ' ButtonOK.
        If Form1.DiagPicIsDisplayed Then
            CheckBoxColorChange.Checked = DialogPicture.CheckBoxColorChange.Checked
            CheckBoxThreeMins.Checked = DialogPicture.CheckBoxThreeMinutes.Checked
            CheckBoxAutoReSize.Checked = DialogPicture.CheckBoxAutoReSize.Checked
        Else
            If Form1.settei(21) <> "" Then
                CheckBoxColorChange.CheckState = Form1.settei(21)
            End If
            If Form1.settei(22) <> "" Then
                CheckBoxThreeMins.Checked = Form1.settei(22)
            End If
            CheckBoxAutoReSize.Checked = Form1.optAutoReSize 'オプションで設定（無加工表示プレビュー自動サイズ）
        End If
        ' The timer is stored in seconds and shown as minutes:seconds on today's date. For
        ' example, 95 gives 0:01:35 and 1800 gives 0:30:00.
        Dim dt As New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day, 0, Form1.optDiagPicTimer \ 60, Form1.optDiagPicTimer Mod 60)
        DateTimePicker1.Value = dt
        beforeDT = dt
        ' A saved location of (0,0) means no position has been stored yet, so the dialog is
        ' centered over Form1 and clamped to the screen. With Form1 at (100,100) and 800×600, and
        ' this form at 400×300, the location becomes (300,250).
        If Form1.optionLocation.X = 0 And Form1.optionLocation.Y = 0 Then
            Dim loc As New Point(Form1.Location.X + Form1.Width / 2, Form1.Location.Y + Form1.Height / 2)
            loc.X = loc.X - Me.Width / 2
            loc.Y = loc.Y - Me.Height / 2
            If loc.X < 0 Then loc.X = 0
            If loc.Y < 0 Then loc.Y = 0
            ' When the form would pass the right or bottom edge, it is pulled back so its far edge
            ' lines up with the screen edge.
            If loc.X + Me.Width > Form1.PMSZ.Width Then loc.X = Form1.PMSZ.Width - Me.Width
            If loc.Y + Me.Height > Form1.PMSZ.Height Then loc.Y = Form1.PMSZ.Height - Me.Height
            Me.Location = loc
        Else
            Me.Location = Form1.optionLocation
        End If
    End Sub
    ''' <summary>
    ''' FormOptionのShown用 ロードされた後、 Me.Show(表示)される度にセットする。
    ''' </summary>
    Private Sub FormOptions_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        init = True
        '・Form.Show後の格納
        ButtonOK.Select() 'Form.Show後らしい
        ' These run on every Shown event after Load has filled the controls, so they work from the
        ' loaded values.
        FrameColorChange(Form1.SplitContainer_B.BackColor)
        '対象域センター
        rbCentersText()
        GetResourcePic()
        Simulation()
    End Sub

    ''' <summary>
    ''' Checks run in order, and any failing check exits with nothing written to Form1 and the
    ''' dialog still open. Settings are copied only after every check passes.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        '・対象域（多段Src／複数）
        If CheckBoxSIZE.Checked = False Then
            ' The size was edited while its checkbox is off. The default button is No, which keeps
            ' the dialog open for correction.
            If NumericUpDownSizeWidth.Value <> Form1.PictureBox1.ClientRectangle.Width Or NumericUpDownSizeHeight.Value <> Form1.PictureBox1.ClientRectangle.Height Then
                Dim msgBox As DialogResult = MessageBox.Show("対象域のサイズが変更されていますが" & vbCrLf & _
                                                             "チェックが入っていません。" & vbCrLf & vbCrLf & _
                                                             "今回変更した値は無視される可能性があります。" & vbCrLf & _
                                                             "このままオプションの処理を続けてよろしいですか？", _
                                                             "オプション・チェックなしの確認", _
                                                             MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgBox = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
        Else
            ' With the size check on, the target must fit the screen. The width must also not
            ' exceed the screen width minus Form1's space outside the picture, plus 100. For
            ' example, with a 1920 screen, Form1 width 1000 and picture width 800, the limit is
            ' 1920−200+100=1820. Height uses +140 instead of +100.
            If NumericUpDownSizeWidth.Value > Form1.PMSZ.Width Or NumericUpDownSizeHeight.Value > Form1.PMSZ.Height Then
                MessageBox.Show("対象域のサイズが、画面サイズよりも大きくなっています。" & vbCrLf & vbCrLf & _
                                "横 " & Form1.PMSZ.Width.ToString & " × 縦 " & Form1.PMSZ.Height & "px 以内におさめてください。", _
                                "対象サイズが大き過ぎます", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If NumericUpDownSizeWidth.Value > Form1.PMSZ.Width - (Form1.Width - Form1.PictureBox1.ClientRectangle.Width) + 100 Then
                MessageBox.Show("対象域の横幅が、当アプリでフレーム撮影するには大き過ぎます。" & vbCrLf & vbCrLf & _
                                "フレーム撮影には操作パネルの幅が必要です。" & vbCrLf & _
                                "画面全体の撮影には「全体」ボタンをご利用ください。", _
                                "横幅サイズが大き過ぎます", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If NumericUpDownSizeHeight.Value > Form1.PMSZ.Height - (Form1.Height - Form1.PictureBox1.ClientRectangle.Height) + 140 Then
                MessageBox.Show("対象域の縦幅が、当アプリでフレーム撮影するには大き過ぎます。" & vbCrLf & vbCrLf & _
                                "フレーム撮影には操作パネルの幅が必要です。" & vbCrLf & _
                                "画面全体の撮影には「全体」ボタンをご利用ください。", _
                                "縦幅サイズが大き過ぎます", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If
        Dim ptTAG As Point
        If CheckBoxPOINT.Checked = False Then
            '変えなくて良かったのに触っている可能性
            ptTAG = New Point(0, 0)
            ' The edit test compares against the tag of whichever anchor is selected, so it uses
            ' the center point when CT is checked.
            If RadioButtonPointCT.Checked Then
                ptTAG = RadioButtonPointCT.Tag
            Else
                ptTAG = RadioButtonPointLT.Tag
            End If
            If NumericUpDownPointX.Value <> ptTAG.X Or NumericUpDownPointY.Value <> ptTAG.Y Then
                Dim msgBox As DialogResult = MessageBox.Show("対象域の移動先座標が変更されていますが" & vbCrLf & _
                                                             "チェックが入っていません。" & vbCrLf & vbCrLf & _
                                                             "今回変更した値は無視される可能性があります。" & vbCrLf & _
                                                             "このままオプションの処理を続けてよろしいですか？", _
                                                             "オプション・チェックなしの確認", _
                                                             MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgBox = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If
        ' This is True when any two or more of the three target-area options are checked. For
        ' example, SIZE plus CENTER makes the first clause true.
        If (CheckBoxSIZE.Checked And (CheckBoxPOINT.Checked Or CheckBoxCENTER.Checked)) Or _
           (CheckBoxPOINT.Checked And (CheckBoxSIZE.Checked Or CheckBoxCENTER.Checked)) Or _
           (CheckBoxCENTER.Checked And (CheckBoxSIZE.Checked Or CheckBoxPOINT.Checked)) Then
            MessageBox.Show("「対象域」の３つの処理は" & vbCrLf & _
                            "他の項目と同時には利用できません。" & vbCrLf & vbCrLf & _
                            "お手数ですが、対象域のチェックをひとつに絞り" & vbCrLf & _
                            "回数を分けて別々に処理するようにしてください。" _
                            , _
                            "対象域の安全対策", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Both the window opacity and the target opacity must be at least 25 percent.
        If NumericUpDown_A.Value < 25 Or NumericUpDown_tgtA.Value < 25 Then
            MessageBox.Show("透明度（透過量）の指定は" & vbCrLf & _
                            "２５％未満では有効化できないようにしています。" & vbCrLf & vbCrLf & _
                            "安全のため、２５％以上の値を指定してください。" _
                            , _
                            "透明度の安全対策", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The valid range is 0:10 to 30:00 and the hour is ignored. For example, 30:01 and 0:09
        ' are rejected, while 0:10 and 30:00 pass.
        If DateTimePicker1.Value.Minute > 30 Or (DateTimePicker1.Value.Minute = 30 And DateTimePicker1.Value.Second > 0) Or _
           (DateTimePicker1.Value.Minute = 0 And DateTimePicker1.Value.Second < 10) Then
            MessageBox.Show("確認画面の自動消去までの時間が正しい範囲にありません。" & vbCrLf & vbCrLf & _
                            "[30:00]～[0:10]の範囲になるよう修正してください。" _
                            , _
                            "自動消去・時間指定ミス", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        '・オプション 設定の格納
        Form1.optTAB = TabControl1.SelectedIndex
        '・対象域（多段Src／複数）
        Form1.optCHKsz = CheckBoxSIZE.Checked
        Form1.optNUMszW = NumericUpDownSizeWidth.Value
        Form1.optNUMszH = NumericUpDownSizeHeight.Value
        Form1.optCHKpt = CheckBoxPOINT.Checked
        Form1.optRBTpLT = RadioButtonPointLT.Checked
        Form1.optRBTpCT = RadioButtonPointCT.Checked
        Form1.optNUMptX = NumericUpDownPointX.Value
        Form1.optNUMptY = NumericUpDownPointY.Value
        Form1.optCHKct = CheckBoxCENTER.Checked
        Form1.optRBTctD = RadioButtonCenterD.Checked
        Form1.optRBTctX = RadioButtonCenterX.Checked
        Form1.optRBTctW = RadioButtonCenterW.Checked
        '・音
        Form1.optCHKsd = CheckBoxSound.Checked
        Form1.optCMBsdI = ComboBoxSound.SelectedIndex
        '連写
        Form1.optCHKbs = CheckBoxBURST.Checked
        Form1.optNUMbsI = NumericUpDownInterval.Value
        Form1.optNUMbsC = NumericUpDownCount.Value
        '・上級者向け設定
        Form1.optCHKas = CheckBoxAUTOSAVE.Checked
        ' The color is built from the first R/G/B boxes only, and FromArgb needs each component
        ' within 0–255.
        Form1.optCOLOR = Color.FromArgb(NumericUpDown_R.Value, NumericUpDown_G.Value, NumericUpDown_B.Value)
        ' The percent is turned back into a fraction: 85 becomes 0.85.
        Form1.optOPACITY = NumericUpDown_A.Value / 100
        Form1.optBrightness = NumericUpDownBrightness.Value '明度
        Form1.optContrast = NumericUpDownContrast.Value 'コントラスト
        Form1.optSATURATION = NumericUpDownSATURATION.Value '彩度
        Form1.optScaleR = NumericUpDownRGBr.Value
        Form1.optScaleG = NumericUpDownRGBg.Value
        Form1.optScaleB = NumericUpDownRGBb.Value
        Form1.optPlusR = NumericUpDownRGBplusR.Value
        Form1.optPlusG = NumericUpDownRGBplusG.Value
        Form1.optPlusB = NumericUpDownRGBplusB.Value
        Form1.optJOSUU = NumericUpDownJOSUU.Value
        Form1.optGammaValue = NumericUpDownGAMMA.Value
        Form1.optSIKII = NumericUpDownSIKII.Value
        Form1.optFrameHINT = CheckBoxFrameHINT.Checked 'フレームのステータス・ヒントをチェック
        Form1.optOptionHINT = CheckBoxOptionHINT.Checked 'オプション関連のヒントを表示する・通知
        Form1.optDiagPicHINT = CheckBoxDiagPicHINT.Checked '確認画面関連のヒントを表示する
        Form1.optZoomUP = CheckBoxZoomUP.Checked '拡大表示
        ' This mirrors Load: the live dialog gets the values when it is displayed, and otherwise
        ' they are stored in settei and optAutoReSize.
        If Form1.DiagPicIsDisplayed Then
            DialogPicture.CheckBoxColorChange.CheckState = CheckBoxColorChange.CheckState
            DialogPicture.CheckBoxThreeMinutes.Checked = CheckBoxThreeMins.Checked
            DialogPicture.CheckBoxAutoReSize.Checked = CheckBoxAutoReSize.Checked
        Else
            Form1.settei(21) = CheckBoxColorChange.CheckState
            Form1.settei(22) = CheckBoxThreeMins.Checked.ToString
            Form1.optAutoReSize = CheckBoxAutoReSize.Checked.ToString
        End If
        ' Minutes and seconds become total seconds, so 1:35 becomes 95, within the 10–1800 range
        ' checked above.
        Form1.optDiagPicTimer = DateTimePicker1.Value.Minute * 60 + DateTimePicker1.Value.Second '確認画面オートクローズ時間(range:10～1800)
        Form1.optTargetOpacity = NumericUpDown_tgtA.Value / 100 '対象域の透明度（透過量）
        ' Setting the OK result lets a ShowDialog caller tell a confirmed close from any other
        ' close.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub FormOptions_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on every close, including a close without OK, so the tab, size and position
        ' are kept even when the option values are discarded. Load reads them back next time.
        Form1.optTAB = TabControl1.SelectedIndex
        Form1.optionSZ = Me.Size
        Form1.optionLocation = Me.Location
    End Sub
    Private Sub FormOptions_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Focus goes back to the picture dialog if it is open, and the form is then disposed to
        ' release its controls.
        If Form1.DiagPicIsDisplayed Then DialogPicture.Activate()
        Me.Dispose() 'WM_Close発生後の時点に処理
    End Sub

    Private Sub CheckBoxSIZE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSIZE.CheckedChanged
        ' This warns as soon as SIZE is checked alongside another target option but leaves the
        ' check in place; ButtonOK blocks the combination later.
        If CheckBoxSIZE.Checked AndAlso (CheckBoxPOINT.Checked Or CheckBoxCENTER.Checked) Then
            MessageBox.Show("「対象域」の３つの処理は" & vbCrLf & _
                            "他の項目と同時には利用できません。" & vbCrLf & _
                            "お手数ですが回数を分けて別々に処理してください。" & vbCrLf & vbCrLf & _
                            "只今ご指定のチェック（サイズ）は念のため残しています。" & vbCrLf & _
                            "実際の処理をおこなうまでに、ひとつに絞ってください。" _
                            , _
                            "対象域の安全対策", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
