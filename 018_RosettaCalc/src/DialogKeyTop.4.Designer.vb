Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'RBxx78
        '
        Me.RBxx78.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx78.Name = "RBxx78"
        Me.RBxx78.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx78.Size = New System.Drawing.Size(145, 20)
        Me.RBxx78.TabIndex = 1688
        Me.RBxx78.Text = "楔形数字"
        Me.ToolTip2.SetToolTip(Me.RBxx78, "Cuneiform numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx78, "")
        Me.RBxx78.UseVisualStyleBackColor = False
        '
        'RBxx42
        '
        Me.RBxx42.AutoSize = True
        Me.RBxx42.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBxx42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx42.Location = New System.Drawing.Point(1, 2317)
        Me.RBxx42.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx42.Name = "RBxx42"
        Me.RBxx42.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx42.Size = New System.Drawing.Size(145, 20)
        Me.RBxx42.TabIndex = 1204
        Me.RBxx42.Text = "楔形数字"
        Me.ToolTip2.SetToolTip(Me.RBxx42, "Cuneiform numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx42, "")
        Me.RBxx42.UseVisualStyleBackColor = False
        '
        'RBxx43
        '
        Me.RBxx43.AutoSize = True
        Me.RBxx43.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBxx43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx43.Location = New System.Drawing.Point(1, 1960)
        Me.RBxx43.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx43.Name = "RBxx43"
        Me.RBxx43.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx43.Size = New System.Drawing.Size(145, 20)
        Me.RBxx43.TabIndex = 1215
        Me.RBxx43.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx43, "Egyptians : numerals of Egyptian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hieratic 1)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx43, "")
        Me.RBxx43.UseVisualStyleBackColor = False
        '
        'RBxx44
        '
        Me.RBxx44.AutoSize = True
        Me.RBxx44.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBxx44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx44.Location = New System.Drawing.Point(1, 1981)
        Me.RBxx44.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx44.Name = "RBxx44"
        Me.RBxx44.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx44.Size = New System.Drawing.Size(145, 20)
        Me.RBxx44.TabIndex = 1216
        Me.RBxx44.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx44, "Egyptians : numerals of Egyptian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hieratic 2)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx44, "")
        Me.RBxx44.UseVisualStyleBackColor = False
        '
        'RBxx45
        '
        Me.RBxx45.AutoSize = True
        Me.RBxx45.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBxx45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx45.Location = New System.Drawing.Point(1, 2002)
        Me.RBxx45.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx45.Name = "RBxx45"
        Me.RBxx45.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx45.Size = New System.Drawing.Size(145, 20)
        Me.RBxx45.TabIndex = 1217
        Me.RBxx45.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx45, "Egyptians : numerals of Egyptian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Demotic)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx45, "")
        Me.RBxx45.UseVisualStyleBackColor = False
        '
        'RBxx46
        '
        Me.RBxx46.AutoSize = True
        Me.RBxx46.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBxx46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx46.Location = New System.Drawing.Point(1, 2023)
        Me.RBxx46.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx46.Name = "RBxx46"
        Me.RBxx46.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx46.Size = New System.Drawing.Size(145, 20)
        Me.RBxx46.TabIndex = 1218
        Me.RBxx46.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx46, "Egyptians : numerals of Egyptian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Meroitic 1)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx46, "")
        Me.RBxx46.UseVisualStyleBackColor = False
        '
        'RBxx48
        '
        Me.RBxx48.AutoSize = True
        Me.RBxx48.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx48.Location = New System.Drawing.Point(1, 2485)
        Me.RBxx48.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx48.Name = "RBxx48"
        Me.RBxx48.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx48.Size = New System.Drawing.Size(145, 20)
        Me.RBxx48.TabIndex = 1271
        Me.RBxx48.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx48, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フェニキ" &
                "ア数字 (Phoenician)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx48, "")
        Me.RBxx48.UseVisualStyleBackColor = False
        '
        'RBxx64
        '
        Me.RBxx64.AutoSize = True
        Me.RBxx64.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx64.Location = New System.Drawing.Point(1, 2170)
        Me.RBxx64.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx64.Name = "RBxx64"
        Me.RBxx64.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx64.Size = New System.Drawing.Size(145, 20)
        Me.RBxx64.TabIndex = 1287
        Me.RBxx64.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx64, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Rumi)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx64, "")
        Me.RBxx64.UseVisualStyleBackColor = False
        '
        'RBxx65
        '
        Me.RBxx65.AutoSize = True
        Me.RBxx65.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx65.Location = New System.Drawing.Point(1, 2191)
        Me.RBxx65.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx65.Name = "RBxx65"
        Me.RBxx65.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx65.Size = New System.Drawing.Size(145, 20)
        Me.RBxx65.TabIndex = 1288
        Me.RBxx65.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx65, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Arabic-Rwmy)【外" &
                "字】")
        Me.ToolTip1.SetToolTip(Me.RBxx65, "")
        Me.RBxx65.UseVisualStyleBackColor = False
        '
        'RBxx70
        '
        Me.RBxx70.AutoSize = True
        Me.RBxx70.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx70.Location = New System.Drawing.Point(1, 2716)
        Me.RBxx70.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx70.Name = "RBxx70"
        Me.RBxx70.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx70.Size = New System.Drawing.Size(145, 20)
        Me.RBxx70.TabIndex = 1293
        Me.RBxx70.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx70, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(B" &
                "rahmi Numbers)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx70, "")
        Me.RBxx70.UseVisualStyleBackColor = False
        '
        'RBxx49
        '
        Me.RBxx49.AutoSize = True
        Me.RBxx49.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx49.Location = New System.Drawing.Point(1, 2506)
        Me.RBxx49.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx49.Name = "RBxx49"
        Me.RBxx49.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx49.Size = New System.Drawing.Size(145, 20)
        Me.RBxx49.TabIndex = 1272
        Me.RBxx49.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx49, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帝国ア" &
                "ラム数字 (Imperial Aramaic)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx49, "")
        Me.RBxx49.UseVisualStyleBackColor = False
        '
        'RBxx50
        '
        Me.RBxx50.AutoSize = True
        Me.RBxx50.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx50.Location = New System.Drawing.Point(1, 2548)
        Me.RBxx50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx50.Name = "RBxx50"
        Me.RBxx50.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx50.Size = New System.Drawing.Size(145, 20)
        Me.RBxx50.TabIndex = 1273
        Me.RBxx50.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx50, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "碑文パフ" &
                "ラヴィー数字 (Inscriptional Pahlavi)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx50, "")
        Me.RBxx50.UseVisualStyleBackColor = False
        '
        'RBxx51
        '
        Me.RBxx51.AutoSize = True
        Me.RBxx51.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx51.Location = New System.Drawing.Point(1, 2527)
        Me.RBxx51.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx51.Name = "RBxx51"
        Me.RBxx51.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx51.Size = New System.Drawing.Size(145, 20)
        Me.RBxx51.TabIndex = 1274
        Me.RBxx51.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx51, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "碑文パルテ" &
                "ィア数字 (Inscriptional Parthian)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx51, "")
        Me.RBxx51.UseVisualStyleBackColor = False
        '
        'RBxx68
        '
        Me.RBxx68.AutoSize = True
        Me.RBxx68.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx68.Location = New System.Drawing.Point(1, 2590)
        Me.RBxx68.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx68.Name = "RBxx68"
        Me.RBxx68.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx68.Size = New System.Drawing.Size(145, 20)
        Me.RBxx68.TabIndex = 1291
        Me.RBxx68.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx68, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カロー" &
                "シュティー数字 (Kharosthi)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx68, "")
        Me.RBxx68.UseVisualStyleBackColor = False
        '
        'RBxx72
        '
        Me.RBxx72.AutoSize = True
        Me.RBxx72.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx72.Location = New System.Drawing.Point(1, 2737)
        Me.RBxx72.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx72.Name = "RBxx72"
        Me.RBxx72.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx72.Size = New System.Drawing.Size(145, 20)
        Me.RBxx72.TabIndex = 1534
        Me.RBxx72.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx72, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Brahmi " &
                "Digits)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx72, "")
        Me.RBxx72.UseVisualStyleBackColor = False
        '
        'RBxx79
        '
        Me.RBxx79.AutoSize = True
        Me.RBxx79.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RBxx79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx79.Location = New System.Drawing.Point(1, 2338)
        Me.RBxx79.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx79.Name = "RBxx79"
        Me.RBxx79.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx79.Size = New System.Drawing.Size(145, 20)
        Me.RBxx79.TabIndex = 1699
        Me.RBxx79.Text = "古代ペルシア数字"
        Me.ToolTip2.SetToolTip(Me.RBxx79, "Old Percian numerals")
        Me.ToolTip1.SetToolTip(Me.RBxx79, "𐏑 𐏒 𐏒𐏑 𐏒𐏒 𐏒𐏒𐏑 𐏒𐏒𐏒 𐏒𐏒𐏒𐏑 𐏒𐏒𐏒𐏒 𐏒𐏒𐏒𐏒𐏑")
        Me.RBxx79.UseVisualStyleBackColor = False
        '
        'RBxx80
        '
        Me.RBxx80.AutoSize = True
        Me.RBxx80.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RBxx80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx80.Location = New System.Drawing.Point(1, 2359)
        Me.RBxx80.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx80.Name = "RBxx80"
        Me.RBxx80.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx80.Size = New System.Drawing.Size(145, 20)
        Me.RBxx80.TabIndex = 1700
        Me.RBxx80.Text = "古代南アラビア数字"
        Me.ToolTip2.SetToolTip(Me.RBxx80, "Old South Arabian (Sabean) numerals")
        Me.ToolTip1.SetToolTip(Me.RBxx80, "")
        Me.RBxx80.UseVisualStyleBackColor = False
        '
        'RBxx83
        '
        Me.RBxx83.AutoSize = True
        Me.RBxx83.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx83.Location = New System.Drawing.Point(1, 2632)
        Me.RBxx83.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx83.Name = "RBxx83"
        Me.RBxx83.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx83.Size = New System.Drawing.Size(145, 20)
        Me.RBxx83.TabIndex = 1721
        Me.RBxx83.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx83, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ナバテア数" &
                "字 (Nabataean)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx83, "")
        Me.RBxx83.UseVisualStyleBackColor = False
        '
        'RBxx82
        '
        Me.RBxx82.AutoSize = True
        Me.RBxx82.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx82.Location = New System.Drawing.Point(1, 2611)
        Me.RBxx82.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx82.Name = "RBxx82"
        Me.RBxx82.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx82.Size = New System.Drawing.Size(145, 20)
        Me.RBxx82.TabIndex = 1722
        Me.RBxx82.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx82, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パルミラ" &
                "数字 (Palmyrene)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx82, "")
        Me.RBxx82.UseVisualStyleBackColor = False
        '
        'RBxx81
        '
        Me.RBxx81.AutoSize = True
        Me.RBxx81.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx81.Location = New System.Drawing.Point(1, 2569)
        Me.RBxx81.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx81.Name = "RBxx81"
        Me.RBxx81.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx81.Size = New System.Drawing.Size(145, 20)
        Me.RBxx81.TabIndex = 1723
        Me.RBxx81.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx81, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詩編パフ" &
                "ラヴィー数字 (Psalter Pahlavi)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx81, "")
        Me.RBxx81.UseVisualStyleBackColor = False
        '
        'RBxx84
        '
        Me.RBxx84.AutoSize = True
        Me.RBxx84.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx84.Location = New System.Drawing.Point(1, 2653)
        Me.RBxx84.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx84.Name = "RBxx84"
        Me.RBxx84.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx84.Size = New System.Drawing.Size(145, 20)
        Me.RBxx84.TabIndex = 1724
        Me.RBxx84.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx84, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ナバテア数" &
                "字-2 (Nabataean-2)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx84, "")
        Me.RBxx84.UseVisualStyleBackColor = False
        '
        'RBxx55
        '
        Me.RBxx55.AutoSize = True
        Me.RBxx55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx55.Location = New System.Drawing.Point(1, 3304)
        Me.RBxx55.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx55.Name = "RBxx55"
        Me.RBxx55.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx55.Size = New System.Drawing.Size(145, 20)
        Me.RBxx55.TabIndex = 1278
        Me.RBxx55.Text = "エトルリア系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx55, "Etruscans : numerals of Italic Etruscan style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(" &
                "Etruscan - Old Italic)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx55, "")
        Me.RBxx55.UseVisualStyleBackColor = False
        '
        'RBxx56
        '
        Me.RBxx56.AutoSize = True
        Me.RBxx56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx56.Location = New System.Drawing.Point(1, 3325)
        Me.RBxx56.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx56.Name = "RBxx56"
        Me.RBxx56.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx56.Size = New System.Drawing.Size(145, 20)
        Me.RBxx56.TabIndex = 1279
        Me.RBxx56.Text = "エトルリア系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx56, "Etruscans : numerals of Italic Etruscan style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(" &
                "Rovás - Magyar, Old Hangarian)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx56, "")
        Me.RBxx56.UseVisualStyleBackColor = False
        '
        'RBxx57
        '
        Me.RBxx57.AutoSize = True
        Me.RBxx57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx57.Location = New System.Drawing.Point(1, 3346)
        Me.RBxx57.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx57.Name = "RBxx57"
        Me.RBxx57.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx57.Size = New System.Drawing.Size(145, 20)
        Me.RBxx57.TabIndex = 1280
        Me.RBxx57.Text = "エトルリア系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx57, "Etruscans : numerals of Italic Etruscan style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(" &
                "Chuvash)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx57, "")
        Me.RBxx57.UseVisualStyleBackColor = False
        '
        'RBxx62
        '
        Me.RBxx62.AutoSize = True
        Me.RBxx62.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx62.Location = New System.Drawing.Point(1, 3241)
        Me.RBxx62.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx62.Name = "RBxx62"
        Me.RBxx62.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx62.Size = New System.Drawing.Size(145, 20)
        Me.RBxx62.TabIndex = 1285
        Me.RBxx62.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx62, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Horizontal 2)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx62, "")
        Me.RBxx62.UseVisualStyleBackColor = False
        '
        'RBxx63
        '
        Me.RBxx63.AutoSize = True
        Me.RBxx63.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx63.Location = New System.Drawing.Point(1, 3262)
        Me.RBxx63.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx63.Name = "RBxx63"
        Me.RBxx63.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx63.Size = New System.Drawing.Size(145, 20)
        Me.RBxx63.TabIndex = 1286
        Me.RBxx63.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx63, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Vertical 2)【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx63, "")
        Me.RBxx63.UseVisualStyleBackColor = False
        '
        'RBxx85
        '
        Me.RBxx85.AutoSize = True
        Me.RBxx85.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx85.Location = New System.Drawing.Point(1, 2422)
        Me.RBxx85.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx85.Name = "RBxx85"
        Me.RBxx85.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx85.Size = New System.Drawing.Size(145, 20)
        Me.RBxx85.TabIndex = 1765
        Me.RBxx85.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx85, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "碑文パルテ" &
                "ィア数字 (Inscriptional Parthian)")
        Me.ToolTip1.SetToolTip(Me.RBxx85, "𐭘 𐭙 𐭚 𐭛 𐭘𐭛 𐭙𐭛 𐭚𐭛 𐭛𐭛 𐭘𐭛𐭛")
        Me.RBxx85.UseVisualStyleBackColor = False
        '
        'RBxx86
        '
        Me.RBxx86.AutoSize = True
        Me.RBxx86.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx86.Location = New System.Drawing.Point(1, 2443)
        Me.RBxx86.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx86.Name = "RBxx86"
        Me.RBxx86.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx86.Size = New System.Drawing.Size(145, 20)
        Me.RBxx86.TabIndex = 1776
        Me.RBxx86.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx86, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "碑文パフ" &
                "ラヴィー数字 (Inscriptional Pahlavi)")
        Me.ToolTip1.SetToolTip(Me.RBxx86, "𐭸 𐭹 𐭺 𐭻 𐭸𐭻 𐭹𐭻 𐭺𐭻 𐭻𐭻 𐭸𐭻𐭻")
        Me.RBxx86.UseVisualStyleBackColor = False
        '
        'RBxx87
        '
        Me.RBxx87.AutoSize = True
        Me.RBxx87.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx87.Location = New System.Drawing.Point(1, 2758)
        Me.RBxx87.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx87.Name = "RBxx87"
        Me.RBxx87.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx87.Size = New System.Drawing.Size(145, 20)
        Me.RBxx87.TabIndex = 1787
        Me.RBxx87.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx87, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sinhal" &
                "a Illakkam : Numbers)【外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sri Lanka)")
        Me.ToolTip1.SetToolTip(Me.RBxx87, "")
        Me.RBxx87.UseVisualStyleBackColor = False
        '
        'RBxx39
        '
        Me.RBxx39.AutoSize = True
        Me.RBxx39.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBxx39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx39.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx39.Location = New System.Drawing.Point(1, 3430)
        Me.RBxx39.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx39.Name = "RBxx39"
        Me.RBxx39.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx39.Size = New System.Drawing.Size(145, 20)
        Me.RBxx39.TabIndex = 1171
        Me.RBxx39.Text = "マッピング"
        Me.ToolTip2.SetToolTip(Me.RBxx39, "mapping")
        Me.ToolTip1.SetToolTip(Me.RBxx39, "")
        Me.RBxx39.UseVisualStyleBackColor = False
        '
        'RBxL50
        '
        Me.RBxL50.AutoSize = True
        Me.RBxL50.BackColor = System.Drawing.Color.Silver
        Me.RBxL50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL50.Location = New System.Drawing.Point(1, 1177)
        Me.RBxL50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL50.Name = "RBxL50"
        Me.RBxL50.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL50.Size = New System.Drawing.Size(145, 20)
        Me.RBxL50.TabIndex = 54
        Me.RBxL50.Tag = "Sorang Sompeng digits (India)"
        Me.RBxL50.Text = "ソラング・ソンペング数字"
        Me.ToolTip2.SetToolTip(Me.RBxL50, "Sorang Sompeng digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL50, "【特定外字】（ロジックにて設定）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(57520) & " " & Global.Microsoft.VisualBasic.ChrW(57521) & " " & Global.Microsoft.VisualBasic.ChrW(57522) & " " & Global.Microsoft.VisualBasic.ChrW(57523) & " " & Global.Microsoft.VisualBasic.ChrW(57524) & " " & Global.Microsoft.VisualBasic.ChrW(57525) & " " & Global.Microsoft.VisualBasic.ChrW(57526) & " " & Global.Microsoft.VisualBasic.ChrW(57527) & " " & Global.Microsoft.VisualBasic.ChrW(57528) & " " & Global.Microsoft.VisualBasic.ChrW(57529) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𑃰 𑃱 𑃲 𑃳 𑃴 𑃵 𑃶 𑃷 𑃸 𑃹")
        Me.RBxL50.UseVisualStyleBackColor = False
        '
        'RBxx88
        '
        Me.RBxx88.AutoSize = True
        Me.RBxx88.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx88.Location = New System.Drawing.Point(1, 2779)
        Me.RBxx88.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx88.Name = "RBxx88"
        Me.RBxx88.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx88.Size = New System.Drawing.Size(145, 20)
        Me.RBxx88.TabIndex = 1789
        Me.RBxx88.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx88, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sinhal" &
                "a Lith Illakkam : Digits)【外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sri Lanka)")
        Me.ToolTip1.SetToolTip(Me.RBxx88, "")
        Me.RBxx88.UseVisualStyleBackColor = False
        '
        'RBxx89
        '
        Me.RBxx89.AutoSize = True
        Me.RBxx89.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.RBxx89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx89.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx89.Location = New System.Drawing.Point(1, 3052)
        Me.RBxx89.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx89.Name = "RBxx89"
        Me.RBxx89.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx89.Size = New System.Drawing.Size(145, 20)
        Me.RBxx89.TabIndex = 1809
        Me.RBxx89.Text = "ワラング・クシティ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx89, "Warang Citi numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx89, "")
        Me.RBxx89.UseVisualStyleBackColor = False
        '
        'RBxy00
        '
        Me.RBxy00.AutoSize = True
        Me.RBxy00.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy00.Location = New System.Drawing.Point(1, 2821)
        Me.RBxy00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy00.Name = "RBxy00"
        Me.RBxy00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy00.Size = New System.Drawing.Size(145, 20)
        Me.RBxy00.TabIndex = 1820
        Me.RBxy00.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy00, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(D" &
                "evanagari)")
        Me.ToolTip1.SetToolTip(Me.RBxy00, "ञ क ख ग घ ङ च छ ज झ")
        Me.RBxy00.UseVisualStyleBackColor = False
        '
        'RBxx91
        '
        Me.RBxx91.AutoSize = True
        Me.RBxx91.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBxx91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx91.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx91.Location = New System.Drawing.Point(1, 3094)
        Me.RBxx91.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx91.Name = "RBxx91"
        Me.RBxx91.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx91.Size = New System.Drawing.Size(145, 20)
        Me.RBxx91.TabIndex = 1831
        Me.RBxx91.Text = "メンデ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx91, "Mende Kikakui numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx91, "")
        Me.RBxx91.UseVisualStyleBackColor = False
        '
        'RBxy01
        '
        Me.RBxy01.AutoSize = True
        Me.RBxy01.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy01.Location = New System.Drawing.Point(1, 2842)
        Me.RBxy01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy01.Name = "RBxy01"
        Me.RBxy01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy01.Size = New System.Drawing.Size(145, 20)
        Me.RBxy01.TabIndex = 1842
        Me.RBxy01.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy01, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(B" &
                "engali)")
        Me.ToolTip1.SetToolTip(Me.RBxy01, "ঞ ক খ গ ঘ ঙ চ ছ জ ঝ")
        Me.RBxy01.UseVisualStyleBackColor = False
        '
        'RBxy02
        '
        Me.RBxy02.AutoSize = True
        Me.RBxy02.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy02.Location = New System.Drawing.Point(1, 2863)
        Me.RBxy02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy02.Name = "RBxy02"
        Me.RBxy02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy02.Size = New System.Drawing.Size(145, 20)
        Me.RBxy02.TabIndex = 1843
        Me.RBxy02.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy02, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(G" &
                "urmukhi)")
        Me.ToolTip1.SetToolTip(Me.RBxy02, "ਞ ਕ ਖ ਗ ਘ ਙ ਚ ਛ ਜ ਝ")
        Me.RBxy02.UseVisualStyleBackColor = False
        '
        'RBxy04
        '
        Me.RBxy04.AutoSize = True
        Me.RBxy04.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy04.Location = New System.Drawing.Point(1, 2905)
        Me.RBxy04.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy04.Name = "RBxy04"
        Me.RBxy04.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy04.Size = New System.Drawing.Size(145, 20)
        Me.RBxy04.TabIndex = 1844
        Me.RBxy04.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy04, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(O" &
                "riya)")
        Me.ToolTip1.SetToolTip(Me.RBxy04, "ଞ କ ଖ ଗ ଘ ଙ ଚ ଛ ଜ ଝ")
        Me.RBxy04.UseVisualStyleBackColor = False
        '
        'RBxy03
        '
        Me.RBxy03.AutoSize = True
        Me.RBxy03.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy03.Location = New System.Drawing.Point(1, 2884)
        Me.RBxy03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy03.Name = "RBxy03"
        Me.RBxy03.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy03.Size = New System.Drawing.Size(145, 20)
        Me.RBxy03.TabIndex = 1845
        Me.RBxy03.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy03, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(G" &
                "ujarati)")
        Me.ToolTip1.SetToolTip(Me.RBxy03, "ઞ ક ખ ગ ઘ ઙ ચ છ જ ઝ")
        Me.RBxy03.UseVisualStyleBackColor = False
        '
        'RBxy05
        '
        Me.RBxy05.AutoSize = True
        Me.RBxy05.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy05.Location = New System.Drawing.Point(1, 2926)
        Me.RBxy05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy05.Name = "RBxy05"
        Me.RBxy05.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy05.Size = New System.Drawing.Size(145, 20)
        Me.RBxy05.TabIndex = 1886
        Me.RBxy05.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy05, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(T" &
                "elugu)")
        Me.ToolTip1.SetToolTip(Me.RBxy05, "ఞ క ఖ గ ఘ ఙ చ ఛ జ ఝ")
        Me.RBxy05.UseVisualStyleBackColor = False
        '
        'RBxy06
        '
        Me.RBxy06.AutoSize = True
        Me.RBxy06.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy06.Location = New System.Drawing.Point(1, 2947)
        Me.RBxy06.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy06.Name = "RBxy06"
        Me.RBxy06.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy06.Size = New System.Drawing.Size(145, 20)
        Me.RBxy06.TabIndex = 1887
        Me.RBxy06.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy06, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(K" &
                "annada)")
        Me.ToolTip1.SetToolTip(Me.RBxy06, "ಞ ಕ ಖ ಗ ಘ ಙ ಚ ಛ ಜ ಝ")
        Me.RBxy06.UseVisualStyleBackColor = False
        '
        'RBxy07
        '
        Me.RBxy07.AutoSize = True
        Me.RBxy07.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy07.Location = New System.Drawing.Point(1, 2968)
        Me.RBxy07.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy07.Name = "RBxy07"
        Me.RBxy07.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy07.Size = New System.Drawing.Size(145, 20)
        Me.RBxy07.TabIndex = 1888
        Me.RBxy07.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy07, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(M" &
                "alayalam)")
        Me.ToolTip1.SetToolTip(Me.RBxy07, "ഞ ക ഖ ഗ ഘ ങ ച ഛ ജ ഝ")
        Me.RBxy07.UseVisualStyleBackColor = False
        '
        'RBxy08
        '
        Me.RBxy08.AutoSize = True
        Me.RBxy08.BackColor = System.Drawing.Color.Moccasin
        Me.RBxy08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxy08.Location = New System.Drawing.Point(1, 2989)
        Me.RBxy08.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxy08.Name = "RBxy08"
        Me.RBxy08.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxy08.Size = New System.Drawing.Size(145, 20)
        Me.RBxy08.TabIndex = 1889
        Me.RBxy08.Text = "カタパヤーディ数字"
        Me.ToolTip2.SetToolTip(Me.RBxy08, "Kaṭapayādi numeration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(S" &
                "inhala)")
        Me.ToolTip1.SetToolTip(Me.RBxy08, "ඤ ක ඛ ග ඝ ඞ ච ඡ ජ ඣ")
        Me.RBxy08.UseVisualStyleBackColor = False
        '
        'RBxL65
        '
        Me.RBxL65.AutoSize = True
        Me.RBxL65.BackColor = System.Drawing.Color.Silver
        Me.RBxL65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL65.Location = New System.Drawing.Point(1, 1366)
        Me.RBxL65.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL65.Name = "RBxL65"
        Me.RBxL65.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL65.Size = New System.Drawing.Size(145, 20)
        Me.RBxL65.TabIndex = 1930
        Me.RBxL65.Tag = "Ahom digits (India)"
        Me.RBxL65.Text = "アーホム数字"
        Me.ToolTip2.SetToolTip(Me.RBxL65, "Ahom digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL65, "")
        Me.RBxL65.UseVisualStyleBackColor = False
        '
        'RBxx90
        '
        Me.RBxx90.AutoSize = True
        Me.RBxx90.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.RBxx90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx90.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx90.Location = New System.Drawing.Point(1, 3073)
        Me.RBxx90.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx90.Name = "RBxx90"
        Me.RBxx90.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx90.Size = New System.Drawing.Size(145, 20)
        Me.RBxx90.TabIndex = 1941
        Me.RBxx90.Text = "パハウ・フモン数字"
        Me.ToolTip2.SetToolTip(Me.RBxx90, "Pahawh Hmong numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx90, "")
        Me.RBxx90.UseVisualStyleBackColor = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 30000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 100
        Me.ToolTip2.UseAnimation = False
        Me.ToolTip2.UseFading = False
        '
        'Rbtn4
        '
        Me.Rbtn4.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn4.AutoSize = True
        Me.Rbtn4.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Rbtn4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rbtn4.FlatAppearance.BorderSize = 0
        Me.Rbtn4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Rbtn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Rbtn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rbtn4.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rbtn4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Rbtn4.Location = New System.Drawing.Point(215, 2)
        Me.Rbtn4.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn4.Name = "Rbtn4"
        Me.Rbtn4.Size = New System.Drawing.Size(46, 29)
        Me.Rbtn4.TabIndex = 3
        Me.Rbtn4.Text = ";"
        Me.Rbtn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Rbtn4, "セミコロン（半角）")
        Me.Rbtn4.UseVisualStyleBackColor = False
        '
        'Rbtn3
        '
        Me.Rbtn3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn3.AutoSize = True
        Me.Rbtn3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Rbtn3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rbtn3.FlatAppearance.BorderSize = 0
        Me.Rbtn3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Rbtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Rbtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rbtn3.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rbtn3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Rbtn3.Location = New System.Drawing.Point(165, 2)
        Me.Rbtn3.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn3.Name = "Rbtn3"
        Me.Rbtn3.Size = New System.Drawing.Size(46, 29)
        Me.Rbtn3.TabIndex = 2
        Me.Rbtn3.Text = ","
        Me.Rbtn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Rbtn3, "コンマ（半角）")
        Me.Rbtn3.UseVisualStyleBackColor = False
        '
        'Rbtn2
        '
        Me.Rbtn2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn2.AutoSize = True
        Me.Rbtn2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Rbtn2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rbtn2.FlatAppearance.BorderSize = 0
        Me.Rbtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Rbtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Rbtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rbtn2.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rbtn2.ForeColor = System.Drawing.Color.Gainsboro
        Me.Rbtn2.Location = New System.Drawing.Point(115, 2)
        Me.Rbtn2.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn2.Name = "Rbtn2"
        Me.Rbtn2.Size = New System.Drawing.Size(46, 29)
        Me.Rbtn2.TabIndex = 1
        Me.Rbtn2.Text = "."
        Me.Rbtn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Rbtn2, "ピリオド（半角）")
        Me.Rbtn2.UseVisualStyleBackColor = False
        '
        'Rbtn1
        '
        Me.Rbtn1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn1.AutoSize = True
        Me.Rbtn1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Rbtn1.Checked = True
        Me.Rbtn1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rbtn1.FlatAppearance.BorderSize = 0
        Me.Rbtn1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Rbtn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Rbtn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rbtn1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rbtn1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Rbtn1.Location = New System.Drawing.Point(65, 2)
        Me.Rbtn1.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn1.Name = "Rbtn1"
        Me.Rbtn1.Size = New System.Drawing.Size(46, 29)
        Me.Rbtn1.TabIndex = 0
        Me.Rbtn1.TabStop = True
        Me.Rbtn1.Text = "・"
        Me.Rbtn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Rbtn1, "中黒（全角）")
        Me.Rbtn1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 33)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "小数点"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label1, "小数点のボタン表面に表示される文字(記号)を選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択肢には「数字」ページでも見られる標準的な記号を候補にしていますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テンキートップ用には視認性を" &
                "考慮して文字を代用している場合もあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォントは数字キーと同じになります。")
        '
        'ButtonSelectionFontCopy
        '
        Me.ButtonSelectionFontCopy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSelectionFontCopy.Location = New System.Drawing.Point(152, 4)
        Me.ButtonSelectionFontCopy.Name = "ButtonSelectionFontCopy"
        Me.ButtonSelectionFontCopy.Size = New System.Drawing.Size(62, 27)
        Me.ButtonSelectionFontCopy.TabIndex = 53
        Me.ButtonSelectionFontCopy.Text = "フォント"
        Me.ToolTip2.SetToolTip(Me.ButtonSelectionFontCopy, "上段で選んだ数字のフォントを、下段の入力欄へ適用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入力欄の現在のフォントは、変更されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[0]～[9]の数字と小数点のテンキー" &
                "すべてに、同じフォントが適用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（個別のテンキーでフォントを変えるような設定は用意していません。）")
        Me.ButtonSelectionFontCopy.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label2, 3)

    End Sub
End Class
