Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        '
        'NumericUpDown_ClickDepth2
        '
        Me.NumericUpDown_ClickDepth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_ClickDepth2, "選択クリック回数に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用にクリック回数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択クリック回数を減らすと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的" & _
        "になる場合があります。")
        Me.NumericUpDown_ClickDepth2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label256.Location = New System.Drawing.Point(17, 16)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(83, 12)
        Me.Label256.TabIndex = 113
        Me.Label256.Text = "選択クリック回数"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label256, "選択クリック回数に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用にクリック回数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択クリック回数を減らすと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的" & _
        "になる場合があります。")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label183)
        Me.Panel1.Controls.Add(Me.Label182)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.NumericUpDownP1x)
        Me.Panel1.Controls.Add(Me.NumericUpDownP2y)
        Me.Panel1.Controls.Add(Me.NumericUpDownP1y)
        Me.Panel1.Controls.Add(Me.Button_MyScreenSizeSetting)
        Me.Panel1.Controls.Add(Me.NumericUpDownP2x)
        Me.Panel1.Controls.Add(Me.Label149)
        Me.Panel1.Controls.Add(Me.Label150)
        Me.Panel1.Controls.Add(Me.LabelMyScreenSize)
        Me.Panel1.Location = New System.Drawing.Point(4, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(221, 70)
        Me.Panel1.TabIndex = 101
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.White
        Me.Label183.Location = New System.Drawing.Point(56, 25)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 12)
        Me.Label183.TabIndex = 107
        Me.Label183.Text = "Y軸"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(56, 6)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(24, 12)
        Me.Label182.TabIndex = 106
        Me.Label182.Text = "X軸"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(79, 1)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(143, 12)
        Me.Label69.TabIndex = 104
        Me.Label69.Text = "左上と右下の座標（調整可）"
        '
        'NumericUpDownP1x
        '
        Me.NumericUpDownP1x.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownP1x.Location = New System.Drawing.Point(1, 1)
        Me.NumericUpDownP1x.Name = "NumericUpDownP1x"
        Me.NumericUpDownP1x.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDownP1x.TabIndex = 24
        Me.NumericUpDownP1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownP2y
        '
        Me.NumericUpDownP2y.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownP2y.Location = New System.Drawing.Point(164, 48)
        Me.NumericUpDownP2y.Name = "NumericUpDownP2y"
        Me.NumericUpDownP2y.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDownP2y.TabIndex = 27
        Me.NumericUpDownP2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownP2y.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownP1y
        '
        Me.NumericUpDownP1y.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownP1y.Location = New System.Drawing.Point(1, 20)
        Me.NumericUpDownP1y.Name = "NumericUpDownP1y"
        Me.NumericUpDownP1y.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDownP1y.TabIndex = 25
        Me.NumericUpDownP1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_MyScreenSizeSetting
        '
        Me.Button_MyScreenSizeSetting.AutoSize = True
        Me.Button_MyScreenSizeSetting.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_MyScreenSizeSetting.Location = New System.Drawing.Point(10, 45)
        Me.Button_MyScreenSizeSetting.Name = "Button_MyScreenSizeSetting"
        Me.Button_MyScreenSizeSetting.Size = New System.Drawing.Size(63, 22)
        Me.Button_MyScreenSizeSetting.TabIndex = 28
        Me.Button_MyScreenSizeSetting.Text = "簡易設定"
        Me.ToolTip1.SetToolTip(Me.Button_MyScreenSizeSetting, resources.GetString("Button_MyScreenSizeSetting.ToolTip"))
        Me.Button_MyScreenSizeSetting.UseVisualStyleBackColor = True
        '
        'NumericUpDownP2x
        '
        Me.NumericUpDownP2x.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownP2x.Location = New System.Drawing.Point(164, 29)
        Me.NumericUpDownP2x.Name = "NumericUpDownP2x"
        Me.NumericUpDownP2x.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDownP2x.TabIndex = 26
        Me.NumericUpDownP2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownP2x.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(141, 52)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(24, 12)
        Me.Label149.TabIndex = 8
        Me.Label149.Text = "Y軸"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(141, 33)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(24, 12)
        Me.Label150.TabIndex = 7
        Me.Label150.Text = "X軸"
        '
        'LabelMyScreenSize
        '
        Me.LabelMyScreenSize.AutoSize = True
        Me.LabelMyScreenSize.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMyScreenSize.ForeColor = System.Drawing.Color.White
        Me.LabelMyScreenSize.Location = New System.Drawing.Point(89, 17)
        Me.LabelMyScreenSize.Name = "LabelMyScreenSize"
        Me.LabelMyScreenSize.Size = New System.Drawing.Size(44, 48)
        Me.LabelMyScreenSize.TabIndex = 5
        Me.LabelMyScreenSize.Text = "横幅(X)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高さ(Y)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "="
        Me.LabelMyScreenSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBox_SelectedAreaSW
        '
        Me.CheckBox_SelectedAreaSW.AutoSize = True
        Me.CheckBox_SelectedAreaSW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_SelectedAreaSW.Location = New System.Drawing.Point(19, 53)
        Me.CheckBox_SelectedAreaSW.Name = "CheckBox_SelectedAreaSW"
        Me.CheckBox_SelectedAreaSW.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox_SelectedAreaSW.TabIndex = 23
        Me.CheckBox_SelectedAreaSW.Text = "限定範囲"
        Me.ToolTip1.SetToolTip(Me.CheckBox_SelectedAreaSW, "ここにチェックを入れておくと、モード切替時においては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以下の領域で示される初期エリアを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ｕ" & _
        "ＦＯ操作系についても限定的に移動可能な範囲とします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面内での操作可能な範囲を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "限定したい場合にご利用ください。（巡回マクロ機能は除く）")
        Me.CheckBox_SelectedAreaSW.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_AreaModeSW)
        Me.GroupBox1.Controls.Add(Me.Label258)
        Me.GroupBox1.Controls.Add(Me.GroupBox16)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSoundArea)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.GroupBox12)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_ClickDepth)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "初期エリア選択画面　基本動作"
        '
        'CheckBox_AreaModeSW
        '
        Me.CheckBox_AreaModeSW.AutoSize = True
        Me.CheckBox_AreaModeSW.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_AreaModeSW.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_AreaModeSW.Location = New System.Drawing.Point(564, 16)
        Me.CheckBox_AreaModeSW.Name = "CheckBox_AreaModeSW"
        Me.CheckBox_AreaModeSW.Size = New System.Drawing.Size(90, 19)
        Me.CheckBox_AreaModeSW.TabIndex = 96
        Me.CheckBox_AreaModeSW.Text = "モード切替"
        Me.ToolTip1.SetToolTip(Me.CheckBox_AreaModeSW, "初期エリア選択の分割を、つねに 全画面大から始めるか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "または、つねに 画面右下で設定した特定範囲から始めるか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "進行を開始する時点の状況を、選んでおくことができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（進行途中で" & _
        "のモード変更は、当チェックとは無関係に可能です。）")
        Me.CheckBox_AreaModeSW.UseVisualStyleBackColor = False
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.Location = New System.Drawing.Point(202, 24)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(208, 16)
        Me.Label258.TabIndex = 95
        Me.Label258.Text = "［通常時］（画面全体から分割）"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton_AreaRoadOneWay)
        Me.GroupBox16.Controls.Add(Me.RadioButton_AreaRoadZigZag)
        Me.GroupBox16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(297, 193)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(121, 78)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "進行の順路"
        '
        'RadioButton_AreaRoadOneWay
        '
        Me.RadioButton_AreaRoadOneWay.AutoSize = True
        Me.RadioButton_AreaRoadOneWay.Checked = True
        Me.RadioButton_AreaRoadOneWay.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_AreaRoadOneWay.Location = New System.Drawing.Point(25, 21)
        Me.RadioButton_AreaRoadOneWay.Name = "RadioButton_AreaRoadOneWay"
        Me.RadioButton_AreaRoadOneWay.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton_AreaRoadOneWay.TabIndex = 12
        Me.RadioButton_AreaRoadOneWay.TabStop = True
        Me.RadioButton_AreaRoadOneWay.Text = "一方通行"
        Me.RadioButton_AreaRoadOneWay.UseVisualStyleBackColor = True
        '
        'RadioButton_AreaRoadZigZag
        '
        Me.RadioButton_AreaRoadZigZag.AutoSize = True
        Me.RadioButton_AreaRoadZigZag.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_AreaRoadZigZag.Location = New System.Drawing.Point(25, 41)
        Me.RadioButton_AreaRoadZigZag.Name = "RadioButton_AreaRoadZigZag"
        Me.RadioButton_AreaRoadZigZag.Size = New System.Drawing.Size(84, 30)
        Me.RadioButton_AreaRoadZigZag.TabIndex = 13
        Me.RadioButton_AreaRoadZigZag.Text = "２行で往復" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (ジグザグ)"
        Me.RadioButton_AreaRoadZigZag.UseVisualStyleBackColor = True
        '
        'CheckBoxSoundArea
        '
        Me.CheckBoxSoundArea.AutoSize = True
        Me.CheckBoxSoundArea.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundArea.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundArea.Location = New System.Drawing.Point(661, 16)
        Me.CheckBoxSoundArea.Name = "CheckBoxSoundArea"
        Me.CheckBoxSoundArea.Size = New System.Drawing.Size(96, 34)
        Me.CheckBoxSoundArea.TabIndex = 8
        Me.CheckBoxSoundArea.Text = "進行時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSoundArea, "処理エリア選択画面の選択予定域の表示が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "次へ進むたびに音を鳴らします。（初期値＝チェックなし）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "こ" & _
        "の指定は次ページの指定と連動しています。")
        Me.CheckBoxSoundArea.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label259)
        Me.GroupBox15.Controls.Add(Me.Label71)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown_Area1Tate)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown_Area1Yoko)
        Me.GroupBox15.Controls.Add(Me.Label67)
        Me.GroupBox15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(297, 122)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(121, 68)
        Me.GroupBox15.TabIndex = 6
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "多分割"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.Location = New System.Drawing.Point(56, 2)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(53, 12)
        Me.Label259.TabIndex = 96
        Me.Label259.Text = "（通常時）"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(22, 45)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 15)
        Me.Label71.TabIndex = 99
        Me.Label71.Text = "横"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDown_Area1Tate
        '
        Me.NumericUpDown_Area1Tate.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Area1Tate.Location = New System.Drawing.Point(45, 15)
        Me.NumericUpDown_Area1Tate.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_Area1Tate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_Area1Tate.Name = "NumericUpDown_Area1Tate"
        Me.NumericUpDown_Area1Tate.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown_Area1Tate.TabIndex = 10
        Me.NumericUpDown_Area1Tate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Area1Tate.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown_Area1Yoko
        '
        Me.NumericUpDown_Area1Yoko.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Area1Yoko.Location = New System.Drawing.Point(45, 40)
        Me.NumericUpDown_Area1Yoko.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_Area1Yoko.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_Area1Yoko.Name = "NumericUpDown_Area1Yoko"
        Me.NumericUpDown_Area1Yoko.Size = New System.Drawing.Size(58, 26)
        Me.NumericUpDown_Area1Yoko.TabIndex = 11
        Me.NumericUpDown_Area1Yoko.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Area1Yoko.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(22, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 15)
        Me.Label67.TabIndex = 98
        Me.Label67.Text = "縦"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label104)
        Me.GroupBox14.Controls.Add(Me.Label103)
        Me.GroupBox14.Controls.Add(Me.Label102)
        Me.GroupBox14.Controls.Add(Me.RadioButtonParts4)
        Me.GroupBox14.Controls.Add(Me.RadioButtonParts2)
        Me.GroupBox14.Controls.Add(Me.RadioButtonPartsN)
        Me.GroupBox14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(17, 51)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(276, 106)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "初期エリア選択画面　分割パターン"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(94, 83)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(60, 13)
        Me.Label104.TabIndex = 102
        Me.Label104.Text = "（進行順）"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(94, 56)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(148, 13)
        Me.Label103.TabIndex = 101
        Me.Label103.Text = "（回転順　または　進行順）"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(94, 29)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(171, 13)
        Me.Label102.TabIndex = 100
        Me.Label102.Text = "（左右・上下の分割の繰り返し）"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonParts4
        '
        Me.RadioButtonParts4.AutoSize = True
        Me.RadioButtonParts4.Checked = True
        Me.RadioButtonParts4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParts4.Location = New System.Drawing.Point(18, 49)
        Me.RadioButtonParts4.Name = "RadioButtonParts4"
        Me.RadioButtonParts4.Size = New System.Drawing.Size(146, 20)
        Me.RadioButtonParts4.TabIndex = 3
        Me.RadioButtonParts4.TabStop = True
        Me.RadioButtonParts4.Text = "４分割　　　　　　　"
        Me.RadioButtonParts4.UseVisualStyleBackColor = True
        '
        'RadioButtonParts2
        '
        Me.RadioButtonParts2.AutoSize = True
        Me.RadioButtonParts2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParts2.Location = New System.Drawing.Point(18, 22)
        Me.RadioButtonParts2.Name = "RadioButtonParts2"
        Me.RadioButtonParts2.Size = New System.Drawing.Size(146, 20)
        Me.RadioButtonParts2.TabIndex = 2
        Me.RadioButtonParts2.Text = "２分割　　　　　　　"
        Me.RadioButtonParts2.UseVisualStyleBackColor = True
        '
        'RadioButtonPartsN
        '
        Me.RadioButtonPartsN.AutoSize = True
        Me.RadioButtonPartsN.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonPartsN.Location = New System.Drawing.Point(18, 76)
        Me.RadioButtonPartsN.Name = "RadioButtonPartsN"
        Me.RadioButtonPartsN.Size = New System.Drawing.Size(151, 20)
        Me.RadioButtonPartsN.TabIndex = 4
        Me.RadioButtonPartsN.Text = "多分割　　　　　　　"
        Me.RadioButtonPartsN.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label151)
        Me.GroupBox13.Controls.Add(Me.RadioButtonAreaNext_BrinkCarpet)
        Me.GroupBox13.Controls.Add(Me.Label106)
        Me.GroupBox13.Controls.Add(Me.Label105)
        Me.GroupBox13.Controls.Add(Me.RadioButtonAreaNext_UFOscaner)
        Me.GroupBox13.Controls.Add(Me.RadioButtonAreaNext_UFOcursor)
        Me.GroupBox13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(17, 165)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(276, 106)
        Me.GroupBox13.TabIndex = 4
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "クリック回数満了により選択後の動作"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(103, 83)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(168, 13)
        Me.Label151.TabIndex = 106
        Me.Label151.Text = "（救出用カーペットの点滅のみ）"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonAreaNext_BrinkCarpet
        '
        Me.RadioButtonAreaNext_BrinkCarpet.AutoSize = True
        Me.RadioButtonAreaNext_BrinkCarpet.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNext_BrinkCarpet.Location = New System.Drawing.Point(18, 76)
        Me.RadioButtonAreaNext_BrinkCarpet.Name = "RadioButtonAreaNext_BrinkCarpet"
        Me.RadioButtonAreaNext_BrinkCarpet.Size = New System.Drawing.Size(85, 20)
        Me.RadioButtonAreaNext_BrinkCarpet.TabIndex = 7
        Me.RadioButtonAreaNext_BrinkCarpet.Text = "なし　　　"
        Me.RadioButtonAreaNext_BrinkCarpet.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(139, 56)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(132, 13)
        Me.Label106.TabIndex = 104
        Me.Label106.Text = "（枠内を進行順に走査）"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(137, 29)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(134, 13)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "（回転順の方向へ移動）"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonAreaNext_UFOscaner
        '
        Me.RadioButtonAreaNext_UFOscaner.AutoSize = True
        Me.RadioButtonAreaNext_UFOscaner.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNext_UFOscaner.Location = New System.Drawing.Point(18, 49)
        Me.RadioButtonAreaNext_UFOscaner.Name = "RadioButtonAreaNext_UFOscaner"
        Me.RadioButtonAreaNext_UFOscaner.Size = New System.Drawing.Size(110, 20)
        Me.RadioButtonAreaNext_UFOscaner.TabIndex = 6
        Me.RadioButtonAreaNext_UFOscaner.Text = "ＵＦＯスキャナ"
        Me.RadioButtonAreaNext_UFOscaner.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaNext_UFOcursor
        '
        Me.RadioButtonAreaNext_UFOcursor.AutoSize = True
        Me.RadioButtonAreaNext_UFOcursor.Checked = True
        Me.RadioButtonAreaNext_UFOcursor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNext_UFOcursor.Location = New System.Drawing.Point(18, 22)
        Me.RadioButtonAreaNext_UFOcursor.Name = "RadioButtonAreaNext_UFOcursor"
        Me.RadioButtonAreaNext_UFOcursor.Size = New System.Drawing.Size(110, 20)
        Me.RadioButtonAreaNext_UFOcursor.TabIndex = 5
        Me.RadioButtonAreaNext_UFOcursor.TabStop = True
        Me.RadioButtonAreaNext_UFOcursor.Text = "ＵＦＯカーソル"
        Me.RadioButtonAreaNext_UFOcursor.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label108)
        Me.GroupBox12.Controls.Add(Me.Label107)
        Me.GroupBox12.Controls.Add(Me.RadioButtonAreaClockWorkReverse)
        Me.GroupBox12.Controls.Add(Me.RadioButtonAreaClockWorkNormal)
        Me.GroupBox12.Controls.Add(Me.Label_AreaClockWorkDisp)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(422, 51)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(334, 81)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "回転の方向"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(166, 45)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(31, 27)
        Me.Label108.TabIndex = 99
        Me.Label108.Text = "↺"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(166, 19)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(31, 27)
        Me.Label107.TabIndex = 98
        Me.Label107.Text = "↻"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonAreaClockWorkReverse
        '
        Me.RadioButtonAreaClockWorkReverse.AutoSize = True
        Me.RadioButtonAreaClockWorkReverse.Checked = True
        Me.RadioButtonAreaClockWorkReverse.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaClockWorkReverse.Location = New System.Drawing.Point(63, 49)
        Me.RadioButtonAreaClockWorkReverse.Name = "RadioButtonAreaClockWorkReverse"
        Me.RadioButtonAreaClockWorkReverse.Size = New System.Drawing.Size(122, 20)
        Me.RadioButtonAreaClockWorkReverse.TabIndex = 15
        Me.RadioButtonAreaClockWorkReverse.TabStop = True
        Me.RadioButtonAreaClockWorkReverse.Text = "反時計回り　　"
        Me.RadioButtonAreaClockWorkReverse.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaClockWorkNormal
        '
        Me.RadioButtonAreaClockWorkNormal.AutoSize = True
        Me.RadioButtonAreaClockWorkNormal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaClockWorkNormal.Location = New System.Drawing.Point(63, 22)
        Me.RadioButtonAreaClockWorkNormal.Name = "RadioButtonAreaClockWorkNormal"
        Me.RadioButtonAreaClockWorkNormal.Size = New System.Drawing.Size(117, 20)
        Me.RadioButtonAreaClockWorkNormal.TabIndex = 14
        Me.RadioButtonAreaClockWorkNormal.Text = "時計回り　　　"
        Me.RadioButtonAreaClockWorkNormal.UseVisualStyleBackColor = True
        '
        'Label_AreaClockWorkDisp
        '
        Me.Label_AreaClockWorkDisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AreaClockWorkDisp.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_AreaClockWorkDisp.Location = New System.Drawing.Point(11, 23)
        Me.Label_AreaClockWorkDisp.Name = "Label_AreaClockWorkDisp"
        Me.Label_AreaClockWorkDisp.Size = New System.Drawing.Size(45, 45)
        Me.Label_AreaClockWorkDisp.TabIndex = 84
        Me.Label_AreaClockWorkDisp.Text = "↺"
        Me.Label_AreaClockWorkDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(290, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 12)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "４分割"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label115)
        Me.GroupBox11.Controls.Add(Me.Label114)
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Controls.Add(Me.PictureBox_AreaNZworkDisp)
        Me.GroupBox11.Controls.Add(Me.RadioButtonAreaNZworkZR)
        Me.GroupBox11.Controls.Add(Me.RadioButtonAreaNZworkNN)
        Me.GroupBox11.Controls.Add(Me.RadioButtonAreaNZworkNR)
        Me.GroupBox11.Controls.Add(Me.RadioButtonAreaNZworkZZ)
        Me.GroupBox11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(422, 139)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(334, 132)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "進行の順序"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(213, 110)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(118, 13)
        Me.Label115.TabIndex = 106
        Me.Label115.Text = "（アラビア・ヘブライ風）"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(213, 83)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(112, 13)
        Me.Label114.TabIndex = 105
        Me.Label114.Text = "（和・漢　縦書き風）"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(249, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 12)
        Me.Label14.TabIndex = 97
        Me.Label14.Text = "４分割・多分割"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox_AreaNZworkDisp
        '
        Me.PictureBox_AreaNZworkDisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_AreaNZworkDisp.Image = CType(resources.GetObject("PictureBox_AreaNZworkDisp.Image"), System.Drawing.Image)
        Me.PictureBox_AreaNZworkDisp.Location = New System.Drawing.Point(11, 51)
        Me.PictureBox_AreaNZworkDisp.Name = "PictureBox_AreaNZworkDisp"
        Me.PictureBox_AreaNZworkDisp.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox_AreaNZworkDisp.TabIndex = 93
        Me.PictureBox_AreaNZworkDisp.TabStop = False
        '
        'RadioButtonAreaNZworkZR
        '
        Me.RadioButtonAreaNZworkZR.AutoSize = True
        Me.RadioButtonAreaNZworkZR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNZworkZR.Location = New System.Drawing.Point(63, 103)
        Me.RadioButtonAreaNZworkZR.Name = "RadioButtonAreaNZworkZR"
        Me.RadioButtonAreaNZworkZR.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonAreaNZworkZR.TabIndex = 19
        Me.RadioButtonAreaNZworkZR.Text = "右上から[←]で下へ"
        Me.RadioButtonAreaNZworkZR.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaNZworkNN
        '
        Me.RadioButtonAreaNZworkNN.AutoSize = True
        Me.RadioButtonAreaNZworkNN.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNZworkNN.Location = New System.Drawing.Point(63, 76)
        Me.RadioButtonAreaNZworkNN.Name = "RadioButtonAreaNZworkNN"
        Me.RadioButtonAreaNZworkNN.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonAreaNZworkNN.TabIndex = 18
        Me.RadioButtonAreaNZworkNN.Text = "右上から[↓]で左へ"
        Me.RadioButtonAreaNZworkNN.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaNZworkNR
        '
        Me.RadioButtonAreaNZworkNR.AutoSize = True
        Me.RadioButtonAreaNZworkNR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNZworkNR.Location = New System.Drawing.Point(63, 49)
        Me.RadioButtonAreaNZworkNR.Name = "RadioButtonAreaNZworkNR"
        Me.RadioButtonAreaNZworkNR.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonAreaNZworkNR.TabIndex = 17
        Me.RadioButtonAreaNZworkNR.Text = "左上から[↓]で右へ"
        Me.RadioButtonAreaNZworkNR.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaNZworkZZ
        '
        Me.RadioButtonAreaNZworkZZ.AutoSize = True
        Me.RadioButtonAreaNZworkZZ.Checked = True
        Me.RadioButtonAreaNZworkZZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaNZworkZZ.Location = New System.Drawing.Point(63, 22)
        Me.RadioButtonAreaNZworkZZ.Name = "RadioButtonAreaNZworkZZ"
        Me.RadioButtonAreaNZworkZZ.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonAreaNZworkZZ.TabIndex = 16
        Me.RadioButtonAreaNZworkZZ.TabStop = True
        Me.RadioButtonAreaNZworkZZ.Text = "左上から[→]で下へ"
        Me.RadioButtonAreaNZworkZZ.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButtonNZwork)
        Me.GroupBox10.Controls.Add(Me.RadioButtonClockWork)
        Me.GroupBox10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(297, 52)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(121, 68)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "４分割"
        '
        'RadioButtonNZwork
        '
        Me.RadioButtonNZwork.AutoSize = True
        Me.RadioButtonNZwork.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonNZwork.Location = New System.Drawing.Point(25, 43)
        Me.RadioButtonNZwork.Name = "RadioButtonNZwork"
        Me.RadioButtonNZwork.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonNZwork.TabIndex = 9
        Me.RadioButtonNZwork.Text = "進行順"
        Me.RadioButtonNZwork.UseVisualStyleBackColor = True
        '
        'RadioButtonClockWork
        '
        Me.RadioButtonClockWork.AutoSize = True
        Me.RadioButtonClockWork.Checked = True
        Me.RadioButtonClockWork.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClockWork.Location = New System.Drawing.Point(25, 21)
        Me.RadioButtonClockWork.Name = "RadioButtonClockWork"
        Me.RadioButtonClockWork.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonClockWork.TabIndex = 8
        Me.RadioButtonClockWork.TabStop = True
        Me.RadioButtonClockWork.Text = "回転順"
        Me.RadioButtonClockWork.UseVisualStyleBackColor = True
        '
        'NumericUpDown_ClickDepth
        '
        Me.NumericUpDown_ClickDepth.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_ClickDepth.Location = New System.Drawing.Point(132, 20)
        Me.NumericUpDown_ClickDepth.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_ClickDepth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_ClickDepth.Name = "NumericUpDown_ClickDepth"
        Me.NumericUpDown_ClickDepth.Size = New System.Drawing.Size(63, 26)
        Me.NumericUpDown_ClickDepth.TabIndex = 1
        Me.NumericUpDown_ClickDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_ClickDepth.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(14, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(112, 16)
        Me.Label66.TabIndex = 89
        Me.Label66.Text = "選択クリック回数"
        '
        'LabelCarpetWHsample
        '
        Me.LabelCarpetWHsample.Location = New System.Drawing.Point(10, 300)
        Me.LabelCarpetWHsample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCarpetWHsample.MinimumSize = New System.Drawing.Size(80, 40)
        Me.LabelCarpetWHsample.Name = "LabelCarpetWHsample"
        Me.LabelCarpetWHsample.Size = New System.Drawing.Size(127, 40)
        Me.LabelCarpetWHsample.TabIndex = 86
        Me.LabelCarpetWHsample.Text = "LabelCarpetWHsample"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 74)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(770, 431)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "初期エリア"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.GroupBox41)
        Me.Panel4.Controls.Add(Me.GroupBox19)
        Me.Panel4.Controls.Add(Me.GroupBox8)
        Me.Panel4.Controls.Add(Me.GroupBox26)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(770, 431)
        Me.Panel4.TabIndex = 0
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Label118)
        Me.GroupBox41.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox41.Controls.Add(Me.Label242)
        Me.GroupBox41.Controls.Add(Me.CheckBox_AreaButtonsDisp)
        Me.GroupBox41.Controls.Add(Me.CheckBox_AreaMessageDisp)
        Me.GroupBox41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(633, 255)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(135, 173)
        Me.GroupBox41.TabIndex = 130
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "説明・ボタンの表示"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(41, 148)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(87, 12)
        Me.Label118.TabIndex = 107
        Me.Label118.Text = "（[設定]・[終了]）"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButtonAreaMsgTL, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButtonAreaMsgTR, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButtonAreaMsgBR, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButtonAreaMsgBL, 0, 1)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(29, 64)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(102, 42)
        Me.TableLayoutPanel23.TabIndex = 12
        '
        'RadioButtonAreaMsgTL
        '
        Me.RadioButtonAreaMsgTL.AutoSize = True
        Me.RadioButtonAreaMsgTL.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButtonAreaMsgTL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonAreaMsgTL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaMsgTL.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonAreaMsgTL.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonAreaMsgTL.Name = "RadioButtonAreaMsgTL"
        Me.RadioButtonAreaMsgTL.Size = New System.Drawing.Size(49, 19)
        Me.RadioButtonAreaMsgTL.TabIndex = 11
        Me.RadioButtonAreaMsgTL.Text = "左上"
        Me.RadioButtonAreaMsgTL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButtonAreaMsgTL.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaMsgTR
        '
        Me.RadioButtonAreaMsgTR.AutoSize = True
        Me.RadioButtonAreaMsgTR.CheckAlign = System.Drawing.ContentAlignment.TopRight
        Me.RadioButtonAreaMsgTR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonAreaMsgTR.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaMsgTR.Location = New System.Drawing.Point(51, 1)
        Me.RadioButtonAreaMsgTR.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonAreaMsgTR.Name = "RadioButtonAreaMsgTR"
        Me.RadioButtonAreaMsgTR.Size = New System.Drawing.Size(50, 19)
        Me.RadioButtonAreaMsgTR.TabIndex = 12
        Me.RadioButtonAreaMsgTR.Text = "右上"
        Me.RadioButtonAreaMsgTR.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.RadioButtonAreaMsgTR.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaMsgBR
        '
        Me.RadioButtonAreaMsgBR.AutoSize = True
        Me.RadioButtonAreaMsgBR.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RadioButtonAreaMsgBR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonAreaMsgBR.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAreaMsgBR.Location = New System.Drawing.Point(51, 21)
        Me.RadioButtonAreaMsgBR.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonAreaMsgBR.Name = "RadioButtonAreaMsgBR"
        Me.RadioButtonAreaMsgBR.Size = New System.Drawing.Size(50, 20)
        Me.RadioButtonAreaMsgBR.TabIndex = 13
        Me.RadioButtonAreaMsgBR.Text = "右下"
        Me.RadioButtonAreaMsgBR.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RadioButtonAreaMsgBR.UseVisualStyleBackColor = True
        '
        'RadioButtonAreaMsgBL
        '
        Me.RadioButtonAreaMsgBL.AutoSize = True
        Me.RadioButtonAreaMsgBL.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.RadioButtonAreaMsgBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonAreaMsgBL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
