Partial Class Dialog2
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.TableLayoutPanel57.Controls.Add(Me.Label95, 13, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label92, 12, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel63, 11, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel74, 15, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel62, 10, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label737, 11, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label736, 10, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel60, 7, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel50, 6, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label732, 7, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label94, 6, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel58, 5, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel34, 4, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label729, 5, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel17, 3, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel16, 2, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel15, 1, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel14, 0, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label28, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label29, 2, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label30, 3, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label36, 8, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label111, 4, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.TableLayoutPanel25, 8, 1)
        Me.TableLayoutPanel57.Controls.Add(Me.Label761, 15, 0)
        Me.TableLayoutPanel57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(1, 253)
        Me.TableLayoutPanel57.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 2
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(670, 250)
        Me.TableLayoutPanel57.TabIndex = 8
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel72.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel72.ColumnCount = 1
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel72.Controls.Add(Me.RBknN_Z, 0, 3)
        Me.TableLayoutPanel72.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.RBknN_9, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.RBknN_C, 0, 8)
        Me.TableLayoutPanel72.Controls.Add(Me.RBknN_1, 0, 0)
        Me.TableLayoutPanel72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel72.Location = New System.Drawing.Point(588, 20)
        Me.TableLayoutPanel72.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        Me.TableLayoutPanel72.RowCount = 10
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel72.TabIndex = 67
        '
        'RBknN_Z
        '
        Me.RBknN_Z.AutoSize = True
        Me.RBknN_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknN_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknN_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknN_Z.Location = New System.Drawing.Point(1, 64)
        Me.RBknN_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknN_Z.Name = "RBknN_Z"
        Me.RBknN_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel72.SetRowSpan(Me.RBknN_Z, 5)
        Me.RBknN_Z.Size = New System.Drawing.Size(39, 104)
        Me.RBknN_Z.TabIndex = 57
        Me.RBknN_Z.Text = "万亿亿亿亿亿"
        Me.RBknN_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknN_Z.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 43)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 20)
        Me.Label8.TabIndex = 51
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknN_9
        '
        Me.RBknN_9.AutoSize = True
        Me.RBknN_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknN_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknN_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknN_9.Location = New System.Drawing.Point(1, 22)
        Me.RBknN_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknN_9.Name = "RBknN_9"
        Me.RBknN_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknN_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknN_9.TabIndex = 50
        Me.RBknN_9.Text = "载"
        Me.RBknN_9.UseVisualStyleBackColor = False
        '
        'RBknN_C
        '
        Me.RBknN_C.AutoSize = True
        Me.RBknN_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknN_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknN_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknN_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknN_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknN_C.Name = "RBknN_C"
        Me.RBknN_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknN_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknN_C.TabIndex = 17
        Me.RBknN_C.Text = "재"
        Me.RBknN_C.UseVisualStyleBackColor = False
        '
        'RBknN_1
        '
        Me.RBknN_1.AutoSize = True
        Me.RBknN_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknN_1.Checked = True
        Me.RBknN_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknN_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknN_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknN_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknN_1.Name = "RBknN_1"
        Me.RBknN_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknN_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknN_1.TabIndex = 16
        Me.RBknN_1.TabStop = True
        Me.RBknN_1.Text = "載"
        Me.RBknN_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel71.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel71.ColumnCount = 1
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.RBknM_Z, 0, 4)
        Me.TableLayoutPanel71.Controls.Add(Me.Label733, 0, 1)
        Me.TableLayoutPanel71.Controls.Add(Me.RBknM_C, 0, 8)
        Me.TableLayoutPanel71.Controls.Add(Me.RBknM_1, 0, 0)
        Me.TableLayoutPanel71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(547, 20)
        Me.TableLayoutPanel71.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 10
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel71.TabIndex = 66
        '
        'RBknM_Z
        '
        Me.RBknM_Z.AutoSize = True
        Me.RBknM_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknM_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknM_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknM_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknM_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknM_Z.Name = "RBknM_Z"
        Me.RBknM_Z.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel71.SetRowSpan(Me.RBknM_Z, 4)
        Me.RBknM_Z.Size = New System.Drawing.Size(39, 83)
        Me.RBknM_Z.TabIndex = 57
        Me.RBknM_Z.Text = "亿亿亿亿亿"
        Me.RBknM_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknM_Z.UseVisualStyleBackColor = False
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.BackColor = System.Drawing.Color.Gainsboro
        Me.Label733.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label733.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label733.Location = New System.Drawing.Point(1, 22)
        Me.Label733.Margin = New System.Windows.Forms.Padding(0)
        Me.Label733.Name = "Label733"
        Me.TableLayoutPanel71.SetRowSpan(Me.Label733, 3)
        Me.Label733.Size = New System.Drawing.Size(39, 62)
        Me.Label733.TabIndex = 50
        Me.Label733.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknM_C
        '
        Me.RBknM_C.AutoSize = True
        Me.RBknM_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknM_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknM_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknM_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknM_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknM_C.Name = "RBknM_C"
        Me.RBknM_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknM_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknM_C.TabIndex = 17
        Me.RBknM_C.Text = "정"
        Me.RBknM_C.UseVisualStyleBackColor = False
        '
        'RBknM_1
        '
        Me.RBknM_1.AutoSize = True
        Me.RBknM_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknM_1.Checked = True
        Me.RBknM_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknM_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknM_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknM_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknM_1.Name = "RBknM_1"
        Me.RBknM_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknM_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknM_1.TabIndex = 16
        Me.RBknM_1.TabStop = True
        Me.RBknM_1.Text = "正"
        Me.RBknM_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel70.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel70.ColumnCount = 1
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_Z, 0, 4)
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_2, 0, 2)
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_8, 0, 3)
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_9, 0, 1)
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_C, 0, 8)
        Me.TableLayoutPanel70.Controls.Add(Me.RBknL_1, 0, 0)
        Me.TableLayoutPanel70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(506, 20)
        Me.TableLayoutPanel70.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 10
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel70.TabIndex = 65
        '
        'RBknL_Z
        '
        Me.RBknL_Z.AutoSize = True
        Me.RBknL_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknL_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknL_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknL_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_Z.Name = "RBknL_Z"
        Me.RBknL_Z.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel70.SetRowSpan(Me.RBknL_Z, 4)
        Me.RBknL_Z.Size = New System.Drawing.Size(39, 83)
        Me.RBknL_Z.TabIndex = 56
        Me.RBknL_Z.Text = "万亿亿亿亿"
        Me.RBknL_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknL_Z.UseVisualStyleBackColor = False
        '
        'RBknL_2
        '
        Me.RBknL_2.AutoSize = True
        Me.RBknL_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknL_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknL_2.Location = New System.Drawing.Point(1, 43)
        Me.RBknL_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_2.Name = "RBknL_2"
        Me.RBknL_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknL_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknL_2.TabIndex = 55
        Me.RBknL_2.Text = "㵎"
        Me.RBknL_2.UseVisualStyleBackColor = False
        '
        'RBknL_8
        '
        Me.RBknL_8.AutoSize = True
        Me.RBknL_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknL_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknL_8.Location = New System.Drawing.Point(1, 64)
        Me.RBknL_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_8.Name = "RBknL_8"
        Me.RBknL_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknL_8.Size = New System.Drawing.Size(39, 20)
        Me.RBknL_8.TabIndex = 54
        Me.RBknL_8.Text = "門"
        Me.RBknL_8.UseVisualStyleBackColor = False
        '
        'RBknL_9
        '
        Me.RBknL_9.AutoSize = True
        Me.RBknL_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknL_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknL_9.Location = New System.Drawing.Point(1, 22)
        Me.RBknL_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_9.Name = "RBknL_9"
        Me.RBknL_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknL_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknL_9.TabIndex = 51
        Me.RBknL_9.Text = "涧"
        Me.RBknL_9.UseVisualStyleBackColor = False
        '
        'RBknL_C
        '
        Me.RBknL_C.AutoSize = True
        Me.RBknL_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknL_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknL_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknL_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_C.Name = "RBknL_C"
        Me.RBknL_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknL_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknL_C.TabIndex = 17
        Me.RBknL_C.Text = "간"
        Me.RBknL_C.UseVisualStyleBackColor = False
        '
        'RBknL_1
        '
        Me.RBknL_1.AutoSize = True
        Me.RBknL_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknL_1.Checked = True
        Me.RBknL_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknL_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknL_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknL_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknL_1.Name = "RBknL_1"
        Me.RBknL_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknL_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknL_1.TabIndex = 16
        Me.RBknL_1.TabStop = True
        Me.RBknL_1.Text = "澗"
        Me.RBknL_1.UseVisualStyleBackColor = False
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Cyan
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(588, 0)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(41, 20)
        Me.Label110.TabIndex = 64
        Me.Label110.Text = "載"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label110, "さい")
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Cyan
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(547, 0)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(41, 20)
        Me.Label95.TabIndex = 63
        Me.Label95.Text = "正"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label95, "せい")
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Cyan
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(506, 0)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(41, 20)
        Me.Label92.TabIndex = 62
        Me.Label92.Text = "澗"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label92, "かん")
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel63.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel63.ColumnCount = 1
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_Z, 0, 4)
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_8, 0, 3)
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_2, 0, 2)
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_9, 0, 1)
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_C, 0, 8)
        Me.TableLayoutPanel63.Controls.Add(Me.RBknK_1, 0, 0)
        Me.TableLayoutPanel63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(465, 20)
        Me.TableLayoutPanel63.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 10
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel63.TabIndex = 61
        '
        'RBknK_Z
        '
        Me.RBknK_Z.AutoSize = True
        Me.RBknK_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknK_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknK_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknK_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_Z.Name = "RBknK_Z"
        Me.RBknK_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel63.SetRowSpan(Me.RBknK_Z, 4)
        Me.RBknK_Z.Size = New System.Drawing.Size(39, 83)
        Me.RBknK_Z.TabIndex = 56
        Me.RBknK_Z.Text = "亿亿亿亿"
        Me.RBknK_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknK_Z.UseVisualStyleBackColor = False
        '
        'RBknK_8
        '
        Me.RBknK_8.AutoSize = True
        Me.RBknK_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknK_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknK_8.Location = New System.Drawing.Point(1, 64)
        Me.RBknK_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_8.Name = "RBknK_8"
        Me.RBknK_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknK_8.Size = New System.Drawing.Size(39, 20)
        Me.RBknK_8.TabIndex = 54
        Me.RBknK_8.Text = "講"
        Me.RBknK_8.UseVisualStyleBackColor = False
        '
        'RBknK_2
        '
        Me.RBknK_2.AutoSize = True
        Me.RBknK_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknK_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknK_2.Location = New System.Drawing.Point(1, 43)
        Me.RBknK_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_2.Name = "RBknK_2"
        Me.RBknK_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknK_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknK_2.TabIndex = 53
        Me.RBknK_2.Text = "冓"
        Me.RBknK_2.UseVisualStyleBackColor = False
        '
        'RBknK_9
        '
        Me.RBknK_9.AutoSize = True
        Me.RBknK_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknK_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknK_9.Location = New System.Drawing.Point(1, 22)
        Me.RBknK_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_9.Name = "RBknK_9"
        Me.RBknK_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknK_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknK_9.TabIndex = 52
        Me.RBknK_9.Text = "沟"
        Me.RBknK_9.UseVisualStyleBackColor = False
        '
        'RBknK_C
        '
        Me.RBknK_C.AutoSize = True
        Me.RBknK_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknK_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknK_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknK_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_C.Name = "RBknK_C"
        Me.RBknK_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknK_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknK_C.TabIndex = 17
        Me.RBknK_C.Text = "구"
        Me.RBknK_C.UseVisualStyleBackColor = False
        '
        'RBknK_1
        '
        Me.RBknK_1.AutoSize = True
        Me.RBknK_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknK_1.Checked = True
        Me.RBknK_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknK_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknK_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknK_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknK_1.Name = "RBknK_1"
        Me.RBknK_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknK_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknK_1.TabIndex = 16
        Me.RBknK_1.TabStop = True
        Me.RBknK_1.Text = "溝"
        Me.RBknK_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel74
        '
        Me.TableLayoutPanel74.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel74.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel74.ColumnCount = 1
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel74.Controls.Add(Me.RBknO_Z, 0, 3)
        Me.TableLayoutPanel74.Controls.Add(Me.Label49, 0, 2)
        Me.TableLayoutPanel74.Controls.Add(Me.RBknO_9, 0, 1)
        Me.TableLayoutPanel74.Controls.Add(Me.RBknO_C, 0, 8)
        Me.TableLayoutPanel74.Controls.Add(Me.RBknO_1, 0, 0)
        Me.TableLayoutPanel74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel74.Location = New System.Drawing.Point(629, 20)
        Me.TableLayoutPanel74.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel74.Name = "TableLayoutPanel74"
        Me.TableLayoutPanel74.RowCount = 10
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel74.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel74.TabIndex = 72
        '
        'RBknO_Z
        '
        Me.RBknO_Z.AutoSize = True
        Me.RBknO_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknO_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknO_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknO_Z.Location = New System.Drawing.Point(1, 64)
        Me.RBknO_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknO_Z.Name = "RBknO_Z"
        Me.RBknO_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel74.SetRowSpan(Me.RBknO_Z, 5)
        Me.RBknO_Z.Size = New System.Drawing.Size(39, 104)
        Me.RBknO_Z.TabIndex = 58
        Me.RBknO_Z.Text = "亿亿亿亿亿亿"
        Me.RBknO_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknO_Z.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Gainsboro
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(1, 43)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(39, 20)
        Me.Label49.TabIndex = 52
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknO_9
        '
        Me.RBknO_9.AutoSize = True
        Me.RBknO_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknO_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknO_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknO_9.Location = New System.Drawing.Point(1, 22)
        Me.RBknO_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknO_9.Name = "RBknO_9"
        Me.RBknO_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknO_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknO_9.TabIndex = 18
        Me.RBknO_9.Text = "极"
        Me.RBknO_9.UseVisualStyleBackColor = False
        '
        'RBknO_C
        '
        Me.RBknO_C.AutoSize = True
        Me.RBknO_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknO_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknO_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknO_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknO_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknO_C.Name = "RBknO_C"
        Me.RBknO_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknO_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknO_C.TabIndex = 17
        Me.RBknO_C.Text = "극"
        Me.RBknO_C.UseVisualStyleBackColor = False
        '
        'RBknO_1
        '
        Me.RBknO_1.AutoSize = True
        Me.RBknO_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknO_1.Checked = True
        Me.RBknO_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknO_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknO_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknO_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknO_1.Name = "RBknO_1"
        Me.RBknO_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknO_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknO_1.TabIndex = 16
        Me.RBknO_1.TabStop = True
        Me.RBknO_1.Text = "極"
        Me.RBknO_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel62.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel62.ColumnCount = 1
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_Z, 0, 4)
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_6, 0, 2)
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_4, 0, 1)
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_8, 0, 3)
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_C, 0, 8)
        Me.TableLayoutPanel62.Controls.Add(Me.RBknJ_1, 0, 0)
        Me.TableLayoutPanel62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(424, 20)
        Me.TableLayoutPanel62.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 10
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel62.TabIndex = 60
        '
        'RBknJ_Z
        '
        Me.RBknJ_Z.AutoSize = True
        Me.RBknJ_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknJ_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknJ_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknJ_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_Z.Name = "RBknJ_Z"
        Me.RBknJ_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel62.SetRowSpan(Me.RBknJ_Z, 4)
        Me.RBknJ_Z.Size = New System.Drawing.Size(39, 83)
        Me.RBknJ_Z.TabIndex = 55
        Me.RBknJ_Z.Text = "万亿亿亿"
        Me.RBknJ_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknJ_Z.UseVisualStyleBackColor = False
        '
        'RBknJ_6
        '
        Me.RBknJ_6.AutoSize = True
        Me.RBknJ_6.BackColor = System.Drawing.SystemColors.Control
        Me.RBknJ_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknJ_6.Location = New System.Drawing.Point(1, 43)
        Me.RBknJ_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_6.Name = "RBknJ_6"
        Me.RBknJ_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknJ_6.Size = New System.Drawing.Size(39, 20)
        Me.RBknJ_6.TabIndex = 53
        Me.RBknJ_6.Text = "壌"
        Me.RBknJ_6.UseVisualStyleBackColor = False
        '
        'RBknJ_4
        '
        Me.RBknJ_4.AutoSize = True
        Me.RBknJ_4.BackColor = System.Drawing.Color.Gold
        Me.RBknJ_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknJ_4.Location = New System.Drawing.Point(1, 22)
        Me.RBknJ_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_4.Name = "RBknJ_4"
        Me.RBknJ_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknJ_4.Size = New System.Drawing.Size(39, 20)
        Me.RBknJ_4.TabIndex = 52
        Me.RBknJ_4.Text = "穰"
        Me.RBknJ_4.UseVisualStyleBackColor = False
        '
        'RBknJ_8
        '
        Me.RBknJ_8.AutoSize = True
        Me.RBknJ_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknJ_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknJ_8.Location = New System.Drawing.Point(1, 64)
        Me.RBknJ_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_8.Name = "RBknJ_8"
        Me.RBknJ_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknJ_8.Size = New System.Drawing.Size(39, 20)
        Me.RBknJ_8.TabIndex = 51
        Me.RBknJ_8.Text = "壤"
        Me.RBknJ_8.UseVisualStyleBackColor = False
        '
        'RBknJ_C
        '
        Me.RBknJ_C.AutoSize = True
        Me.RBknJ_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknJ_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknJ_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknJ_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_C.Name = "RBknJ_C"
        Me.RBknJ_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknJ_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknJ_C.TabIndex = 17
        Me.RBknJ_C.Text = "양"
        Me.RBknJ_C.UseVisualStyleBackColor = False
        '
        'RBknJ_1
        '
        Me.RBknJ_1.AutoSize = True
        Me.RBknJ_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknJ_1.Checked = True
        Me.RBknJ_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknJ_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknJ_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknJ_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknJ_1.Name = "RBknJ_1"
        Me.RBknJ_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
    End Sub

End Class
