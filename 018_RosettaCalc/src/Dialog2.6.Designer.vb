Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_A, 0, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_8, 0, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_1, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_3, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_4, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_7, 0, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_5, 1, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_6, 0, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_2, 1, 3)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(511, 20)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 11
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(76, 230)
        Me.TableLayoutPanel13.TabIndex = 28
        '
        'RBkn7_L
        '
        Me.RBkn7_L.AutoSize = True
        Me.RBkn7_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn7_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_L.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_L.Location = New System.Drawing.Point(38, 85)
        Me.RBkn7_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_L.Name = "RBkn7_L"
        Me.RBkn7_L.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn7_L.Size = New System.Drawing.Size(37, 20)
        Me.RBkn7_L.TabIndex = 59
        Me.RBkn7_L.Text = "𠀁"
        Me.RBkn7_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_L.UseVisualStyleBackColor = False
        '
        'RBkn7_K
        '
        Me.RBkn7_K.AutoSize = True
        Me.RBkn7_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn7_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_K.Location = New System.Drawing.Point(1, 85)
        Me.RBkn7_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_K.Name = "RBkn7_K"
        Me.RBkn7_K.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn7_K.Size = New System.Drawing.Size(36, 20)
        Me.RBkn7_K.TabIndex = 58
        Me.RBkn7_K.Text = "㭍"
        Me.RBkn7_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_K.UseVisualStyleBackColor = False
        '
        'RBkn7_F
        '
        Me.RBkn7_F.AutoSize = True
        Me.RBkn7_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_F, 2)
        Me.RBkn7_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn7_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_F.Name = "RBkn7_F"
        Me.RBkn7_F.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_F.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_F.TabIndex = 57
        Me.RBkn7_F.Text = "𦉱"
        Me.RBkn7_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_F.UseVisualStyleBackColor = False
        '
        'RBkn7_0
        '
        Me.RBkn7_0.AutoSize = True
        Me.RBkn7_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_0, 2)
        Me.RBkn7_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn7_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn7_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_0.Name = "RBkn7_0"
        Me.RBkn7_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_0.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_0.TabIndex = 56
        Me.RBkn7_0.Text = "7"
        Me.RBkn7_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_0.UseVisualStyleBackColor = False
        '
        'RBkn7_C
        '
        Me.RBkn7_C.AutoSize = True
        Me.RBkn7_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_C, 2)
        Me.RBkn7_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn7_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_C.Name = "RBkn7_C"
        Me.RBkn7_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_C.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_C.TabIndex = 28
        Me.RBkn7_C.Text = "칠"
        Me.RBkn7_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_C.UseVisualStyleBackColor = False
        '
        'RBkn7_A
        '
        Me.RBkn7_A.AutoSize = True
        Me.RBkn7_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_A, 2)
        Me.RBkn7_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn7_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_A.Name = "RBkn7_A"
        Me.RBkn7_A.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_A.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_A.TabIndex = 27
        Me.RBkn7_A.Text = "〧"
        Me.RBkn7_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_A.UseVisualStyleBackColor = False
        '
        'RBkn7_8
        '
        Me.RBkn7_8.AutoSize = True
        Me.RBkn7_8.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_8, 2)
        Me.RBkn7_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn7_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_8.Name = "RBkn7_8"
        Me.RBkn7_8.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_8.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_8.TabIndex = 26
        Me.RBkn7_8.Text = "拐"
        Me.RBkn7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_8.UseVisualStyleBackColor = False
        '
        'RBkn7_1
        '
        Me.RBkn7_1.AutoSize = True
        Me.RBkn7_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn7_1.Checked = True
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_1, 2)
        Me.RBkn7_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn7_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_1.Name = "RBkn7_1"
        Me.RBkn7_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_1.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_1.TabIndex = 16
        Me.RBkn7_1.TabStop = True
        Me.RBkn7_1.Text = "七"
        Me.RBkn7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_1.UseVisualStyleBackColor = False
        '
        'RBkn7_3
        '
        Me.RBkn7_3.AutoSize = True
        Me.RBkn7_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn7_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn7_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_3.Name = "RBkn7_3"
        Me.RBkn7_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn7_3.Size = New System.Drawing.Size(36, 20)
        Me.RBkn7_3.TabIndex = 17
        Me.RBkn7_3.Text = "柒"
        Me.RBkn7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_3.UseVisualStyleBackColor = False
        '
        'RBkn7_4
        '
        Me.RBkn7_4.AutoSize = True
        Me.RBkn7_4.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_4, 2)
        Me.RBkn7_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkn7_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_4.Name = "RBkn7_4"
        Me.RBkn7_4.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_4.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_4.TabIndex = 20
        Me.RBkn7_4.Text = "質"
        Me.RBkn7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_4.UseVisualStyleBackColor = False
        '
        'RBkn7_7
        '
        Me.RBkn7_7.AutoSize = True
        Me.RBkn7_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel13.SetColumnSpan(Me.RBkn7_7, 2)
        Me.RBkn7_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn7_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_7.Name = "RBkn7_7"
        Me.RBkn7_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn7_7.Size = New System.Drawing.Size(74, 20)
        Me.RBkn7_7.TabIndex = 23
        Me.RBkn7_7.Text = "柒"
        Me.RBkn7_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_7.UseVisualStyleBackColor = False
        '
        'RBkn7_5
        '
        Me.RBkn7_5.AutoSize = True
        Me.RBkn7_5.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn7_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_5.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_5.Location = New System.Drawing.Point(38, 127)
        Me.RBkn7_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_5.Name = "RBkn7_5"
        Me.RBkn7_5.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn7_5.Size = New System.Drawing.Size(37, 20)
        Me.RBkn7_5.TabIndex = 24
        Me.RBkn7_5.Text = "漆"
        Me.RBkn7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_5.UseVisualStyleBackColor = False
        '
        'RBkn7_6
        '
        Me.RBkn7_6.AutoSize = True
        Me.RBkn7_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn7_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn7_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn7_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_6.Name = "RBkn7_6"
        Me.RBkn7_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn7_6.Size = New System.Drawing.Size(36, 20)
        Me.RBkn7_6.TabIndex = 25
        Me.RBkn7_6.Text = "柒"
        Me.RBkn7_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_6.UseVisualStyleBackColor = False
        '
        'RBkn7_2
        '
        Me.RBkn7_2.AutoSize = True
        Me.RBkn7_2.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn7_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn7_2.Location = New System.Drawing.Point(38, 64)
        Me.RBkn7_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn7_2.Name = "RBkn7_2"
        Me.RBkn7_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn7_2.Size = New System.Drawing.Size(37, 20)
        Me.RBkn7_2.TabIndex = 18
        Me.RBkn7_2.Text = "漆"
        Me.RBkn7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn7_2.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label24, 2)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(511, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 20)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "[ 7 ]"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label24, "なな、しち")
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_D, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_F, 0, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_0, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_A, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_C, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_8, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_6, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_1, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_3, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RBkn8_7, 0, 7)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(587, 20)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 11
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel11.TabIndex = 26
        '
        'RBkn8_D
        '
        Me.RBkn8_D.AutoSize = True
        Me.RBkn8_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkn8_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn8_D.Location = New System.Drawing.Point(1, 85)
        Me.RBkn8_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_D.Name = "RBkn8_D"
        Me.RBkn8_D.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_D.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_D.TabIndex = 59
        Me.RBkn8_D.Text = "파"
        Me.RBkn8_D.UseVisualStyleBackColor = False
        '
        'RBkn8_F
        '
        Me.RBkn8_F.AutoSize = True
        Me.RBkn8_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkn8_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn8_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn8_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_F.Name = "RBkn8_F"
        Me.RBkn8_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_F.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_F.TabIndex = 29
        Me.RBkn8_F.Text = "𠔭"
        Me.RBkn8_F.UseVisualStyleBackColor = False
        '
        'RBkn8_0
        '
        Me.RBkn8_0.AutoSize = True
        Me.RBkn8_0.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn8_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn8_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn8_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn8_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_0.Name = "RBkn8_0"
        Me.RBkn8_0.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_0.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_0.TabIndex = 28
        Me.RBkn8_0.Text = "8"
        Me.RBkn8_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn8_0.UseVisualStyleBackColor = False
        '
        'RBkn8_A
        '
        Me.RBkn8_A.AutoSize = True
        Me.RBkn8_A.BackColor = System.Drawing.Color.Plum
        Me.RBkn8_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn8_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn8_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_A.Name = "RBkn8_A"
        Me.RBkn8_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_A.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_A.TabIndex = 27
        Me.RBkn8_A.Text = "〨"
        Me.RBkn8_A.UseVisualStyleBackColor = False
        '
        'RBkn8_C
        '
        Me.RBkn8_C.AutoSize = True
        Me.RBkn8_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkn8_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn8_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn8_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_C.Name = "RBkn8_C"
        Me.RBkn8_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_C.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_C.TabIndex = 26
        Me.RBkn8_C.Text = "팔"
        Me.RBkn8_C.UseVisualStyleBackColor = False
        '
        'RBkn8_8
        '
        Me.RBkn8_8.AutoSize = True
        Me.RBkn8_8.BackColor = System.Drawing.Color.Silver
        Me.RBkn8_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn8_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn8_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_8.Name = "RBkn8_8"
        Me.RBkn8_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_8.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_8.TabIndex = 25
        Me.RBkn8_8.Text = "杯"
        Me.RBkn8_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn8_8.UseVisualStyleBackColor = False
        '
        'RBkn8_6
        '
        Me.RBkn8_6.AutoSize = True
        Me.RBkn8_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn8_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn8_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn8_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_6.Name = "RBkn8_6"
        Me.RBkn8_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_6.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_6.TabIndex = 24
        Me.RBkn8_6.Text = "捌"
        Me.RBkn8_6.UseVisualStyleBackColor = False
        '
        'RBkn8_1
        '
        Me.RBkn8_1.AutoSize = True
        Me.RBkn8_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn8_1.Checked = True
        Me.RBkn8_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn8_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn8_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_1.Name = "RBkn8_1"
        Me.RBkn8_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_1.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_1.TabIndex = 16
        Me.RBkn8_1.TabStop = True
        Me.RBkn8_1.Text = "八"
        Me.RBkn8_1.UseVisualStyleBackColor = False
        '
        'RBkn8_3
        '
        Me.RBkn8_3.AutoSize = True
        Me.RBkn8_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn8_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn8_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn8_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_3.Name = "RBkn8_3"
        Me.RBkn8_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_3.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_3.TabIndex = 17
        Me.RBkn8_3.Text = "捌"
        Me.RBkn8_3.UseVisualStyleBackColor = False
        '
        'RBkn8_7
        '
        Me.RBkn8_7.AutoSize = True
        Me.RBkn8_7.BackColor = System.Drawing.Color.Tomato
        Me.RBkn8_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn8_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn8_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn8_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn8_7.Name = "RBkn8_7"
        Me.RBkn8_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn8_7.Size = New System.Drawing.Size(39, 20)
        Me.RBkn8_7.TabIndex = 23
        Me.RBkn8_7.Text = "捌"
        Me.RBkn8_7.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(587, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 20)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "[ 8 ]"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label25, "はち")
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_H, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_G, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_F, 0, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_E, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_0, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_D, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_A, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_C, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_8, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_6, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.RBkn0_7, 0, 7)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 11
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(82, 230)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'RBkn0_H
        '
        Me.RBkn0_H.AutoSize = True
        Me.RBkn0_H.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_H, 2)
        Me.RBkn0_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_H.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_H.Location = New System.Drawing.Point(1, 85)
        Me.RBkn0_H.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_H.Name = "RBkn0_H"
        Me.RBkn0_H.Padding = New System.Windows.Forms.Padding(2, 0, 13, 0)
        Me.RBkn0_H.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_H.TabIndex = 57
        Me.RBkn0_H.Text = "環"
        Me.RBkn0_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_H.UseVisualStyleBackColor = False
        '
        'RBkn0_G
        '
        Me.RBkn0_G.AutoSize = True
        Me.RBkn0_G.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_G, 2)
        Me.RBkn0_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_G.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_G.Location = New System.Drawing.Point(1, 43)
        Me.RBkn0_G.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_G.Name = "RBkn0_G"
        Me.RBkn0_G.Padding = New System.Windows.Forms.Padding(2, 0, 13, 0)
        Me.RBkn0_G.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_G.TabIndex = 33
        Me.RBkn0_G.Text = "空"
        Me.RBkn0_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_G.UseVisualStyleBackColor = False
        '
        'RBkn0_F
        '
        Me.RBkn0_F.AutoSize = True
        Me.RBkn0_F.BackColor = System.Drawing.Color.RoyalBlue
        Me.RBkn0_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn0_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_F.Name = "RBkn0_F"
        Me.RBkn0_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn0_F.Size = New System.Drawing.Size(39, 20)
        Me.RBkn0_F.TabIndex = 32
        Me.RBkn0_F.Text = "𥘶"
        Me.RBkn0_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_F.UseVisualStyleBackColor = False
        '
        'RBkn0_E
        '
        Me.RBkn0_E.AutoSize = True
        Me.RBkn0_E.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkn0_E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_E.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_E.Location = New System.Drawing.Point(41, 211)
        Me.RBkn0_E.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_E.Name = "RBkn0_E"
        Me.RBkn0_E.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn0_E.Size = New System.Drawing.Size(40, 20)
        Me.RBkn0_E.TabIndex = 31
        Me.RBkn0_E.Text = "령"
        Me.RBkn0_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_E.UseVisualStyleBackColor = False
        '
        'RBkn0_0
        '
        Me.RBkn0_0.AutoSize = True
        Me.RBkn0_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_0, 2)
        Me.RBkn0_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn0_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn0_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_0.Name = "RBkn0_0"
        Me.RBkn0_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_0.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_0.TabIndex = 30
        Me.RBkn0_0.Text = "0"
        Me.RBkn0_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_0.UseVisualStyleBackColor = False
        '
        'RBkn0_D
        '
        Me.RBkn0_D.AutoSize = True
        Me.RBkn0_D.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkn0_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_D.Location = New System.Drawing.Point(41, 190)
        Me.RBkn0_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_D.Name = "RBkn0_D"
        Me.RBkn0_D.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn0_D.Size = New System.Drawing.Size(40, 20)
        Me.RBkn0_D.TabIndex = 29
        Me.RBkn0_D.Text = "공"
        Me.RBkn0_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_D.UseVisualStyleBackColor = False
        '
        'RBkn0_A
        '
        Me.RBkn0_A.AutoSize = True
        Me.RBkn0_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_A, 2)
        Me.RBkn0_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn0_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_A.Name = "RBkn0_A"
        Me.RBkn0_A.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_A.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_A.TabIndex = 28
        Me.RBkn0_A.Text = "〇"
        Me.RBkn0_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_A.UseVisualStyleBackColor = False
        '
        'RBkn0_C
        '
        Me.RBkn0_C.AutoSize = True
        Me.RBkn0_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkn0_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn0_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_C.Name = "RBkn0_C"
        Me.RBkn0_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn0_C.Size = New System.Drawing.Size(39, 20)
        Me.RBkn0_C.TabIndex = 27
        Me.RBkn0_C.Text = "영"
        Me.RBkn0_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_C.UseVisualStyleBackColor = False
        '
        'RBkn0_8
        '
        Me.RBkn0_8.AutoSize = True
        Me.RBkn0_8.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_8, 2)
        Me.RBkn0_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn0_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_8.Name = "RBkn0_8"
        Me.RBkn0_8.Padding = New System.Windows.Forms.Padding(2, 0, 13, 0)
        Me.RBkn0_8.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_8.TabIndex = 26
        Me.RBkn0_8.Text = "洞"
        Me.RBkn0_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_8.UseVisualStyleBackColor = False
        '
        'RBkn0_6
        '
        Me.RBkn0_6.AutoSize = True
        Me.RBkn0_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_6, 2)
        Me.RBkn0_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn0_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_6.Name = "RBkn0_6"
        Me.RBkn0_6.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_6.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_6.TabIndex = 25
        Me.RBkn0_6.Text = "零"
        Me.RBkn0_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_6.UseVisualStyleBackColor = False
        '
        'RBkn0_3
        '
        Me.RBkn0_3.AutoSize = True
        Me.RBkn0_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_3, 2)
        Me.RBkn0_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn0_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_3.Name = "RBkn0_3"
        Me.RBkn0_3.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_3.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_3.TabIndex = 17
        Me.RBkn0_3.Text = "零"
        Me.RBkn0_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_3.UseVisualStyleBackColor = False
        '
        'RBkn0_1
        '
        Me.RBkn0_1.AutoSize = True
        Me.RBkn0_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn0_1.Checked = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_1, 2)
        Me.RBkn0_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn0_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn0_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_1.Name = "RBkn0_1"
        Me.RBkn0_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_1.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_1.TabIndex = 16
        Me.RBkn0_1.TabStop = True
        Me.RBkn0_1.Text = "〇"
        Me.RBkn0_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_1.UseVisualStyleBackColor = False
        '
        'RBkn0_7
        '
        Me.RBkn0_7.AutoSize = True
        Me.RBkn0_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel4.SetColumnSpan(Me.RBkn0_7, 2)
        Me.RBkn0_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn0_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn0_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn0_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn0_7.Name = "RBkn0_7"
        Me.RBkn0_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn0_7.Size = New System.Drawing.Size(80, 20)
        Me.RBkn0_7.TabIndex = 23
        Me.RBkn0_7.Text = "零"
        Me.RBkn0_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn0_7.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(628, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(42, 20)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "[ 9 ]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label26, "きゅう、く")
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label20, 2)
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(234, 0)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 20)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "[ 3 ]"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label20, "さん")
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.ColumnCount = 16
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.5!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.5!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.75!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.75!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.5!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.5!))
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel72, 14, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel71, 13, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel70, 12, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label110, 14, 0)
    End Sub

End Class
