Partial Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ButtonEx_002E
        '
        Me.ButtonEx_002E.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_002E.Name = "ButtonEx_002E"
        Me.ButtonEx_002E.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_002E.TabIndex = 44
        Me.ButtonEx_002E.Text = "."
        Me.ToolTip1.SetToolTip(Me.ButtonEx_002E, "U+002E　ピリオド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Full Stop")
        Me.ButtonEx_002E.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Location = New System.Drawing.Point(243, 1)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(130, 27)
        Me.Label56.TabIndex = 66
        Me.Label56.Text = "One Dot Leader"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label56, "U+2024 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "One Dot Leader")
        '
        'ButtonEx_2024
        '
        Me.ButtonEx_2024.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2024.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2024.Location = New System.Drawing.Point(189, 1)
        Me.ButtonEx_2024.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2024.Name = "ButtonEx_2024"
        Me.ButtonEx_2024.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2024.TabIndex = 59
        Me.ButtonEx_2024.Text = "․"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2024, "U+2024 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "One Dot Leader")
        Me.ButtonEx_2024.UseVisualStyleBackColor = True
        '
        'ButtonEx_2022
        '
        Me.ButtonEx_2022.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2022.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2022.Location = New System.Drawing.Point(1, 29)
        Me.ButtonEx_2022.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2022.Name = "ButtonEx_2022"
        Me.ButtonEx_2022.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2022.TabIndex = 60
        Me.ButtonEx_2022.Text = "•"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2022, "U+2022　ビュレット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bullet")
        Me.ButtonEx_2022.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Location = New System.Drawing.Point(55, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(130, 27)
        Me.Label57.TabIndex = 67
        Me.Label57.Text = "Bullet"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label57, "U+2022　ビュレット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bullet")
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(753, 113)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "　結合記号　"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 8
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label58, 7, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label59, 7, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label60, 7, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label61, 7, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0333, 6, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_033F, 6, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_309A, 6, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_3099, 6, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label62, 5, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label63, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label64, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label65, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0332, 4, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0338, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0305, 4, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_20E5, 4, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label66, 3, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label67, 3, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label68, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label69, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label70, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_035F, 2, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_035E, 2, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0308, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0331, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0304, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label71, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0302, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label72, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0306, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.ButtonEx_0307, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label73, 1, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel10.TabIndex = 32
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Location = New System.Drawing.Point(609, 85)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(140, 27)
        Me.Label58.TabIndex = 86
        Me.Label58.Text = "Combining Double Low Line"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label58, "U+0333 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Low Line")
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Location = New System.Drawing.Point(609, 57)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(140, 27)
        Me.Label59.TabIndex = 85
        Me.Label59.Text = "Combining Double Overline"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label59, "U+033F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Overline")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Location = New System.Drawing.Point(609, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(140, 27)
        Me.Label60.TabIndex = 84
        Me.Label60.Text = "Combining Katakana-Hiragana Semi-Voiced Sound Mark"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label60, "U+309A　半濁点（結合用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Katakana-Hiragana Semi-Voice" & _
                "d Sound Mark")
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Location = New System.Drawing.Point(609, 1)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(140, 27)
        Me.Label61.TabIndex = 83
        Me.Label61.Text = "Combining Katakana-Hiragana Voiced Sound Mark"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label61, "U+3099　濁点（結合用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Katakana-Hiragana Voiced Sou" & _
                "nd Mark")
        '
        'ButtonEx_0333
        '
        Me.ButtonEx_0333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0333.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0333.Location = New System.Drawing.Point(565, 85)
        Me.ButtonEx_0333.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0333.Name = "ButtonEx_0333"
        Me.ButtonEx_0333.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0333.TabIndex = 82
        Me.ButtonEx_0333.Text = " ̳"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0333, "U+0333 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Low Line")
        Me.ButtonEx_0333.UseVisualStyleBackColor = True
        '
        'ButtonEx_033F
        '
        Me.ButtonEx_033F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_033F.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_033F.Location = New System.Drawing.Point(565, 57)
        Me.ButtonEx_033F.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_033F.Name = "ButtonEx_033F"
        Me.ButtonEx_033F.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_033F.TabIndex = 81
        Me.ButtonEx_033F.Text = " ̿"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_033F, "U+033F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Overline")
        Me.ButtonEx_033F.UseVisualStyleBackColor = True
        '
        'ButtonEx_309A
        '
        Me.ButtonEx_309A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_309A.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_309A.Location = New System.Drawing.Point(565, 29)
        Me.ButtonEx_309A.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_309A.Name = "ButtonEx_309A"
        Me.ButtonEx_309A.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_309A.TabIndex = 80
        Me.ButtonEx_309A.Text = " ゚"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_309A, "U+309A　半濁点（結合用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Katakana-Hiragana Semi-Voiced Sound " & _
                "Mark")
        Me.ButtonEx_309A.UseVisualStyleBackColor = True
        '
        'ButtonEx_3099
        '
        Me.ButtonEx_3099.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_3099.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_3099.Location = New System.Drawing.Point(565, 1)
        Me.ButtonEx_3099.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_3099.Name = "ButtonEx_3099"
        Me.ButtonEx_3099.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_3099.TabIndex = 79
        Me.ButtonEx_3099.Text = " ゙"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_3099, "U+3099　濁点（結合用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Katakana-Hiragana Voiced Sound Ma" & _
                "rk")
        Me.ButtonEx_3099.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Location = New System.Drawing.Point(421, 85)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(140, 27)
        Me.Label62.TabIndex = 78
        Me.Label62.Text = "Combining " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low Line"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label62, "U+0332 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Low Line")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Location = New System.Drawing.Point(421, 1)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(140, 27)
        Me.Label63.TabIndex = 77
        Me.Label63.Text = "Combining Long Solidus Overlay"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label63, "U+0338 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Long Solidus Overlay")
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label64.Location = New System.Drawing.Point(421, 57)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(140, 27)
        Me.Label64.TabIndex = 76
        Me.Label64.Text = "Combining Overline"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label64, "U+0305 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Overline")
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Location = New System.Drawing.Point(421, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(140, 27)
        Me.Label65.TabIndex = 75
        Me.Label65.Text = "Combining Reverse Solidus Overlay"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label65, "U+20E5 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Reverse Solidus Overlay")
        '
        'ButtonEx_0332
        '
        Me.ButtonEx_0332.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0332.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0332.Location = New System.Drawing.Point(377, 85)
        Me.ButtonEx_0332.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0332.Name = "ButtonEx_0332"
        Me.ButtonEx_0332.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0332.TabIndex = 74
        Me.ButtonEx_0332.Text = " ̲"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0332, "U+0332 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Low Line")
        Me.ButtonEx_0332.UseVisualStyleBackColor = True
        '
        'ButtonEx_0338
        '
        Me.ButtonEx_0338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0338.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0338.Location = New System.Drawing.Point(377, 1)
        Me.ButtonEx_0338.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0338.Name = "ButtonEx_0338"
        Me.ButtonEx_0338.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0338.TabIndex = 73
        Me.ButtonEx_0338.Text = " ̸"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0338, "U+0338 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Long Solidus Overlay")
        Me.ButtonEx_0338.UseVisualStyleBackColor = True
        '
        'ButtonEx_0305
        '
        Me.ButtonEx_0305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0305.Location = New System.Drawing.Point(377, 57)
        Me.ButtonEx_0305.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0305.Name = "ButtonEx_0305"
        Me.ButtonEx_0305.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0305.TabIndex = 72
        Me.ButtonEx_0305.Text = " ̅"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0305, "U+0305 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Overline")
        Me.ButtonEx_0305.UseVisualStyleBackColor = True
        '
        'ButtonEx_20E5
        '
        Me.ButtonEx_20E5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_20E5.Font = New System.Drawing.Font("Symbola", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_20E5.Location = New System.Drawing.Point(377, 29)
        Me.ButtonEx_20E5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_20E5.Name = "ButtonEx_20E5"
        Me.ButtonEx_20E5.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_20E5.TabIndex = 71
        Me.ButtonEx_20E5.Text = " ⃥"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_20E5, "U+20E5 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Reverse Solidus Overlay")
        Me.ButtonEx_20E5.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label66.Location = New System.Drawing.Point(233, 85)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(140, 27)
        Me.Label66.TabIndex = 70
        Me.Label66.Text = "Combining Double Macron Below"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label66, "U+035F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Macron Below")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Location = New System.Drawing.Point(233, 57)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(140, 27)
        Me.Label67.TabIndex = 69
        Me.Label67.Text = "Combining Double Macron"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label67, "U+035E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Macron")
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(233, 29)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(140, 27)
        Me.Label68.TabIndex = 68
        Me.Label68.Text = "Combining Diaeresis"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label68, "U+0308 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Diaeresis")
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Location = New System.Drawing.Point(45, 85)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(140, 27)
        Me.Label69.TabIndex = 65
        Me.Label69.Text = "Combining Macron Below"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label69, "U+0331 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Macron Below")
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label70.Location = New System.Drawing.Point(45, 57)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(140, 27)
        Me.Label70.TabIndex = 64
        Me.Label70.Text = "Combining Macron"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label70, "U+0304 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Macron")
        '
        'ButtonEx_035F
        '
        Me.ButtonEx_035F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_035F.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_035F.Location = New System.Drawing.Point(189, 85)
        Me.ButtonEx_035F.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_035F.Name = "ButtonEx_035F"
        Me.ButtonEx_035F.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_035F.TabIndex = 63
        Me.ButtonEx_035F.Text = " ͟"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_035F, "U+035F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Macron Below")
        Me.ButtonEx_035F.UseVisualStyleBackColor = True
        '
        'ButtonEx_035E
        '
        Me.ButtonEx_035E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_035E.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_035E.Location = New System.Drawing.Point(189, 57)
        Me.ButtonEx_035E.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_035E.Name = "ButtonEx_035E"
        Me.ButtonEx_035E.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_035E.TabIndex = 62
        Me.ButtonEx_035E.Text = " ͞"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_035E, "U+035E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Double Macron")
        Me.ButtonEx_035E.UseVisualStyleBackColor = True
        '
        'ButtonEx_0308
        '
        Me.ButtonEx_0308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0308.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0308.Location = New System.Drawing.Point(189, 29)
        Me.ButtonEx_0308.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0308.Name = "ButtonEx_0308"
        Me.ButtonEx_0308.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0308.TabIndex = 61
        Me.ButtonEx_0308.Text = " ̈"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0308, "U+0308 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Diaeresis")
        Me.ButtonEx_0308.UseVisualStyleBackColor = True
        '
        'ButtonEx_0331
        '
        Me.ButtonEx_0331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0331.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0331.Location = New System.Drawing.Point(1, 85)
        Me.ButtonEx_0331.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0331.Name = "ButtonEx_0331"
        Me.ButtonEx_0331.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0331.TabIndex = 58
        Me.ButtonEx_0331.Text = " ̱"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0331, "U+0331 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Macron Below")
        Me.ButtonEx_0331.UseVisualStyleBackColor = True
        '
        'ButtonEx_0304
        '
        Me.ButtonEx_0304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0304.Location = New System.Drawing.Point(1, 57)
        Me.ButtonEx_0304.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0304.Name = "ButtonEx_0304"
        Me.ButtonEx_0304.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0304.TabIndex = 57
        Me.ButtonEx_0304.Text = " ̄"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0304, "U+0304 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Macron")
        Me.ButtonEx_0304.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Location = New System.Drawing.Point(45, 1)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(140, 27)
        Me.Label71.TabIndex = 56
        Me.Label71.Text = "Combining Circumflex Accent"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label71, "U+0302 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Circumflex Accent")
        '
        'ButtonEx_0302
        '
        Me.ButtonEx_0302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0302.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEx_0302.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0302.Name = "ButtonEx_0302"
        Me.ButtonEx_0302.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0302.TabIndex = 44
        Me.ButtonEx_0302.Text = " ̂"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0302, "U+0302 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Circumflex Accent")
        Me.ButtonEx_0302.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Location = New System.Drawing.Point(233, 1)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(140, 27)
        Me.Label72.TabIndex = 66
        Me.Label72.Text = "Combining Breve"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label72, "U+0306 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Breve")
        '
        'ButtonEx_0306
        '
        Me.ButtonEx_0306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0306.Location = New System.Drawing.Point(189, 1)
        Me.ButtonEx_0306.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0306.Name = "ButtonEx_0306"
        Me.ButtonEx_0306.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0306.TabIndex = 59
        Me.ButtonEx_0306.Text = " ̆"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0306, "U+0306 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Breve")
        Me.ButtonEx_0306.UseVisualStyleBackColor = True
        '
        'ButtonEx_0307
        '
        Me.ButtonEx_0307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_0307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_0307.Location = New System.Drawing.Point(1, 29)
        Me.ButtonEx_0307.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_0307.Name = "ButtonEx_0307"
        Me.ButtonEx_0307.Size = New System.Drawing.Size(40, 27)
        Me.ButtonEx_0307.TabIndex = 60
        Me.ButtonEx_0307.Text = " ̇"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_0307, "U+0307 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Dot Above")
        Me.ButtonEx_0307.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(45, 29)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(140, 27)
        Me.Label73.TabIndex = 67
        Me.Label73.Text = "Combining Dot Above"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label73, "U+0307 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Combining Dot Above")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(753, 113)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "　接合・方向　"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 8
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel17, 6, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel16, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel15, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel14, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label76, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 4, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel13, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel4.SetColumnSpan(Me.TableLayoutPanel17, 2)
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonEx_RLM, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(681, 73)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel17, 2)
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(71, 39)
        Me.TableLayoutPanel17.TabIndex = 53
        '
        'ButtonEx_RLM
        '
        Me.ButtonEx_RLM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_RLM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_RLM.Location = New System.Drawing.Point(0, 0)
        Me.ButtonEx_RLM.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_RLM.Name = "ButtonEx_RLM"
        Me.ButtonEx_RLM.Size = New System.Drawing.Size(71, 39)
        Me.ButtonEx_RLM.TabIndex = 42
        Me.ButtonEx_RLM.Text = "RLM"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_RLM, "U+200F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Mark (RLM)")
        Me.ButtonEx_RLM.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel4.SetColumnSpan(Me.TableLayoutPanel16, 2)
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.ButtonEx_ALM, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(681, 1)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel16, 2)
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(71, 35)
        Me.TableLayoutPanel16.TabIndex = 52
        '
        'ButtonEx_ALM
        '
        Me.ButtonEx_ALM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_ALM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_ALM.Location = New System.Drawing.Point(0, 0)
        Me.ButtonEx_ALM.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_ALM.Name = "ButtonEx_ALM"
        Me.ButtonEx_ALM.Size = New System.Drawing.Size(71, 35)
        Me.ButtonEx_ALM.TabIndex = 47
        Me.ButtonEx_ALM.Text = "ALM"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_ALM, "U+061C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arabic Letter Mark (ALM)")
        Me.ButtonEx_ALM.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.ButtonEx_LRM, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(377, 37)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel15, 2)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(70, 35)
        Me.TableLayoutPanel15.TabIndex = 51
        '
        'ButtonEx_LRM
        '
        Me.ButtonEx_LRM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_LRM.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_LRM.Location = New System.Drawing.Point(0, 0)
        Me.ButtonEx_LRM.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_LRM.Name = "ButtonEx_LRM"
        Me.ButtonEx_LRM.Size = New System.Drawing.Size(70, 35)
        Me.ButtonEx_LRM.TabIndex = 40
        Me.ButtonEx_LRM.Text = "LRM"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_LRM, "U+200E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Mark (LRM)")
        Me.ButtonEx_LRM.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.ButtonEx_ZWNJ, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(1, 55)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel14, 3)
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(70, 57)
        Me.TableLayoutPanel14.TabIndex = 50
        '
        'ButtonEx_ZWNJ
        '
        Me.ButtonEx_ZWNJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_ZWNJ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_ZWNJ.Location = New System.Drawing.Point(0, 0)
        Me.ButtonEx_ZWNJ.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_ZWNJ.Name = "ButtonEx_ZWNJ"
        Me.ButtonEx_ZWNJ.Size = New System.Drawing.Size(70, 57)
        Me.ButtonEx_ZWNJ.TabIndex = 42
        Me.ButtonEx_ZWNJ.Text = "ZWNJ"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_ZWNJ, "U+200C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero Width Non Joiner (ZWNJ)")
        Me.ButtonEx_ZWNJ.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label76, 2)
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Location = New System.Drawing.Point(377, 1)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TableLayoutPanel4.SetRowSpan(Me.Label76, 2)
        Me.Label76.Size = New System.Drawing.Size(303, 35)
        Me.Label76.TabIndex = 46
        Me.Label76.Text = "Arabic Letter Mark"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label76, "U+061C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arabic letter mark (ALM)")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(72, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel4.SetRowSpan(Me.Label14, 3)
        Me.Label14.Size = New System.Drawing.Size(303, 53)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Zero Width Joiner"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label14, "U+200D " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero Width Joiner (ZWJ)")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(72, 55)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel4.SetRowSpan(Me.Label13, 3)
        Me.Label13.Size = New System.Drawing.Size(303, 57)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "Zero Width Non Joiner"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label13, "U+200C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero Width Non Joiner (ZWNJ)")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(448, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel4.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(304, 35)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Left-to-Right Mark"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "U+200E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left-to-Right Mark (LRM)")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(377, 73)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TableLayoutPanel4.SetRowSpan(Me.Label2, 2)
        Me.Label2.Size = New System.Drawing.Size(303, 39)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Right-to-Left Mark"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label2, "U+200F " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right-to-Left Mark (RLM)")
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.ButtonEx_ZWJ, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel4.SetRowSpan(Me.TableLayoutPanel13, 3)
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(70, 53)
        Me.TableLayoutPanel13.TabIndex = 48
        '
        'ButtonEx_ZWJ
        '
        Me.ButtonEx_ZWJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_ZWJ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_ZWJ.Location = New System.Drawing.Point(0, 0)
        Me.ButtonEx_ZWJ.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_ZWJ.Name = "ButtonEx_ZWJ"
        Me.ButtonEx_ZWJ.Size = New System.Drawing.Size(70, 53)
        Me.ButtonEx_ZWJ.TabIndex = 40
        Me.ButtonEx_ZWJ.Text = "ZWJ"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_ZWJ, "U+200D " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero Width Joiner (ZWJ)")
        Me.ButtonEx_ZWJ.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(753, 113)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "　双方向制御文字　"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 11
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label82, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label81, 9, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_FSI, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label80, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_PDI, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label79, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label78, 10, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_RLI, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_LRI, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label77, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_PDF, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_RLO, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonEx_LRO, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 4, 0)
    End Sub
End Class
