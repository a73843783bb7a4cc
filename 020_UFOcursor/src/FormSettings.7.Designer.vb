Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label42
        '
        Me.Label42.Size = New System.Drawing.Size(102, 32)
        Me.Label42.TabIndex = 73
        Me.Label42.Text = "疑似カーソルの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度（％）"
        '
        'Label_Opacity4
        '
        Me.Label_Opacity4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity4.Location = New System.Drawing.Point(174, 31)
        Me.Label_Opacity4.Name = "Label_Opacity4"
        Me.Label_Opacity4.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity4.TabIndex = 74
        Me.Label_Opacity4.Text = "0"
        Me.Label_Opacity4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(241, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(243, 32)
        Me.Label40.TabIndex = 75
        Me.Label40.Text = "疑似カーソルの透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：75"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(309, 218)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(451, 24)
        Me.Label32.TabIndex = 120
        Me.Label32.Text = "（ＵＦＯスキャナでの擬似カーソルは（小）のみです。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ＵＦＯカーソルでの擬似カーソル" & _
    "が（大）の場合には、サンプルを押すと方向表示が変わります。）"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Location = New System.Drawing.Point(4, 74)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(770, 431)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "サポーター"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.GroupBox6)
        Me.Panel5.Controls.Add(Me.GroupBox22)
        Me.Panel5.Controls.Add(Me.PanelUFOsizeSample)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.GroupBox21)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(770, 431)
        Me.Panel5.TabIndex = 126
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox38)
        Me.GroupBox6.Controls.Add(Me.Label179)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.GroupBox20)
        Me.GroupBox6.Controls.Add(Me.Label135)
        Me.GroupBox6.Controls.Add(Me.Label134)
        Me.GroupBox6.Controls.Add(Me.Label113)
        Me.GroupBox6.Controls.Add(Me.Label109)
        Me.GroupBox6.Controls.Add(Me.Label112)
        Me.GroupBox6.Controls.Add(Me.ButtonUFOsSampleSelect)
        Me.GroupBox6.Controls.Add(Me.TrackBarUFOcenter)
        Me.GroupBox6.Controls.Add(Me.Label_UFOsize)
        Me.GroupBox6.Controls.Add(Me.ButtonUFOsForeColorSet)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.HScrollBar_UFOsize)
        Me.GroupBox6.Controls.Add(Me.ButtonUFOsColorSet)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.ButtonUFOsSampleNormal)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label_Opacity1)
        Me.GroupBox6.Controls.Add(Me.HScrollBar_Opacity1)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label178)
        Me.GroupBox6.Controls.Add(Me.CheckBoxSoundSupporter)
        Me.GroupBox6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ＵＦＯサポーターのスタイル"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ButtonUFOsSpeedmeterColorSet)
        Me.GroupBox38.Controls.Add(Me.CheckBoxUFOSpeedMeter)
        Me.GroupBox38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(515, 90)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(241, 70)
        Me.GroupBox38.TabIndex = 7
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "移動速度のスピードメーター" & Global.Microsoft.VisualBasic.ChrW(8198) & "█" & Global.Microsoft.VisualBasic.ChrW(8198) & "▆" & Global.Microsoft.VisualBasic.ChrW(8198) & "▃" & Global.Microsoft.VisualBasic.ChrW(8198) & "▂" & Global.Microsoft.VisualBasic.ChrW(8198)
        '
        'ButtonUFOsSpeedmeterColorSet
        '
        Me.ButtonUFOsSpeedmeterColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonUFOsSpeedmeterColorSet.Location = New System.Drawing.Point(21, 39)
        Me.ButtonUFOsSpeedmeterColorSet.Name = "ButtonUFOsSpeedmeterColorSet"
        Me.ButtonUFOsSpeedmeterColorSet.Size = New System.Drawing.Size(198, 25)
        Me.ButtonUFOsSpeedmeterColorSet.TabIndex = 12
        Me.ButtonUFOsSpeedmeterColorSet.Text = "スピードメーターの色を変更"
        Me.ButtonUFOsSpeedmeterColorSet.UseVisualStyleBackColor = True
        '
        'CheckBoxUFOSpeedMeter
        '
        Me.CheckBoxUFOSpeedMeter.AutoSize = True
        Me.CheckBoxUFOSpeedMeter.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxUFOSpeedMeter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxUFOSpeedMeter.Location = New System.Drawing.Point(15, 19)
        Me.CheckBoxUFOSpeedMeter.Name = "CheckBoxUFOSpeedMeter"
        Me.CheckBoxUFOSpeedMeter.Size = New System.Drawing.Size(213, 19)
        Me.CheckBoxUFOSpeedMeter.TabIndex = 11
        Me.CheckBoxUFOSpeedMeter.Text = "スピードメーターを中央部に表示"
        Me.CheckBoxUFOSpeedMeter.UseVisualStyleBackColor = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(241, 98)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(219, 32)
        Me.Label179.TabIndex = 126
        Me.Label179.Text = "ＵＦＯサポーターの中央部が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体に占める割合を指定します。"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(220, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(529, 15)
        Me.Label62.TabIndex = 124
        Me.Label62.Text = "（ＵＦＯサポーターは、ＵＦＯカーソルからやや離れて連動し、方向や動作を示します）"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RadioButtonUFOshape0)
        Me.GroupBox20.Controls.Add(Me.RadioButtonUFOshape9)
        Me.GroupBox20.Controls.Add(Me.RadioButtonUFOshape8)
        Me.GroupBox20.Controls.Add(Me.RadioButtonUFOshape5)
        Me.GroupBox20.Controls.Add(Me.RadioButtonUFOshape4)
        Me.GroupBox20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(515, 17)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(241, 70)
        Me.GroupBox20.TabIndex = 6
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "ＵＦＯサポーターの形"
        '
        'RadioButtonUFOshape0
        '
        Me.RadioButtonUFOshape0.AutoSize = True
        Me.RadioButtonUFOshape0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonUFOshape0.Location = New System.Drawing.Point(183, 21)
        Me.RadioButtonUFOshape0.Name = "RadioButtonUFOshape0"
        Me.RadioButtonUFOshape0.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonUFOshape0.TabIndex = 8
        Me.RadioButtonUFOshape0.Text = "円形"
        Me.RadioButtonUFOshape0.UseVisualStyleBackColor = True
        '
        'RadioButtonUFOshape9
        '
        Me.RadioButtonUFOshape9.AutoSize = True
        Me.RadioButtonUFOshape9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonUFOshape9.Location = New System.Drawing.Point(99, 44)
        Me.RadioButtonUFOshape9.Name = "RadioButtonUFOshape9"
        Me.RadioButtonUFOshape9.Size = New System.Drawing.Size(79, 19)
        Me.RadioButtonUFOshape9.TabIndex = 10
        Me.RadioButtonUFOshape9.Text = "八角形ｂ"
        Me.RadioButtonUFOshape9.UseVisualStyleBackColor = True
        '
        'RadioButtonUFOshape8
        '
        Me.RadioButtonUFOshape8.AutoSize = True
        Me.RadioButtonUFOshape8.Checked = True
        Me.RadioButtonUFOshape8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonUFOshape8.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonUFOshape8.Name = "RadioButtonUFOshape8"
        Me.RadioButtonUFOshape8.Size = New System.Drawing.Size(79, 19)
        Me.RadioButtonUFOshape8.TabIndex = 9
        Me.RadioButtonUFOshape8.TabStop = True
        Me.RadioButtonUFOshape8.Text = "八角形ａ"
        Me.RadioButtonUFOshape8.UseVisualStyleBackColor = True
        '
        'RadioButtonUFOshape5
        '
        Me.RadioButtonUFOshape5.AutoSize = True
        Me.RadioButtonUFOshape5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonUFOshape5.Location = New System.Drawing.Point(99, 21)
        Me.RadioButtonUFOshape5.Name = "RadioButtonUFOshape5"
        Me.RadioButtonUFOshape5.Size = New System.Drawing.Size(63, 19)
        Me.RadioButtonUFOshape5.TabIndex = 7
        Me.RadioButtonUFOshape5.Text = "ひし形"
        Me.RadioButtonUFOshape5.UseVisualStyleBackColor = True
        '
        'RadioButtonUFOshape4
        '
        Me.RadioButtonUFOshape4.AutoSize = True
        Me.RadioButtonUFOshape4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonUFOshape4.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonUFOshape4.Name = "RadioButtonUFOshape4"
        Me.RadioButtonUFOshape4.Size = New System.Drawing.Size(70, 19)
        Me.RadioButtonUFOshape4.TabIndex = 6
        Me.RadioButtonUFOshape4.Text = "正方形"
        Me.RadioButtonUFOshape4.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(213, 210)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(23, 15)
        Me.Label135.TabIndex = 121
        Me.Label135.Text = "濃"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(14, 210)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(23, 15)
        Me.Label134.TabIndex = 120
        Me.Label134.Text = "淡"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(211, 134)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(22, 15)
        Me.Label113.TabIndex = 119
        Me.Label113.Text = "大"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(17, 134)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(22, 15)
        Me.Label109.TabIndex = 118
        Me.Label109.Text = "小"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(12, 89)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(101, 16)
        Me.Label112.TabIndex = 112
        Me.Label112.Text = "中央部の割合"
        '
        'ButtonUFOsSampleSelect
        '
        Me.ButtonUFOsSampleSelect.BackColor = System.Drawing.Color.Lime
        Me.ButtonUFOsSampleSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUFOsSampleSelect.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUFOsSampleSelect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ButtonUFOsSampleSelect.Location = New System.Drawing.Point(684, 165)
        Me.ButtonUFOsSampleSelect.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonUFOsSampleSelect.Name = "ButtonUFOsSampleSelect"
        Me.ButtonUFOsSampleSelect.Size = New System.Drawing.Size(35, 35)
        Me.ButtonUFOsSampleSelect.TabIndex = 82
        Me.ButtonUFOsSampleSelect.TabStop = False
        Me.ButtonUFOsSampleSelect.Text = "↖"
        Me.ButtonUFOsSampleSelect.UseVisualStyleBackColor = False
        '
        'TrackBarUFOcenter
        '
        Me.TrackBarUFOcenter.Location = New System.Drawing.Point(8, 98)
        Me.TrackBarUFOcenter.Maximum = 90
        Me.TrackBarUFOcenter.Minimum = 10
        Me.TrackBarUFOcenter.Name = "TrackBarUFOcenter"
        Me.TrackBarUFOcenter.Size = New System.Drawing.Size(232, 45)
        Me.TrackBarUFOcenter.TabIndex = 2
        Me.TrackBarUFOcenter.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarUFOcenter.Value = 50
        '
        'Label_UFOsize
        '
        Me.Label_UFOsize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_UFOsize.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_UFOsize.Location = New System.Drawing.Point(174, 31)
        Me.Label_UFOsize.Name = "Label_UFOsize"
        Me.Label_UFOsize.Size = New System.Drawing.Size(59, 26)
        Me.Label_UFOsize.TabIndex = 96
        Me.Label_UFOsize.Text = "0"
        Me.Label_UFOsize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonUFOsForeColorSet
        '
        Me.ButtonUFOsForeColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonUFOsForeColorSet.Location = New System.Drawing.Point(16, 226)
        Me.ButtonUFOsForeColorSet.Name = "ButtonUFOsForeColorSet"
        Me.ButtonUFOsForeColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonUFOsForeColorSet.TabIndex = 4
        Me.ButtonUFOsForeColorSet.Text = "文字色"
        Me.ButtonUFOsForeColorSet.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(241, 230)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(391, 16)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "ＵＦＯサポーターが示した方向以外の箇所の色を指定します。"
        '
        'HScrollBar_UFOsize
        '
        Me.HScrollBar_UFOsize.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_UFOsize.Maximum = 1009
        Me.HScrollBar_UFOsize.Minimum = 30
        Me.HScrollBar_UFOsize.Name = "HScrollBar_UFOsize"
        Me.HScrollBar_UFOsize.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_UFOsize.TabIndex = 1
        Me.HScrollBar_UFOsize.TabStop = True
        Me.HScrollBar_UFOsize.Value = 30
        '
        'ButtonUFOsColorSet
        '
        Me.ButtonUFOsColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonUFOsColorSet.Location = New System.Drawing.Point(127, 226)
        Me.ButtonUFOsColorSet.Name = "ButtonUFOsColorSet"
        Me.ButtonUFOsColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonUFOsColorSet.TabIndex = 5
        Me.ButtonUFOsColorSet.Text = "下地色"
        Me.ButtonUFOsColorSet.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(14, 24)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(149, 32)
        Me.Label100.TabIndex = 94
        Me.Label100.Text = "ＵＦＯサポーターの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大きさ （タテ・ヨコの幅）"
        '
        'ButtonUFOsSampleNormal
        '
        Me.ButtonUFOsSampleNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ButtonUFOsSampleNormal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUFOsSampleNormal.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonUFOsSampleNormal.ForeColor = System.Drawing.Color.Gainsboro
        Me.ButtonUFOsSampleNormal.Location = New System.Drawing.Point(720, 165)
        Me.ButtonUFOsSampleNormal.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonUFOsSampleNormal.Name = "ButtonUFOsSampleNormal"
        Me.ButtonUFOsSampleNormal.Size = New System.Drawing.Size(35, 35)
        Me.ButtonUFOsSampleNormal.TabIndex = 81
        Me.ButtonUFOsSampleNormal.TabStop = False
        Me.ButtonUFOsSampleNormal.Text = "↑"
        Me.ButtonUFOsSampleNormal.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(241, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(260, 32)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "ＵＦＯサポーターの透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：80　小＝薄い、大＝濃い"
        '
        'Label_Opacity1
        '
        Me.Label_Opacity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity1.Location = New System.Drawing.Point(174, 162)
        Me.Label_Opacity1.Name = "Label_Opacity1"
        Me.Label_Opacity1.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity1.TabIndex = 21
        Me.Label_Opacity1.Text = "0"
        Me.Label_Opacity1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar_Opacity1
        '
        Me.HScrollBar_Opacity1.Location = New System.Drawing.Point(16, 190)
        Me.HScrollBar_Opacity1.Maximum = 109
        Me.HScrollBar_Opacity1.Name = "HScrollBar_Opacity1"
        Me.HScrollBar_Opacity1.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity1.TabIndex = 3
        Me.HScrollBar_Opacity1.TabStop = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 32)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "ＵＦＯサポーターの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度（％）"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(256, 248)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(306, 24)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "（方向を示す箇所は、疑似カーソルと同じ色になります）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ここでは当画面の下地色があるため、実際とは多少異なります）"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(241, 31)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(140, 32)
        Me.Label178.TabIndex = 125
        Me.Label178.Text = "ＵＦＯサポーターの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大きさを指定します。"
        '
        'CheckBoxSoundSupporter
        '
        Me.CheckBoxSoundSupporter.AutoSize = True
        Me.CheckBoxSoundSupporter.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundSupporter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundSupporter.Location = New System.Drawing.Point(530, 168)
        Me.CheckBoxSoundSupporter.Name = "CheckBoxSoundSupporter"
        Me.CheckBoxSoundSupporter.Size = New System.Drawing.Size(96, 34)
        Me.CheckBoxSoundSupporter.TabIndex = 8
        Me.CheckBoxSoundSupporter.Text = "進行時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSoundSupporter, "この指定は【ＵＦＯカーソル】ページにおける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音の有無と連動しています。")
        Me.CheckBoxSoundSupporter.UseVisualStyleBackColor = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButtonCharXROS_Cuneiform)
        Me.GroupBox22.Controls.Add(Me.CheckBoxCharXROS_Bigger)
        Me.GroupBox22.Controls.Add(Me.RadioButtonCharXROS_Arrow)
        Me.GroupBox22.Controls.Add(Me.CheckBoxCharXROS_Centering)
        Me.GroupBox22.Controls.Add(Me.RadioButtonCharXROS_None)
        Me.GroupBox22.Controls.Add(Me.RadioButtonCharXROS_Triangle)
        Me.GroupBox22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(539, 358)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox22.TabIndex = 10
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "方向表示文字・斜め四方(✖)"
        '
        'RadioButtonCharXROS_Cuneiform
        '
        Me.RadioButtonCharXROS_Cuneiform.AutoSize = True
        Me.RadioButtonCharXROS_Cuneiform.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharXROS_Cuneiform.Location = New System.Drawing.Point(77, 21)
        Me.RadioButtonCharXROS_Cuneiform.Name = "RadioButtonCharXROS_Cuneiform"
        Me.RadioButtonCharXROS_Cuneiform.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharXROS_Cuneiform.TabIndex = 21
        Me.RadioButtonCharXROS_Cuneiform.Text = "楔形"
        Me.RadioButtonCharXROS_Cuneiform.UseVisualStyleBackColor = True
        '
        'CheckBoxCharXROS_Bigger
        '
        Me.CheckBoxCharXROS_Bigger.AutoSize = True
        Me.CheckBoxCharXROS_Bigger.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCharXROS_Bigger.Location = New System.Drawing.Point(147, 21)
        Me.CheckBoxCharXROS_Bigger.Name = "CheckBoxCharXROS_Bigger"
        Me.CheckBoxCharXROS_Bigger.Size = New System.Drawing.Size(64, 19)
        Me.CheckBoxCharXROS_Bigger.TabIndex = 24
        Me.CheckBoxCharXROS_Bigger.Text = "大きめ"
        Me.CheckBoxCharXROS_Bigger.UseVisualStyleBackColor = True
        '
        'RadioButtonCharXROS_Arrow
        '
        Me.RadioButtonCharXROS_Arrow.AutoSize = True
        Me.RadioButtonCharXROS_Arrow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharXROS_Arrow.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonCharXROS_Arrow.Name = "RadioButtonCharXROS_Arrow"
        Me.RadioButtonCharXROS_Arrow.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharXROS_Arrow.TabIndex = 20
        Me.RadioButtonCharXROS_Arrow.Text = "矢印"
        Me.RadioButtonCharXROS_Arrow.UseVisualStyleBackColor = True
        '
        'CheckBoxCharXROS_Centering
        '
        Me.CheckBoxCharXROS_Centering.AutoSize = True
        Me.CheckBoxCharXROS_Centering.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCharXROS_Centering.Location = New System.Drawing.Point(147, 44)
        Me.CheckBoxCharXROS_Centering.Name = "CheckBoxCharXROS_Centering"
        Me.CheckBoxCharXROS_Centering.Size = New System.Drawing.Size(80, 19)
        Me.CheckBoxCharXROS_Centering.TabIndex = 25
        Me.CheckBoxCharXROS_Centering.Text = "中央寄り"
        Me.CheckBoxCharXROS_Centering.UseVisualStyleBackColor = True
        '
        'RadioButtonCharXROS_None
        '
        Me.RadioButtonCharXROS_None.AutoSize = True
        Me.RadioButtonCharXROS_None.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharXROS_None.Location = New System.Drawing.Point(77, 44)
        Me.RadioButtonCharXROS_None.Name = "RadioButtonCharXROS_None"
        Me.RadioButtonCharXROS_None.Size = New System.Drawing.Size(49, 19)
        Me.RadioButtonCharXROS_None.TabIndex = 23
        Me.RadioButtonCharXROS_None.Text = "なし"
        Me.RadioButtonCharXROS_None.UseVisualStyleBackColor = True
        '
        'RadioButtonCharXROS_Triangle
        '
        Me.RadioButtonCharXROS_Triangle.AutoSize = True
        Me.RadioButtonCharXROS_Triangle.Checked = True
        Me.RadioButtonCharXROS_Triangle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharXROS_Triangle.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonCharXROS_Triangle.Name = "RadioButtonCharXROS_Triangle"
        Me.RadioButtonCharXROS_Triangle.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharXROS_Triangle.TabIndex = 22
        Me.RadioButtonCharXROS_Triangle.TabStop = True
        Me.RadioButtonCharXROS_Triangle.Text = "三角"
        Me.RadioButtonCharXROS_Triangle.UseVisualStyleBackColor = True
        '
        'PanelUFOsizeSample
        '
        Me.PanelUFOsizeSample.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonCenter)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonUL)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonBL)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonBR)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonML)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonUM)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonMR)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonBM)
        Me.PanelUFOsizeSample.Controls.Add(Me.ExButtonUR)
        Me.PanelUFOsizeSample.Location = New System.Drawing.Point(10, 300)
        Me.PanelUFOsizeSample.Name = "PanelUFOsizeSample"
        Me.PanelUFOsizeSample.Size = New System.Drawing.Size(128, 128)
        Me.PanelUFOsizeSample.TabIndex = 101
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(10, 285)
        Me.Label126.Margin = New System.Windows.Forms.Padding(0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(398, 12)
        Me.Label126.TabIndex = 102
        Me.Label126.Text = "サンプルを押すと、色つきの状態が変わります。　　（実際の印象とは多少異なります）"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButtonCharPLUS_Cuneiform)
        Me.GroupBox21.Controls.Add(Me.CheckBoxCharPLUS_Bigger)
        Me.GroupBox21.Controls.Add(Me.RadioButtonCharPLUS_Arrow)
        Me.GroupBox21.Controls.Add(Me.RadioButtonCharPLUS_None)
        Me.GroupBox21.Controls.Add(Me.CheckBoxCharPLUS_Centering)
        Me.GroupBox21.Controls.Add(Me.RadioButtonCharPLUS_Triangle)
        Me.GroupBox21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(539, 285)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox21.TabIndex = 9
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "方向表示文字・上下左右(✚)"
        '
        'RadioButtonCharPLUS_Cuneiform
        '
        Me.RadioButtonCharPLUS_Cuneiform.AutoSize = True
        Me.RadioButtonCharPLUS_Cuneiform.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharPLUS_Cuneiform.Location = New System.Drawing.Point(77, 21)
        Me.RadioButtonCharPLUS_Cuneiform.Name = "RadioButtonCharPLUS_Cuneiform"
        Me.RadioButtonCharPLUS_Cuneiform.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharPLUS_Cuneiform.TabIndex = 15
        Me.RadioButtonCharPLUS_Cuneiform.Text = "楔形"
        Me.RadioButtonCharPLUS_Cuneiform.UseVisualStyleBackColor = True
        '
        'CheckBoxCharPLUS_Bigger
        '
        Me.CheckBoxCharPLUS_Bigger.AutoSize = True
        Me.CheckBoxCharPLUS_Bigger.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCharPLUS_Bigger.Location = New System.Drawing.Point(147, 21)
        Me.CheckBoxCharPLUS_Bigger.Name = "CheckBoxCharPLUS_Bigger"
        Me.CheckBoxCharPLUS_Bigger.Size = New System.Drawing.Size(64, 19)
        Me.CheckBoxCharPLUS_Bigger.TabIndex = 18
        Me.CheckBoxCharPLUS_Bigger.Text = "大きめ"
        Me.CheckBoxCharPLUS_Bigger.UseVisualStyleBackColor = True
        '
        'RadioButtonCharPLUS_Arrow
        '
        Me.RadioButtonCharPLUS_Arrow.AutoSize = True
        Me.RadioButtonCharPLUS_Arrow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharPLUS_Arrow.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonCharPLUS_Arrow.Name = "RadioButtonCharPLUS_Arrow"
        Me.RadioButtonCharPLUS_Arrow.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharPLUS_Arrow.TabIndex = 14
        Me.RadioButtonCharPLUS_Arrow.Text = "矢印"
        Me.RadioButtonCharPLUS_Arrow.UseVisualStyleBackColor = True
        '
        'RadioButtonCharPLUS_None
        '
        Me.RadioButtonCharPLUS_None.AutoSize = True
        Me.RadioButtonCharPLUS_None.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharPLUS_None.Location = New System.Drawing.Point(77, 44)
        Me.RadioButtonCharPLUS_None.Name = "RadioButtonCharPLUS_None"
        Me.RadioButtonCharPLUS_None.Size = New System.Drawing.Size(49, 19)
        Me.RadioButtonCharPLUS_None.TabIndex = 17
        Me.RadioButtonCharPLUS_None.Text = "なし"
        Me.RadioButtonCharPLUS_None.UseVisualStyleBackColor = True
        '
        'CheckBoxCharPLUS_Centering
        '
        Me.CheckBoxCharPLUS_Centering.AutoSize = True
        Me.CheckBoxCharPLUS_Centering.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCharPLUS_Centering.Location = New System.Drawing.Point(147, 44)
        Me.CheckBoxCharPLUS_Centering.Name = "CheckBoxCharPLUS_Centering"
        Me.CheckBoxCharPLUS_Centering.Size = New System.Drawing.Size(80, 19)
        Me.CheckBoxCharPLUS_Centering.TabIndex = 19
        Me.CheckBoxCharPLUS_Centering.Text = "中央寄り"
        Me.CheckBoxCharPLUS_Centering.UseVisualStyleBackColor = True
        '
        'RadioButtonCharPLUS_Triangle
        '
        Me.RadioButtonCharPLUS_Triangle.AutoSize = True
        Me.RadioButtonCharPLUS_Triangle.Checked = True
        Me.RadioButtonCharPLUS_Triangle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCharPLUS_Triangle.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonCharPLUS_Triangle.Name = "RadioButtonCharPLUS_Triangle"
        Me.RadioButtonCharPLUS_Triangle.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCharPLUS_Triangle.TabIndex = 16
        Me.RadioButtonCharPLUS_Triangle.TabStop = True
        Me.RadioButtonCharPLUS_Triangle.Text = "三角"
        Me.RadioButtonCharPLUS_Triangle.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage10.Controls.Add(Me.Panel19)
        Me.TabPage10.Location = New System.Drawing.Point(4, 74)
        Me.TabPage10.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(770, 431)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "【 クリック 】"
        '
        'Panel19
        '
        Me.Panel19.AutoScroll = True
        Me.Panel19.Controls.Add(Me.Label264)
        Me.Panel19.Controls.Add(Me.CheckBox_ClickMouseUP)
        Me.Panel19.Controls.Add(Me.CheckBoxWarp2)
        Me.Panel19.Controls.Add(Me.Label236)
        Me.Panel19.Controls.Add(Me.Label232)
        Me.Panel19.Controls.Add(Me.Label230)
        Me.Panel19.Controls.Add(Me.Label203)
        Me.Panel19.Controls.Add(Me.Label194)
        Me.Panel19.Controls.Add(Me.Label190)
        Me.Panel19.Controls.Add(Me.GroupBox34)
        Me.Panel19.Controls.Add(Me.GroupBox35)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(770, 431)
        Me.Panel19.TabIndex = 97
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(10, 285)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(460, 12)
        Me.Label264.TabIndex = 113
        Me.Label264.Text = "・主な目的の処理については、処理に移る微妙なタイミングを、右のチェックボックスで選択できます。"
        '
        'CheckBox_ClickMouseUP
        '
        Me.CheckBox_ClickMouseUP.AutoSize = True
        Me.CheckBox_ClickMouseUP.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_ClickMouseUP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_ClickMouseUP.Location = New System.Drawing.Point(558, 285)
        Me.CheckBox_ClickMouseUP.Name = "CheckBox_ClickMouseUP"
        Me.CheckBox_ClickMouseUP.Size = New System.Drawing.Size(209, 30)
        Me.CheckBox_ClickMouseUP.TabIndex = 78
        Me.CheckBox_ClickMouseUP.Text = "「主な目的の処理」のタイミングは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックのボタンが上がった時点とする"
        Me.ToolTip1.SetToolTip(Me.CheckBox_ClickMouseUP, "初期エリア選択画面 および、ＵＦＯ操作系（特に ＵＦＯカーソル）に関しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「主な目的の処理」はメトロノームの" & _
        "テンポに沿ってクリックすることになりますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "マウスのボタンを「押すとき」よりも「離すとき」のほうが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理のタイ" & _
        "ミングとして適切だと思われる場合は、ここにチェックを入れてください。")
        Me.CheckBox_ClickMouseUP.UseVisualStyleBackColor = True
        '
        'CheckBoxWarp2
        '
        Me.CheckBoxWarp2.AutoSize = True
        Me.CheckBoxWarp2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxWarp2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxWarp2.Location = New System.Drawing.Point(612, 317)
        Me.CheckBoxWarp2.Name = "CheckBoxWarp2"
        Me.CheckBoxWarp2.Size = New System.Drawing.Size(155, 30)
        Me.CheckBoxWarp2.TabIndex = 79
        Me.CheckBoxWarp2.Text = "移動にワープ（瞬間移動," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "跳躍機能）も利用する"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWarp2, "ワープ（方向指示時の選択で瞬間移動）を利用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ワープ時に瞬間移動するのは、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　選んだ方向へ、最大移動量の距" & _
        "離となります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この指定は【ＵＦＯカーソル 基本動作】ページにおける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ワープの有無と連動してい" & _
        "ます。")
        Me.CheckBoxWarp2.UseVisualStyleBackColor = True
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(10, 317)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(526, 24)
        Me.Label236.TabIndex = 110
        Me.Label236.Text = "・変速（スピード切替）は、初期エリア選択画面では 選択予定域の進行スピードを、ＵＦＯ操作系では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　疑似カーソルの移動スピードを、それぞれ ４段階に切り替えま" & _
    "す。ワープ（跳躍）の有無は右でも選択できます。"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(10, 301)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(471, 12)
        Me.Label232.TabIndex = 109
        Me.Label232.Text = "・手動進行は、自動進行時においても追加的に、切り替わりを早めることができるようにしたものです。"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(10, 373)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(519, 12)
        Me.Label230.TabIndex = 108
        Me.Label230.Text = "・コントロールパネルでマウスボタンを入れ換えているなどの場合は、上記の設定の際にもご配慮をお願いします。"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(10, 344)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(522, 24)
        Me.Label203.TabIndex = 107
        Me.Label203.Text = "・巡回マクロは、スタートボタンなどの「よく使う(よく行く)地点」を巡回したり、ボタンを押す動作だけでは無理がある" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　プルダウンメニュー" & _
    "などで必要な「複合的な操作」の実現をサポートするものです。"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.Location = New System.Drawing.Point(10, 388)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(758, 12)
        Me.Label194.TabIndex = 106
        Me.Label194.Text = "・微細な移動はダブルクリックの間隔よりも早いため、疑似カーソルの移動中には、ダブルクリックは使えません。ダブルクリックの処理は移動の停止中に限定されます。"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.Location = New System.Drawing.Point(10, 403)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(756, 24)
        Me.Label190.TabIndex = 105
        Me.Label190.Text = "・連続１クリックがダブルクリックなので、手動進行など多用する処理を１クリックで行うと設定した場合、同じボタンで別の処理もダブルクリックで行うよう設定してい" & _
    "ると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１クリックの多用によってダブルクリックの処理を誘発する誤作動が発生しがち" & _
    "です。これを防ぐには、同じボタンに他の処理を設定しないようにすると良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label249)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox34.Controls.Add(Me.Label254)
        Me.GroupBox34.Controls.Add(Me.Label252)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel22)
        Me.GroupBox34.Controls.Add(Me.Label253)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox34.Controls.Add(Me.Label214)
        Me.GroupBox34.Controls.Add(Me.Label213)
        Me.GroupBox34.Controls.Add(Me.Label212)
        Me.GroupBox34.Controls.Add(Me.Label211)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox34.Controls.Add(Me.Label192)
        Me.GroupBox34.Controls.Add(Me.Label177)
        Me.GroupBox34.Controls.Add(Me.Label176)
        Me.GroupBox34.Controls.Add(Me.Label174)
        Me.GroupBox34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox34.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(379, 276)
        Me.GroupBox34.TabIndex = 1
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "初期エリア選択画面　クリックボタンの選択"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.Location = New System.Drawing.Point(174, 202)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(197, 12)
        Me.Label249.TabIndex = 121
        Me.Label249.Text = "（定位置の登録と巡回、複合的な操作）"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 7
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea600, 6, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea623, 5, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea622, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea621, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea611, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea613, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButtonClicksArea612, 1, 0)
        Me.TableLayoutPanel13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(56, 215)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel13.TabIndex = 5
        '
        'RadioButtonClicksArea600
        '
        Me.RadioButtonClicksArea600.AutoSize = True
        Me.RadioButtonClicksArea600.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea600.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksArea600.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea600.Name = "RadioButtonClicksArea600"
        Me.RadioButtonClicksArea600.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksArea600.TabIndex = 31
        Me.RadioButtonClicksArea600.Text = "不要"
        Me.RadioButtonClicksArea600.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea623
        '
        Me.RadioButtonClicksArea623.AutoSize = True
        Me.RadioButtonClicksArea623.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea623.Checked = True
        Me.RadioButtonClicksArea623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea623.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea623.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksArea623.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea623.Name = "RadioButtonClicksArea623"
        Me.RadioButtonClicksArea623.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea623.TabIndex = 30
        Me.RadioButtonClicksArea623.TabStop = True
        Me.RadioButtonClicksArea623.Text = "右"
        Me.RadioButtonClicksArea623.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea622
        '
        Me.RadioButtonClicksArea622.AutoSize = True
        Me.RadioButtonClicksArea622.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea622.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea622.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea622.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksArea622.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea622.Name = "RadioButtonClicksArea622"
        Me.RadioButtonClicksArea622.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea622.TabIndex = 29
        Me.RadioButtonClicksArea622.Text = "中"
        Me.RadioButtonClicksArea622.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea621
        '
        Me.RadioButtonClicksArea621.AutoSize = True
        Me.RadioButtonClicksArea621.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea621.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea621.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea621.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksArea621.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea621.Name = "RadioButtonClicksArea621"
    End Sub

End Class
