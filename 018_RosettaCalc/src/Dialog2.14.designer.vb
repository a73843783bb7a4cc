Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        '
        'Label4
        '
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "[50]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel222
        '
        Me.TableLayoutPanel222.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel222.ColumnCount = 1
        Me.TableLayoutPanel222.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel222.Controls.Add(Me.RBkm7_4, 0, 2)
        Me.TableLayoutPanel222.Controls.Add(Me.RBkm7_2, 0, 1)
        Me.TableLayoutPanel222.Controls.Add(Me.RBkm7_1, 0, 0)
        Me.TableLayoutPanel222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel222.Location = New System.Drawing.Point(335, 20)
        Me.TableLayoutPanel222.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel222.Name = "TableLayoutPanel222"
        Me.TableLayoutPanel222.RowCount = 4
        Me.TableLayoutPanel222.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel222.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel222.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel222.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel222.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel222.TabIndex = 103
        '
        'RBkm7_4
        '
        Me.RBkm7_4.AutoSize = True
        Me.RBkm7_4.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkm7_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm7_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm7_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm7_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm7_4.Name = "RBkm7_4"
        Me.RBkm7_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm7_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm7_4.TabIndex = 41
        Me.RBkm7_4.Text = "进"
        Me.RBkm7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm7_4.UseVisualStyleBackColor = False
        '
        'RBkm7_2
        '
        Me.RBkm7_2.AutoSize = True
        Me.RBkm7_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkm7_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm7_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm7_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm7_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm7_2.Name = "RBkm7_2"
        Me.RBkm7_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm7_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm7_2.TabIndex = 40
        Me.RBkm7_2.Text = "進"
        Me.RBkm7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm7_2.UseVisualStyleBackColor = False
        '
        'RBkm7_1
        '
        Me.RBkm7_1.AutoSize = True
        Me.RBkm7_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm7_1.Checked = True
        Me.RBkm7_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm7_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm7_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm7_1.Name = "RBkm7_1"
        Me.RBkm7_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm7_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm7_1.TabIndex = 17
        Me.RBkm7_1.TabStop = True
        Me.RBkm7_1.Text = "-"
        Me.RBkm7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm7_1, "（利用しない）")
        Me.RBkm7_1.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(134, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 20)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "[40]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Khaki
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(67, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 20)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "[30]"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Khaki
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 20)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "[20]"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel221
        '
        Me.TableLayoutPanel221.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel221.ColumnCount = 1
        Me.TableLayoutPanel221.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel221.Controls.Add(Me.RBkm6_4, 0, 2)
        Me.TableLayoutPanel221.Controls.Add(Me.RBkm6_2, 0, 1)
        Me.TableLayoutPanel221.Controls.Add(Me.RBkm6_1, 0, 0)
        Me.TableLayoutPanel221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel221.Location = New System.Drawing.Point(268, 20)
        Me.TableLayoutPanel221.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel221.Name = "TableLayoutPanel221"
        Me.TableLayoutPanel221.RowCount = 4
        Me.TableLayoutPanel221.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel221.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel221.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel221.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel221.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel221.TabIndex = 102
        '
        'RBkm6_4
        '
        Me.RBkm6_4.AutoSize = True
        Me.RBkm6_4.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkm6_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm6_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm6_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm6_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm6_4.Name = "RBkm6_4"
        Me.RBkm6_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm6_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm6_4.TabIndex = 41
        Me.RBkm6_4.Text = "圆"
        Me.RBkm6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm6_4.UseVisualStyleBackColor = False
        '
        'RBkm6_2
        '
        Me.RBkm6_2.AutoSize = True
        Me.RBkm6_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkm6_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm6_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm6_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm6_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm6_2.Name = "RBkm6_2"
        Me.RBkm6_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm6_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm6_2.TabIndex = 40
        Me.RBkm6_2.Text = "圓"
        Me.RBkm6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm6_2.UseVisualStyleBackColor = False
        '
        'RBkm6_1
        '
        Me.RBkm6_1.AutoSize = True
        Me.RBkm6_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm6_1.Checked = True
        Me.RBkm6_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm6_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm6_1.Name = "RBkm6_1"
        Me.RBkm6_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm6_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm6_1.TabIndex = 17
        Me.RBkm6_1.TabStop = True
        Me.RBkm6_1.Text = "-"
        Me.RBkm6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm6_1, "（利用しない）")
        Me.RBkm6_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel220
        '
        Me.TableLayoutPanel220.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel220.ColumnCount = 1
        Me.TableLayoutPanel220.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel220.Controls.Add(Me.RBkm5_4, 0, 2)
        Me.TableLayoutPanel220.Controls.Add(Me.RBkm5_2, 0, 1)
        Me.TableLayoutPanel220.Controls.Add(Me.RBkm5_1, 0, 0)
        Me.TableLayoutPanel220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel220.Location = New System.Drawing.Point(201, 20)
        Me.TableLayoutPanel220.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel220.Name = "TableLayoutPanel220"
        Me.TableLayoutPanel220.RowCount = 4
        Me.TableLayoutPanel220.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel220.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel220.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel220.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel220.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel220.TabIndex = 101
        '
        'RBkm5_4
        '
        Me.RBkm5_4.AutoSize = True
        Me.RBkm5_4.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkm5_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm5_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm5_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm5_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm5_4.Name = "RBkm5_4"
        Me.RBkm5_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm5_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm5_4.TabIndex = 41
        Me.RBkm5_4.Text = "圩"
        Me.RBkm5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm5_4.UseVisualStyleBackColor = False
        '
        'RBkm5_2
        '
        Me.RBkm5_2.AutoSize = True
        Me.RBkm5_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkm5_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm5_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm5_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm5_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm5_2.Name = "RBkm5_2"
        Me.RBkm5_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm5_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm5_2.TabIndex = 40
        Me.RBkm5_2.Text = "圩"
        Me.RBkm5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm5_2.UseVisualStyleBackColor = False
        '
        'RBkm5_1
        '
        Me.RBkm5_1.AutoSize = True
        Me.RBkm5_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm5_1.Checked = True
        Me.RBkm5_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm5_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm5_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm5_1.Name = "RBkm5_1"
        Me.RBkm5_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm5_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm5_1.TabIndex = 17
        Me.RBkm5_1.TabStop = True
        Me.RBkm5_1.Text = "-"
        Me.RBkm5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm5_1, "（利用しない）")
        Me.RBkm5_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.RBkm4_L, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.RBkm4_K, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.RBkm4_C, 0, 10)
        Me.TableLayoutPanel20.Controls.Add(Me.Label59, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.RBkm4_4, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.RBkm4_1, 0, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(134, 20)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 11
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel20.TabIndex = 36
        '
        'RBkm4_L
        '
        Me.RBkm4_L.AutoSize = True
        Me.RBkm4_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm4_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm4_L.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm4_L.Location = New System.Drawing.Point(1, 64)
        Me.RBkm4_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm4_L.Name = "RBkm4_L"
        Me.RBkm4_L.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm4_L.Size = New System.Drawing.Size(65, 20)
        Me.RBkm4_L.TabIndex = 55
        Me.RBkm4_L.Text = "𠦜"
        Me.RBkm4_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm4_L.UseVisualStyleBackColor = False
        '
        'RBkm4_K
        '
        Me.RBkm4_K.AutoSize = True
        Me.RBkm4_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm4_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm4_K.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm4_K.Location = New System.Drawing.Point(1, 43)
        Me.RBkm4_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm4_K.Name = "RBkm4_K"
        Me.RBkm4_K.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm4_K.Size = New System.Drawing.Size(65, 20)
        Me.RBkm4_K.TabIndex = 54
        Me.RBkm4_K.Text = "𠦌"
        Me.RBkm4_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm4_K.UseVisualStyleBackColor = False
        '
        'RBkm4_C
        '
        Me.RBkm4_C.AutoSize = True
        Me.RBkm4_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkm4_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm4_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm4_C.Location = New System.Drawing.Point(1, 211)
        Me.RBkm4_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm4_C.Name = "RBkm4_C"
        Me.RBkm4_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm4_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkm4_C.TabIndex = 53
        Me.RBkm4_C.Text = "십"
        Me.RBkm4_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm4_C.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Gainsboro
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(1, 85)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "Label59"
        Me.TableLayoutPanel20.SetRowSpan(Me.Label59, 6)
        Me.Label59.Size = New System.Drawing.Size(65, 125)
        Me.Label59.TabIndex = 52
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBkm4_4
        '
        Me.RBkm4_4.AutoSize = True
        Me.RBkm4_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm4_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm4_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm4_4.Location = New System.Drawing.Point(1, 22)
        Me.RBkm4_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm4_4.Name = "RBkm4_4"
        Me.RBkm4_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm4_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm4_4.TabIndex = 17
        Me.RBkm4_4.Text = "卌"
        Me.RBkm4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm4_4.UseVisualStyleBackColor = False
        '
        'RBkm4_1
        '
        Me.RBkm4_1.AutoSize = True
        Me.RBkm4_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm4_1.Checked = True
        Me.RBkm4_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm4_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm4_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm4_1.Name = "RBkm4_1"
        Me.RBkm4_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm4_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm4_1.TabIndex = 16
        Me.RBkm4_1.TabStop = True
        Me.RBkm4_1.Text = "-"
        Me.RBkm4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm4_1, "（利用しない）")
        Me.RBkm4_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label50, 0, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_K, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_C, 0, 10)
        Me.TableLayoutPanel19.Controls.Add(Me.Label93, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_A, 0, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_4, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_2, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.RBkm3_1, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(67, 20)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 11
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel19.TabIndex = 36
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Gainsboro
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(1, 148)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.TableLayoutPanel19.SetRowSpan(Me.Label50, 3)
        Me.Label50.Size = New System.Drawing.Size(65, 62)
        Me.Label50.TabIndex = 56
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBkm3_K
        '
        Me.RBkm3_K.AutoSize = True
        Me.RBkm3_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm3_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_K.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm3_K.Location = New System.Drawing.Point(1, 64)
        Me.RBkm3_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_K.Name = "RBkm3_K"
        Me.RBkm3_K.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_K.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_K.TabIndex = 55
        Me.RBkm3_K.Text = "𠦃"
        Me.RBkm3_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm3_K.UseVisualStyleBackColor = False
        '
        'RBkm3_C
        '
        Me.RBkm3_C.AutoSize = True
        Me.RBkm3_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkm3_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm3_C.Location = New System.Drawing.Point(1, 211)
        Me.RBkm3_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_C.Name = "RBkm3_C"
        Me.RBkm3_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_C.TabIndex = 54
        Me.RBkm3_C.Text = "삽"
        Me.RBkm3_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm3_C.UseVisualStyleBackColor = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Gainsboro
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(1, 85)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.TableLayoutPanel19.SetRowSpan(Me.Label93, 2)
        Me.Label93.Size = New System.Drawing.Size(65, 41)
        Me.Label93.TabIndex = 51
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBkm3_A
        '
        Me.RBkm3_A.AutoSize = True
        Me.RBkm3_A.BackColor = System.Drawing.Color.Plum
        Me.RBkm3_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_A.Font = New System.Drawing.Font("Microsoft YaHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm3_A.Location = New System.Drawing.Point(1, 127)
        Me.RBkm3_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_A.Name = "RBkm3_A"
        Me.RBkm3_A.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_A.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_A.TabIndex = 53
        Me.RBkm3_A.Text = "〺"
        Me.RBkm3_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm3_A, "「卅」(漢数字) と同じ字形。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "互換用の文字であり漢数字を使うことが好ましい。")
        Me.RBkm3_A.UseVisualStyleBackColor = False
        '
        'RBkm3_4
        '
        Me.RBkm3_4.AutoSize = True
        Me.RBkm3_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm3_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm3_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm3_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_4.Name = "RBkm3_4"
        Me.RBkm3_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_4.TabIndex = 18
        Me.RBkm3_4.Text = "丗"
        Me.RBkm3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm3_4.UseVisualStyleBackColor = False
        '
        'RBkm3_2
        '
        Me.RBkm3_2.AutoSize = True
        Me.RBkm3_2.BackColor = System.Drawing.Color.Khaki
        Me.RBkm3_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm3_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_2.Name = "RBkm3_2"
        Me.RBkm3_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_2.TabIndex = 17
        Me.RBkm3_2.Text = "卅"
        Me.RBkm3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm3_2.UseVisualStyleBackColor = False
        '
        'RBkm3_1
        '
        Me.RBkm3_1.AutoSize = True
        Me.RBkm3_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm3_1.Checked = True
        Me.RBkm3_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm3_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm3_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm3_1.Name = "RBkm3_1"
        Me.RBkm3_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm3_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm3_1.TabIndex = 16
        Me.RBkm3_1.TabStop = True
        Me.RBkm3_1.Text = "-"
        Me.RBkm3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm3_1, "（利用しない）")
        Me.RBkm3_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label53, 0, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_K, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_C, 0, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_A, 0, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_4, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_2, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_1, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_7, 0, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.RBkm2_6, 0, 4)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 11
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel18.TabIndex = 39
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(1, 148)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.TableLayoutPanel18.SetRowSpan(Me.Label53, 3)
        Me.Label53.Size = New System.Drawing.Size(65, 62)
        Me.Label53.TabIndex = 57
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBkm2_K
        '
        Me.RBkm2_K.AutoSize = True
        Me.RBkm2_K.BackColor = System.Drawing.Color.Khaki
        Me.RBkm2_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_K.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm2_K.Location = New System.Drawing.Point(1, 43)
        Me.RBkm2_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_K.Name = "RBkm2_K"
        Me.RBkm2_K.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_K.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_K.TabIndex = 42
        Me.RBkm2_K.Text = "廾"
        Me.RBkm2_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm2_K, "日本では[ 20 ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中国では[ 9 ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RBkm2_K.UseVisualStyleBackColor = False
        '
        'RBkm2_C
        '
        Me.RBkm2_C.AutoSize = True
        Me.RBkm2_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkm2_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm2_C.Location = New System.Drawing.Point(1, 211)
        Me.RBkm2_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_C.Name = "RBkm2_C"
        Me.RBkm2_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_C.TabIndex = 41
        Me.RBkm2_C.Text = "입"
        Me.RBkm2_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm2_C.UseVisualStyleBackColor = False
        '
        'RBkm2_A
        '
        Me.RBkm2_A.AutoSize = True
        Me.RBkm2_A.BackColor = System.Drawing.Color.Plum
        Me.RBkm2_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_A.Font = New System.Drawing.Font("Microsoft YaHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm2_A.Location = New System.Drawing.Point(1, 127)
        Me.RBkm2_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_A.Name = "RBkm2_A"
        Me.RBkm2_A.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_A.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_A.TabIndex = 40
        Me.RBkm2_A.Text = "〹"
        Me.RBkm2_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm2_A, "「卄」(漢数字) と同じ字形。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "互換用の文字であり漢数字を使うことが好ましい。")
        Me.RBkm2_A.UseVisualStyleBackColor = False
        '
        'RBkm2_4
        '
        Me.RBkm2_4.AutoSize = True
        Me.RBkm2_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm2_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm2_4.Location = New System.Drawing.Point(1, 64)
        Me.RBkm2_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_4.Name = "RBkm2_4"
        Me.RBkm2_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_4.TabIndex = 39
        Me.RBkm2_4.Text = "卄"
        Me.RBkm2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm2_4.UseVisualStyleBackColor = False
        '
        'RBkm2_2
        '
        Me.RBkm2_2.AutoSize = True
        Me.RBkm2_2.BackColor = System.Drawing.Color.Khaki
        Me.RBkm2_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm2_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm2_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_2.Name = "RBkm2_2"
        Me.RBkm2_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_2.TabIndex = 17
        Me.RBkm2_2.Text = "廿"
        Me.RBkm2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm2_2.UseVisualStyleBackColor = False
        '
        'RBkm2_1
        '
        Me.RBkm2_1.AutoSize = True
        Me.RBkm2_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm2_1.Checked = True
        Me.RBkm2_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm2_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm2_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_1.Name = "RBkm2_1"
        Me.RBkm2_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_1.TabIndex = 16
        Me.RBkm2_1.TabStop = True
        Me.RBkm2_1.Text = "-"
        Me.RBkm2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm2_1, "（利用しない）")
        Me.RBkm2_1.UseVisualStyleBackColor = False
        '
        'RBkm2_7
        '
        Me.RBkm2_7.AutoSize = True
        Me.RBkm2_7.BackColor = System.Drawing.Color.Crimson
        Me.RBkm2_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm2_7.Location = New System.Drawing.Point(1, 106)
        Me.RBkm2_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_7.Name = "RBkm2_7"
        Me.RBkm2_7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_7.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_7.TabIndex = 29
        Me.RBkm2_7.Text = "念"
        Me.RBkm2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm2_7.UseVisualStyleBackColor = False
        '
        'RBkm2_6
        '
        Me.RBkm2_6.AutoSize = True
        Me.RBkm2_6.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkm2_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm2_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm2_6.Location = New System.Drawing.Point(1, 85)
        Me.RBkm2_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm2_6.Name = "RBkm2_6"
        Me.RBkm2_6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm2_6.Size = New System.Drawing.Size(65, 20)
        Me.RBkm2_6.TabIndex = 28
        Me.RBkm2_6.Text = "念"
        Me.RBkm2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm2_6.UseVisualStyleBackColor = False
        '
        'CBkc7
        '
        Me.CBkc7.AutoSize = True
        Me.CBkc7.BackColor = System.Drawing.Color.Cyan
        Me.CBkc7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc7.Location = New System.Drawing.Point(1, 568)
        Me.CBkc7.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc7.Name = "CBkc7"
        Me.CBkc7.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.CBkc7.Size = New System.Drawing.Size(179, 20)
        Me.CBkc7.TabIndex = 21
        Me.CBkc7.Text = "[無量大数]の命数を分割"
        Me.CBkc7.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel59.ColumnCount = 3
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.84309!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.15192!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.00499!))
        Me.TableLayoutPanel59.Controls.Add(Me.TableLayoutPanel191, 2, 4)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZZ, 1, 43)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZZ, 0, 43)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ6, 1, 23)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ5, 1, 22)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ6, 0, 23)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ5, 0, 22)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ4, 1, 21)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ4, 0, 21)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ3, 1, 20)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ2, 1, 24)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ3, 0, 20)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ2, 0, 24)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ1, 1, 39)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ1, 0, 39)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ0, 1, 36)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ0, 0, 36)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcZ, 1, 35)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcZ, 0, 35)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcY, 1, 34)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcY, 0, 34)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcW, 1, 33)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcW, 0, 33)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcV, 1, 32)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcV, 0, 32)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcU, 0, 5)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcU, 1, 5)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcT, 0, 41)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcS, 0, 40)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcT, 1, 41)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcS, 1, 40)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcR, 0, 42)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcQ, 0, 38)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcR, 1, 42)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcQ, 1, 38)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcP, 1, 4)
    End Sub

End Class
