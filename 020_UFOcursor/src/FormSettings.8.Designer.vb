Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'RadioButtonClicksArea621
        '
        Me.RadioButtonClicksArea621.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea621.TabIndex = 28
        Me.RadioButtonClicksArea621.Text = "左"
        Me.RadioButtonClicksArea621.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea611
        '
        Me.RadioButtonClicksArea611.AutoSize = True
        Me.RadioButtonClicksArea611.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea611.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea611.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea611.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea611.Name = "RadioButtonClicksArea611"
        Me.RadioButtonClicksArea611.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea611.TabIndex = 25
        Me.RadioButtonClicksArea611.Text = "左"
        Me.RadioButtonClicksArea611.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea613
        '
        Me.RadioButtonClicksArea613.AutoSize = True
        Me.RadioButtonClicksArea613.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea613.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea613.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea613.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea613.Name = "RadioButtonClicksArea613"
        Me.RadioButtonClicksArea613.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea613.TabIndex = 27
        Me.RadioButtonClicksArea613.Text = "右"
        Me.RadioButtonClicksArea613.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea612
        '
        Me.RadioButtonClicksArea612.AutoSize = True
        Me.RadioButtonClicksArea612.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea612.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea612.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea612.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea612.Name = "RadioButtonClicksArea612"
        Me.RadioButtonClicksArea612.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea612.TabIndex = 26
        Me.RadioButtonClicksArea612.Text = "中"
        Me.RadioButtonClicksArea612.UseVisualStyleBackColor = False
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.Location = New System.Drawing.Point(16, 199)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(129, 15)
        Me.Label254.TabIndex = 119
        Me.Label254.Text = "5.巡回マクロに移る"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.Location = New System.Drawing.Point(72, 124)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(299, 12)
        Me.Label252.TabIndex = 117
        Me.Label252.Text = "（スピード切替。移動中も切替可、高/中/低/超低速 の４速）"
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel22.ColumnCount = 7
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea500, 6, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea523, 5, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea522, 4, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea521, 3, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea511, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea513, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.RadioButtonClicksArea512, 1, 0)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(56, 137)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel22.TabIndex = 3
        '
        'RadioButtonClicksArea500
        '
        Me.RadioButtonClicksArea500.AutoSize = True
        Me.RadioButtonClicksArea500.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea500.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksArea500.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea500.Name = "RadioButtonClicksArea500"
        Me.RadioButtonClicksArea500.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksArea500.TabIndex = 17
        Me.RadioButtonClicksArea500.Text = "不要"
        Me.RadioButtonClicksArea500.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea523
        '
        Me.RadioButtonClicksArea523.AutoSize = True
        Me.RadioButtonClicksArea523.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea523.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea523.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea523.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksArea523.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea523.Name = "RadioButtonClicksArea523"
        Me.RadioButtonClicksArea523.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea523.TabIndex = 16
        Me.RadioButtonClicksArea523.Text = "右"
        Me.RadioButtonClicksArea523.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea522
        '
        Me.RadioButtonClicksArea522.AutoSize = True
        Me.RadioButtonClicksArea522.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea522.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea522.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea522.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksArea522.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea522.Name = "RadioButtonClicksArea522"
        Me.RadioButtonClicksArea522.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea522.TabIndex = 15
        Me.RadioButtonClicksArea522.Text = "中"
        Me.RadioButtonClicksArea522.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea521
        '
        Me.RadioButtonClicksArea521.AutoSize = True
        Me.RadioButtonClicksArea521.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea521.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea521.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea521.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksArea521.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea521.Name = "RadioButtonClicksArea521"
        Me.RadioButtonClicksArea521.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea521.TabIndex = 14
        Me.RadioButtonClicksArea521.Text = "左"
        Me.RadioButtonClicksArea521.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea511
        '
        Me.RadioButtonClicksArea511.AutoSize = True
        Me.RadioButtonClicksArea511.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea511.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea511.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea511.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea511.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea511.Name = "RadioButtonClicksArea511"
        Me.RadioButtonClicksArea511.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea511.TabIndex = 11
        Me.RadioButtonClicksArea511.Text = "左"
        Me.RadioButtonClicksArea511.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea513
        '
        Me.RadioButtonClicksArea513.AutoSize = True
        Me.RadioButtonClicksArea513.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea513.Checked = True
        Me.RadioButtonClicksArea513.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea513.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea513.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea513.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea513.Name = "RadioButtonClicksArea513"
        Me.RadioButtonClicksArea513.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea513.TabIndex = 13
        Me.RadioButtonClicksArea513.TabStop = True
        Me.RadioButtonClicksArea513.Text = "右"
        Me.RadioButtonClicksArea513.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea512
        '
        Me.RadioButtonClicksArea512.AutoSize = True
        Me.RadioButtonClicksArea512.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea512.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea512.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea512.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea512.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea512.Name = "RadioButtonClicksArea512"
        Me.RadioButtonClicksArea512.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea512.TabIndex = 12
        Me.RadioButtonClicksArea512.Text = "中"
        Me.RadioButtonClicksArea512.UseVisualStyleBackColor = False
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.Location = New System.Drawing.Point(16, 121)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(48, 15)
        Me.Label253.TabIndex = 115
        Me.Label253.Text = "3.変速"
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel19.ColumnCount = 3
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label248, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelClicksArea2, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelClicksArea1, 0, 0)
        Me.TableLayoutPanel19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(56, 18)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel19.TabIndex = 112
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.DarkGray
        Me.Label248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.Location = New System.Drawing.Point(259, 1)
        Me.Label248.Margin = New System.Windows.Forms.Padding(0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(51, 16)
        Me.Label248.TabIndex = 9
        Me.Label248.Text = "不要"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelClicksArea2
        '
        Me.LabelClicksArea2.AutoSize = True
        Me.LabelClicksArea2.BackColor = System.Drawing.Color.SandyBrown
        Me.LabelClicksArea2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelClicksArea2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelClicksArea2.Location = New System.Drawing.Point(130, 1)
        Me.LabelClicksArea2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelClicksArea2.Name = "LabelClicksArea2"
        Me.LabelClicksArea2.Size = New System.Drawing.Size(128, 16)
        Me.LabelClicksArea2.TabIndex = 8
        Me.LabelClicksArea2.Text = "ダブルクリック"
        Me.LabelClicksArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelClicksArea1
        '
        Me.LabelClicksArea1.AutoSize = True
        Me.LabelClicksArea1.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelClicksArea1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelClicksArea1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelClicksArea1.Location = New System.Drawing.Point(1, 1)
        Me.LabelClicksArea1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelClicksArea1.Name = "LabelClicksArea1"
        Me.LabelClicksArea1.Size = New System.Drawing.Size(128, 16)
        Me.LabelClicksArea1.TabIndex = 7
        Me.LabelClicksArea1.Text = "１クリック"
        Me.LabelClicksArea1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.Location = New System.Drawing.Point(200, 241)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(171, 12)
        Me.Label214.TabIndex = 114
        Me.Label214.Text = "（設定画面＝この画面を表示する）"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.Location = New System.Drawing.Point(126, 85)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(245, 12)
        Me.Label213.TabIndex = 113
        Me.Label213.Text = "（選択予定域の表示枠の切り替わりを次へ進める）"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.Location = New System.Drawing.Point(116, 163)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(255, 12)
        Me.Label212.TabIndex = 112
        Me.Label212.Text = "（通常時／モード切替時(特定範囲) を交互に切替）"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(172, 46)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(199, 12)
        Me.Label211.TabIndex = 107
        Me.Label211.Text = "（現在表示中の選択予定域を選択する）"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 7
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea400, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea423, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea422, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea421, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea411, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea413, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonClicksArea412, 1, 0)
        Me.TableLayoutPanel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(56, 254)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel9.TabIndex = 6
        '
        'RadioButtonClicksArea400
        '
        Me.RadioButtonClicksArea400.AutoSize = True
        Me.RadioButtonClicksArea400.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea400.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksArea400.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea400.Name = "RadioButtonClicksArea400"
        Me.RadioButtonClicksArea400.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksArea400.TabIndex = 38
        Me.RadioButtonClicksArea400.Text = "不要"
        Me.RadioButtonClicksArea400.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea423
        '
        Me.RadioButtonClicksArea423.AutoSize = True
        Me.RadioButtonClicksArea423.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea423.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea423.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksArea423.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea423.Name = "RadioButtonClicksArea423"
        Me.RadioButtonClicksArea423.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea423.TabIndex = 37
        Me.RadioButtonClicksArea423.Text = "右"
        Me.RadioButtonClicksArea423.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea422
        '
        Me.RadioButtonClicksArea422.AutoSize = True
        Me.RadioButtonClicksArea422.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea422.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea422.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksArea422.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea422.Name = "RadioButtonClicksArea422"
        Me.RadioButtonClicksArea422.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea422.TabIndex = 36
        Me.RadioButtonClicksArea422.Text = "中"
        Me.RadioButtonClicksArea422.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea421
        '
        Me.RadioButtonClicksArea421.AutoSize = True
        Me.RadioButtonClicksArea421.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea421.Checked = True
        Me.RadioButtonClicksArea421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea421.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksArea421.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea421.Name = "RadioButtonClicksArea421"
        Me.RadioButtonClicksArea421.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea421.TabIndex = 35
        Me.RadioButtonClicksArea421.TabStop = True
        Me.RadioButtonClicksArea421.Text = "左"
        Me.RadioButtonClicksArea421.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea411
        '
        Me.RadioButtonClicksArea411.AutoSize = True
        Me.RadioButtonClicksArea411.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea411.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea411.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea411.Name = "RadioButtonClicksArea411"
        Me.RadioButtonClicksArea411.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea411.TabIndex = 32
        Me.RadioButtonClicksArea411.Text = "左"
        Me.RadioButtonClicksArea411.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea413
        '
        Me.RadioButtonClicksArea413.AutoSize = True
        Me.RadioButtonClicksArea413.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea413.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea413.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea413.Name = "RadioButtonClicksArea413"
        Me.RadioButtonClicksArea413.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea413.TabIndex = 34
        Me.RadioButtonClicksArea413.Text = "右"
        Me.RadioButtonClicksArea413.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea412
        '
        Me.RadioButtonClicksArea412.AutoSize = True
        Me.RadioButtonClicksArea412.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea412.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea412.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea412.Name = "RadioButtonClicksArea412"
        Me.RadioButtonClicksArea412.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea412.TabIndex = 33
        Me.RadioButtonClicksArea412.Text = "中"
        Me.RadioButtonClicksArea412.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 7
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea300, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea323, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea313, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea322, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea321, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea312, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButtonClicksArea311, 0, 0)
        Me.TableLayoutPanel8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(56, 98)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'RadioButtonClicksArea300
        '
        Me.RadioButtonClicksArea300.AutoSize = True
        Me.RadioButtonClicksArea300.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea300.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksArea300.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea300.Name = "RadioButtonClicksArea300"
        Me.RadioButtonClicksArea300.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksArea300.TabIndex = 10
        Me.RadioButtonClicksArea300.Text = "不要"
        Me.RadioButtonClicksArea300.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea323
        '
        Me.RadioButtonClicksArea323.AutoSize = True
        Me.RadioButtonClicksArea323.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea323.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksArea323.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea323.Name = "RadioButtonClicksArea323"
        Me.RadioButtonClicksArea323.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea323.TabIndex = 9
        Me.RadioButtonClicksArea323.Text = "右"
        Me.RadioButtonClicksArea323.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea313
        '
        Me.RadioButtonClicksArea313.AutoSize = True
        Me.RadioButtonClicksArea313.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea313.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea313.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea313.Name = "RadioButtonClicksArea313"
        Me.RadioButtonClicksArea313.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea313.TabIndex = 6
        Me.RadioButtonClicksArea313.Text = "右"
        Me.RadioButtonClicksArea313.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea322
        '
        Me.RadioButtonClicksArea322.AutoSize = True
        Me.RadioButtonClicksArea322.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea322.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksArea322.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea322.Name = "RadioButtonClicksArea322"
        Me.RadioButtonClicksArea322.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea322.TabIndex = 8
        Me.RadioButtonClicksArea322.Text = "中"
        Me.RadioButtonClicksArea322.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea321
        '
        Me.RadioButtonClicksArea321.AutoSize = True
        Me.RadioButtonClicksArea321.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea321.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksArea321.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea321.Name = "RadioButtonClicksArea321"
        Me.RadioButtonClicksArea321.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea321.TabIndex = 7
        Me.RadioButtonClicksArea321.Text = "左"
        Me.RadioButtonClicksArea321.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea312
        '
        Me.RadioButtonClicksArea312.AutoSize = True
        Me.RadioButtonClicksArea312.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea312.Checked = True
        Me.RadioButtonClicksArea312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea312.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea312.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea312.Name = "RadioButtonClicksArea312"
        Me.RadioButtonClicksArea312.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea312.TabIndex = 5
        Me.RadioButtonClicksArea312.TabStop = True
        Me.RadioButtonClicksArea312.Text = "中"
        Me.RadioButtonClicksArea312.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea311
        '
        Me.RadioButtonClicksArea311.AutoSize = True
        Me.RadioButtonClicksArea311.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea311.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea311.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea311.Name = "RadioButtonClicksArea311"
        Me.RadioButtonClicksArea311.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea311.TabIndex = 4
        Me.RadioButtonClicksArea311.Text = "左"
        Me.RadioButtonClicksArea311.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 7
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea200, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea223, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea222, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea221, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea211, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea213, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButtonClicksArea212, 1, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(56, 176)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel7.TabIndex = 4
        '
        'RadioButtonClicksArea200
        '
        Me.RadioButtonClicksArea200.AutoSize = True
        Me.RadioButtonClicksArea200.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea200.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksArea200.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea200.Name = "RadioButtonClicksArea200"
        Me.RadioButtonClicksArea200.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksArea200.TabIndex = 24
        Me.RadioButtonClicksArea200.Text = "不要"
        Me.RadioButtonClicksArea200.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea223
        '
        Me.RadioButtonClicksArea223.AutoSize = True
        Me.RadioButtonClicksArea223.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea223.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksArea223.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea223.Name = "RadioButtonClicksArea223"
        Me.RadioButtonClicksArea223.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea223.TabIndex = 23
        Me.RadioButtonClicksArea223.Text = "右"
        Me.RadioButtonClicksArea223.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea222
        '
        Me.RadioButtonClicksArea222.AutoSize = True
        Me.RadioButtonClicksArea222.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea222.Checked = True
        Me.RadioButtonClicksArea222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea222.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksArea222.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea222.Name = "RadioButtonClicksArea222"
        Me.RadioButtonClicksArea222.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea222.TabIndex = 22
        Me.RadioButtonClicksArea222.TabStop = True
        Me.RadioButtonClicksArea222.Text = "中"
        Me.RadioButtonClicksArea222.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea221
        '
        Me.RadioButtonClicksArea221.AutoSize = True
        Me.RadioButtonClicksArea221.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea221.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksArea221.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea221.Name = "RadioButtonClicksArea221"
        Me.RadioButtonClicksArea221.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea221.TabIndex = 21
        Me.RadioButtonClicksArea221.Text = "左"
        Me.RadioButtonClicksArea221.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea211
        '
        Me.RadioButtonClicksArea211.AutoSize = True
        Me.RadioButtonClicksArea211.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea211.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea211.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea211.Name = "RadioButtonClicksArea211"
        Me.RadioButtonClicksArea211.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea211.TabIndex = 18
        Me.RadioButtonClicksArea211.Text = "左"
        Me.RadioButtonClicksArea211.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea213
        '
        Me.RadioButtonClicksArea213.AutoSize = True
        Me.RadioButtonClicksArea213.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea213.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea213.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea213.Name = "RadioButtonClicksArea213"
        Me.RadioButtonClicksArea213.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea213.TabIndex = 20
        Me.RadioButtonClicksArea213.Text = "右"
        Me.RadioButtonClicksArea213.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea212
        '
        Me.RadioButtonClicksArea212.AutoSize = True
        Me.RadioButtonClicksArea212.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea212.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea212.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea212.Name = "RadioButtonClicksArea212"
        Me.RadioButtonClicksArea212.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea212.TabIndex = 19
        Me.RadioButtonClicksArea212.Text = "中"
        Me.RadioButtonClicksArea212.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 7
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonDummyArea100, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonDummyArea123, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonClicksArea111, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonDummyArea122, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonClicksArea112, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonDummyArea121, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButtonClicksArea113, 2, 0)
        Me.TableLayoutPanel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(56, 59)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'RadioButtonDummyArea100
        '
        Me.RadioButtonDummyArea100.AutoSize = True
        Me.RadioButtonDummyArea100.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyArea100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyArea100.Enabled = False
        Me.RadioButtonDummyArea100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyArea100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonDummyArea100.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyArea100.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonDummyArea100.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyArea100.Name = "RadioButtonDummyArea100"
        Me.RadioButtonDummyArea100.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonDummyArea100.TabIndex = 6
        Me.RadioButtonDummyArea100.Text = "不要"
        Me.RadioButtonDummyArea100.UseVisualStyleBackColor = True
        '
        'RadioButtonDummyArea123
        '
        Me.RadioButtonDummyArea123.AutoSize = True
        Me.RadioButtonDummyArea123.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyArea123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyArea123.Enabled = False
        Me.RadioButtonDummyArea123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyArea123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonDummyArea123.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyArea123.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonDummyArea123.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyArea123.Name = "RadioButtonDummyArea123"
        Me.RadioButtonDummyArea123.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyArea123.TabIndex = 5
        Me.RadioButtonDummyArea123.Text = "右"
        Me.RadioButtonDummyArea123.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea111
        '
        Me.RadioButtonClicksArea111.AutoSize = True
        Me.RadioButtonClicksArea111.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea111.Checked = True
        Me.RadioButtonClicksArea111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea111.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksArea111.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea111.Name = "RadioButtonClicksArea111"
        Me.RadioButtonClicksArea111.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea111.TabIndex = 1
        Me.RadioButtonClicksArea111.TabStop = True
        Me.RadioButtonClicksArea111.Text = "左"
        Me.RadioButtonClicksArea111.UseVisualStyleBackColor = False
        '
        'RadioButtonDummyArea122
        '
        Me.RadioButtonDummyArea122.AutoSize = True
        Me.RadioButtonDummyArea122.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyArea122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyArea122.Enabled = False
        Me.RadioButtonDummyArea122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyArea122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonDummyArea122.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyArea122.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonDummyArea122.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyArea122.Name = "RadioButtonDummyArea122"
        Me.RadioButtonDummyArea122.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyArea122.TabIndex = 4
        Me.RadioButtonDummyArea122.Text = "中"
        Me.RadioButtonDummyArea122.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea112
        '
        Me.RadioButtonClicksArea112.AutoSize = True
        Me.RadioButtonClicksArea112.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea112.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksArea112.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea112.Name = "RadioButtonClicksArea112"
        Me.RadioButtonClicksArea112.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea112.TabIndex = 2
        Me.RadioButtonClicksArea112.Text = "中"
        Me.RadioButtonClicksArea112.UseVisualStyleBackColor = False
    End Sub

End Class
