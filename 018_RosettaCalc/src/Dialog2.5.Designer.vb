Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(158, 20)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 11
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(76, 230)
        Me.TableLayoutPanel6.TabIndex = 21
        '
        'RBkn2_L
        '
        Me.RBkn2_L.AutoSize = True
        Me.RBkn2_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn2_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_L.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_L.Location = New System.Drawing.Point(1, 106)
        Me.RBkn2_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_L.Name = "RBkn2_L"
        Me.RBkn2_L.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn2_L.Size = New System.Drawing.Size(36, 20)
        Me.RBkn2_L.TabIndex = 33
        Me.RBkn2_L.Text = "𢎐"
        Me.RBkn2_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_L.UseVisualStyleBackColor = False
        '
        'RBkn2_K
        '
        Me.RBkn2_K.AutoSize = True
        Me.RBkn2_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn2_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_K.Location = New System.Drawing.Point(38, 106)
        Me.RBkn2_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_K.Name = "RBkn2_K"
        Me.RBkn2_K.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn2_K.Size = New System.Drawing.Size(37, 20)
        Me.RBkn2_K.TabIndex = 32
        Me.RBkn2_K.Text = "㒃"
        Me.RBkn2_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_K.UseVisualStyleBackColor = False
        '
        'RBkn2_G
        '
        Me.RBkn2_G.AutoSize = True
        Me.RBkn2_G.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_G, 2)
        Me.RBkn2_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_G.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_G.Location = New System.Drawing.Point(1, 85)
        Me.RBkn2_G.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_G.Name = "RBkn2_G"
        Me.RBkn2_G.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn2_G.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_G.TabIndex = 31
        Me.RBkn2_G.Text = "雙"
        Me.RBkn2_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_G.UseVisualStyleBackColor = False
        '
        'RBkn2_F
        '
        Me.RBkn2_F.AutoSize = True
        Me.RBkn2_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_F, 2)
        Me.RBkn2_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn2_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_F.Name = "RBkn2_F"
        Me.RBkn2_F.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn2_F.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_F.TabIndex = 30
        Me.RBkn2_F.Text = "𠄩"
        Me.RBkn2_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_F.UseVisualStyleBackColor = False
        '
        'RBkn2_0
        '
        Me.RBkn2_0.AutoSize = True
        Me.RBkn2_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_0, 2)
        Me.RBkn2_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn2_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn2_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_0.Name = "RBkn2_0"
        Me.RBkn2_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn2_0.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_0.TabIndex = 29
        Me.RBkn2_0.Text = "2"
        Me.RBkn2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_0.UseVisualStyleBackColor = False
        '
        'RBkn2_C
        '
        Me.RBkn2_C.AutoSize = True
        Me.RBkn2_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_C, 2)
        Me.RBkn2_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn2_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_C.Name = "RBkn2_C"
        Me.RBkn2_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn2_C.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_C.TabIndex = 27
        Me.RBkn2_C.Text = "이"
        Me.RBkn2_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_C.UseVisualStyleBackColor = False
        '
        'RBkn2_A
        '
        Me.RBkn2_A.AutoSize = True
        Me.RBkn2_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_A, 2)
        Me.RBkn2_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn2_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_A.Name = "RBkn2_A"
        Me.RBkn2_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_A.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_A.TabIndex = 26
        Me.RBkn2_A.Text = "〢 / 二"
        Me.RBkn2_A.UseVisualStyleBackColor = False
        '
        'RBkn2_9
        '
        Me.RBkn2_9.AutoSize = True
        Me.RBkn2_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkn2_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_9.Location = New System.Drawing.Point(1, 148)
        Me.RBkn2_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_9.Name = "RBkn2_9"
        Me.RBkn2_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_9.Size = New System.Drawing.Size(36, 20)
        Me.RBkn2_9.TabIndex = 25
        Me.RBkn2_9.Text = "两"
        Me.RBkn2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_9.UseVisualStyleBackColor = False
        '
        'RBkn2_8
        '
        Me.RBkn2_8.AutoSize = True
        Me.RBkn2_8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkn2_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_8.Location = New System.Drawing.Point(1, 127)
        Me.RBkn2_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_8.Name = "RBkn2_8"
        Me.RBkn2_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_8.Size = New System.Drawing.Size(36, 20)
        Me.RBkn2_8.TabIndex = 24
        Me.RBkn2_8.Text = "兩"
        Me.RBkn2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_8.UseVisualStyleBackColor = False
        '
        'RBkn2_6
        '
        Me.RBkn2_6.AutoSize = True
        Me.RBkn2_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn2_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_6.Location = New System.Drawing.Point(38, 127)
        Me.RBkn2_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_6.Name = "RBkn2_6"
        Me.RBkn2_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_6.Size = New System.Drawing.Size(37, 20)
        Me.RBkn2_6.TabIndex = 23
        Me.RBkn2_6.Text = "貳"
        Me.RBkn2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_6.UseVisualStyleBackColor = False
        '
        'RBkn2_5
        '
        Me.RBkn2_5.AutoSize = True
        Me.RBkn2_5.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn2_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_5.Location = New System.Drawing.Point(38, 64)
        Me.RBkn2_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_5.Name = "RBkn2_5"
        Me.RBkn2_5.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_5.Size = New System.Drawing.Size(37, 20)
        Me.RBkn2_5.TabIndex = 21
        Me.RBkn2_5.Text = "貳"
        Me.RBkn2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_5.UseVisualStyleBackColor = False
        '
        'RBkn2_3
        '
        Me.RBkn2_3.AutoSize = True
        Me.RBkn2_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn2_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn2_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_3.Name = "RBkn2_3"
        Me.RBkn2_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_3.Size = New System.Drawing.Size(36, 20)
        Me.RBkn2_3.TabIndex = 18
        Me.RBkn2_3.Text = "貮"
        Me.RBkn2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_3.UseVisualStyleBackColor = False
        '
        'RBkn2_2
        '
        Me.RBkn2_2.AutoSize = True
        Me.RBkn2_2.BackColor = System.Drawing.Color.Yellow
        Me.RBkn2_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_2.Location = New System.Drawing.Point(1, 43)
        Me.RBkn2_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_2.Name = "RBkn2_2"
        Me.RBkn2_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_2.Size = New System.Drawing.Size(36, 20)
        Me.RBkn2_2.TabIndex = 17
        Me.RBkn2_2.Text = "弐"
        Me.RBkn2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_2.UseVisualStyleBackColor = False
        '
        'RBkn2_1
        '
        Me.RBkn2_1.AutoSize = True
        Me.RBkn2_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn2_1.Checked = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.RBkn2_1, 2)
        Me.RBkn2_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn2_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_1.Name = "RBkn2_1"
        Me.RBkn2_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn2_1.Size = New System.Drawing.Size(74, 20)
        Me.RBkn2_1.TabIndex = 16
        Me.RBkn2_1.TabStop = True
        Me.RBkn2_1.Text = "二"
        Me.RBkn2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_1.UseVisualStyleBackColor = False
        '
        'RBkn2_4
        '
        Me.RBkn2_4.AutoSize = True
        Me.RBkn2_4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBkn2_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn2_4.Location = New System.Drawing.Point(38, 43)
        Me.RBkn2_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_4.Name = "RBkn2_4"
        Me.RBkn2_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_4.Size = New System.Drawing.Size(37, 20)
        Me.RBkn2_4.TabIndex = 20
        Me.RBkn2_4.Text = "弍"
        Me.RBkn2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_4.UseVisualStyleBackColor = False
        '
        'RBkn2_7
        '
        Me.RBkn2_7.AutoSize = True
        Me.RBkn2_7.BackColor = System.Drawing.Color.Tomato
        Me.RBkn2_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn2_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn2_7.Location = New System.Drawing.Point(38, 148)
        Me.RBkn2_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn2_7.Name = "RBkn2_7"
        Me.RBkn2_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn2_7.Size = New System.Drawing.Size(37, 20)
        Me.RBkn2_7.TabIndex = 22
        Me.RBkn2_7.Text = "贰"
        Me.RBkn2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn2_7.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label19, 2)
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(158, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 20)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "[ 2 ]"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label19, "に")
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel7, 2)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_M, 0, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_L, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_O, 1, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_N, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_K, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_F, 0, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_0, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_A, 0, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_C, 0, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_8, 1, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_3, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_2, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_1, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_4, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_6, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.RBkn3_7, 0, 7)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(234, 20)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 11
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(82, 230)
        Me.TableLayoutPanel7.TabIndex = 22
        '
        'RBkn3_M
        '
        Me.RBkn3_M.AutoSize = True
        Me.RBkn3_M.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn3_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_M.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_M.Location = New System.Drawing.Point(1, 106)
        Me.RBkn3_M.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_M.Name = "RBkn3_M"
        Me.RBkn3_M.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_M.Size = New System.Drawing.Size(39, 20)
        Me.RBkn3_M.TabIndex = 35
        Me.RBkn3_M.Text = "𠬙"
        Me.RBkn3_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_M.UseVisualStyleBackColor = False
        '
        'RBkn3_L
        '
        Me.RBkn3_L.AutoSize = True
        Me.RBkn3_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn3_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_L.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_L.Location = New System.Drawing.Point(41, 106)
        Me.RBkn3_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_L.Name = "RBkn3_L"
        Me.RBkn3_L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_L.Size = New System.Drawing.Size(40, 20)
        Me.RBkn3_L.TabIndex = 34
        Me.RBkn3_L.Text = "𠫽"
        Me.RBkn3_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_L.UseVisualStyleBackColor = False
        '
        'RBkn3_O
        '
        Me.RBkn3_O.AutoSize = True
        Me.RBkn3_O.BackColor = System.Drawing.Color.RoyalBlue
        Me.RBkn3_O.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_O.Location = New System.Drawing.Point(41, 211)
        Me.RBkn3_O.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_O.Name = "RBkn3_O"
        Me.RBkn3_O.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_O.Size = New System.Drawing.Size(40, 20)
        Me.RBkn3_O.TabIndex = 33
        Me.RBkn3_O.Text = "𣬛"
        Me.RBkn3_O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_O.UseVisualStyleBackColor = False
        '
        'RBkn3_N
        '
        Me.RBkn3_N.AutoSize = True
        Me.RBkn3_N.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn3_N.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_N.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_N.Location = New System.Drawing.Point(41, 85)
        Me.RBkn3_N.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_N.Name = "RBkn3_N"
        Me.RBkn3_N.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_N.Size = New System.Drawing.Size(40, 20)
        Me.RBkn3_N.TabIndex = 30
        Me.RBkn3_N.Text = "𢦘"
        Me.RBkn3_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_N.UseVisualStyleBackColor = False
        '
        'RBkn3_K
        '
        Me.RBkn3_K.AutoSize = True
        Me.RBkn3_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn3_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_K.Location = New System.Drawing.Point(1, 85)
        Me.RBkn3_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_K.Name = "RBkn3_K"
        Me.RBkn3_K.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_K.Size = New System.Drawing.Size(39, 20)
        Me.RBkn3_K.TabIndex = 29
        Me.RBkn3_K.Text = "仨"
        Me.RBkn3_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_K.UseVisualStyleBackColor = False
        '
        'RBkn3_F
        '
        Me.RBkn3_F.AutoSize = True
        Me.RBkn3_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkn3_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn3_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_F.Name = "RBkn3_F"
        Me.RBkn3_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_F.Size = New System.Drawing.Size(39, 20)
        Me.RBkn3_F.TabIndex = 28
        Me.RBkn3_F.Text = "𠀧"
        Me.RBkn3_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_F.UseVisualStyleBackColor = False
        '
        'RBkn3_0
        '
        Me.RBkn3_0.AutoSize = True
        Me.RBkn3_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_0, 2)
        Me.RBkn3_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn3_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn3_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_0.Name = "RBkn3_0"
        Me.RBkn3_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn3_0.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_0.TabIndex = 27
        Me.RBkn3_0.Text = "3"
        Me.RBkn3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_0.UseVisualStyleBackColor = False
        '
        'RBkn3_A
        '
        Me.RBkn3_A.AutoSize = True
        Me.RBkn3_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_A, 2)
        Me.RBkn3_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn3_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_A.Name = "RBkn3_A"
        Me.RBkn3_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_A.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_A.TabIndex = 25
        Me.RBkn3_A.Text = "〣 / 三"
        Me.RBkn3_A.UseVisualStyleBackColor = False
        '
        'RBkn3_C
        '
        Me.RBkn3_C.AutoSize = True
        Me.RBkn3_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_C, 2)
        Me.RBkn3_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn3_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_C.Name = "RBkn3_C"
        Me.RBkn3_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn3_C.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_C.TabIndex = 24
        Me.RBkn3_C.Text = "삼"
        Me.RBkn3_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_C.UseVisualStyleBackColor = False
        '
        'RBkn3_8
        '
        Me.RBkn3_8.AutoSize = True
        Me.RBkn3_8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.RBkn3_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_8.Location = New System.Drawing.Point(41, 127)
        Me.RBkn3_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_8.Name = "RBkn3_8"
        Me.RBkn3_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_8.Size = New System.Drawing.Size(40, 20)
        Me.RBkn3_8.TabIndex = 23
        Me.RBkn3_8.Text = "叄"
        Me.RBkn3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_8.UseVisualStyleBackColor = False
        '
        'RBkn3_3
        '
        Me.RBkn3_3.AutoSize = True
        Me.RBkn3_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_3, 2)
        Me.RBkn3_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn3_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_3.Name = "RBkn3_3"
        Me.RBkn3_3.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn3_3.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_3.TabIndex = 18
        Me.RBkn3_3.Text = "參"
        Me.RBkn3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_3.UseVisualStyleBackColor = False
        '
        'RBkn3_2
        '
        Me.RBkn3_2.AutoSize = True
        Me.RBkn3_2.BackColor = System.Drawing.Color.Yellow
        Me.RBkn3_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_2.Location = New System.Drawing.Point(1, 43)
        Me.RBkn3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_2.Name = "RBkn3_2"
        Me.RBkn3_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_2.Size = New System.Drawing.Size(39, 20)
        Me.RBkn3_2.TabIndex = 17
        Me.RBkn3_2.Text = "参"
        Me.RBkn3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_2.UseVisualStyleBackColor = False
        '
        'RBkn3_1
        '
        Me.RBkn3_1.AutoSize = True
        Me.RBkn3_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn3_1.Checked = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_1, 2)
        Me.RBkn3_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn3_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_1.Name = "RBkn3_1"
        Me.RBkn3_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn3_1.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_1.TabIndex = 16
        Me.RBkn3_1.TabStop = True
        Me.RBkn3_1.Text = "三"
        Me.RBkn3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_1.UseVisualStyleBackColor = False
        '
        'RBkn3_4
        '
        Me.RBkn3_4.AutoSize = True
        Me.RBkn3_4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBkn3_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn3_4.Location = New System.Drawing.Point(41, 43)
        Me.RBkn3_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_4.Name = "RBkn3_4"
        Me.RBkn3_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_4.Size = New System.Drawing.Size(40, 20)
        Me.RBkn3_4.TabIndex = 20
        Me.RBkn3_4.Text = "弎"
        Me.RBkn3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_4.UseVisualStyleBackColor = False
        '
        'RBkn3_6
        '
        Me.RBkn3_6.AutoSize = True
        Me.RBkn3_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn3_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn3_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_6.Name = "RBkn3_6"
        Me.RBkn3_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn3_6.Size = New System.Drawing.Size(39, 20)
        Me.RBkn3_6.TabIndex = 22
        Me.RBkn3_6.Text = "參"
        Me.RBkn3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_6.UseVisualStyleBackColor = False
        '
        'RBkn3_7
        '
        Me.RBkn3_7.AutoSize = True
        Me.RBkn3_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel7.SetColumnSpan(Me.RBkn3_7, 2)
        Me.RBkn3_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn3_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn3_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn3_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn3_7.Name = "RBkn3_7"
        Me.RBkn3_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn3_7.Size = New System.Drawing.Size(80, 20)
        Me.RBkn3_7.TabIndex = 21
        Me.RBkn3_7.Text = "叁"
        Me.RBkn3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn3_7.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel8, 2)
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_M, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_K, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_L, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_9, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_F, 0, 10)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_4, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_0, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_A, 0, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_C, 0, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_8, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_6, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_1, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_3, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.RBkn4_7, 0, 7)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(316, 20)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 11
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(72, 230)
        Me.TableLayoutPanel8.TabIndex = 23
        '
        'RBkn4_M
        '
        Me.RBkn4_M.AutoSize = True
        Me.RBkn4_M.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn4_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_M.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_M.Location = New System.Drawing.Point(36, 85)
        Me.RBkn4_M.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_M.Name = "RBkn4_M"
        Me.RBkn4_M.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_M.Size = New System.Drawing.Size(35, 20)
        Me.RBkn4_M.TabIndex = 33
        Me.RBkn4_M.Text = "𦉭"
        Me.RBkn4_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_M.UseVisualStyleBackColor = False
        '
        'RBkn4_K
        '
        Me.RBkn4_K.AutoSize = True
        Me.RBkn4_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn4_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_K.Location = New System.Drawing.Point(1, 85)
        Me.RBkn4_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_K.Name = "RBkn4_K"
        Me.RBkn4_K.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_K.Size = New System.Drawing.Size(34, 20)
        Me.RBkn4_K.TabIndex = 32
        Me.RBkn4_K.Text = "𠁤"
        Me.RBkn4_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_K.UseVisualStyleBackColor = False
        '
        'RBkn4_L
        '
        Me.RBkn4_L.AutoSize = True
        Me.RBkn4_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn4_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_L.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_L.Location = New System.Drawing.Point(36, 106)
        Me.RBkn4_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_L.Name = "RBkn4_L"
        Me.RBkn4_L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_L.Size = New System.Drawing.Size(35, 20)
        Me.RBkn4_L.TabIndex = 31
        Me.RBkn4_L.Text = "𠃢"
        Me.RBkn4_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_L.UseVisualStyleBackColor = False
        '
        'RBkn4_9
        '
        Me.RBkn4_9.AutoSize = True
        Me.RBkn4_9.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn4_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_9.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_9.Location = New System.Drawing.Point(1, 43)
        Me.RBkn4_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_9.Name = "RBkn4_9"
        Me.RBkn4_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_9.Size = New System.Drawing.Size(34, 20)
        Me.RBkn4_9.TabIndex = 30
        Me.RBkn4_9.Text = "亖"
        Me.RBkn4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_9.UseVisualStyleBackColor = False
        '
        'RBkn4_F
        '
        Me.RBkn4_F.AutoSize = True
        Me.RBkn4_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_F, 2)
        Me.RBkn4_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn4_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_F.Name = "RBkn4_F"
        Me.RBkn4_F.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_F.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_F.TabIndex = 29
        Me.RBkn4_F.Text = "𦊚"
        Me.RBkn4_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_F.UseVisualStyleBackColor = False
        '
        'RBkn4_4
        '
        Me.RBkn4_4.AutoSize = True
        Me.RBkn4_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn4_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_4.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_4.Location = New System.Drawing.Point(36, 43)
        Me.RBkn4_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_4.Name = "RBkn4_4"
        Me.RBkn4_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_4.Size = New System.Drawing.Size(35, 20)
        Me.RBkn4_4.TabIndex = 28
        Me.RBkn4_4.Text = "䦉"
        Me.RBkn4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_4.UseVisualStyleBackColor = False
        '
        'RBkn4_0
        '
        Me.RBkn4_0.AutoSize = True
        Me.RBkn4_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_0, 2)
        Me.RBkn4_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn4_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn4_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_0.Name = "RBkn4_0"
        Me.RBkn4_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_0.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_0.TabIndex = 27
        Me.RBkn4_0.Text = "4"
        Me.RBkn4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_0.UseVisualStyleBackColor = False
        '
        'RBkn4_A
        '
        Me.RBkn4_A.AutoSize = True
        Me.RBkn4_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_A, 2)
        Me.RBkn4_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn4_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_A.Name = "RBkn4_A"
        Me.RBkn4_A.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_A.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_A.TabIndex = 26
        Me.RBkn4_A.Text = "〤"
        Me.RBkn4_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_A.UseVisualStyleBackColor = False
        '
        'RBkn4_C
        '
        Me.RBkn4_C.AutoSize = True
        Me.RBkn4_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_C, 2)
        Me.RBkn4_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn4_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn4_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_C.Name = "RBkn4_C"
        Me.RBkn4_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_C.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_C.TabIndex = 25
        Me.RBkn4_C.Text = "사"
        Me.RBkn4_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_C.UseVisualStyleBackColor = False
        '
        'RBkn4_8
        '
        Me.RBkn4_8.AutoSize = True
        Me.RBkn4_8.BackColor = System.Drawing.Color.Silver
        Me.RBkn4_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn4_8.Margin = New System.Windows.Forms.Padding(0)
    End Sub
End Class
