Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'RBkn4_8
        '
        Me.RBkn4_8.Name = "RBkn4_8"
        Me.RBkn4_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn4_8.Size = New System.Drawing.Size(34, 20)
        Me.RBkn4_8.TabIndex = 24
        Me.RBkn4_8.Text = "刀"
        Me.RBkn4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_8.UseVisualStyleBackColor = False
        '
        'RBkn4_6
        '
        Me.RBkn4_6.AutoSize = True
        Me.RBkn4_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_6, 2)
        Me.RBkn4_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn4_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_6.Name = "RBkn4_6"
        Me.RBkn4_6.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_6.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_6.TabIndex = 23
        Me.RBkn4_6.Text = "肆"
        Me.RBkn4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_6.UseVisualStyleBackColor = False
        '
        'RBkn4_1
        '
        Me.RBkn4_1.AutoSize = True
        Me.RBkn4_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn4_1.Checked = True
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_1, 2)
        Me.RBkn4_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn4_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn4_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_1.Name = "RBkn4_1"
        Me.RBkn4_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_1.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_1.TabIndex = 16
        Me.RBkn4_1.TabStop = True
        Me.RBkn4_1.Text = "四"
        Me.RBkn4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_1.UseVisualStyleBackColor = False
        '
        'RBkn4_3
        '
        Me.RBkn4_3.AutoSize = True
        Me.RBkn4_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_3, 2)
        Me.RBkn4_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn4_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn4_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_3.Name = "RBkn4_3"
        Me.RBkn4_3.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_3.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_3.TabIndex = 17
        Me.RBkn4_3.Text = "肆"
        Me.RBkn4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_3.UseVisualStyleBackColor = False
        '
        'RBkn4_7
        '
        Me.RBkn4_7.AutoSize = True
        Me.RBkn4_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel8.SetColumnSpan(Me.RBkn4_7, 2)
        Me.RBkn4_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn4_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn4_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn4_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn4_7.Name = "RBkn4_7"
        Me.RBkn4_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn4_7.Size = New System.Drawing.Size(70, 20)
        Me.RBkn4_7.TabIndex = 22
        Me.RBkn4_7.Text = "肆"
        Me.RBkn4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn4_7.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_K, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_M, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_L, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_G, 1, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_F, 0, 10)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_0, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_A, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_C, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_1, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_3, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_7, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.RBkn5_6, 0, 6)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(388, 20)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 11
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(82, 230)
        Me.TableLayoutPanel9.TabIndex = 24
        '
        'RBkn5_K
        '
        Me.RBkn5_K.AutoSize = True
        Me.RBkn5_K.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_K, 2)
        Me.RBkn5_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_K.Location = New System.Drawing.Point(1, 43)
        Me.RBkn5_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_K.Name = "RBkn5_K"
        Me.RBkn5_K.Padding = New System.Windows.Forms.Padding(2, 0, 13, 0)
        Me.RBkn5_K.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_K.TabIndex = 60
        Me.RBkn5_K.Text = "㠪"
        Me.RBkn5_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_K.UseVisualStyleBackColor = False
        '
        'RBkn5_M
        '
        Me.RBkn5_M.AutoSize = True
        Me.RBkn5_M.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_M, 2)
        Me.RBkn5_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_M.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_M.Location = New System.Drawing.Point(1, 85)
        Me.RBkn5_M.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_M.Name = "RBkn5_M"
        Me.RBkn5_M.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_M.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_M.TabIndex = 59
        Me.RBkn5_M.Text = "𠄡"
        Me.RBkn5_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_M.UseVisualStyleBackColor = False
        '
        'RBkn5_L
        '
        Me.RBkn5_L.AutoSize = True
        Me.RBkn5_L.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_L, 2)
        Me.RBkn5_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_L.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_L.Location = New System.Drawing.Point(1, 106)
        Me.RBkn5_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_L.Name = "RBkn5_L"
        Me.RBkn5_L.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_L.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_L.TabIndex = 58
        Me.RBkn5_L.Text = "㐅"
        Me.RBkn5_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_L.UseVisualStyleBackColor = False
        '
        'RBkn5_G
        '
        Me.RBkn5_G.AutoSize = True
        Me.RBkn5_G.BackColor = System.Drawing.Color.RoyalBlue
        Me.RBkn5_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_G.Location = New System.Drawing.Point(41, 211)
        Me.RBkn5_G.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_G.Name = "RBkn5_G"
        Me.RBkn5_G.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn5_G.Size = New System.Drawing.Size(40, 20)
        Me.RBkn5_G.TabIndex = 57
        Me.RBkn5_G.Text = "𠄻"
        Me.RBkn5_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_G.UseVisualStyleBackColor = False
        '
        'RBkn5_F
        '
        Me.RBkn5_F.AutoSize = True
        Me.RBkn5_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkn5_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn5_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_F.Name = "RBkn5_F"
        Me.RBkn5_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn5_F.Size = New System.Drawing.Size(39, 20)
        Me.RBkn5_F.TabIndex = 56
        Me.RBkn5_F.Text = "𠄼"
        Me.RBkn5_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_F.UseVisualStyleBackColor = False
        '
        'RBkn5_0
        '
        Me.RBkn5_0.AutoSize = True
        Me.RBkn5_0.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_0, 2)
        Me.RBkn5_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn5_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn5_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_0.Name = "RBkn5_0"
        Me.RBkn5_0.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_0.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_0.TabIndex = 55
        Me.RBkn5_0.Text = "5"
        Me.RBkn5_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_0.UseVisualStyleBackColor = False
        '
        'RBkn5_A
        '
        Me.RBkn5_A.AutoSize = True
        Me.RBkn5_A.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_A, 2)
        Me.RBkn5_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn5_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_A.Name = "RBkn5_A"
        Me.RBkn5_A.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_A.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_A.TabIndex = 54
        Me.RBkn5_A.Text = "〥"
        Me.RBkn5_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_A.UseVisualStyleBackColor = False
        '
        'RBkn5_C
        '
        Me.RBkn5_C.AutoSize = True
        Me.RBkn5_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_C, 2)
        Me.RBkn5_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn5_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn5_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_C.Name = "RBkn5_C"
        Me.RBkn5_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_C.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_C.TabIndex = 53
        Me.RBkn5_C.Text = "오"
        Me.RBkn5_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_C.UseVisualStyleBackColor = False
        '
        'RBkn5_1
        '
        Me.RBkn5_1.AutoSize = True
        Me.RBkn5_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn5_1.Checked = True
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_1, 2)
        Me.RBkn5_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn5_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn5_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_1.Name = "RBkn5_1"
        Me.RBkn5_1.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_1.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_1.TabIndex = 16
        Me.RBkn5_1.TabStop = True
        Me.RBkn5_1.Text = "五"
        Me.RBkn5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_1.UseVisualStyleBackColor = False
        '
        'RBkn5_3
        '
        Me.RBkn5_3.AutoSize = True
        Me.RBkn5_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_3, 2)
        Me.RBkn5_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn5_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn5_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_3.Name = "RBkn5_3"
        Me.RBkn5_3.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_3.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_3.TabIndex = 17
        Me.RBkn5_3.Text = "伍"
        Me.RBkn5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_3.UseVisualStyleBackColor = False
        '
        'RBkn5_7
        '
        Me.RBkn5_7.AutoSize = True
        Me.RBkn5_7.BackColor = System.Drawing.Color.Tomato
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_7, 2)
        Me.RBkn5_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn5_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_7.Name = "RBkn5_7"
        Me.RBkn5_7.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_7.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_7.TabIndex = 23
        Me.RBkn5_7.Text = "伍"
        Me.RBkn5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_7.UseVisualStyleBackColor = False
        '
        'RBkn5_6
        '
        Me.RBkn5_6.AutoSize = True
        Me.RBkn5_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TableLayoutPanel9.SetColumnSpan(Me.RBkn5_6, 2)
        Me.RBkn5_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn5_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn5_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn5_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn5_6.Name = "RBkn5_6"
        Me.RBkn5_6.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBkn5_6.Size = New System.Drawing.Size(80, 20)
        Me.RBkn5_6.TabIndex = 24
        Me.RBkn5_6.Text = "伍"
        Me.RBkn5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn5_6.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_K, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_E, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_F, 0, 10)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_0, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_D, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_A, 0, 8)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_C, 0, 9)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_6, 0, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_1, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_3, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.RBkn6_7, 0, 7)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(470, 20)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 11
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel10.TabIndex = 25
        '
        'RBkn6_K
        '
        Me.RBkn6_K.AutoSize = True
        Me.RBkn6_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn6_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_K.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn6_K.Location = New System.Drawing.Point(1, 43)
        Me.RBkn6_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_K.Name = "RBkn6_K"
        Me.RBkn6_K.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn6_K.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_K.TabIndex = 59
        Me.RBkn6_K.Text = "𠫪"
        Me.RBkn6_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn6_K.UseVisualStyleBackColor = False
        '
        'RBkn6_E
        '
        Me.RBkn6_E.AutoSize = True
        Me.RBkn6_E.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkn6_E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_E.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_E.Location = New System.Drawing.Point(1, 106)
        Me.RBkn6_E.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_E.Name = "RBkn6_E"
        Me.RBkn6_E.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_E.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_E.TabIndex = 58
        Me.RBkn6_E.Text = "뉴"
        Me.RBkn6_E.UseVisualStyleBackColor = False
        '
        'RBkn6_F
        '
        Me.RBkn6_F.AutoSize = True
        Me.RBkn6_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkn6_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn6_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn6_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_F.Name = "RBkn6_F"
        Me.RBkn6_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_F.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_F.TabIndex = 57
        Me.RBkn6_F.Text = "𦒹"
        Me.RBkn6_F.UseVisualStyleBackColor = False
        '
        'RBkn6_0
        '
        Me.RBkn6_0.AutoSize = True
        Me.RBkn6_0.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn6_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn6_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn6_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_0.Name = "RBkn6_0"
        Me.RBkn6_0.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_0.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_0.TabIndex = 56
        Me.RBkn6_0.Text = "6"
        Me.RBkn6_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn6_0.UseVisualStyleBackColor = False
        '
        'RBkn6_D
        '
        Me.RBkn6_D.AutoSize = True
        Me.RBkn6_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkn6_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_D.Location = New System.Drawing.Point(1, 85)
        Me.RBkn6_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_D.Name = "RBkn6_D"
        Me.RBkn6_D.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_D.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_D.TabIndex = 55
        Me.RBkn6_D.Text = "유"
        Me.RBkn6_D.UseVisualStyleBackColor = False
        '
        'RBkn6_A
        '
        Me.RBkn6_A.AutoSize = True
        Me.RBkn6_A.BackColor = System.Drawing.Color.Plum
        Me.RBkn6_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn6_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn6_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_A.Name = "RBkn6_A"
        Me.RBkn6_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_A.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_A.TabIndex = 54
        Me.RBkn6_A.Text = "〦"
        Me.RBkn6_A.UseVisualStyleBackColor = False
        '
        'RBkn6_C
        '
        Me.RBkn6_C.AutoSize = True
        Me.RBkn6_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkn6_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn6_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_C.Name = "RBkn6_C"
        Me.RBkn6_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_C.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_C.TabIndex = 53
        Me.RBkn6_C.Text = "육"
        Me.RBkn6_C.UseVisualStyleBackColor = False
        '
        'RBkn6_6
        '
        Me.RBkn6_6.AutoSize = True
        Me.RBkn6_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn6_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn6_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn6_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_6.Name = "RBkn6_6"
        Me.RBkn6_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_6.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_6.TabIndex = 23
        Me.RBkn6_6.Text = "陸"
        Me.RBkn6_6.UseVisualStyleBackColor = False
        '
        'RBkn6_1
        '
        Me.RBkn6_1.AutoSize = True
        Me.RBkn6_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn6_1.Checked = True
        Me.RBkn6_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_1.Name = "RBkn6_1"
        Me.RBkn6_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_1.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_1.TabIndex = 16
        Me.RBkn6_1.TabStop = True
        Me.RBkn6_1.Text = "六"
        Me.RBkn6_1.UseVisualStyleBackColor = False
        '
        'RBkn6_3
        '
        Me.RBkn6_3.AutoSize = True
        Me.RBkn6_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn6_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn6_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn6_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_3.Name = "RBkn6_3"
        Me.RBkn6_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_3.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_3.TabIndex = 17
        Me.RBkn6_3.Text = "陸"
        Me.RBkn6_3.UseVisualStyleBackColor = False
        '
        'RBkn6_7
        '
        Me.RBkn6_7.AutoSize = True
        Me.RBkn6_7.BackColor = System.Drawing.Color.Tomato
        Me.RBkn6_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn6_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn6_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn6_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn6_7.Name = "RBkn6_7"
        Me.RBkn6_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn6_7.Size = New System.Drawing.Size(39, 20)
        Me.RBkn6_7.TabIndex = 22
        Me.RBkn6_7.Text = "陆"
        Me.RBkn6_7.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label21, 2)
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(316, 0)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 20)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "[ 4 ]"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label21, "よん、し")
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label17, 2)
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 20)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "[ 0 ]"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label17, "れい、まる　（ゼロは英語のzero）")
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel56.SetColumnSpan(Me.Label22, 2)
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(388, 0)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 20)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "[ 5 ]"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label22, "ご")
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_G, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_9, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_F, 0, 10)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_0, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_A, 0, 8)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_C, 0, 9)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_8, 0, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_6, 0, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_1, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_3, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.RBkn9_7, 0, 7)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(628, 20)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 11
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(42, 230)
        Me.TableLayoutPanel12.TabIndex = 27
        '
        'RBkn9_G
        '
        Me.RBkn9_G.AutoSize = True
        Me.RBkn9_G.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn9_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_G.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_G.Location = New System.Drawing.Point(1, 43)
        Me.RBkn9_G.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_G.Name = "RBkn9_G"
        Me.RBkn9_G.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBkn9_G.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_G.TabIndex = 31
        Me.RBkn9_G.Text = "廾"
        Me.RBkn9_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkn9_G, "中国では[ 9 ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日本では[ 20 ]")
        Me.RBkn9_G.UseVisualStyleBackColor = False
        '
        'RBkn9_9
        '
        Me.RBkn9_9.AutoSize = True
        Me.RBkn9_9.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn9_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_9.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_9.Location = New System.Drawing.Point(1, 85)
        Me.RBkn9_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_9.Name = "RBkn9_9"
        Me.RBkn9_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_9.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_9.TabIndex = 30
        Me.RBkn9_9.Text = "鉤"
        Me.RBkn9_9.UseVisualStyleBackColor = False
        '
        'RBkn9_F
        '
        Me.RBkn9_F.AutoSize = True
        Me.RBkn9_F.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkn9_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_F.Location = New System.Drawing.Point(1, 211)
        Me.RBkn9_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_F.Name = "RBkn9_F"
        Me.RBkn9_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_F.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_F.TabIndex = 29
        Me.RBkn9_F.Text = "𠃩"
        Me.RBkn9_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn9_F.UseVisualStyleBackColor = False
        '
        'RBkn9_0
        '
        Me.RBkn9_0.AutoSize = True
        Me.RBkn9_0.BackColor = System.Drawing.SystemColors.Control
        Me.RBkn9_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn9_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkn9_0.Location = New System.Drawing.Point(1, 1)
        Me.RBkn9_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_0.Name = "RBkn9_0"
        Me.RBkn9_0.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_0.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_0.TabIndex = 28
        Me.RBkn9_0.Text = "9"
        Me.RBkn9_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkn9_0.UseVisualStyleBackColor = False
        '
        'RBkn9_A
        '
        Me.RBkn9_A.AutoSize = True
        Me.RBkn9_A.BackColor = System.Drawing.Color.Plum
        Me.RBkn9_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_A.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_A.Location = New System.Drawing.Point(1, 169)
        Me.RBkn9_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_A.Name = "RBkn9_A"
        Me.RBkn9_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_A.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_A.TabIndex = 27
        Me.RBkn9_A.Text = "〩"
        Me.RBkn9_A.UseVisualStyleBackColor = False
        '
        'RBkn9_C
        '
        Me.RBkn9_C.AutoSize = True
        Me.RBkn9_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkn9_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn9_C.Location = New System.Drawing.Point(1, 190)
        Me.RBkn9_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_C.Name = "RBkn9_C"
        Me.RBkn9_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_C.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_C.TabIndex = 26
        Me.RBkn9_C.Text = "구"
        Me.RBkn9_C.UseVisualStyleBackColor = False
        '
        'RBkn9_8
        '
        Me.RBkn9_8.AutoSize = True
        Me.RBkn9_8.BackColor = System.Drawing.Color.Silver
        Me.RBkn9_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_8.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_8.Location = New System.Drawing.Point(1, 106)
        Me.RBkn9_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_8.Name = "RBkn9_8"
        Me.RBkn9_8.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_8.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_8.TabIndex = 25
        Me.RBkn9_8.Text = "勾"
        Me.RBkn9_8.UseVisualStyleBackColor = False
        '
        'RBkn9_6
        '
        Me.RBkn9_6.AutoSize = True
        Me.RBkn9_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkn9_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_6.Location = New System.Drawing.Point(1, 127)
        Me.RBkn9_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_6.Name = "RBkn9_6"
        Me.RBkn9_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_6.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_6.TabIndex = 24
        Me.RBkn9_6.Text = "玖"
        Me.RBkn9_6.UseVisualStyleBackColor = False
        '
        'RBkn9_1
        '
        Me.RBkn9_1.AutoSize = True
        Me.RBkn9_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkn9_1.Checked = True
        Me.RBkn9_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn9_1.Location = New System.Drawing.Point(1, 22)
        Me.RBkn9_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_1.Name = "RBkn9_1"
        Me.RBkn9_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_1.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_1.TabIndex = 16
        Me.RBkn9_1.TabStop = True
        Me.RBkn9_1.Text = "九"
        Me.RBkn9_1.UseVisualStyleBackColor = False
        '
        'RBkn9_3
        '
        Me.RBkn9_3.AutoSize = True
        Me.RBkn9_3.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkn9_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkn9_3.Location = New System.Drawing.Point(1, 64)
        Me.RBkn9_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_3.Name = "RBkn9_3"
        Me.RBkn9_3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_3.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_3.TabIndex = 17
        Me.RBkn9_3.Text = "玖"
        Me.RBkn9_3.UseVisualStyleBackColor = False
        '
        'RBkn9_7
        '
        Me.RBkn9_7.AutoSize = True
        Me.RBkn9_7.BackColor = System.Drawing.Color.Tomato
        Me.RBkn9_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkn9_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkn9_7.Location = New System.Drawing.Point(1, 148)
        Me.RBkn9_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkn9_7.Name = "RBkn9_7"
        Me.RBkn9_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBkn9_7.Size = New System.Drawing.Size(40, 20)
        Me.RBkn9_7.TabIndex = 23
        Me.RBkn9_7.Text = "玖"
        Me.RBkn9_7.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(470, 0)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 20)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "[ 6 ]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label23, "ろく")
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel56.SetColumnSpan(Me.TableLayoutPanel13, 2)
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_L, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_K, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_F, 0, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_0, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RBkn7_C, 0, 9)
    End Sub

End Class
