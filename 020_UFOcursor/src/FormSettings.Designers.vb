Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'RadioButtonClicksCrsr222
        '
        Me.RadioButtonClicksCrsr222.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksCrsr222.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr222.Name = "RadioButtonClicksCrsr222"
        Me.RadioButtonClicksCrsr222.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr222.TabIndex = 53
        Me.RadioButtonClicksCrsr222.Text = "中"
        Me.RadioButtonClicksCrsr222.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr221
        '
        Me.RadioButtonClicksCrsr221.AutoSize = True
        Me.RadioButtonClicksCrsr221.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksCrsr221.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksCrsr221.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr221.Name = "RadioButtonClicksCrsr221"
        Me.RadioButtonClicksCrsr221.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr221.TabIndex = 52
        Me.RadioButtonClicksCrsr221.Text = "左"
        Me.RadioButtonClicksCrsr221.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr213
        '
        Me.RadioButtonClicksCrsr213.AutoSize = True
        Me.RadioButtonClicksCrsr213.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr213.Checked = True
        Me.RadioButtonClicksCrsr213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr213.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr213.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr213.Name = "RadioButtonClicksCrsr213"
        Me.RadioButtonClicksCrsr213.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr213.TabIndex = 51
        Me.RadioButtonClicksCrsr213.TabStop = True
        Me.RadioButtonClicksCrsr213.Text = "右"
        Me.RadioButtonClicksCrsr213.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr212
        '
        Me.RadioButtonClicksCrsr212.AutoSize = True
        Me.RadioButtonClicksCrsr212.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr212.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr212.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr212.Name = "RadioButtonClicksCrsr212"
        Me.RadioButtonClicksCrsr212.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr212.TabIndex = 50
        Me.RadioButtonClicksCrsr212.Text = "中"
        Me.RadioButtonClicksCrsr212.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr211
        '
        Me.RadioButtonClicksCrsr211.AutoSize = True
        Me.RadioButtonClicksCrsr211.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr211.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr211.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr211.Name = "RadioButtonClicksCrsr211"
        Me.RadioButtonClicksCrsr211.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr211.TabIndex = 49
        Me.RadioButtonClicksCrsr211.Text = "左"
        Me.RadioButtonClicksCrsr211.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 7
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonDummyCrsr100, 6, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonDummyCrsr123, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonDummyCrsr122, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonDummyCrsr121, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonClicksCrsr113, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonClicksCrsr111, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButtonClicksCrsr112, 1, 0)
        Me.TableLayoutPanel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(56, 59)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel10.TabIndex = 7
        '
        'RadioButtonDummyCrsr100
        '
        Me.RadioButtonDummyCrsr100.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyCrsr100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyCrsr100.Enabled = False
        Me.RadioButtonDummyCrsr100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyCrsr100.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyCrsr100.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonDummyCrsr100.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyCrsr100.Name = "RadioButtonDummyCrsr100"
        Me.RadioButtonDummyCrsr100.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonDummyCrsr100.TabIndex = 12
        Me.RadioButtonDummyCrsr100.Text = "不要"
        Me.RadioButtonDummyCrsr100.UseVisualStyleBackColor = True
        '
        'RadioButtonDummyCrsr123
        '
        Me.RadioButtonDummyCrsr123.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyCrsr123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyCrsr123.Enabled = False
        Me.RadioButtonDummyCrsr123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyCrsr123.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyCrsr123.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonDummyCrsr123.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyCrsr123.Name = "RadioButtonDummyCrsr123"
        Me.RadioButtonDummyCrsr123.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyCrsr123.TabIndex = 11
        Me.RadioButtonDummyCrsr123.Text = "右"
        Me.RadioButtonDummyCrsr123.UseVisualStyleBackColor = True
        '
        'RadioButtonDummyCrsr122
        '
        Me.RadioButtonDummyCrsr122.AutoSize = True
        Me.RadioButtonDummyCrsr122.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyCrsr122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyCrsr122.Enabled = False
        Me.RadioButtonDummyCrsr122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyCrsr122.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyCrsr122.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonDummyCrsr122.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyCrsr122.Name = "RadioButtonDummyCrsr122"
        Me.RadioButtonDummyCrsr122.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyCrsr122.TabIndex = 10
        Me.RadioButtonDummyCrsr122.Text = "中"
        Me.RadioButtonDummyCrsr122.UseVisualStyleBackColor = True
        '
        'RadioButtonDummyCrsr121
        '
        Me.RadioButtonDummyCrsr121.AutoSize = True
        Me.RadioButtonDummyCrsr121.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyCrsr121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyCrsr121.Enabled = False
        Me.RadioButtonDummyCrsr121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyCrsr121.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyCrsr121.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonDummyCrsr121.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyCrsr121.Name = "RadioButtonDummyCrsr121"
        Me.RadioButtonDummyCrsr121.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyCrsr121.TabIndex = 9
        Me.RadioButtonDummyCrsr121.Text = "左"
        Me.RadioButtonDummyCrsr121.UseVisualStyleBackColor = True
        '
        'RadioButtonClicksCrsr113
        '
        Me.RadioButtonClicksCrsr113.AutoSize = True
        Me.RadioButtonClicksCrsr113.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr113.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr113.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr113.Name = "RadioButtonClicksCrsr113"
        Me.RadioButtonClicksCrsr113.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr113.TabIndex = 41
        Me.RadioButtonClicksCrsr113.Text = "右"
        Me.RadioButtonClicksCrsr113.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr111
        '
        Me.RadioButtonClicksCrsr111.AutoSize = True
        Me.RadioButtonClicksCrsr111.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr111.Checked = True
        Me.RadioButtonClicksCrsr111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr111.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr111.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr111.Name = "RadioButtonClicksCrsr111"
        Me.RadioButtonClicksCrsr111.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr111.TabIndex = 39
        Me.RadioButtonClicksCrsr111.TabStop = True
        Me.RadioButtonClicksCrsr111.Text = "左"
        Me.RadioButtonClicksCrsr111.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr112
        '
        Me.RadioButtonClicksCrsr112.AutoSize = True
        Me.RadioButtonClicksCrsr112.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr112.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr112.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr112.Name = "RadioButtonClicksCrsr112"
        Me.RadioButtonClicksCrsr112.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr112.TabIndex = 40
        Me.RadioButtonClicksCrsr112.Text = "中"
        Me.RadioButtonClicksCrsr112.UseVisualStyleBackColor = False
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label193.Location = New System.Drawing.Point(16, 199)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(129, 15)
        Me.Label193.TabIndex = 99
        Me.Label193.Text = "5.巡回マクロに移る"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.Location = New System.Drawing.Point(16, 82)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(78, 15)
        Me.Label175.TabIndex = 93
        Me.Label175.Text = "2.手動進行"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.Location = New System.Drawing.Point(16, 121)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(48, 15)
        Me.Label172.TabIndex = 92
        Me.Label172.Text = "3.変速"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 15)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "1.主な目的の処理"
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage11.Controls.Add(Me.Panel12)
        Me.TabPage11.Location = New System.Drawing.Point(4, 74)
        Me.TabPage11.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(770, 431)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "巡回マクロ"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.ButtonMacroRinging)
        Me.Panel12.Controls.Add(Me.Label241)
        Me.Panel12.Controls.Add(Me.Label240)
        Me.Panel12.Controls.Add(Me.Label239)
        Me.Panel12.Controls.Add(Me.Label238)
        Me.Panel12.Controls.Add(Me.Label237)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImageV)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImageX)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImage0)
        Me.Panel12.Controls.Add(Me.LabelMacroSample)
        Me.Panel12.Controls.Add(Me.Label233)
        Me.Panel12.Controls.Add(Me.GroupBox40)
        Me.Panel12.Controls.Add(Me.Label199)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImage10)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImage8)
        Me.Panel12.Controls.Add(Me.RadioButtonMacroSampleBackImage7)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(770, 431)
        Me.Panel12.TabIndex = 0
        '
        'ButtonMacroRinging
        '
        Me.ButtonMacroRinging.AutoSize = True
        Me.ButtonMacroRinging.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMacroRinging.Location = New System.Drawing.Point(205, 313)
        Me.ButtonMacroRinging.Name = "ButtonMacroRinging"
        Me.ButtonMacroRinging.Size = New System.Drawing.Size(66, 36)
        Me.ButtonMacroRinging.TabIndex = 36
        Me.ButtonMacroRinging.Text = "実行時を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "試聴"
        Me.ButtonMacroRinging.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(278, 312)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(499, 36)
        Me.Label241.TabIndex = 139
        Me.Label241.Text = "マクロでは、まず繰り返したい位置を記録し、実行時に再現する動きで、別ソフト等を操作できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的確な操作には、本人の" & _
    "意欲と時間と慣れとが必要ですが、実現できれば、自由度が大きく拡がります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実行中の操作対象は別ソフト" & _
    "等です。実行中に当アプリは操作できませんが実行終了で制御が戻ります。"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.Location = New System.Drawing.Point(278, 351)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(493, 24)
        Me.Label240.TabIndex = 138
        Me.Label240.Text = "ドラッグは、マクロ実行時に対象をクリックして押し続ければ良く、これはワープの瞬間移動でも有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実行はタイミングで動く" & _
    "ため、ドラッグ＆ドロップの「ドロップ」（離すタイミング）を間違えないようにしてください。"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.Location = New System.Drawing.Point(278, 378)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(472, 24)
        Me.Label239.TabIndex = 137
        Me.Label239.Text = "プルダウンメニューは、たくさんの機能を効率良く配置できることから、数多くのソフトで使われていますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "構造が重層的なため、マ" & _
    "ウスを自由に動かしづらい人にとっては、扱いにくいものです。"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(278, 404)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(495, 24)
        Me.Label238.TabIndex = 136
        Me.Label238.Text = "これを的確に操作するには、対象となるメニューの出現位置を確認して、マクロに記録することが重要です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "何度か繰り返して、位置の記録を" & _
    "積み上げると、対象となるメニューの機能が利用できるようになります。"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(213, 352)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(53, 24)
        Me.Label237.TabIndex = 135
        Me.Label237.Text = "サンプルの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "背景画像"
        '
        'RadioButtonMacroSampleBackImageV
        '
        Me.RadioButtonMacroSampleBackImageV.AutoSize = True
        Me.RadioButtonMacroSampleBackImageV.Location = New System.Drawing.Point(206, 413)
        Me.RadioButtonMacroSampleBackImageV.Name = "RadioButtonMacroSampleBackImageV"
        Me.RadioButtonMacroSampleBackImageV.Size = New System.Drawing.Size(32, 16)
        Me.RadioButtonMacroSampleBackImageV.TabIndex = 39
        Me.RadioButtonMacroSampleBackImageV.Text = "Ｖ"
        Me.RadioButtonMacroSampleBackImageV.UseVisualStyleBackColor = True
        '
        'RadioButtonMacroSampleBackImageX
        '
        Me.RadioButtonMacroSampleBackImageX.AutoSize = True
        Me.RadioButtonMacroSampleBackImageX.Location = New System.Drawing.Point(206, 396)
        Me.RadioButtonMacroSampleBackImageX.Name = "RadioButtonMacroSampleBackImageX"
        Me.RadioButtonMacroSampleBackImageX.Size = New System.Drawing.Size(31, 16)
        Me.RadioButtonMacroSampleBackImageX.TabIndex = 38
        Me.RadioButtonMacroSampleBackImageX.Text = "Ｘ"
        Me.RadioButtonMacroSampleBackImageX.UseVisualStyleBackColor = True
        '
        'RadioButtonMacroSampleBackImage0
        '
        Me.RadioButtonMacroSampleBackImage0.AutoSize = True
        Me.RadioButtonMacroSampleBackImage0.Checked = True
        Me.RadioButtonMacroSampleBackImage0.Location = New System.Drawing.Point(206, 379)
        Me.RadioButtonMacroSampleBackImage0.Name = "RadioButtonMacroSampleBackImage0"
        Me.RadioButtonMacroSampleBackImage0.Size = New System.Drawing.Size(35, 16)
        Me.RadioButtonMacroSampleBackImage0.TabIndex = 37
        Me.RadioButtonMacroSampleBackImage0.TabStop = True
        Me.RadioButtonMacroSampleBackImage0.Text = "無"
        Me.RadioButtonMacroSampleBackImage0.UseVisualStyleBackColor = True
        '
        'LabelMacroSample
        '
        Me.LabelMacroSample.Location = New System.Drawing.Point(10, 300)
        Me.LabelMacroSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMacroSample.Name = "LabelMacroSample"
        Me.LabelMacroSample.Size = New System.Drawing.Size(192, 120)
        Me.LabelMacroSample.TabIndex = 131
        Me.LabelMacroSample.Text = "LabelMacroSample"
        Me.LabelMacroSample.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(10, 285)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(383, 24)
        Me.Label233.TabIndex = 130
        Me.Label233.Text = "記録したあと実行時に動きを再現します。　実際の大きさは全画面大になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記録は自由なタイミングで行えます。"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label266)
        Me.GroupBox40.Controls.Add(Me.CheckBoxSoundMacro)
        Me.GroupBox40.Controls.Add(Me.ButtonMacroClear)
        Me.GroupBox40.Controls.Add(Me.TableLayoutPanel21)
        Me.GroupBox40.Controls.Add(Me.NumericUpDownMacroCharPts)
        Me.GroupBox40.Controls.Add(Me.Label202)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown_MacroSlower)
        Me.GroupBox40.Controls.Add(Me.Label205)
        Me.GroupBox40.Controls.Add(Me.Label206)
        Me.GroupBox40.Controls.Add(Me.Label_MacroTempoDisp)
        Me.GroupBox40.Controls.Add(Me.NumericUpDownMacroLineWidth)
        Me.GroupBox40.Controls.Add(Me.Label200)
        Me.GroupBox40.Controls.Add(Me.ButtonMacroColorSet)
        Me.GroupBox40.Controls.Add(Me.Label226)
        Me.GroupBox40.Controls.Add(Me.Label195)
        Me.GroupBox40.Controls.Add(Me.Label227)
        Me.GroupBox40.Controls.Add(Me.Label196)
        Me.GroupBox40.Controls.Add(Me.Label197)
        Me.GroupBox40.Controls.Add(Me.ButtonMacroLineColorSet)
        Me.GroupBox40.Controls.Add(Me.Label198)
        Me.GroupBox40.Controls.Add(Me.Label229)
        Me.GroupBox40.Controls.Add(Me.ButtonMacroForeColorSet)
        Me.GroupBox40.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox40.Controls.Add(Me.Label231)
        Me.GroupBox40.Controls.Add(Me.TableLayoutPanel15)
        Me.GroupBox40.Controls.Add(Me.Label228)
        Me.GroupBox40.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox40.Controls.Add(Me.Label_Opacity6)
        Me.GroupBox40.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox40.Controls.Add(Me.HScrollBar_Opacity6)
        Me.GroupBox40.Controls.Add(Me.Label207)
        Me.GroupBox40.Controls.Add(Me.Label208)
        Me.GroupBox40.Controls.Add(Me.Label210)
        Me.GroupBox40.Controls.Add(Me.Label225)
        Me.GroupBox40.Controls.Add(Me.CheckBoxMacroWarpSW)
        Me.GroupBox40.Controls.Add(Me.Label243)
        Me.GroupBox40.Controls.Add(Me.CheckBoxMacroNumberingSW)
        Me.GroupBox40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox40.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox40.TabIndex = 1
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "巡回マクロ"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(241, 228)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(460, 16)
        Me.Label266.TabIndex = 140
        Me.Label266.Text = "移動を遅くする倍数。メトロノームの拍子を基準に、その何倍遅くするか。"
        '
        'CheckBoxSoundMacro
        '
        Me.CheckBoxSoundMacro.AutoSize = True
        Me.CheckBoxSoundMacro.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundMacro.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundMacro.Location = New System.Drawing.Point(259, 155)
        Me.CheckBoxSoundMacro.Name = "CheckBoxSoundMacro"
        Me.CheckBoxSoundMacro.Size = New System.Drawing.Size(86, 30)
        Me.CheckBoxSoundMacro.TabIndex = 9
        Me.CheckBoxSoundMacro.Text = "実行時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.CheckBoxSoundMacro.UseVisualStyleBackColor = False
        '
        'ButtonMacroClear
        '
        Me.ButtonMacroClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMacroClear.Location = New System.Drawing.Point(604, 200)
        Me.ButtonMacroClear.Name = "ButtonMacroClear"
        Me.ButtonMacroClear.Size = New System.Drawing.Size(154, 25)
        Me.ButtonMacroClear.TabIndex = 15
        Me.ButtonMacroClear.Text = "マクロ記録位置の 全消去"
        Me.ButtonMacroClear.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.Label251, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Label250, 0, 0)
        Me.TableLayoutPanel21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(440, 18)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(259, 18)
        Me.TableLayoutPanel21.TabIndex = 109
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.SandyBrown
        Me.Label251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label251.Location = New System.Drawing.Point(130, 1)
        Me.Label251.Margin = New System.Windows.Forms.Padding(0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(128, 16)
        Me.Label251.TabIndex = 9
        Me.Label251.Text = "ダブルクリック"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.BackColor = System.Drawing.Color.YellowGreen
        Me.Label250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(1, 1)
        Me.Label250.Margin = New System.Windows.Forms.Padding(0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(128, 16)
        Me.Label250.TabIndex = 7
        Me.Label250.Text = "１クリック"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownMacroCharPts
        '
        Me.NumericUpDownMacroCharPts.DecimalPlaces = 1
        Me.NumericUpDownMacroCharPts.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownMacroCharPts.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownMacroCharPts.Location = New System.Drawing.Point(174, 195)
        Me.NumericUpDownMacroCharPts.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownMacroCharPts.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMacroCharPts.Name = "NumericUpDownMacroCharPts"
        Me.NumericUpDownMacroCharPts.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDownMacroCharPts.TabIndex = 7
        Me.NumericUpDownMacroCharPts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownMacroCharPts.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(80, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(676, 15)
        Me.Label202.TabIndex = 132
        Me.Label202.Text = "（登録した定位置を巡回して、複合的な操作を支援します。マクロ実行中は別ソフト等が操作対象です。）"
        '
        'NumericUpDown_MacroSlower
        '
        Me.NumericUpDown_MacroSlower.DecimalPlaces = 2
        Me.NumericUpDown_MacroSlower.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_MacroSlower.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_MacroSlower.Location = New System.Drawing.Point(174, 230)
        Me.NumericUpDown_MacroSlower.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_MacroSlower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_MacroSlower.Name = "NumericUpDown_MacroSlower"
        Me.NumericUpDown_MacroSlower.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_MacroSlower.TabIndex = 8
        Me.NumericUpDown_MacroSlower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_MacroSlower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(256, 246)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(359, 24)
        Me.Label205.TabIndex = 136
        Me.Label205.Text = "他ソフトでの操作に時間をとりたい場合など、移動までの猶予を増やせます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小＝速くなる、大＝遅くなる　　" & _
    "（４拍子なら ４拍で 記録１回分の移動）"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(14, 232)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(137, 32)
        Me.Label206.TabIndex = 135
        Me.Label206.Text = "マクロ実行時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拍子の ゆったり係数"
        '
        'Label_MacroTempoDisp
        '
        Me.Label_MacroTempoDisp.BackColor = System.Drawing.Color.Transparent
        Me.Label_MacroTempoDisp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_MacroTempoDisp.Location = New System.Drawing.Point(172, 252)
        Me.Label_MacroTempoDisp.Name = "Label_MacroTempoDisp"
        Me.Label_MacroTempoDisp.Size = New System.Drawing.Size(61, 26)
        Me.Label_MacroTempoDisp.TabIndex = 137
        Me.Label_MacroTempoDisp.Text = "●○"
        Me.Label_MacroTempoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownMacroLineWidth
        '
        Me.NumericUpDownMacroLineWidth.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownMacroLineWidth.Location = New System.Drawing.Point(174, 150)
        Me.NumericUpDownMacroLineWidth.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownMacroLineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMacroLineWidth.Name = "NumericUpDownMacroLineWidth"
        Me.NumericUpDownMacroLineWidth.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDownMacroLineWidth.TabIndex = 5
        Me.NumericUpDownMacroLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownMacroLineWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(14, 154)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(83, 16)
        Me.Label200.TabIndex = 132
        Me.Label200.Text = "ラインの太さ"
        '
        'ButtonMacroColorSet
        '
        Me.ButtonMacroColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMacroColorSet.Location = New System.Drawing.Point(16, 121)
        Me.ButtonMacroColorSet.Name = "ButtonMacroColorSet"
        Me.ButtonMacroColorSet.Size = New System.Drawing.Size(219, 25)
        Me.ButtonMacroColorSet.TabIndex = 4
        Me.ButtonMacroColorSet.Text = "記録用画面の下地色"
        Me.ButtonMacroColorSet.UseVisualStyleBackColor = True
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.Location = New System.Drawing.Point(213, 79)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(22, 15)
        Me.Label226.TabIndex = 127
        Me.Label226.Text = "濃"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label195.Location = New System.Drawing.Point(476, 163)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(227, 12)
        Me.Label195.TabIndex = 118
        Me.Label195.Text = "（マクロ機能の終了・呼び出し元の機能へ戻る）"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.Location = New System.Drawing.Point(14, 80)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(22, 15)
        Me.Label227.TabIndex = 126
        Me.Label227.Text = "淡"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label196.Location = New System.Drawing.Point(521, 124)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(182, 12)
        Me.Label196.TabIndex = 117
        Me.Label196.Text = "（記録位置を順に巡回・再実行も可）"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label197.Location = New System.Drawing.Point(628, 85)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(75, 12)
        Me.Label197.TabIndex = 116
        Me.Label197.Text = "（全消去は↓）"
        '
        'ButtonMacroLineColorSet
        '
        Me.ButtonMacroLineColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMacroLineColorSet.Location = New System.Drawing.Point(16, 95)
        Me.ButtonMacroLineColorSet.Name = "ButtonMacroLineColorSet"
        Me.ButtonMacroLineColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonMacroLineColorSet.TabIndex = 2
        Me.ButtonMacroLineColorSet.Text = "ライン色"
        Me.ButtonMacroLineColorSet.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label198.Location = New System.Drawing.Point(544, 46)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(65, 12)
        Me.Label198.TabIndex = 115
        Me.Label198.Text = "（追加登録）"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(14, 24)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(136, 32)
        Me.Label229.TabIndex = 120
        Me.Label229.Text = "マクロ記録用画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度（％）"
        '
        'ButtonMacroForeColorSet
        '
        Me.ButtonMacroForeColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMacroForeColorSet.Location = New System.Drawing.Point(127, 95)
        Me.ButtonMacroForeColorSet.Name = "ButtonMacroForeColorSet"
        Me.ButtonMacroForeColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonMacroForeColorSet.TabIndex = 3
        Me.ButtonMacroForeColorSet.Text = "文字色"
        Me.ButtonMacroForeColorSet.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 6
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro423, 5, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro422, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro421, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro411, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro413, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButtonClicksMacro412, 1, 0)
        Me.TableLayoutPanel14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(440, 176)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(259, 18)
        Me.TableLayoutPanel14.TabIndex = 14
        '
        'RadioButtonClicksMacro423
        '
        Me.RadioButtonClicksMacro423.AutoSize = True
        Me.RadioButtonClicksMacro423.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro423.Checked = True
        Me.RadioButtonClicksMacro423.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro423.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksMacro423.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro423.Name = "RadioButtonClicksMacro423"
        Me.RadioButtonClicksMacro423.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro423.TabIndex = 35
        Me.RadioButtonClicksMacro423.TabStop = True
        Me.RadioButtonClicksMacro423.Text = "右"
        Me.RadioButtonClicksMacro423.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro422
        '
        Me.RadioButtonClicksMacro422.AutoSize = True
        Me.RadioButtonClicksMacro422.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro422.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro422.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksMacro422.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro422.Name = "RadioButtonClicksMacro422"
        Me.RadioButtonClicksMacro422.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro422.TabIndex = 34
        Me.RadioButtonClicksMacro422.Text = "中"
        Me.RadioButtonClicksMacro422.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro421
        '
        Me.RadioButtonClicksMacro421.AutoSize = True
        Me.RadioButtonClicksMacro421.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro421.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksMacro421.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro421.Name = "RadioButtonClicksMacro421"
        Me.RadioButtonClicksMacro421.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro421.TabIndex = 33
        Me.RadioButtonClicksMacro421.Text = "左"
        Me.RadioButtonClicksMacro421.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro411
        '
        Me.RadioButtonClicksMacro411.AutoSize = True
        Me.RadioButtonClicksMacro411.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro411.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksMacro411.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro411.Name = "RadioButtonClicksMacro411"
        Me.RadioButtonClicksMacro411.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro411.TabIndex = 30
        Me.RadioButtonClicksMacro411.Text = "左"
        Me.RadioButtonClicksMacro411.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro413
        '
        Me.RadioButtonClicksMacro413.AutoSize = True
        Me.RadioButtonClicksMacro413.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro413.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksMacro413.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro413.Name = "RadioButtonClicksMacro413"
        Me.RadioButtonClicksMacro413.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro413.TabIndex = 32
        Me.RadioButtonClicksMacro413.Text = "右"
        Me.RadioButtonClicksMacro413.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro412
        '
        Me.RadioButtonClicksMacro412.AutoSize = True
        Me.RadioButtonClicksMacro412.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro412.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksMacro412.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro412.Name = "RadioButtonClicksMacro412"
        Me.RadioButtonClicksMacro412.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro412.TabIndex = 31
        Me.RadioButtonClicksMacro412.Text = "中"
        Me.RadioButtonClicksMacro412.UseVisualStyleBackColor = False
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(241, 56)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(149, 48)
        Me.Label231.TabIndex = 122
        Me.Label231.Text = "マクロ記録用画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "透明度を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：45"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 6
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro223, 5, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro222, 4, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro221, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro211, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro213, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonClicksMacro212, 1, 0)
        Me.TableLayoutPanel15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
