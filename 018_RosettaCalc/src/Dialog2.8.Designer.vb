Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        'RBknD_1
        '
        Me.RBknD_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknD_1.Checked = True
        Me.RBknD_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknD_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknD_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_1.Name = "RBknD_1"
        Me.RBknD_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_1.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_1.TabIndex = 16
        Me.RBknD_1.TabStop = True
        Me.RBknD_1.Text = "万"
        Me.RBknD_1.UseVisualStyleBackColor = False
        '
        'RBknD_7
        '
        Me.RBknD_7.AutoSize = True
        Me.RBknD_7.BackColor = System.Drawing.Color.Tomato
        Me.RBknD_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknD_7.Location = New System.Drawing.Point(1, 106)
        Me.RBknD_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_7.Name = "RBknD_7"
        Me.RBknD_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_7.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_7.TabIndex = 28
        Me.RBknD_7.Text = "萬"
        Me.RBknD_7.UseVisualStyleBackColor = False
        '
        'RBknD_6
        '
        Me.RBknD_6.AutoSize = True
        Me.RBknD_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBknD_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknD_6.Location = New System.Drawing.Point(1, 85)
        Me.RBknD_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_6.Name = "RBknD_6"
        Me.RBknD_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_6.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_6.TabIndex = 27
        Me.RBknD_6.Text = "萬"
        Me.RBknD_6.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_F, 0, 10)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_A, 0, 6)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_C, 0, 8)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_3, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_2, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_1, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_7, 0, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.RBknC_6, 0, 4)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(86, 20)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 11
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(45, 230)
        Me.TableLayoutPanel16.TabIndex = 34
        '
        'RBknC_F
        '
        Me.RBknC_F.AutoSize = True
        Me.RBknC_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBknC_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknC_F.Location = New System.Drawing.Point(1, 211)
        Me.RBknC_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_F.Name = "RBknC_F"
        Me.RBknC_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_F.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_F.TabIndex = 30
        Me.RBknC_F.Text = "𠦳"
        Me.RBknC_F.UseVisualStyleBackColor = False
        '
        'RBknC_A
        '
        Me.RBknC_A.AutoSize = True
        Me.RBknC_A.BackColor = System.Drawing.Color.Plum
        Me.RBknC_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_A.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknC_A.Location = New System.Drawing.Point(1, 127)
        Me.RBknC_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_A.Name = "RBknC_A"
        Me.RBknC_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_A.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_A.TabIndex = 29
        Me.RBknC_A.Text = "千"
        Me.ToolTip2.SetToolTip(Me.RBknC_A, "(漢数字)")
        Me.RBknC_A.UseVisualStyleBackColor = False
        '
        'RBknC_C
        '
        Me.RBknC_C.AutoSize = True
        Me.RBknC_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknC_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknC_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknC_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_C.Name = "RBknC_C"
        Me.RBknC_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_C.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_C.TabIndex = 28
        Me.RBknC_C.Text = "천"
        Me.RBknC_C.UseVisualStyleBackColor = False
        '
        'RBknC_3
        '
        Me.RBknC_3.AutoSize = True
        Me.RBknC_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBknC_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknC_3.Location = New System.Drawing.Point(1, 43)
        Me.RBknC_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_3.Name = "RBknC_3"
        Me.RBknC_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_3.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_3.TabIndex = 18
        Me.RBknC_3.Text = "仟"
        Me.RBknC_3.UseVisualStyleBackColor = False
        '
        'RBknC_2
        '
        Me.RBknC_2.AutoSize = True
        Me.RBknC_2.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBknC_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknC_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknC_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_2.Name = "RBknC_2"
        Me.RBknC_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_2.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_2.TabIndex = 17
        Me.RBknC_2.Text = "阡"
        Me.RBknC_2.UseVisualStyleBackColor = False
        '
        'RBknC_1
        '
        Me.RBknC_1.AutoSize = True
        Me.RBknC_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknC_1.Checked = True
        Me.RBknC_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknC_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknC_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_1.Name = "RBknC_1"
        Me.RBknC_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_1.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_1.TabIndex = 16
        Me.RBknC_1.TabStop = True
        Me.RBknC_1.Text = "千"
        Me.RBknC_1.UseVisualStyleBackColor = False
        '
        'RBknC_7
        '
        Me.RBknC_7.AutoSize = True
        Me.RBknC_7.BackColor = System.Drawing.Color.Tomato
        Me.RBknC_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknC_7.Location = New System.Drawing.Point(1, 106)
        Me.RBknC_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_7.Name = "RBknC_7"
        Me.RBknC_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_7.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_7.TabIndex = 27
        Me.RBknC_7.Text = "仟"
        Me.RBknC_7.UseVisualStyleBackColor = False
        '
        'RBknC_6
        '
        Me.RBknC_6.AutoSize = True
        Me.RBknC_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBknC_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknC_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknC_6.Location = New System.Drawing.Point(1, 85)
        Me.RBknC_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknC_6.Name = "RBknC_6"
        Me.RBknC_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknC_6.Size = New System.Drawing.Size(43, 20)
        Me.RBknC_6.TabIndex = 26
        Me.RBknC_6.Text = "仟"
        Me.RBknC_6.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_F, 0, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_A, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_C, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_3, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_2, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_1, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_7, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RBknB_6, 0, 4)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(43, 20)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 11
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(43, 230)
        Me.TableLayoutPanel15.TabIndex = 33
        '
        'RBknB_F
        '
        Me.RBknB_F.AutoSize = True
        Me.RBknB_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBknB_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknB_F.Location = New System.Drawing.Point(1, 211)
        Me.RBknB_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_F.Name = "RBknB_F"
        Me.RBknB_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_F.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_F.TabIndex = 28
        Me.RBknB_F.Text = "𤾓"
        Me.RBknB_F.UseVisualStyleBackColor = False
        '
        'RBknB_A
        '
        Me.RBknB_A.AutoSize = True
        Me.RBknB_A.BackColor = System.Drawing.Color.Plum
        Me.RBknB_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_A.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknB_A.Location = New System.Drawing.Point(1, 127)
        Me.RBknB_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_A.Name = "RBknB_A"
        Me.RBknB_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_A.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_A.TabIndex = 27
        Me.RBknB_A.Text = "百"
        Me.ToolTip2.SetToolTip(Me.RBknB_A, "(漢数字)")
        Me.RBknB_A.UseVisualStyleBackColor = False
        '
        'RBknB_C
        '
        Me.RBknB_C.AutoSize = True
        Me.RBknB_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknB_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknB_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknB_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_C.Name = "RBknB_C"
        Me.RBknB_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_C.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_C.TabIndex = 26
        Me.RBknB_C.Text = "백"
        Me.RBknB_C.UseVisualStyleBackColor = False
        '
        'RBknB_3
        '
        Me.RBknB_3.AutoSize = True
        Me.RBknB_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBknB_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknB_3.Location = New System.Drawing.Point(1, 43)
        Me.RBknB_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_3.Name = "RBknB_3"
        Me.RBknB_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_3.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_3.TabIndex = 18
        Me.RBknB_3.Text = "佰"
        Me.RBknB_3.UseVisualStyleBackColor = False
        '
        'RBknB_2
        '
        Me.RBknB_2.AutoSize = True
        Me.RBknB_2.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBknB_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknB_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknB_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_2.Name = "RBknB_2"
        Me.RBknB_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_2.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_2.TabIndex = 17
        Me.RBknB_2.Text = "陌"
        Me.RBknB_2.UseVisualStyleBackColor = False
        '
        'RBknB_1
        '
        Me.RBknB_1.AutoSize = True
        Me.RBknB_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknB_1.Checked = True
        Me.RBknB_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknB_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknB_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_1.Name = "RBknB_1"
        Me.RBknB_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_1.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_1.TabIndex = 16
        Me.RBknB_1.TabStop = True
        Me.RBknB_1.Text = "百"
        Me.RBknB_1.UseVisualStyleBackColor = False
        '
        'RBknB_7
        '
        Me.RBknB_7.AutoSize = True
        Me.RBknB_7.BackColor = System.Drawing.Color.Tomato
        Me.RBknB_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknB_7.Location = New System.Drawing.Point(1, 106)
        Me.RBknB_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_7.Name = "RBknB_7"
        Me.RBknB_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_7.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_7.TabIndex = 24
        Me.RBknB_7.Text = "佰"
        Me.RBknB_7.UseVisualStyleBackColor = False
        '
        'RBknB_6
        '
        Me.RBknB_6.AutoSize = True
        Me.RBknB_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBknB_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknB_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknB_6.Location = New System.Drawing.Point(1, 85)
        Me.RBknB_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknB_6.Name = "RBknB_6"
        Me.RBknB_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknB_6.Size = New System.Drawing.Size(41, 20)
        Me.RBknB_6.TabIndex = 25
        Me.RBknB_6.Text = "佰"
        Me.RBknB_6.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_D, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_G, 0, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_3, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_F, 0, 10)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_C, 0, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_A, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_4, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_2, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_1, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_7, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.RBknA_6, 0, 4)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 11
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(43, 230)
        Me.TableLayoutPanel14.TabIndex = 18
        '
        'RBknA_D
        '
        Me.RBknA_D.AutoSize = True
        Me.RBknA_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBknA_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknA_D.Location = New System.Drawing.Point(1, 148)
        Me.RBknA_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_D.Name = "RBknA_D"
        Me.RBknA_D.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_D.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_D.TabIndex = 31
        Me.RBknA_D.Text = "시"
        Me.RBknA_D.UseVisualStyleBackColor = False
        '
        'RBknA_G
        '
        Me.RBknA_G.AutoSize = True
        Me.RBknA_G.BackColor = System.Drawing.Color.RoyalBlue
        Me.RBknA_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_G.Location = New System.Drawing.Point(1, 190)
        Me.RBknA_G.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_G.Name = "RBknA_G"
        Me.RBknA_G.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_G.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_G.TabIndex = 30
        Me.RBknA_G.Text = "𨔿"
        Me.RBknA_G.UseVisualStyleBackColor = False
        '
        'RBknA_3
        '
        Me.RBknA_3.AutoSize = True
        Me.RBknA_3.BackColor = System.Drawing.SystemColors.Control
        Me.RBknA_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknA_3.Location = New System.Drawing.Point(1, 43)
        Me.RBknA_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_3.Name = "RBknA_3"
        Me.RBknA_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_3.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_3.TabIndex = 29
        Me.RBknA_3.Text = "什"
        Me.ToolTip2.SetToolTip(Me.RBknA_3, "[什]は[伍]や[仟]に書き換えられやすいという欠点があります。")
        Me.RBknA_3.UseVisualStyleBackColor = False
        '
        'RBknA_F
        '
        Me.RBknA_F.AutoSize = True
        Me.RBknA_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBknA_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_F.Location = New System.Drawing.Point(1, 211)
        Me.RBknA_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_F.Name = "RBknA_F"
        Me.RBknA_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_F.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_F.TabIndex = 28
        Me.RBknA_F.Text = "𨒒"
        Me.RBknA_F.UseVisualStyleBackColor = False
        '
        'RBknA_C
        '
        Me.RBknA_C.AutoSize = True
        Me.RBknA_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknA_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknA_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknA_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_C.Name = "RBknA_C"
        Me.RBknA_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_C.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_C.TabIndex = 27
        Me.RBknA_C.Text = "십"
        Me.RBknA_C.UseVisualStyleBackColor = False
        '
        'RBknA_A
        '
        Me.RBknA_A.AutoSize = True
        Me.RBknA_A.BackColor = System.Drawing.Color.Plum
        Me.RBknA_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_A.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_A.Location = New System.Drawing.Point(1, 127)
        Me.RBknA_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_A.Name = "RBknA_A"
        Me.RBknA_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_A.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_A.TabIndex = 26
        Me.RBknA_A.Text = "〸"
        Me.ToolTip2.SetToolTip(Me.RBknA_A, "「十」(漢数字) と同じ字形。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "互換用の文字であり漢数字を使うことが好ましい。")
        Me.RBknA_A.UseVisualStyleBackColor = False
        '
        'RBknA_4
        '
        Me.RBknA_4.AutoSize = True
        Me.RBknA_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBknA_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_4.Location = New System.Drawing.Point(1, 64)
        Me.RBknA_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_4.Name = "RBknA_4"
        Me.RBknA_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_4.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_4.TabIndex = 25
        Me.RBknA_4.Text = "呀"
        Me.RBknA_4.UseVisualStyleBackColor = False
        '
        'RBknA_2
        '
        Me.RBknA_2.AutoSize = True
        Me.RBknA_2.BackColor = System.Drawing.Color.Yellow
        Me.RBknA_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknA_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknA_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_2.Name = "RBknA_2"
        Me.RBknA_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_2.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_2.TabIndex = 17
        Me.RBknA_2.Text = "拾"
        Me.RBknA_2.UseVisualStyleBackColor = False
        '
        'RBknA_1
        '
        Me.RBknA_1.AutoSize = True
        Me.RBknA_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknA_1.Checked = True
        Me.RBknA_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknA_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknA_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_1.Name = "RBknA_1"
        Me.RBknA_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_1.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_1.TabIndex = 16
        Me.RBknA_1.TabStop = True
        Me.RBknA_1.Text = "十"
        Me.RBknA_1.UseVisualStyleBackColor = False
        '
        'RBknA_7
        '
        Me.RBknA_7.AutoSize = True
        Me.RBknA_7.BackColor = System.Drawing.Color.Tomato
        Me.RBknA_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_7.Location = New System.Drawing.Point(1, 106)
        Me.RBknA_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_7.Name = "RBknA_7"
        Me.RBknA_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_7.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_7.TabIndex = 23
        Me.RBknA_7.Text = "拾"
        Me.RBknA_7.UseVisualStyleBackColor = False
        '
        'RBknA_6
        '
        Me.RBknA_6.AutoSize = True
        Me.RBknA_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBknA_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknA_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknA_6.Location = New System.Drawing.Point(1, 85)
        Me.RBknA_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknA_6.Name = "RBknA_6"
        Me.RBknA_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknA_6.Size = New System.Drawing.Size(41, 20)
        Me.RBknA_6.TabIndex = 24
        Me.RBknA_6.Text = "拾"
        Me.RBknA_6.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 20)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "十"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label27, "じゅう")
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(43, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 20)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "百"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label28, "ひゃく")
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(86, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 20)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "千"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label29, "せん")
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Cyan
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(131, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 20)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "万"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label30, "まん")
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Cyan
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel57.SetColumnSpan(Me.Label36, 2)
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(340, 0)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(84, 20)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "𥝱 / 秭"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label36, "じょ、し")
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Cyan
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(176, 0)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(41, 20)
        Me.Label111.TabIndex = 55
        Me.Label111.Text = "億"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label111, "おく")
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel57.SetColumnSpan(Me.TableLayoutPanel25, 2)
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.Label54, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.Label47, 0, 9)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_L, 1, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_K, 1, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_8, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_Z, 0, 5)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_F, 0, 10)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_2, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_C, 0, 8)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_4, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RBknI_1, 0, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(340, 20)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 11
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(84, 230)
        Me.TableLayoutPanel25.TabIndex = 44
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Gainsboro
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(1, 43)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "Label54"
        Me.TableLayoutPanel25.SetRowSpan(Me.Label54, 3)
        Me.Label54.Size = New System.Drawing.Size(40, 62)
        Me.Label54.TabIndex = 64
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel25.SetColumnSpan(Me.Label47, 2)
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(1, 190)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(82, 20)
        Me.Label47.TabIndex = 63
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknI_L
        '
        Me.RBknI_L.AutoSize = True
        Me.RBknI_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBknI_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_L.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_L.Location = New System.Drawing.Point(42, 64)
        Me.RBknI_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_L.Name = "RBknI_L"
        Me.RBknI_L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_L.Size = New System.Drawing.Size(41, 20)
        Me.RBknI_L.TabIndex = 61
        Me.RBknI_L.Text = "𥞗"
        Me.RBknI_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_L.UseVisualStyleBackColor = False
        '
        'RBknI_K
        '
        Me.RBknI_K.AutoSize = True
        Me.RBknI_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBknI_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_K.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_K.Location = New System.Drawing.Point(42, 43)
        Me.RBknI_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_K.Name = "RBknI_K"
        Me.RBknI_K.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_K.Size = New System.Drawing.Size(41, 20)
        Me.RBknI_K.TabIndex = 60
        Me.RBknI_K.Text = "𥞑"
        Me.RBknI_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_K.UseVisualStyleBackColor = False
        '
        'RBknI_8
        '
        Me.RBknI_8.AutoSize = True
        Me.RBknI_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknI_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_8.Location = New System.Drawing.Point(42, 22)
        Me.RBknI_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_8.Name = "RBknI_8"
        Me.RBknI_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_8.Size = New System.Drawing.Size(41, 20)
        Me.RBknI_8.TabIndex = 59
        Me.RBknI_8.Text = "柹"
        Me.RBknI_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_8.UseVisualStyleBackColor = False
        '
        'RBknI_Z
        '
        Me.RBknI_Z.AutoSize = True
        Me.RBknI_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel25.SetColumnSpan(Me.RBknI_Z, 2)
        Me.RBknI_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknI_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_Z.Name = "RBknI_Z"
        Me.RBknI_Z.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.TableLayoutPanel25.SetRowSpan(Me.RBknI_Z, 3)
        Me.RBknI_Z.Size = New System.Drawing.Size(82, 62)
        Me.RBknI_Z.TabIndex = 58
        Me.RBknI_Z.Text = "亿亿亿"
        Me.RBknI_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_Z.UseVisualStyleBackColor = False
        '
        'RBknI_F
        '
        Me.RBknI_F.AutoSize = True
        Me.RBknI_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel25.SetColumnSpan(Me.RBknI_F, 2)
        Me.RBknI_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_F.Location = New System.Drawing.Point(1, 211)
    End Sub

End Class
