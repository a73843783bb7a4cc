' Wires the settings form's events: it recolours the area-message radio buttons, owner-draws the
' tab headers with fixed multi-line titles, keeps paired check boxes in step, and asks before
' exiting, restarting or clearing macros on Form1. Two millisecond timers, of which only the one
' chosen by CheckBoxPrecisionTimer runs, and Timer2_nanoSec all route through miliSec_proc and
' nanoSec_proc. Those two dispatch on the selected tab, so only that tab's procedure runs.
' Initialized blocks the exit, restart and timer-switch handlers until setup finishes, and
' UserSelectedExit tells FormClosing whether to ask Form1 to restart.
Imports UFOcursor.CalmeDor.Utilities

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All four corner radio buttons share this handler, so it fires for both the button being
    ''' cleared and the one being set. Recolouring gives the same result each time, so running twice
    ''' is harmless.
    ''' </summary>
    Private Sub RadioButtonAreaMsg_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonAreaMsgBR.CheckedChanged, RadioButtonAreaMsgTR.CheckedChanged, RadioButtonAreaMsgBL.CheckedChanged, RadioButtonAreaMsgTL.CheckedChanged
        'ラジオボタン選択更新
        AreaMsgColoring()
    End Sub

    ''' <summary>
    ''' Hides every corner option by painting its text in the sample area's background colour. Only
    ''' when the area message is enabled does it show the checked corner in the line sample's
    ''' colour. Select Case True picks the first checked button, and if none is checked nothing is
    ''' highlighted.
    ''' </summary>
    Private Sub AreaMsgColoring()
        'ラジオボタンの背景・前景の色更新
        RadioButtonAreaMsgTL.BackColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgBL.BackColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgTR.BackColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgBR.BackColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgTL.ForeColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgBL.ForeColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgTR.ForeColor = LabelAreaSample.BackColor
        RadioButtonAreaMsgBR.ForeColor = LabelAreaSample.BackColor
        If CheckBox_AreaMessageDisp.Checked Then
            Select Case True
                Case RadioButtonAreaMsgTL.Checked
                    RadioButtonAreaMsgTL.ForeColor = LabelAreaLineSample.BackColor
                Case RadioButtonAreaMsgBL.Checked
                    RadioButtonAreaMsgBL.ForeColor = LabelAreaLineSample.BackColor
                Case RadioButtonAreaMsgTR.Checked
                    RadioButtonAreaMsgTR.ForeColor = LabelAreaLineSample.BackColor
                Case RadioButtonAreaMsgBR.Checked
                    RadioButtonAreaMsgBR.ForeColor = LabelAreaLineSample.BackColor
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Toggling the message display runs the colouring again, so the checked corner appears or
    ''' disappears at once.
    ''' </summary>
    Private Sub CheckBox_AreaMessageDisp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_AreaMessageDisp.CheckedChanged
        'エリア「選択範囲」表示チェック更新
        AreaMsgColoring()
    End Sub

    Private Sub CheckBoxRectFill_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxRectFill.CheckedChanged
        'エリア塗りつぶし表示チェック更新
        LabelAreaSimulatoinSample.Text = " "  'すべて消してしまわないように意味のない文字
        ' Writing a non-empty value first makes sure Text really changes, so the sample label is
        ' redrawn with the new fill setting even when its text was already empty.
        LabelAreaSimulatoinSample.Text = ""
    End Sub

    Private Sub TabControl1_DrawItem(sender As System.Object, e As System.Windows.Forms.DrawItemEventArgs)
        'タブの新規背景塗りつぶし
        'タブ制御 ｜ TabControl
        'TabControl - Selectedタブだけ改行文字が消える -
        Dim tc As TabControl = DirectCast(sender, TabControl)
        ' e.Index selects both the page and its caption from TABstrTitle below, so the control
        ' must hold at most twelve pages or the lookup goes out of range. The page's own Text is
        ' read here but later replaced.
        Dim tp As TabPage = tc.TabPages(e.Index)
        Dim strTitle As String = tp.Text
        'SetStyleオーナードローは必要だが廃止
        'Tabコントロール・タブページのDrawItemイベント - DrawModeプロパティとは
        'DrawItemイベントハンドラの作成
        Dim sf As New System.Drawing.StringFormat()

        ' Centring on both axes keeps the CRLF-separated lines of each title stacked in the middle
        ' of the tab bounds.
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        '配列を定義
        Dim TABstrTitle() As String = New String(11) {"全体の拍子" & vbCrLf & vbCrLf & _
                                                      "【 メトロノーム 】", _
                                                      "初期エリア" & vbCrLf & "選択画面" & vbCrLf & vbCrLf & _
                                                      "基本動作", _
                                                      "初期エリア" & vbCrLf & "選択画面" & vbCrLf & vbCrLf & _
                                                      "スタイル", _
                                                      "救出用" & vbCrLf & "カーペット" & vbCrLf & vbCrLf & _
                                                      "スタイル", _
                                                      "擬似カーソル" & vbCrLf & vbCrLf & "【 アニメーション 】", _
                                                      "ＵＦＯ" & vbCrLf & "カーソル" & vbCrLf & vbCrLf & "基本動作", _
                                                      "ＵＦＯ" & vbCrLf & "スキャナ" & vbCrLf & vbCrLf & "基本動作", _
                                                      "擬似" & vbCrLf & "カーソル" & vbCrLf & vbCrLf & "スタイル", _
                                                      "ＵＦＯ" & vbCrLf & "サポーター" & vbCrLf & vbCrLf & "スタイル", _
                                                      "初期エリア" & vbCrLf & "ＵＦＯ" & vbCrLf & vbCrLf & _
                                                      "【 クリック 】", "巡回マクロ", "その他"}
        ' タブ番号に対応するタイトルを取得
        strTitle = TABstrTitle(e.Index)

        Dim backBrush As Brush
        Dim foreBrush As Brush

        'タブの背景を描く
        backBrush = New SolidBrush(tp.BackColor)
        backBrush.Dispose()

        ' The selected tab gets a white background and the others Gainsboro. Both are shared stock
        ' brushes, so they are never disposed.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            '選択されているタブ
            backBrush = Brushes.White
        Else
            '選択されていないタブ
            backBrush = Brushes.Gainsboro
        End If

        e.Graphics.FillRectangle(backBrush, e.Bounds)

        'タブに表示する文字列を描く
        foreBrush = New SolidBrush(tp.ForeColor)
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            '選択されているタブ
            foreBrush.Dispose()
            foreBrush = Brushes.Red
        End If
        e.Graphics.DrawString(strTitle, tp.Font, foreBrush, e.Bounds, sf)
        ' Brushes.Red is a shared stock brush and must not be disposed. Only the SolidBrush built
        ' from the page's ForeColor, which is still held when the tab is not selected, is released
        ' here.
        If (e.State And DrawItemState.Selected) <> DrawItemState.Selected Then
            foreBrush.Dispose()
        End If

        sf.Dispose() 'フォーマット解放

        'タブの右側の余っている部分を描く
        If e.Index = tc.TabCount - 1 Then
            ' Only while the last tab is drawn, the strip from that tab's right edge to the
            ' control's width is filled with the form's BackColor. Height minus 2 leaves the
            ' bottom two pixels alone. A last tab ending at x=600 in a 700-wide control fills a
            ' 100-pixel strip.
            Dim brush As New SolidBrush(BackColor)
            Dim rc As Rectangle = tc.GetTabRect(e.Index)
            e.Graphics.FillRectangle(brush, rc.Right, rc.Top, tc.Width - rc.Right, rc.Height - 2)
            brush.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs on each Timer2_nanoSec tick while tab 0 is selected. metroMove steps by d toward
    ''' LabelMetronome.Width while Label_TempoDisp shows "○●", and back toward 0 otherwise. The
    ''' bound is checked before stepping, so it can pass the limit by less than d: width 100,
    ''' metroMove 95 and d 10 give 105.
    ''' </summary>
    Private Sub nanoSec_sample1_proc() 'ナノ秒タイマイベントのタブ別処理用
        '隠れているメトロノーム更新
        If Label_TempoDisp.Text = "○●" Then
            If metroMove < LabelMetronome.Width Then
                metroMove = metroMove + d
            End If
        Else
            If metroMove > 0 Then
                metroMove = metroMove - d
            End If
        End If

        ' The label is blanked first, so a negative cycle leaves a single space rather than a
        ' stale count.
        LabelMetronome.Text = ""

        If (cycle < 0) Then
            LabelMetronome.Text = " "
            Return
        End If

        '表示するカウント
        '********************************************************
        Dim san() As String = New String() {"ド.", "レ", "ミ", "ファ", "ソ", "ラ", "シ", "ド¯"}
        '********************************************************
        Select Case True
            ' MetroRingWood shows only the one-based beat in full-width digits, and MetroRingOrgan
            ' adds the note for counter and the one-based repeat. For cycle 2, counter 0 and
            ' repeat 1 it reads ３拍, [1]ド., ２回目. counter indexes san, so it must stay within 0 to
            ' 7. With neither flag set, a single space is shown.
            Case MetroRingWood
                LabelMetronome.Text = vbCrLf & vbCrLf & StrConv(cycle + 1, VbStrConv.Wide) & "拍"
            Case MetroRingOrgan
                LabelMetronome.Text = vbCrLf & vbCrLf & StrConv(cycle + 1, VbStrConv.Wide) & _
                    "拍 " & vbCrLf & "[" & (counter + 1) & "]" & san(counter) & vbCrLf & StrConv(repeat + 1, VbStrConv.Wide) & "回目"
            Case Else
                LabelMetronome.Text = " "
                Return
        End Select

    End Sub

    Private Sub CheckBoxPrecisionTimer_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPrecisionTimer.CheckedChanged
        'ミリ秒タイマの状態変更 フォーム初期化中は処理しない
        If Initialized = False Then
            Exit Sub
        End If
        ' Both timers are stopped before the chosen one starts, so exactly one millisecond timer
        ' drives miliSec_proc afterwards.
        Timer1_SelectedStop()

        Timer1_SelectedStart()

        If CheckBoxPrecisionTimer.Checked Then
            MessageBox.Show("メトロノームのタイマー精度を、高精度に切り替えました。" & vbCrLf & vbCrLf & "違いはごくわずかで実感しづらいですが" & vbCrLf & "他の処理などによる影響を除けば" & vbCrLf & "音楽で使われる正しいメトロノームに近い" & vbCrLf & "十分な正確さでテンポを刻んでいるはずです。", "メトロノームの精度")
        Else
            MessageBox.Show("メトロノームのタイマー精度を、通常レベルに切り替えました。" & vbCrLf & vbCrLf & "一定の誤差を含みますが、実用上は問題ありません。" & vbCrLf & "通常の利用では、こちらで十分と思われます。" & vbCrLf & vbCrLf & "安全性へのご理解をいただき、ありがとうございます。", "メトロノームの精度")
        End If
    End Sub

    ''' <summary>
    ''' Copies the interval of Timer1_miliSec to Timer1_miliSecDX so both fire at the same rate. It
    ''' then runs whichever timer CheckBoxPrecisionTimer selects and stops the other. The DX
    ''' constant only lets Select Case compare the check state against True.
    ''' </summary>
    Private Sub Timer1_SelectedStart()
        'ミリ秒タイマ 選択開始
        Const DX As Boolean = True                      ' 選択されたタイマ

        Timer1_miliSecDX.Interval = Timer1_miliSec.Interval ' インターバル(ミリ秒)
        Timer1_miliSecDX.AutoReset = True               ' オートリセットする
        ' With the form as synchronizing object, Elapsed is raised on the form's thread, so
        ' miliSec_proc can update controls just as it does from the Tick of Timer1_miliSec.
        Timer1_miliSecDX.SynchronizingObject = Me       ' オブジェクト

        Select Case CheckBoxPrecisionTimer.Checked
            Case DX
                ' タイマー開始
                Timer1_miliSec.Stop()
                Timer1_miliSecDX.Enabled = True
            Case Else
                ' タイマー開始
                Timer1_miliSecDX.Enabled = False
                Timer1_miliSec.Start()
        End Select
    End Sub

    Private Sub Timer1_SelectedStop()
        ' ミリ秒タイマ 選択停止

        ' タイマー停止
        Timer1_miliSecDX.Enabled = False
        Timer1_miliSec.Stop()
    End Sub

    Private Sub Timer1_miliSecDX_Elapsed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1_miliSecDX.Elapsed
        ' マルチメディアタイマ イベントハンドラ
        ' ミリ秒処理
        miliSec_proc()
    End Sub

    Private Sub Timer1_miliSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1_miliSec.Tick
        ' インターバルタイマ イベントハンドラ
        ' ミリ秒処理
        miliSec_proc()
    End Sub

    Private Sub Timer2_nanoSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2_nanoSec.Tick
        ' ナノ秒処理
        nanoSec_proc()
    End Sub

    ''' <summary>
    ''' Only tabs 0, 2, 3, 7 and 10 have millisecond work, and on any other tab the tick does
    ''' nothing. The indices follow the tab order used by TABstrTitle, so these cases must be
    ''' updated if pages are reordered.
    ''' </summary>
    Private Sub miliSec_proc()
        ' ミリ秒処理
        Select Case TabControl1.SelectedIndex
            Case 0 : miliSec_sample1_proc() '全体の拍子
            Case 2 : miliSec_sample3_proc() '初期エリアスタイル
            Case 3 : miliSec_sample4_proc() '救出用カーペット
            Case 7 : miliSec_sample5_proc() '擬似カーソルスタイル
            Case 10 : miliSec_sample7_proc() '巡回マクロ
        End Select
    End Sub

    ''' <summary>
    ''' Same dispatch for Timer2_nanoSec ticks. Tabs 0 and 10 get both the millisecond and this
    ''' handler, while tabs 4 and 6 get only this one.
    ''' </summary>
    Private Sub nanoSec_proc()
        ' ナノ秒処理
        Select Case TabControl1.SelectedIndex
            Case 0 : nanoSec_sample1_proc() '全体の拍子
            Case 4 : nanoSec_sample2_proc() '擬似カーソル
            Case 6 : nanoSec_sample6_proc() 'UFOスキャナー
            Case 10 : nanoSec_sample7_proc() '巡回マクロ
        End Select
    End Sub

    Private Sub FormSettings_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'ユーザーが閉じた場合（終了・再開の選択以外）は再開させる
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing AndAlso UserSelectedExit = False Then
            ' Closing with the window button leaves UserSelectedExit False, so Form1 is signalled
            ' through its Restart label to resume. ExitProc and ReStartProc set the flag first to
            ' skip this.
            Form1.Label_Restart.Text = "Restart"
        End If

        Timer1_miliSecDX.Enabled = False
        Timer1_miliSecDX.Dispose()
        Timer1_miliSec.Enabled = False
        Timer1_miliSec.Dispose()
        Timer2_nanoSec.Enabled = False
        Timer2_nanoSec.Dispose()

        ' Clearing Initialized before unchecking makes CheckBoxPrecisionTimer_CheckedChanged
        ' return at once. As a result, the just-disposed timers are not restarted and no message
        ' box appears during closing.
        If CheckBoxPrecisionTimer.Checked Then
            Initialized = False
            CheckBoxPrecisionTimer.Checked = False
        End If
        Form1.formSettingsAvail = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button_AppEXIT.Click
        'システム終了ボタン
        ExitProc()
    End Sub

    ''' <summary>
    ''' These keys work only while one of the three bottom buttons has focus. The 9/End/Q/E group
    ''' exits, the 8/Escape/S/A group only reports that settings are already open, and the
    ''' 7/Home/Z/R group restarts.
    ''' </summary>
    Private Sub ButtonS_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Button_AppEXIT.KeyDown, Button_OK.KeyDown, Button_Cancel.KeyDown
        Select Case e.KeyCode
            Case Keys.F9, Keys.D9, Keys.NumPad9, Keys.End, Keys.Q, Keys.E
                'アプリ終了
                ExitProc()
            Case Keys.F8, Keys.D8, Keys.NumPad8, Keys.Escape, Keys.S, Keys.A
                MessageBox.Show("設定画面の呼び出しキーが押されましたが" & vbCrLf & "設定画面はすでに表示されています。", "キー選択の誤り")
            Case Keys.F7, Keys.D7, Keys.NumPad7, Keys.Home, Keys.Z, Keys.R
                'アプリ再起動（最適化の再実施）
                ReStartProc()
        End Select
    End Sub

    ''' <summary>
    ''' Ignored until Initialized is set. On Yes, UserSelectedExit is set before Close, because
    ''' Close raises FormClosing at once and the flag stops it requesting a restart.
    ''' Form1.Quit_UnSAVE is raised before Form1 closes, then the application exits.
    ''' </summary>
    Private Sub ExitProc()
        If Initialized = False Then
            '設定サブフォームが初期設定完了する前は、このイベントを無視する
            Exit Sub
        End If

        If (MessageBox.Show("今回変更した設定内容は保存しないまま" & vbCrLf & "当アプリはすぐに終了します。" & vbCrLf & vbCrLf & "このまま終了してよろしいですか？", "終了の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes) Then
            UserSelectedExit = True
            Form1.Quit_UnSAVE = True
            Me.Close()
            Me.Dispose()
            Form1.Close()
            Form1.Dispose()
            System.Windows.Forms.Application.Exit() 'UFOcursor 強制終了
        End If
    End Sub

    Private Sub ReStartProc()
        If Initialized = False Then
            '設定サブフォームが初期設定完了する前は、このイベントを無視する
            Exit Sub
        End If

        If (MessageBox.Show("今回変更した設定内容は保存されません。" & vbCrLf & vbCrLf & "このまま再開してよろしいですか？", "再開の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes) Then
            ' The flag is set before Close so FormClosing skips its own label write. The Restart
            ' label is then set here, after this form is disposed.
            UserSelectedExit = True
            Me.Close()
            Me.Dispose()
            Form1.Label_Restart.Text = "Restart"
        End If
    End Sub

    Private Sub FormSettings_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        'メインフォームのウィンドウが表示されてから
        'Mainフォームのカーソル位置などを取得してから初期設定を始める

        'メインフォームの用意完了後に案内メッセージ
        If Form1.SYOKI_GAMEN Then
            Dim response, response2 As DialogResult
            ' Repeats the two-page guide until the user answers No on either page. Page 2 defaults
            ' to No, so pressing Enter ends the loop, while Yes on both starts over from page 1.
            Do 'どちらかのダイアログボタンがNoになるまで
                response = DialogResult.Yes
                response2 = DialogResult.Yes
                response = MessageBox.Show(My.Resources.START_MESSAGE1A & vbCrLf & vbCrLf & My.Resources.SETTEI_MESSAGE1 & vbCrLf & vbCrLf & My.Resources.START_MESSAGE1B, "初回設定時の操作説明　(1/2)", _
                             MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                If response = DialogResult.Yes Then
                    response2 = MessageBox.Show(My.Resources.SETTEI_MESSAGE2 & vbCrLf & vbCrLf & My.Resources.START_MESSAGE2A & vbCrLf & vbCrLf & My.Resources.START_MESSAGE2B, _
                                                "初回設定時の操作説明　(2/2)", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                End If
            Loop Until response = DialogResult.No Or response2 = DialogResult.No

            ' Cleared so the guide appears only on the first showing.
            Form1.SYOKI_GAMEN = False
        End If

        Activate()

        'マルチスレッド処理等でフォームデザイナー上にはない
        'フォーム・オブジェクトにフォーカスを移動
        TableLayoutPanel1.Select()
        ' Giving Button_AppEXIT focus makes the shortcut keys in ButtonS_KeyDown usable right
        ' away.
        Button_AppEXIT.Focus()
    End Sub

    Private Sub ButtonMacroClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMacroClear.Click
        ' The default button is No, so Enter cancels. Emptying the text of Form1.LabelMacroPoints
        ' is the whole erase step for the recorded points.
        If (MessageBox.Show("マクロの記録位置をすべて消去します。" & vbCrLf & vbCrLf & "本当によろしいですか？", "マクロ記録位置の全消去", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No) Then
            MessageBox.Show("マクロの全消去はキャンセルされました。", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Form1.LabelMacroPoints.Text = ""
        MessageBox.Show("マクロの記録位置はすべて消去されました。", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' CheckBoxWarp and CheckBoxWarp2 mirror each other. Setting the partner's Checked raises its
    ''' handler, and the shared cbw flag makes that nested call exit instead of bouncing back.
    ''' </summary>
    Private Sub CheckBoxWarp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxWarp.CheckedChanged
        'すべての拡張「なるべく連続」マクロ設定は同じ状態にする
        If cbw Then Exit Sub
        cbw = True
        CheckBoxWarp2.Checked = CheckBoxWarp.Checked
        cbw = False
    End Sub

    Private Sub CheckBoxWarp2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxWarp2.CheckedChanged
        'すべての拡張「なるべく連続」マクロ設定は同じ状態にする
        If cbw Then Exit Sub
        cbw = True
        CheckBoxWarp.Checked = CheckBoxWarp2.Checked
        cbw = False
    End Sub

    ''' <summary>
    ''' Same mirroring between the cursor and supporter sound boxes, guarded by cbsc.
    ''' </summary>
    Private Sub CheckBoxSoundCursor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSoundCursor.CheckedChanged
        'すべてのレーザーカーソル設定は同じ状態にする
        If cbsc Then Exit Sub
        cbsc = True
        CheckBoxSoundSupporter.Checked = CheckBoxSoundCursor.Checked
        cbsc = False
    End Sub

    Private Sub CheckBoxSoundSupporter_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSoundSupporter.CheckedChanged
        'すべてのレーザーカーソル設定は同じ状態にする
        If cbsc Then Exit Sub
        cbsc = True
        CheckBoxSoundCursor.Checked = CheckBoxSoundSupporter.Checked
        cbsc = False
    End Sub

    ''' <summary>
    ''' Same mirroring between the two area sound boxes, guarded by cbsa.
    ''' </summary>
    Private Sub CheckBoxSoundArea_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSoundArea.CheckedChanged
        'すべてのＵＦＯクリックのレーザーカーソル設定は同じ状態にする
        If cbsa Then Exit Sub
        cbsa = True
        CheckBoxSoundArea2.Checked = CheckBoxSoundArea.Checked
        cbsa = False
    End Sub

    Private Sub CheckBoxSoundArea2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSoundArea2.CheckedChanged
        'すべてのＵＦＯクリックのレーザーカーソル設定は同じ状態にする
        If cbsa Then Exit Sub
        cbsa = True
        CheckBoxSoundArea.Checked = CheckBoxSoundArea2.Checked
        cbsa = False
    End Sub

    ''' <summary>
    ''' The caption shows which trimming mode the checked state selects: selected area when checked,
    ''' maximised when not.
    ''' </summary>
    Private Sub CheckBoxCarpetNorm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxCarpetNorm.CheckedChanged
        'マットのトリミング設定による文字変更
        If CheckBoxCarpetNorm.Checked Then
            CheckBoxCarpetNorm.Text = "（選択域）"
        Else
            CheckBoxCarpetNorm.Text = "（最大化）"
        End If
    End Sub

    ''' <summary>
    ''' Flags lets values be combined with Or. SND_ALIAS_ID already contains the SND_ALIAS bit and
    ''' SND_RESOURCE the SND_MEMORY bit, so adding those bits again changes nothing.
    ''' </summary>
    <Flags()> _
    Public Enum PlaySoundFlags As Integer
        SND_SYNC = &H0 ' PlaySound は WAV サウンド全体を再生した後、戻ります。
        SND_ASYNC = &H1  ' PlaySound はサウンドの再生後すぐに戻ります。
        SND_NODEFAULT = &H2  ' 指定されたサウンドが見つからない場合でも WIN API は規定のサウンドを再生しません。
        SND_MEMORY = &H4  ' pszSound パラメータにはメモリファイルの image のポインタが含まれます。
        SND_LOOP = &H8  ' 停止されるまでサウンドを継続的に再生します。
        SND_NOSTOP = &H10  ' 現在サウンドが再生中の場合 WIN API は PlaySound の呼び出しをすぐに戻します。デフォルトでは、PlaySound を呼び出した時点で、現在再生中の WIN API サウンドは停止されます。
        SND_NOWAIT = &H2000  ' Windows 95: ドライバでビジー状態になっている場合 waveOutOpen が失敗した場合、PlaySound は即座に戻ります。デフォルトでは PlaySound は失敗しません。
        SND_ALIAS = &H10000  ' pszSound パラメータはシステムに登録された WinIniファイル中のサウンドイベント名と共に指定します。
        SND_ALIAS_ID = &H110000  ' pszSound パラメータはプリデファインされた ID (PREDEFINE と記載されている) で指定されているサウンドイベント名 DWORD 型です。
        SND_FILENAME = &H20000  ' pszSound パラメータはサウンドファイル名ないし path です (Win3.1 互換)。
        SND_RESOURCE = &H40004  ' pszSound パラメータはリソース識別子、 hmod パラメータはリソースを含むモジュールのアクセッサです。 Win 3.1 や WFW 3.11 で RC_INVOKED マクロを定義しています。詳細は winuser.h、 winver.h を参照下さい。
        SND_PURGE = &H40      ' 任意のインスタンスで pszSound パラメータを停止します。
        SND_APPLICATION = &H80  ' pszSound パラメータはアプリケーションあるいはドキュメントに使われるサウンドで、WIN.INI の「Sounds」セクションを見て再生されます。
    End Enum
    ' PlaySound のリソースを使用するオプション
    ' C/C++ では Flag は単純に OR 演算できます。
End Class
