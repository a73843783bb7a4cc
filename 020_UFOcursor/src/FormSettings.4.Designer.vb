Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RadioButtonAreaMsgBL
        '
        Me.RadioButtonAreaMsgBL.Location = New System.Drawing.Point(1, 21)
        Me.RadioButtonAreaMsgBL.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonAreaMsgBL.Name = "RadioButtonAreaMsgBL"
        Me.RadioButtonAreaMsgBL.Size = New System.Drawing.Size(49, 20)
        Me.RadioButtonAreaMsgBL.TabIndex = 14
        Me.RadioButtonAreaMsgBL.Text = "左下"
        Me.RadioButtonAreaMsgBL.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.RadioButtonAreaMsgBL.UseVisualStyleBackColor = True
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(37, 49)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(87, 12)
        Me.Label242.TabIndex = 105
        Me.Label242.Text = "説明の表示位置"
        '
        'CheckBox_AreaButtonsDisp
        '
        Me.CheckBox_AreaButtonsDisp.AutoSize = True
        Me.CheckBox_AreaButtonsDisp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_AreaButtonsDisp.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_AreaButtonsDisp.Name = "CheckBox_AreaButtonsDisp"
        Me.CheckBox_AreaButtonsDisp.Size = New System.Drawing.Size(100, 19)
        Me.CheckBox_AreaButtonsDisp.TabIndex = 13
        Me.CheckBox_AreaButtonsDisp.Text = "ボタンを表示"
        Me.ToolTip1.SetToolTip(Me.CheckBox_AreaButtonsDisp, "初期エリア選択画面に設置される[設定][終了]ボタンの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切替できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常の利用では「表示」を推奨しますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　非表示の場合でも、説明で表示される操作方法により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[設定][終了]ボタンの機能を代行することは可能です。）")
        Me.CheckBox_AreaButtonsDisp.UseVisualStyleBackColor = True
        '
        'CheckBox_AreaMessageDisp
        '
        Me.CheckBox_AreaMessageDisp.AutoSize = True
        Me.CheckBox_AreaMessageDisp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_AreaMessageDisp.Location = New System.Drawing.Point(15, 21)
        Me.CheckBox_AreaMessageDisp.Name = "CheckBox_AreaMessageDisp"
        Me.CheckBox_AreaMessageDisp.Size = New System.Drawing.Size(97, 19)
        Me.CheckBox_AreaMessageDisp.TabIndex = 11
        Me.CheckBox_AreaMessageDisp.Text = "説明を表示"
        Me.ToolTip1.SetToolTip(Me.CheckBox_AreaMessageDisp, "初期エリア選択画面に表示される説明の内容は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定した状況が反映されたものになります。")
        Me.CheckBox_AreaMessageDisp.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.LabelAreaSimulatoinSample)
        Me.GroupBox19.Controls.Add(Me.Label168)
        Me.GroupBox19.Controls.Add(Me.Label101)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown_LineWidth)
        Me.GroupBox19.Controls.Add(Me.CheckBoxRectFill)
        Me.GroupBox19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(277, 255)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(350, 173)
        Me.GroupBox19.TabIndex = 129
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "枠線の"
        '
        'LabelAreaSimulatoinSample
        '
        Me.LabelAreaSimulatoinSample.BackColor = System.Drawing.Color.Black
        Me.LabelAreaSimulatoinSample.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAreaSimulatoinSample.Location = New System.Drawing.Point(91, 12)
        Me.LabelAreaSimulatoinSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAreaSimulatoinSample.Name = "LabelAreaSimulatoinSample"
        Me.LabelAreaSimulatoinSample.Size = New System.Drawing.Size(255, 160)
        Me.LabelAreaSimulatoinSample.TabIndex = 104
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(6, 72)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(85, 48)
        Me.Label168.TabIndex = 106
        Me.Label168.Text = "　（1～500px）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "隣接するエリアと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "互いに重なり合う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "領域となります。"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(7, 14)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(80, 15)
        Me.Label101.TabIndex = 105
        Me.Label101.Text = "はじめの太さ"
        '
        'NumericUpDown_LineWidth
        '
        Me.NumericUpDown_LineWidth.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_LineWidth.Location = New System.Drawing.Point(16, 44)
        Me.NumericUpDown_LineWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_LineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_LineWidth.Name = "NumericUpDown_LineWidth"
        Me.NumericUpDown_LineWidth.Size = New System.Drawing.Size(63, 26)
        Me.NumericUpDown_LineWidth.TabIndex = 9
        Me.NumericUpDown_LineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_LineWidth, "枠線は、周囲の選択域の枠線部分と互いに重なります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "太くすれば、重複面積を増やすことができるため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取りこぼしの減少が期待できます。")
        Me.NumericUpDown_LineWidth.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'CheckBoxRectFill
        '
        Me.CheckBoxRectFill.AutoSize = True
        Me.CheckBoxRectFill.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxRectFill.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxRectFill.Location = New System.Drawing.Point(15, 127)
        Me.CheckBoxRectFill.Name = "CheckBoxRectFill"
        Me.CheckBoxRectFill.Size = New System.Drawing.Size(64, 34)
        Me.CheckBoxRectFill.TabIndex = 10
        Me.CheckBoxRectFill.Text = "中を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "埋める"
        Me.CheckBoxRectFill.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label143)
        Me.GroupBox8.Controls.Add(Me.Label142)
        Me.GroupBox8.Controls.Add(Me.Label141)
        Me.GroupBox8.Controls.Add(Me.Label140)
        Me.GroupBox8.Controls.Add(Me.Label139)
        Me.GroupBox8.Controls.Add(Me.Label138)
        Me.GroupBox8.Controls.Add(Me.Label_Opacity5)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.HScrollBar_Opacity5)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.ButtonAreaLineColorSet)
        Me.GroupBox8.Controls.Add(Me.LabelAreaLineSample)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.LabelAreaSample)
        Me.GroupBox8.Controls.Add(Me.ButtonAreaColorSet)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.HScrollBar_Opacity2)
        Me.GroupBox8.Controls.Add(Me.Label_Opacity2)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(763, 246)
        Me.GroupBox8.TabIndex = 92
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "初期エリア選択画面のスタイル"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(256, 174)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(277, 12)
        Me.Label17.TabIndex = 122
        Me.Label17.Text = "（初期エリア選択画面の透明度(上記)がベースになります）"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(213, 189)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 15)
        Me.Label143.TabIndex = 121
        Me.Label143.Text = "濃"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(213, 79)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 15)
        Me.Label142.TabIndex = 120
        Me.Label142.Text = "濃"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(14, 189)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 15)
        Me.Label141.TabIndex = 119
        Me.Label141.Text = "淡"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(14, 79)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(22, 15)
        Me.Label140.TabIndex = 118
        Me.Label140.Text = "淡"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(256, 223)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(306, 12)
        Me.Label139.TabIndex = 108
        Me.Label139.Text = "（ここでは当画面の下地色があるため、実際とは多少異なります）"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(256, 113)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(306, 12)
        Me.Label138.TabIndex = 107
        Me.Label138.Text = "（ここでは当画面の下地色があるため、実際とは多少異なります）"
        '
        'Label_Opacity5
        '
        Me.Label_Opacity5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity5.Location = New System.Drawing.Point(174, 141)
        Me.Label_Opacity5.Name = "Label_Opacity5"
        Me.Label_Opacity5.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity5.TabIndex = 98
        Me.Label_Opacity5.Text = "0"
        Me.Label_Opacity5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(14, 134)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(133, 32)
        Me.Label73.TabIndex = 97
        Me.Label73.Text = "次の選択域を示す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "枠線の透明度（％）"
        '
        'HScrollBar_Opacity5
        '
        Me.HScrollBar_Opacity5.Location = New System.Drawing.Point(16, 169)
        Me.HScrollBar_Opacity5.Maximum = 109
        Me.HScrollBar_Opacity5.Minimum = 10
        Me.HScrollBar_Opacity5.Name = "HScrollBar_Opacity5"
        Me.HScrollBar_Opacity5.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity5.TabIndex = 3
        Me.HScrollBar_Opacity5.TabStop = True
        Me.HScrollBar_Opacity5.Value = 60
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(241, 205)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(292, 16)
        Me.Label72.TabIndex = 94
        Me.Label72.Text = "次の選択域を示す、枠線の色を指定します。"
        '
        'ButtonAreaLineColorSet
        '
        Me.ButtonAreaLineColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAreaLineColorSet.Location = New System.Drawing.Point(16, 205)
        Me.ButtonAreaLineColorSet.Name = "ButtonAreaLineColorSet"
        Me.ButtonAreaLineColorSet.Size = New System.Drawing.Size(219, 25)
        Me.ButtonAreaLineColorSet.TabIndex = 4
        Me.ButtonAreaLineColorSet.Text = "枠線の色"
        Me.ButtonAreaLineColorSet.UseVisualStyleBackColor = True
        '
        'LabelAreaLineSample
        '
        Me.LabelAreaLineSample.BackColor = System.Drawing.Color.Black
        Me.LabelAreaLineSample.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAreaLineSample.Location = New System.Drawing.Point(665, 69)
        Me.LabelAreaLineSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAreaLineSample.Name = "LabelAreaLineSample"
        Me.LabelAreaLineSample.Size = New System.Drawing.Size(86, 42)
        Me.LabelAreaLineSample.TabIndex = 92
        Me.LabelAreaLineSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(241, 95)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(259, 16)
        Me.Label63.TabIndex = 91
        Me.Label63.Text = "初期エリア選択画面の色を指定します。"
        '
        'LabelAreaSample
        '
        Me.LabelAreaSample.BackColor = System.Drawing.Color.Black
        Me.LabelAreaSample.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAreaSample.Location = New System.Drawing.Point(665, 24)
        Me.LabelAreaSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAreaSample.Name = "LabelAreaSample"
        Me.LabelAreaSample.Size = New System.Drawing.Size(86, 42)
        Me.LabelAreaSample.TabIndex = 90
        Me.LabelAreaSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonAreaColorSet
        '
        Me.ButtonAreaColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAreaColorSet.Location = New System.Drawing.Point(16, 95)
        Me.ButtonAreaColorSet.Name = "ButtonAreaColorSet"
        Me.ButtonAreaColorSet.Size = New System.Drawing.Size(219, 25)
        Me.ButtonAreaColorSet.TabIndex = 2
        Me.ButtonAreaColorSet.Text = "初期エリア選択画面の色"
        Me.ButtonAreaColorSet.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(14, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 32)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "初期エリア選択画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度（％）"
        '
        'HScrollBar_Opacity2
        '
        Me.HScrollBar_Opacity2.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_Opacity2.Maximum = 108
        Me.HScrollBar_Opacity2.Minimum = 10
        Me.HScrollBar_Opacity2.Name = "HScrollBar_Opacity2"
        Me.HScrollBar_Opacity2.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity2.TabIndex = 1
        Me.HScrollBar_Opacity2.TabStop = True
        Me.HScrollBar_Opacity2.Value = 60
        '
        'Label_Opacity2
        '
        Me.Label_Opacity2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity2.Location = New System.Drawing.Point(174, 31)
        Me.Label_Opacity2.Name = "Label_Opacity2"
        Me.Label_Opacity2.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity2.TabIndex = 58
        Me.Label_Opacity2.Text = "0"
        Me.Label_Opacity2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(241, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(291, 32)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "初期エリア選択画面の透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：60"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(241, 141)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(324, 32)
        Me.Label75.TabIndex = 99
        Me.Label75.Text = "次の選択域を示す、枠線の透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：70"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.CheckBoxSoundArea2)
        Me.GroupBox26.Controls.Add(Me.Label_lineTempoDisp)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown_lineSlower)
        Me.GroupBox26.Controls.Add(Me.RadioButtonAreaDriverManual)
        Me.GroupBox26.Controls.Add(Me.Label70)
        Me.GroupBox26.Controls.Add(Me.Label68)
        Me.GroupBox26.Controls.Add(Me.RadioButtonAreaDriverAuto)
        Me.GroupBox26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(5, 255)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(266, 173)
        Me.GroupBox26.TabIndex = 128
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "次の選択域を示す枠線の進行"
        '
        'CheckBoxSoundArea2
        '
        Me.CheckBoxSoundArea2.AutoSize = True
        Me.CheckBoxSoundArea2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundArea2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundArea2.Location = New System.Drawing.Point(164, 127)
        Me.CheckBoxSoundArea2.Name = "CheckBoxSoundArea2"
        Me.CheckBoxSoundArea2.Size = New System.Drawing.Size(96, 34)
        Me.CheckBoxSoundArea2.TabIndex = 106
        Me.CheckBoxSoundArea2.Text = "進行時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSoundArea2, "処理エリア選択画面の選択予定域の表示が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "次へ進むたびに音を鳴らします。（初期値＝チェックなし）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この指定は前ページの指定と連動しています。")
        Me.CheckBoxSoundArea2.UseVisualStyleBackColor = False
        '
        'Label_lineTempoDisp
        '
        Me.Label_lineTempoDisp.BackColor = System.Drawing.Color.Transparent
        Me.Label_lineTempoDisp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_lineTempoDisp.Location = New System.Drawing.Point(196, 69)
        Me.Label_lineTempoDisp.Name = "Label_lineTempoDisp"
        Me.Label_lineTempoDisp.Size = New System.Drawing.Size(61, 26)
        Me.Label_lineTempoDisp.TabIndex = 105
        Me.Label_lineTempoDisp.Text = "●○"
        Me.Label_lineTempoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_lineSlower
        '
        Me.NumericUpDown_lineSlower.DecimalPlaces = 2
        Me.NumericUpDown_lineSlower.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_lineSlower.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_lineSlower.Location = New System.Drawing.Point(198, 44)
        Me.NumericUpDown_lineSlower.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_lineSlower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_lineSlower.Name = "NumericUpDown_lineSlower"
        Me.NumericUpDown_lineSlower.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_lineSlower.TabIndex = 7
        Me.NumericUpDown_lineSlower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_lineSlower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButtonAreaDriverManual
        '
        Me.RadioButtonAreaDriverManual.AutoSize = True
        Me.RadioButtonAreaDriverManual.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaDriverManual.Location = New System.Drawing.Point(20, 127)
        Me.RadioButtonAreaDriverManual.Name = "RadioButtonAreaDriverManual"
        Me.RadioButtonAreaDriverManual.Size = New System.Drawing.Size(136, 19)
        Me.RadioButtonAreaDriverManual.TabIndex = 6
        Me.RadioButtonAreaDriverManual.Text = "手動 （完全手動）"
        Me.RadioButtonAreaDriverManual.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(52, 42)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(140, 30)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "枠線進行【自動】時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拍子の ゆったり係数"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(68, 76)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(134, 36)
        Me.Label68.TabIndex = 103
        Me.Label68.Text = "進行を遅くする倍数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メトロノームの拍子を基準に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その何倍遅くするか。"
        '
        'RadioButtonAreaDriverAuto
        '
        Me.RadioButtonAreaDriverAuto.AutoSize = True
        Me.RadioButtonAreaDriverAuto.Checked = True
        Me.RadioButtonAreaDriverAuto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaDriverAuto.Location = New System.Drawing.Point(20, 21)
        Me.RadioButtonAreaDriverAuto.Name = "RadioButtonAreaDriverAuto"
        Me.RadioButtonAreaDriverAuto.Size = New System.Drawing.Size(177, 19)
        Me.RadioButtonAreaDriverAuto.TabIndex = 5
        Me.RadioButtonAreaDriverAuto.TabStop = True
        Me.RadioButtonAreaDriverAuto.Text = "自動 （追加手動も可能）"
        Me.RadioButtonAreaDriverAuto.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage4.Controls.Add(Me.Panel10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 74)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(770, 431)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "カーペット"
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.Controls.Add(Me.Label186)
        Me.Panel10.Controls.Add(Me.Label255)
        Me.Panel10.Controls.Add(Me.GroupBox43)
        Me.Panel10.Controls.Add(Me.GroupBox39)
        Me.Panel10.Controls.Add(Me.Label46)
        Me.Panel10.Controls.Add(Me.GroupBox7)
        Me.Panel10.Controls.Add(Me.PanelCarpetBlinkSample)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(770, 431)
        Me.Panel10.TabIndex = 92
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.Location = New System.Drawing.Point(272, 331)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(267, 36)
        Me.Label186.TabIndex = 135
        Me.Label186.Text = "（例示サイズが大きい場合に全体を確認するには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　追加表示されたスクロールバーでスクロールするか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当画面のワクをマウスのドラッグ操作で拡げてください。）"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.Location = New System.Drawing.Point(207, 302)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(332, 24)
        Me.Label255.TabIndex = 134
        Me.Label255.Text = "（例示は初期エリア選択画面の [通常時]（画面全体から選択） と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[モード切替時]（特定範囲から選択）の切り替えを反映しています。）"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.ButtonCarpetMessageColorSet)
        Me.GroupBox43.Controls.Add(Me.CheckBoxCarpetMessageDisp)
        Me.GroupBox43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(539, 358)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox43.TabIndex = 131
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "説明の表示"
        '
        'ButtonCarpetMessageColorSet
        '
        Me.ButtonCarpetMessageColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCarpetMessageColorSet.Location = New System.Drawing.Point(15, 39)
        Me.ButtonCarpetMessageColorSet.Name = "ButtonCarpetMessageColorSet"
        Me.ButtonCarpetMessageColorSet.Size = New System.Drawing.Size(198, 25)
        Me.ButtonCarpetMessageColorSet.TabIndex = 10
        Me.ButtonCarpetMessageColorSet.Text = "説明の色"
        Me.ButtonCarpetMessageColorSet.UseVisualStyleBackColor = True
        '
        'CheckBoxCarpetMessageDisp
        '
        Me.CheckBoxCarpetMessageDisp.AutoSize = True
        Me.CheckBoxCarpetMessageDisp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCarpetMessageDisp.Location = New System.Drawing.Point(15, 19)
        Me.CheckBoxCarpetMessageDisp.Name = "CheckBoxCarpetMessageDisp"
        Me.CheckBoxCarpetMessageDisp.Size = New System.Drawing.Size(139, 19)
        Me.CheckBoxCarpetMessageDisp.TabIndex = 9
        Me.CheckBoxCarpetMessageDisp.Text = "説明を右下に表示"
        Me.ToolTip1.SetToolTip(Me.CheckBoxCarpetMessageDisp, "救出用カーペットに表示される説明の内容は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定した状況が反映されたものになります。")
        Me.CheckBoxCarpetMessageDisp.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.CheckBoxCarpetSpeedMeter)
        Me.GroupBox39.Controls.Add(Me.ButtonCarpetSpeedmeterColorSet)
        Me.GroupBox39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox39.Location = New System.Drawing.Point(539, 285)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox39.TabIndex = 128
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "移動速度のスピードメーター" & Global.Microsoft.VisualBasic.ChrW(8202) & "█" & Global.Microsoft.VisualBasic.ChrW(8202) & "▆" & Global.Microsoft.VisualBasic.ChrW(8202) & "▃" & Global.Microsoft.VisualBasic.ChrW(8202) & "▂" & Global.Microsoft.VisualBasic.ChrW(8202)
        '
        'CheckBoxCarpetSpeedMeter
        '
        Me.CheckBoxCarpetSpeedMeter.AutoSize = True
        Me.CheckBoxCarpetSpeedMeter.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxCarpetSpeedMeter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCarpetSpeedMeter.Location = New System.Drawing.Point(15, 19)
        Me.CheckBoxCarpetSpeedMeter.Name = "CheckBoxCarpetSpeedMeter"
        Me.CheckBoxCarpetSpeedMeter.Size = New System.Drawing.Size(198, 19)
        Me.CheckBoxCarpetSpeedMeter.TabIndex = 7
        Me.CheckBoxCarpetSpeedMeter.Text = "スピードメーターを左上に表示"
        Me.CheckBoxCarpetSpeedMeter.UseVisualStyleBackColor = False
        '
        'ButtonCarpetSpeedmeterColorSet
        '
        Me.ButtonCarpetSpeedmeterColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCarpetSpeedmeterColorSet.Location = New System.Drawing.Point(15, 39)
        Me.ButtonCarpetSpeedmeterColorSet.Name = "ButtonCarpetSpeedmeterColorSet"
        Me.ButtonCarpetSpeedmeterColorSet.Size = New System.Drawing.Size(198, 25)
        Me.ButtonCarpetSpeedmeterColorSet.TabIndex = 8
        Me.ButtonCarpetSpeedmeterColorSet.Text = "スピードメーターの色"
        Me.ButtonCarpetSpeedmeterColorSet.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(10, 285)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(529, 12)
        Me.Label46.TabIndex = 122
        Me.Label46.Text = "位置決定後、拍子のとり方に合わせて点滅します。　（実際の印象とは多少異なります。点線は例示のみです。）"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label265)
        Me.GroupBox7.Controls.Add(Me.Label159)
        Me.GroupBox7.Controls.Add(Me.CheckBoxSoundCarpet)
        Me.GroupBox7.Controls.Add(Me.Label158)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.CheckBoxCarpetNorm)
        Me.GroupBox7.Controls.Add(Me.Label170)
        Me.GroupBox7.Controls.Add(Me.Label137)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.LabelCarpetSample)
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.ButtonCarpetColorSet)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_brinkSlower)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.HScrollBar_Opacity3)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Label_Opacity3)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Label_carpetTempoDisp)
        Me.GroupBox7.Controls.Add(Me.Label144)
        Me.GroupBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox7.TabIndex = 91
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "救出用カーペットのスタイル"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(241, 228)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(460, 16)
        Me.Label265.TabIndex = 125
        Me.Label265.Text = "点滅を遅くする倍数。メトロノームの拍子を基準に、その何倍遅くするか。"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(241, 160)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(393, 16)
        Me.Label159.TabIndex = 124
        Me.Label159.Text = "チェックあり＝選択域 / チェックなし＝最大化　を指定します。"
        '
        'CheckBoxSoundCarpet
        '
        Me.CheckBoxSoundCarpet.AutoSize = True
        Me.CheckBoxSoundCarpet.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundCarpet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundCarpet.Location = New System.Drawing.Point(16, 182)
        Me.CheckBoxSoundCarpet.Name = "CheckBoxSoundCarpet"
        Me.CheckBoxSoundCarpet.Size = New System.Drawing.Size(96, 34)
        Me.CheckBoxSoundCarpet.TabIndex = 4
        Me.CheckBoxSoundCarpet.Text = "点滅時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.CheckBoxSoundCarpet.UseVisualStyleBackColor = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(200, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(555, 15)
        Me.Label158.TabIndex = 121
        Me.Label158.Text = "（「空飛ぶ魔法のじゅうたん=カーペット」が救い出します。ＵＦＯスキャナでは走査領域。）"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 141)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(165, 16)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "救出用カーペットの大きさ"
        '
        'CheckBoxCarpetNorm
        '
        Me.CheckBoxCarpetNorm.AutoSize = True
        Me.CheckBoxCarpetNorm.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCarpetNorm.Location = New System.Drawing.Point(194, 140)
        Me.CheckBoxCarpetNorm.Name = "CheckBoxCarpetNorm"
        Me.CheckBoxCarpetNorm.Size = New System.Drawing.Size(96, 20)
        Me.CheckBoxCarpetNorm.TabIndex = 3
        Me.CheckBoxCarpetNorm.Text = "（最大化）"
        Me.CheckBoxCarpetNorm.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(256, 66)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(388, 24)
        Me.Label170.TabIndex = 123
        Me.Label170.Text = "消えている時には、マウスカーソル位置にある別ソフトのボタン等が押せるようになり、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "点灯時に押せば、当アプリに制御が戻ります。"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(213, 79)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(22, 15)
        Me.Label137.TabIndex = 119
        Me.Label137.Text = "濃"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(256, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(428, 36)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "マウス等が固定されていないと、マウスカーソルは意図しない場所へ移動することがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "救出用カーペットは点滅時にマ" &
    "ウスカーソルの位置へ追随しますので救出可能ですが、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もし心配なようなら、最大化しておくこともで" &
    "きます。"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(14, 79)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(22, 15)
        Me.Label136.TabIndex = 118
        Me.Label136.Text = "淡"
        '
        'LabelCarpetSample
        '
        Me.LabelCarpetSample.BackColor = System.Drawing.Color.Black
        Me.LabelCarpetSample.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCarpetSample.Location = New System.Drawing.Point(665, 24)
        Me.LabelCarpetSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCarpetSample.Name = "LabelCarpetSample"
        Me.LabelCarpetSample.Size = New System.Drawing.Size(86, 42)
        Me.LabelCarpetSample.TabIndex = 88
        Me.LabelCarpetSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(241, 99)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(235, 16)
        Me.Label61.TabIndex = 87
        Me.Label61.Text = "救出用カーペットの色を指定します。"
        '
        'ButtonCarpetColorSet
        '
        Me.ButtonCarpetColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCarpetColorSet.Location = New System.Drawing.Point(16, 95)
        Me.ButtonCarpetColorSet.Name = "ButtonCarpetColorSet"
        Me.ButtonCarpetColorSet.Size = New System.Drawing.Size(219, 25)
        Me.ButtonCarpetColorSet.TabIndex = 2
        Me.ButtonCarpetColorSet.Text = "救出用カーペットの色"
        Me.ButtonCarpetColorSet.UseVisualStyleBackColor = True
        '
        'NumericUpDown_brinkSlower
        '
        Me.NumericUpDown_brinkSlower.DecimalPlaces = 2
        Me.NumericUpDown_brinkSlower.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_brinkSlower.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_brinkSlower.Location = New System.Drawing.Point(174, 230)
        Me.NumericUpDown_brinkSlower.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_brinkSlower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_brinkSlower.Name = "NumericUpDown_brinkSlower"
        Me.NumericUpDown_brinkSlower.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_brinkSlower.TabIndex = 6
        Me.NumericUpDown_brinkSlower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_brinkSlower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(256, 246)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(359, 24)
        Me.Label52.TabIndex = 85
        Me.Label52.Text = "他ソフトでの操作に時間をとりたい場合など、点滅までの猶予を増やせます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小＝速くなる、大＝遅くなる　" &
    "　（４拍子なら ４拍で １回の点滅）"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(14, 232)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(137, 32)
        Me.Label53.TabIndex = 84
        Me.Label53.Text = "カーペット点滅時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拍子の ゆったり係数"
        '
        'HScrollBar_Opacity3
        '
        Me.HScrollBar_Opacity3.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_Opacity3.Maximum = 109
        Me.HScrollBar_Opacity3.Minimum = 10
        Me.HScrollBar_Opacity3.Name = "HScrollBar_Opacity3"
        Me.HScrollBar_Opacity3.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity3.TabIndex = 1
        Me.HScrollBar_Opacity3.TabStop = True
        Me.HScrollBar_Opacity3.Value = 40
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(14, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 32)
        Me.Label37.TabIndex = 65
        Me.Label37.Text = "救出用カーペットの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度（％）"
        '
        'Label_Opacity3
        '
        Me.Label_Opacity3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity3.Location = New System.Drawing.Point(174, 31)
        Me.Label_Opacity3.Name = "Label_Opacity3"
        Me.Label_Opacity3.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity3.TabIndex = 66
        Me.Label_Opacity3.Text = "0"
        Me.Label_Opacity3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(241, 31)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(267, 32)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "救出用カーペットの透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：40"
        '
        'Label_carpetTempoDisp
        '
        Me.Label_carpetTempoDisp.BackColor = System.Drawing.Color.Transparent
        Me.Label_carpetTempoDisp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_carpetTempoDisp.Location = New System.Drawing.Point(172, 252)
        Me.Label_carpetTempoDisp.Name = "Label_carpetTempoDisp"
        Me.Label_carpetTempoDisp.Size = New System.Drawing.Size(61, 26)
        Me.Label_carpetTempoDisp.TabIndex = 106
        Me.Label_carpetTempoDisp.Text = "●○"
        Me.Label_carpetTempoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(256, 117)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(306, 12)
        Me.Label144.TabIndex = 120
        Me.Label144.Text = "（ここでは当画面の下地色があるため、実際とは多少異なります）"
        '
        'PanelCarpetBlinkSample
        '
        Me.PanelCarpetBlinkSample.Controls.Add(Me.LabelCarpetSpeedmeter)
        Me.PanelCarpetBlinkSample.Controls.Add(Me.LabelCarpetMessage)
        Me.PanelCarpetBlinkSample.Location = New System.Drawing.Point(10, 300)
        Me.PanelCarpetBlinkSample.Name = "PanelCarpetBlinkSample"
        Me.PanelCarpetBlinkSample.Size = New System.Drawing.Size(115, 51)
        Me.PanelCarpetBlinkSample.TabIndex = 133
        '
        'LabelCarpetSpeedmeter
        '
        Me.LabelCarpetSpeedmeter.AutoSize = True
        Me.LabelCarpetSpeedmeter.BackColor = System.Drawing.Color.Transparent
        Me.LabelCarpetSpeedmeter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCarpetSpeedmeter.ForeColor = System.Drawing.Color.Red
        Me.LabelCarpetSpeedmeter.Location = New System.Drawing.Point(1, 1)
        Me.LabelCarpetSpeedmeter.Name = "LabelCarpetSpeedmeter"
        Me.LabelCarpetSpeedmeter.Size = New System.Drawing.Size(17, 15)
        Me.LabelCarpetSpeedmeter.TabIndex = 129
        Me.LabelCarpetSpeedmeter.Text = "█"
        '
        'LabelCarpetMessage
        '
        Me.LabelCarpetMessage.AutoSize = True
        Me.LabelCarpetMessage.BackColor = System.Drawing.Color.Transparent
        Me.LabelCarpetMessage.ForeColor = System.Drawing.Color.Cyan
        Me.LabelCarpetMessage.Location = New System.Drawing.Point(24, 21)
        Me.LabelCarpetMessage.Name = "LabelCarpetMessage"
        Me.LabelCarpetMessage.Size = New System.Drawing.Size(63, 12)
        Me.LabelCarpetMessage.TabIndex = 132
        Me.LabelCarpetMessage.Text = "1.選択=左１"
        Me.LabelCarpetMessage.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage5.Controls.Add(Me.Panel7)
        Me.TabPage5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 74)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(770, 431)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "【 アニメーション 】"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.Label117)
        Me.Panel7.Controls.Add(Me.GroupBox9)
        Me.Panel7.Controls.Add(Me.GroupBox3)
    End Sub

End Class
