' Options dialog that loads the main form's current state and saved option fields into its
' controls on Load, finishes display-dependent setup on Shown, and writes the edited values back
' to Form1 when OK is accepted. Load must run before OK because it fills chksiz, the rbs array,
' MSGCHK and the Tag points that the OK handler compares against. OK validates first: unconfirmed
' size or position edits, more than one of the three size/position/centre checks, and opacity
' under 20 each exit without changing anything. Closing by any route stores the selected tab in
' Form1, and the form disposes itself once closed.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    Private Sub FormOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Button_ColorTrackSync has no paint routine of its own; it shares the fixing button's
        ' Paint handler so both buttons are drawn the same way.
        AddHandler Button_ColorTrackSync.Paint, AddressOf Button_ColorTrackFixing_Paint

        ' タイマ設定
        TimerAttatch.Interval = 100

        ' コンボボックスプロパティの設定
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList    '文字列をユーザーが変更することができないようする
        ComboBox1.DrawMode = DrawMode.OwnerDrawVariable         '色、文字のサイズ、フォントなどが異なるアイテムを表示できるようにする
        ' With OwnerDrawVariable the combo box draws nothing itself, so the items are painted only
        ' by this handler.
        AddHandler ComboBox1.DrawItem, AddressOf ComboBox1_DrawItem '一つのイベントで複数のイベントハンドラに呼び出される場所を設定しておく
        ' Selecting index 0 needs the list to hold at least one item, otherwise an
        ' ArgumentOutOfRangeException is raised.
        ComboBox1.SelectedIndex = 0                             '１番目の項目を選択しておく

        ' リンクラベルプロパティの設定
        LinkLabel1.Links.Add(0, 10, "https://site.example/")
        ' Each Links.Add(start, length, data) makes that many characters from the start of the
        ' label text clickable and carries the address as link data for the click handler.
        LinkLabel2.Links.Add(0, 2, "https://site.example/Overview/CallaLin.html")
        LinkLabel3.Links.Add(0, 2, "https://site.example/Details/CallaLin_Detail.html")
        LinkLabel4.Links.Add(0, 3, "https://site.example/About/co-operation.html")

        ' 上限下限値設定
        NumericUpDownSizeWidth.Minimum = 20
        NumericUpDownSizeHeight.Minimum = 20
        ' The upper bounds come from Form1.PMSZ, and the minimums are set first so the later Value
        ' assignments land inside the range.
        NumericUpDownSizeWidth.Maximum = Form1.PMSZ.Width
        NumericUpDownSizeHeight.Maximum = Form1.PMSZ.Height
        NumericUpDownPointX.Minimum = 0
        NumericUpDownPointY.Minimum = 0
        NumericUpDownPointX.Maximum = Form1.PMSZ.Width
        NumericUpDownPointY.Maximum = Form1.PMSZ.Height

        ' 隠されたタイトルバーのラジオボタン初期設定
        If Not Form1.Panel_TitleBar.Visible Then ' 隠されている場合
            ' Three states come from two fields: a hidden panel selects N, a visible panel with
            ' ptsw False selects Y, and a visible panel with ptsw True selects D; the OK handler
            ' reverses this mapping.
            RadioButton_titbN.Checked = True
        Else
            If Not Form1.ptsw Then
                RadioButton_titbY.Checked = True
            Else
                RadioButton_titbD.Checked = True
            End If
        End If

        ' タスクバーの初期設定
        If Form1.tbsw Then
            ' Both buttons are set explicitly because the OK handler compares RadioButton_tskbT
            ' against tbsw to decide whether the taskbar must be toggled.
            RadioButton_tskbT.Checked = True
            RadioButton_tskbF.Checked = False
        Else
            RadioButton_tskbT.Checked = False
            RadioButton_tskbF.Checked = True
        End If

        ' 外枠の初期設定
        If Form1.otsw Then
            RadioButton_otswT.Checked = True
            RadioButton_otswF.Checked = False
        Else
            RadioButton_otswT.Checked = False
            RadioButton_otswF.Checked = True
        End If

        ' 上限下限値設定
        NumericUpDown_WW.Minimum = 20
        NumericUpDown_WH.Minimum = 20
        ' Borderless size limits are twice PMSZ; chou and tann must already lie between 20 and
        ' these maximums or setting Value throws.
        NumericUpDown_WW.Maximum = Form1.PMSZ.Width * 2
        NumericUpDown_WH.Maximum = Form1.PMSZ.Height * 2
        NumericUpDown_WW.Value = Form1.chou
        NumericUpDown_WH.Value = Form1.tann

        ' 追尾モードのラジオボタン初期設定
        If Not Form1.tmsw Then
            ' tmsw False means fixed mode; the OK handler also switches Form1.Timer1 from this
            ' choice.
            RadioButton_Fixing.Checked = True
        Else
            RadioButton_Follow.Checked = True
        End If
        RadioButton15.Checked = Form1.dmsw      ' 表示の種類: 図示 / 穴あき

        ' MainGUI OFF ののチェックボックス初期設定
        CheckBox_mgsw.Checked = Form1.mgsw

        ' ウォッチドッグの初期設定
        rbs = New RadioButton() {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8,
                                 RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13, RadioButton14}
        ' Maps the stored watchdog state to one of the 14 buttons: wdsw off selects the last one,
        ' wdct 10 selects index 10, and otherwise values 1–4 are kept when elsw is set while all
        ' others are shifted by four. So elsw True with wdct 3 checks rbs(2), elsw True with wdct
        ' 5 checks rbs(8), and elsw False with wdct 2 checks rbs(5).
        Dim wtch As Integer
        If Not Form1.wdsw Then         ' 無し OFF の場合
            rbs(13).Checked = True
        Else
            wtch = Form1.wdct
            If wtch = 10 Then          ' 終了 の場合
                rbs(10).Checked = True
            Else
                If Form1.elsw Then
                    If wtch > 4 Then
                        wtch = wtch + 4
                    End If
                Else
                    wtch = wtch + 4
                End If
                ' wtch must end between 1 and 14 here, because rbs is zero-based with 14 entries.
                rbs(wtch - 1).Checked = True
            End If
        End If

        ' オプション画面を開いたときに変更を伮に失加するためのフラグ OFF
        If Form1.mgsw And Form1.wdsw And Form1.tmsw And Not Form1.dmsw Then
            ' Nothing in this form sets MSGCHK back to False; while it stays False, the OK handler
            ' calls Form1.MessagegCaution after applying the settings.
            MSGCHK = True
        End If

        ' TabControl の選択インデックスを記憮した状態に設定
        TabControl1.SelectedIndex = Form1.optTAB

        ' ■■■■■■■■ Windows 10 以外の OS用なのか？ 外枠→チェックしない の場合 ■■■■■■■■■
        If Form1.OSverSW = "10" And Form1.Win10sw And Form1.WindowState = FormWindowState.Normal And Form1.otsw Then
            ' メインフォームが Windows 10 が実行している && 新しい方法で実装していますよ && メインフォームもチェックと一致した大きさ && 外枠OK
            '   って場合の for Windows 10
            '   ボーダーレスウィンドウで制御イジって、外枠を強制表示している関係で、設定ウィンドウの生成でＰｃの値の設定が狂ってくのを、
            '    現在のサイズ情報から補正して戻してやる 広さと高さと座標で
            chksiz.Width = Form1.Width - ww * 2         ' 見た目と違うのでチェックしたい大きさを造る
            ' Under this condition the window carries a forced outer border, so the border width
            ' ww is removed twice from the width and once from the height; with ww = 8 a 816×608
            ' window is shown as 800×600, and chksiz keeps these reference values for the OK
            ' check.
            chksiz.Height = Form1.Height - ww           ' 見た目と違うのでチェックしたい大きさを造る
            NumericUpDownSizeWidth.Value = chksiz.Width     ' 改定前の 広さ を設定
            NumericUpDownSizeHeight.Value = chksiz.Height   ' 改定前の 高さ を設定
        Else
            ' そうじゃなかった場合 って→ 設定画面の生成でフォームの初期設定の大きさ
            CheckBoxSIZE.Checked = Form1.optCHKsz
            ' Otherwise the raw window size serves as both the spinner value and the reference,
            ' and only in this branch is the saved size checkbox restored.
            chksiz.Width = Form1.Width
            chksiz.Height = Form1.Height
            NumericUpDownSizeWidth.Value = Form1.Width
            NumericUpDownSizeHeight.Value = Form1.Height
        End If

        ' ■■■■■■■■■■■■■座標の初期設定■■■■■■■■■■■■■
        CheckBoxPOINT.Checked = Form1.optCHKpt
        RadioButtonPointLT.Checked = Form1.optRBTpLT
        RadioButtonPointCT.Checked = Form1.optRBTpCT
        Dim imgsize As Size, imgLot As Point, imgCent As Point
        imgsize = Form1.Size
        imgLot = Form1.Location
        ' # # # # # # # # # # Windows 10 の場合 # # # # # # # # # #
        If Form1.OSverSW = "10" And Form1.Win10sw And Form1.WindowState = FormWindowState.Normal And Form1.otsw Then
            ' The same border correction applies to the position: the left edge moves right by ww
            ' and the size shrinks, so the centre below refers to the visible area.
            imgLot.X = imgLot.X + ww
            imgsize.Width = imgsize.Width - ww * 2
            imgsize.Height = imgsize.Height - ww
        End If
        ' # # # # # # # # # # Windows 10 の場合 # # # # # # # # # #
        imgCent = New Point((imgLot.X + imgsize.Width / 2), (imgLot.Y + imgsize.Height / 2))
        ' The Tags keep both original points so ButtonOK_Click can tell whether the coordinates
        ' were edited.
        RadioButtonPointLT.Tag = imgLot
        RadioButtonPointCT.Tag = imgCent
        ' If neither position button is checked, the point spinners keep their designer values.
        Select Case True
            Case RadioButtonPointLT.Checked     ' ■左上の場合
                ' A window partly off the left or top of the screen has negative coordinates;
                ' lowering Minimum first keeps the Value assignment from being rejected as out of
                ' range.
                If imgLot.X < 0 Then    ' ■座標がマイナス値の場合
                    NumericUpDownPointX.Minimum = imgLot.X     ' x な
                End If
                If imgLot.Y < 0 Then ' ■座標がマイナス値の場合
                    NumericUpDownPointY.Minimum = imgLot.Y     ' y な
                End If
                NumericUpDownPointX.Value = imgLot.X           ' （黄色の 初期座標 ）
                NumericUpDownPointY.Value = imgLot.Y           ' （黄色の 初期座標 ）
            Case RadioButtonPointCT.Checked     ' ■中心の場合
                If imgCent.X < 0 Then   ' ■座標がマイナス値の場合
                    NumericUpDownPointX.Minimum = imgCent.X    ' x な
                End If
                If imgCent.Y < 0 Then ' ■座標がマイナス値の場合
                    NumericUpDownPointY.Minimum = imgCent.Y    ' y な
                End If
                NumericUpDownPointX.Value = imgCent.X          ' （黄色の 中心座標 ）
                NumericUpDownPointY.Value = imgCent.Y          ' （黄色の 中心座標 ）
        End Select

        ' ■■■■■■■■■■■■■中心からの初期設定■■■■■■■■■■■■■
        CheckBoxCENTER.Checked = Form1.optCHKct
        RadioButtonCenterD.Checked = Form1.optRBTctD
        RadioButtonCenterX.Checked = Form1.optRBTctX
        RadioButtonCenterW.Checked = Form1.optRBTctW

        ' ■■■■■■■■■■■■■色と透明度の初期設定■■■■■■■■■■■■■
        Dim empstr() As String = {}, frmColor As Color
        ' The background colour of Form1.PictureBox1 seeds both the colour-change spinners and the
        ' other-colours spinners, each channel 0–255.
        frmColor = Form1.PictureBox1.BackColor
        TrackBar_ColorR.Value = frmColor.R        ' 色変更の Red のトラックバーを設定
        TrackBar_ColorG.Value = frmColor.G        ' 色変更の Green のトラックバーを設定
        TrackBar_ColorB.Value = frmColor.B        ' 色変更の Blue のトラックバーを設定
        NumericUpDown_R.Value = frmColor.R        ' 色変更の Red の数字を設定
        NumericUpDown_G.Value = frmColor.G        ' 色変更の Green の数字を設定
        NumericUpDown_B.Value = frmColor.B        ' 色変更の Blue の数字を設定
        NumericUpDown_Rx.Value = frmColor.R       ' その他の色の Red の数字を設定
        NumericUpDown_Gx.Value = frmColor.G       ' その他の色の Green の数字を設定
        NumericUpDown_Bx.Value = frmColor.B       ' その他の色の Blue の数字を設定
        ToolTip1.SetToolTip(NumericUpDown_R, RGB_ToolTipText())      ' 色変更の Red の数字にツールチップ表示を設定
        ToolTip1.SetToolTip(NumericUpDown_G, RGB_ToolTipText())      ' 色変更の Green の数字にツールチップ表示を設定
        ToolTip1.SetToolTip(NumericUpDown_B, RGB_ToolTipText())      ' 色変更の Blue の数字にツールチップ表示を設定
        ToolTip1.SetToolTip(NumericUpDown_Rx, RGB_ToolTipText())     ' その他の色タブでの Red の数字にツールチップ表示を設定
        ToolTip1.SetToolTip(NumericUpDown_Gx, RGB_ToolTipText())     ' その他の色タブでの Green の数字にツールチップ表示を設定
        ToolTip1.SetToolTip(NumericUpDown_Bx, RGB_ToolTipText())     ' その他の色タブでの Blue の数字にツールチップ表示を設定

        '透明度の初期設定
        TrackBar_ColorA.Value = Form1.Opacity * 100 ' 色変更の透明度のトラックバーを設定
        NumericUpDown_A.Value = Form1.Opacity * 100 ' 色変更の透明度の数字を設定

        ' 枠組みヒントの銓書を読み込んでチェック
        CheckBoxFrameHINT.Checked = Form1.optFrameHINT

        ' オプション画面のヒントを読み込んでチェック
        CheckBoxOptionHINT.Checked = Form1.optOptionHINT
        ' An inactive ToolTip shows none of the hints on this form.
        If CheckBoxOptionHINT.Checked Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If
    End Sub

    ''' <summary>
    ''' Runs after Load once the form is displayed: it sets init, then refreshes the colour display,
    ''' the centre text and the radio-button layout from the values Load put in place.
    ''' </summary>
    Private Sub FormOptions_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' 全体の初期設定はここでおこなう

        init = True ' ここではまだ

        ' OK ボタンを選択状態にする
        ButtonOK.Select()

        ' 色変更のＲＧＢの文字色をフレーム指定の色に設定
        Dim frmColor As Color
        frmColor = Form1.PictureBox1.BackColor    ' Form1 の背景指定の色を取得
        ' The colour passed in is the frame colour currently on Form1.PictureBox1.
        FrameColorChange(frmColor) ' 色調整タブの数字と見本に反映してやる

        ' 中心からの座標計算してテキストをリロード
        rbCentersText()

        ' ラジオボタン配置座標をセット
        draw_RadioButtons()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' レイアウト設定の「OK」ボタン操作時

        ' 優先順位を無視して中央に来ないウィンドウモードを回避するためのコード
        Form1.WindowState = FormWindowState.Normal

        ' ■■■■■■■■■■■■■精度回避 通常の大きさ 数値チェック■■■■■■■■■■■■■
        ' 通常の大きさ チェックの入っていない数値変更の精度確認
        If CheckBoxSIZE.Checked = False Then
            ' Consulted only while the size box is unchecked: a spinner differing from chksiz
            ' prompts a Yes/No box with No as the default, and No leaves the dialog open with
            ' nothing applied.
            If NumericUpDownSizeWidth.Value <> chksiz.Width Or NumericUpDownSizeHeight.Value <> chksiz.Height Then
                ' 元の値と異なっている場合 ギャー 数値変わってますよぉ
                Dim ans As System.Windows.Forms.DialogResult
                ans = MessageBox.Show("通常の大きさのサイズが変更されていますが" + vbCrLf + _
                                        "チェックが入っていません。" + vbCrLf + vbCrLf + _
                                        "今回変更した値は無視される可能性があります。" + vbCrLf + _
                                        "このままオプションの処理を続けてよろしいですか？",
                                        "オプション・チェックなしの確認",
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                        MessageBoxDefaultButton.Button2)
                If ans = DialogResult.No Then Exit Sub
            End If
        End If

        ' ■■■■■■■■■■■■■精度回避 座標移動先 数値チェック■■■■■■■■■■■■■
        ' 座標移動先 チェックの入っていない数値変更の精度確認
        If CheckBoxPOINT.Checked = False Then
            Dim pointL As Point
            pointL = New Point(0, 0)
            ' The reference is the Tag of the chosen position mode, so the spinners are compared
            ' with that mode's original point.
            If RadioButtonPointCT.Checked Then
                pointL = RadioButtonPointCT.Tag
            Else
                pointL = RadioButtonPointLT.Tag
            End If
            If NumericUpDownPointX.Value <> pointL.X Or NumericUpDownPointY.Value <> pointL.Y Then
                ' 元の値と異なっている場合 ギャー 数値変わってますよぉ
                Dim ans As System.Windows.Forms.DialogResult
                ans = MessageBox.Show("移動先の座標が変更されていますが" + vbCrLf + _
                                        "チェックが入っていません。" + vbCrLf + vbCrLf + _
                                        "今回変更した値は無視される可能性があります。" + vbCrLf + _
                                        "このままオプションの処理を続けてよろしいですか？",
                                        "オプション・チェックなしの確認",
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                                        MessageBoxDefaultButton.Button2)
                If ans = DialogResult.No Then Exit Sub
            End If
        End If

        ' ■■■■■■■■■■■■■相関数値の限界回避■■■■■■■■■■■■■
        ' ウィンドウの通常の大きさ変更チェックが 入っている & 座標移動チェックが入っている場合
        '  又は   座標移動先にチェックが 入っている & ウィンドウの大きさ変更チェックが入っている場合
        '  又は   中心からの大きさチェックが 入っている & ウィンドウの大きさ変更チェックが入っている場合
        If (CheckBoxSIZE.Checked And (CheckBoxPOINT.Checked Or CheckBoxCENTER.Checked)) Or _
                (CheckBoxPOINT.Checked And (CheckBoxSIZE.Checked Or CheckBoxCENTER.Checked)) Or _
                (CheckBoxCENTER.Checked And (CheckBoxSIZE.Checked Or CheckBoxPOINT.Checked)) Then
            ' 警告銓書と一緒に中断
            MessageBox.Show("「通常の大きさ」の３つの処理は" + vbCrLf + _
                                "他の項目と同時には利用できません。" + vbCrLf + vbCrLf + _
                                "お手数ですが、今回処理するチェックをひとつに絞り" + vbCrLf + _
                                "回数を分けて別々に処理するようにしてください。",
                            "変更時の安全対策",
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The combined condition is true whenever at least two of the size, position and
            ' centre boxes are checked, e.g. size plus centre; one or none passes.
            Exit Sub
        End If

        ' ■■■■■■■■■■■■■透明度回避■■■■■■■■■■■■■
        ' 透明度のチェック
        If NumericUpDown_A.Value < 20 Then
            ' 警告文章と一緒に帰り道へ
            MessageBox.Show("透明度（透過量）の指定は" + vbCrLf +
                                              "２０％未満では有効化できないようにしています。" + vbCrLf + vbCrLf +
                                              "安全のため、２０％以上の値を指定してください。",
                                              "透明度の安全対策",
                                              MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Values under 20 percent are refused before anything is written to Form1.
            Exit Sub
        End If

        ' ■■■■■■■■■■■■■その他の値■■■■■■■■■■■■■
        ' 設定タブ
        Form1.optTAB = TabControl1.SelectedIndex

        ' 通常の大きさ
        Form1.optCHKsz = CheckBoxSIZE.Checked 'チェックマークの状態
        Form1.optNUMszW = NumericUpDownSizeWidth.Value 'NumericUpDown_Width の 数値をCInt(値)として設定
        Form1.optNUMszH = NumericUpDownSizeHeight.Value 'NumericUpDown_Height の 数値をCInt(値)として設定

        ' 座標移動先
        Form1.optCHKpt = CheckBoxPOINT.Checked              ' チェックマークの状態
        Form1.optRBTpLT = RadioButtonPointLT.Checked        ' ラジオボタンの状態
        Form1.optRBTpCT = RadioButtonPointCT.Checked        ' ラジオボタンの状態
        Form1.optNUMptX = NumericUpDownPointX.Value         ' NumericUpDown_Width の 数値をCInt(値)として設定
        Form1.optNUMptY = NumericUpDownPointY.Value         ' NumericUpDown_Height の 数値をCInt(値)として設定

        ' 中心からの移動量
        Form1.optCHKct = CheckBoxCENTER.Checked 'チェックマークの状態
        Form1.optRBTctD = RadioButtonCenterD.Checked 'ラジオボタンの状態
        Form1.optRBTctX = RadioButtonCenterX.Checked 'ラジオボタンの状態
        Form1.optRBTctW = RadioButtonCenterW.Checked 'ラジオボタンの状態

        ' フォームの背景
        Form1.optCOLOR = Color.FromArgb(NumericUpDown_R.Value, NumericUpDown_G.Value, NumericUpDown_B.Value)

        ' 透明度
        Form1.optOPACITY = NumericUpDown_A.Value / 100

        ' ヒント（枠組み）
        Form1.optFrameHINT = CheckBoxFrameHINT.Checked

        ' オプション画面のヒントを隠す
        Form1.optOptionHINT = CheckBoxOptionHINT.Checked

        ' ■■■■■■■■■■■■■レイアウト■■■■■■■■■■■■■
        ' 隠されたタイトルバー
        Select Case True
            ' Reverses the Load mapping: N hides the panel, while Y and D show it with ptsw False
            ' or True.
            Case RadioButton_titbN.Checked
                ' タイトルバー無し
                Form1.Panel_TitleBar.Visible = False
            Case RadioButton_titbY.Checked
                ' 隠されたタイトルバー 表示 標準タイプ
                Form1.Panel_TitleBar.Visible = True
                Form1.ptsw = False
            Case RadioButton_titbD.Checked
                ' 隠されたタイトルバー 表示 ダークタイプ
                Form1.Panel_TitleBar.Visible = True '隠されたタイトルバー
                Form1.ptsw = True
        End Select

        ' タスクバー
        If RadioButton_tskbT.Checked <> Form1.tbsw Then '初期状態と異なっていたら
            ' tbsw is updated before TaskBarOrNot runs, so that routine sees the new setting.
            Form1.tbsw = RadioButton_tskbT.Checked 'ラジオボタンの状態
            Form1.TaskBarOrNot() 'タスクバーの表示切替サブ
        End If

        ' ■■■■■■■■■■■■■外枠■■■■■■■■■■■■■
        If RadioButton_otswT.Checked <> Form1.otsw Then     ' 状態が異なっている場合
            ' OuterFrame is called only when the chosen option differs from otsw; this handler
            ' does not assign otsw itself.
            If RadioButton_otswT.Checked Then       ' 枠組みを表示する設定 の場合
                If Not Form1.otsw Then              ' 外枠は Off の場合
                    Form1.OuterFrame()              ' 外枠を On にする
                End If
            Else                                    ' 枠組みを消す設定の場合
                If Form1.otsw Then                  ' 外枠は On の場合
                    Form1.OuterFrame()              ' 外枠を Off にする
                End If
            End If
        End If

        ' ■■■■■■■■■■■■■ ボーダーレスサイズ ■■■■■■■■■■■■■
        ' ウィンドウの幅 と ウィンドウの高さ
        Form1.chou = NumericUpDown_WW.Value 'Width
        ' chou and tann take the borderless width and height, which Load reads back into the same
        ' spinners next time.
        Form1.tann = NumericUpDown_WH.Value 'Height

        ' ■■■■■■■■■■■■■ 追尾モード ■■■■■■■■■■■■■
        If RadioButton_Fixing.Checked Then      ' 固定する設定 の場合
            ' Timer1 runs only in follow mode; fixed mode stops it.
            Form1.tmsw = False                  ' サブ画面チェック
            Form1.Timer1.Enabled = False        ' 画面の変化を見逃さず感知する
        Else                                    ' 追尾する設定 の場合
            Form1.tmsw = True                   ' サブ画面チェック
            Form1.Timer1.Enabled = True         ' 画面の変化を見逃さず感知する
        End If
        ' 表示の種類: 穴あき drops the drawn frame; Frame() cuts the holes again.
        Form1.dmsw = RadioButton15.Checked
        If Not Form1.dmsw Then Form1.PictureBox1.BackgroundImage = Nothing

        ' ■■■■■■■■■■■■■ MainGUI ON/OFF ■■■■■■■■■■■■■
        Form1.mgsw = CheckBox_mgsw.Checked

        ' ■■■■■■■■■■■■■ ウォッチドッグの設定 ■■■■■■■■■■■■■
        ' ラジオボタングループの配列を調べる
        Dim wdtct As Integer
        ' wdtct becomes the one-based number of the first checked button, or stays 0 if none is
        ' checked.
        wdtct = 0 '初期ラジオボタンのインデックスはゼロ基本
        For i As Integer = 0 To rbs.Length - 1 Step 1   ' i を 0 から rbs の長さ -1 して、i を 1 ずつ増やしながら、 Next まで繰り返す
            If rbs(i).Checked Then                      ' もし ラジオボタンにチェックが入っている ならば
                wdtct = i + 1                           ' i に 1 を足して番号にする
                Exit For                                ' ループを抜ける
            End If
        Next
        ' チェックの入っているラジオボタンの番号で判定
        If wdtct <= 4 Then                  ' 12 時間計から 9 時間計までのボタン の場合
            ' Buttons 1–4 keep their number with elsw True; buttons 5–8 set elsw False and store
            ' 1–4; later buttons store their number minus four without touching elsw. Button 6
            ' stores 2 with elsw False, which Load turns back into rbs(5); button 11 stores 7,
            ' which Load shifts back to index 10.
            Form1.elsw = True               ' 短い行動記録
            Form1.wdct = wdtct              ' 現在の位置を保存
        Else
            If wdtct <= 8 Then
                Form1.elsw = False          ' 長い行動記録
            End If
            Form1.wdct = wdtct - 4          ' 現在の位置を保存
        End If

        ' 設定変更時の注意書き
        If MSGCHK = False Then
            ' 設定の変更で おそらく画面が操作出来ないので設定を戻す 銓書
            Form1.MessagegCaution()
        End If

        ' 値を返して閉じる
        DialogResult = System.Windows.Forms.DialogResult.OK ' ＯＫ したので
        ' Setting DialogResult already ends a dialog shown with ShowDialog; Close also ends a form
        ' shown without it.
        Me.Close() 'ウィンドウを閉じる
    End Sub

    ''' <summary>
    ''' Runs on every close path, not only OK, so the last tab is remembered even when settings are
    ''' not applied.
    ''' </summary>
    Private Sub FormOptions_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' 設定タブの情報を取得して保存
        Form1.optTAB = TabControl1.SelectedIndex
    End Sub

    ''' <summary>
    ''' The form disposes itself as soon as it closes, so a closed instance cannot be shown again.
    ''' </summary>
    Private Sub FormOptions_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' 消費メモリの解放
        Dispose()
    End Sub

End Class
