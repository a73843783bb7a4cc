Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'TableLayoutPanel88
        '
        Me.TableLayoutPanel88.Location = New System.Drawing.Point(534, 20)
        Me.TableLayoutPanel88.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel88.Name = "TableLayoutPanel88"
        Me.TableLayoutPanel88.RowCount = 3
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel88.Size = New System.Drawing.Size(136, 63)
        Me.TableLayoutPanel88.TabIndex = 85
        '
        'RBkmT_D
        '
        Me.RBkmT_D.AutoSize = True
        Me.RBkmT_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkmT_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmT_D.Location = New System.Drawing.Point(69, 43)
        Me.RBkmT_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_D.Name = "RBkmT_D"
        Me.RBkmT_D.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_D.Size = New System.Drawing.Size(66, 20)
        Me.RBkmT_D.TabIndex = 21
        Me.RBkmT_D.Text = "공허"
        Me.RBkmT_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_D.UseVisualStyleBackColor = False
        '
        'RBkmT_4
        '
        Me.RBkmT_4.AutoSize = True
        Me.RBkmT_4.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkmT_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmT_4.Location = New System.Drawing.Point(69, 22)
        Me.RBkmT_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_4.Name = "RBkmT_4"
        Me.RBkmT_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_4.Size = New System.Drawing.Size(66, 20)
        Me.RBkmT_4.TabIndex = 20
        Me.RBkmT_4.Text = "空虛"
        Me.RBkmT_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_4.UseVisualStyleBackColor = False
        '
        'RBkmT_3
        '
        Me.RBkmT_3.AutoSize = True
        Me.RBkmT_3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBkmT_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmT_3.Location = New System.Drawing.Point(69, 1)
        Me.RBkmT_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_3.Name = "RBkmT_3"
        Me.RBkmT_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_3.Size = New System.Drawing.Size(66, 20)
        Me.RBkmT_3.TabIndex = 19
        Me.RBkmT_3.Text = "空虚"
        Me.RBkmT_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_3.UseVisualStyleBackColor = False
        '
        'RBkmT_C
        '
        Me.RBkmT_C.AutoSize = True
        Me.RBkmT_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmT_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmT_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmT_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_C.Name = "RBkmT_C"
        Me.RBkmT_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_C.Size = New System.Drawing.Size(67, 20)
        Me.RBkmT_C.TabIndex = 18
        Me.RBkmT_C.Text = "허공"
        Me.RBkmT_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_C.UseVisualStyleBackColor = False
        '
        'RBkmT_2
        '
        Me.RBkmT_2.AutoSize = True
        Me.RBkmT_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmT_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmT_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmT_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_2.Name = "RBkmT_2"
        Me.RBkmT_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_2.Size = New System.Drawing.Size(67, 20)
        Me.RBkmT_2.TabIndex = 17
        Me.RBkmT_2.Text = "虛空"
        Me.RBkmT_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_2.UseVisualStyleBackColor = False
        '
        'RBkmT_1
        '
        Me.RBkmT_1.AutoSize = True
        Me.RBkmT_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmT_1.Checked = True
        Me.RBkmT_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmT_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmT_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmT_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmT_1.Name = "RBkmT_1"
        Me.RBkmT_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmT_1.Size = New System.Drawing.Size(67, 20)
        Me.RBkmT_1.TabIndex = 16
        Me.RBkmT_1.TabStop = True
        Me.RBkmT_1.Text = "虚空"
        Me.RBkmT_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmT_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel99
        '
        Me.TableLayoutPanel99.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel99.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel99.ColumnCount = 1
        Me.TableLayoutPanel99.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel99.Controls.Add(Me.RBkmM_C, 0, 2)
        Me.TableLayoutPanel99.Controls.Add(Me.RBkmM_1, 0, 0)
        Me.TableLayoutPanel99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel99.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel99.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel99.Name = "TableLayoutPanel99"
        Me.TableLayoutPanel99.RowCount = 3
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel99.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel99.Size = New System.Drawing.Size(67, 63)
        Me.TableLayoutPanel99.TabIndex = 94
        '
        'RBkmM_C
        '
        Me.RBkmM_C.AutoSize = True
        Me.RBkmM_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmM_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmM_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmM_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmM_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmM_C.Name = "RBkmM_C"
        Me.RBkmM_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmM_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkmM_C.TabIndex = 17
        Me.RBkmM_C.Text = "모호"
        Me.RBkmM_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmM_C.UseVisualStyleBackColor = False
        '
        'RBkmM_1
        '
        Me.RBkmM_1.AutoSize = True
        Me.RBkmM_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmM_1.Checked = True
        Me.RBkmM_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmM_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmM_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmM_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmM_1.Name = "RBkmM_1"
        Me.RBkmM_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmM_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkmM_1.TabIndex = 16
        Me.RBkmM_1.TabStop = True
        Me.RBkmM_1.Text = "模糊"
        Me.RBkmM_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmM_1.UseVisualStyleBackColor = False
        '
        'Label771
        '
        Me.Label771.BackColor = System.Drawing.Color.Violet
        Me.Label771.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label771.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label771.Location = New System.Drawing.Point(534, 0)
        Me.Label771.Margin = New System.Windows.Forms.Padding(0)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(136, 20)
        Me.Label771.TabIndex = 82
        Me.Label771.Text = "虚空（空虚）"
        Me.Label771.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label771, "こくう、くうきょ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【命数を分割する場合は、書式規則でチェックを入れます】")
        '
        'TableLayoutPanel87
        '
        Me.TableLayoutPanel87.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel87.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel87.ColumnCount = 1
        Me.TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel87.Controls.Add(Me.RBkmP_C, 0, 2)
        Me.TableLayoutPanel87.Controls.Add(Me.RBkmP_1, 0, 0)
        Me.TableLayoutPanel87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel87.Location = New System.Drawing.Point(201, 20)
        Me.TableLayoutPanel87.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel87.Name = "TableLayoutPanel87"
        Me.TableLayoutPanel87.RowCount = 3
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel87.Size = New System.Drawing.Size(67, 63)
        Me.TableLayoutPanel87.TabIndex = 86
        '
        'RBkmP_C
        '
        Me.RBkmP_C.AutoSize = True
        Me.RBkmP_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmP_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmP_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmP_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmP_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmP_C.Name = "RBkmP_C"
        Me.RBkmP_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmP_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkmP_C.TabIndex = 17
        Me.RBkmP_C.Text = "순식"
        Me.RBkmP_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmP_C.UseVisualStyleBackColor = False
        '
        'RBkmP_1
        '
        Me.RBkmP_1.AutoSize = True
        Me.RBkmP_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmP_1.Checked = True
        Me.RBkmP_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmP_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmP_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmP_1.Name = "RBkmP_1"
        Me.RBkmP_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmP_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkmP_1.TabIndex = 16
        Me.RBkmP_1.TabStop = True
        Me.RBkmP_1.Text = "瞬息"
        Me.RBkmP_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmP_1.UseVisualStyleBackColor = False
        '
        'Label770
        '
        Me.Label770.BackColor = System.Drawing.Color.Violet
        Me.Label770.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label770.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label770.Location = New System.Drawing.Point(201, 0)
        Me.Label770.Margin = New System.Windows.Forms.Padding(0)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(67, 20)
        Me.Label770.TabIndex = 83
        Me.Label770.Text = "瞬息"
        Me.Label770.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label770, "しゅんそく")
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel89.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel89.ColumnCount = 1
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel89.Controls.Add(Me.RBkmS_C, 0, 2)
        Me.TableLayoutPanel89.Controls.Add(Me.RBkmS_2, 0, 1)
        Me.TableLayoutPanel89.Controls.Add(Me.RBkmS_1, 0, 0)
        Me.TableLayoutPanel89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel89.Location = New System.Drawing.Point(461, 20)
        Me.TableLayoutPanel89.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        Me.TableLayoutPanel89.RowCount = 3
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel89.Size = New System.Drawing.Size(73, 63)
        Me.TableLayoutPanel89.TabIndex = 84
        '
        'RBkmS_C
        '
        Me.RBkmS_C.AutoSize = True
        Me.RBkmS_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmS_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmS_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmS_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmS_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmS_C.Name = "RBkmS_C"
        Me.RBkmS_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmS_C.Size = New System.Drawing.Size(71, 20)
        Me.RBkmS_C.TabIndex = 18
        Me.RBkmS_C.Text = "육덕"
        Me.RBkmS_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmS_C.UseVisualStyleBackColor = False
        '
        'RBkmS_2
        '
        Me.RBkmS_2.AutoSize = True
        Me.RBkmS_2.BackColor = System.Drawing.Color.Gold
        Me.RBkmS_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmS_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmS_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmS_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmS_2.Name = "RBkmS_2"
        Me.RBkmS_2.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmS_2.Size = New System.Drawing.Size(71, 20)
        Me.RBkmS_2.TabIndex = 17
        Me.RBkmS_2.Text = "六德"
        Me.RBkmS_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmS_2.UseVisualStyleBackColor = False
        '
        'RBkmS_1
        '
        Me.RBkmS_1.AutoSize = True
        Me.RBkmS_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmS_1.Checked = True
        Me.RBkmS_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmS_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmS_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmS_1.Name = "RBkmS_1"
        Me.RBkmS_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmS_1.Size = New System.Drawing.Size(71, 20)
        Me.RBkmS_1.TabIndex = 16
        Me.RBkmS_1.TabStop = True
        Me.RBkmS_1.Text = "六徳"
        Me.RBkmS_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmS_1.UseVisualStyleBackColor = False
        '
        'Label773
        '
        Me.Label773.BackColor = System.Drawing.Color.Violet
        Me.Label773.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label773.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label773.Location = New System.Drawing.Point(67, 0)
        Me.Label773.Margin = New System.Windows.Forms.Padding(0)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(67, 20)
        Me.Label773.TabIndex = 47
        Me.Label773.Text = "逡巡"
        Me.Label773.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label773, "しゅんじゅん")
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel90.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel90.ColumnCount = 1
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel90.Controls.Add(Me.RBkmR_C, 0, 2)
        Me.TableLayoutPanel90.Controls.Add(Me.RBkmR_2, 0, 1)
        Me.TableLayoutPanel90.Controls.Add(Me.RBkmR_1, 0, 0)
        Me.TableLayoutPanel90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel90.Location = New System.Drawing.Point(388, 20)
        Me.TableLayoutPanel90.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        Me.TableLayoutPanel90.RowCount = 3
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel90.Size = New System.Drawing.Size(73, 63)
        Me.TableLayoutPanel90.TabIndex = 80
        '
        'RBkmR_C
        '
        Me.RBkmR_C.AutoSize = True
        Me.RBkmR_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmR_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmR_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmR_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmR_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmR_C.Name = "RBkmR_C"
        Me.RBkmR_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmR_C.Size = New System.Drawing.Size(71, 20)
        Me.RBkmR_C.TabIndex = 18
        Me.RBkmR_C.Text = "찰나"
        Me.RBkmR_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmR_C.UseVisualStyleBackColor = False
        '
        'RBkmR_2
        '
        Me.RBkmR_2.AutoSize = True
        Me.RBkmR_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmR_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmR_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmR_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmR_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmR_2.Name = "RBkmR_2"
        Me.RBkmR_2.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmR_2.Size = New System.Drawing.Size(71, 20)
        Me.RBkmR_2.TabIndex = 17
        Me.RBkmR_2.Text = "剎那"
        Me.RBkmR_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmR_2.UseVisualStyleBackColor = False
        '
        'RBkmR_1
        '
        Me.RBkmR_1.AutoSize = True
        Me.RBkmR_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmR_1.Checked = True
        Me.RBkmR_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmR_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmR_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmR_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmR_1.Name = "RBkmR_1"
        Me.RBkmR_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmR_1.Size = New System.Drawing.Size(71, 20)
        Me.RBkmR_1.TabIndex = 16
        Me.RBkmR_1.TabStop = True
        Me.RBkmR_1.Text = "刹那"
        Me.RBkmR_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmR_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel91
        '
        Me.TableLayoutPanel91.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel91.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel91.ColumnCount = 2
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel91.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel91.Controls.Add(Me.RBkmQ_3, 1, 1)
        Me.TableLayoutPanel91.Controls.Add(Me.RBkmQ_C, 0, 2)
        Me.TableLayoutPanel91.Controls.Add(Me.RBkmQ_2, 0, 1)
        Me.TableLayoutPanel91.Controls.Add(Me.RBkmQ_1, 0, 0)
        Me.TableLayoutPanel91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel91.Location = New System.Drawing.Point(268, 20)
        Me.TableLayoutPanel91.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel91.Name = "TableLayoutPanel91"
        Me.TableLayoutPanel91.RowCount = 3
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel91.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel91.Size = New System.Drawing.Size(120, 63)
        Me.TableLayoutPanel91.TabIndex = 75
        '
        'RBkmQ_3
        '
        Me.RBkmQ_3.AutoSize = True
        Me.RBkmQ_3.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmQ_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmQ_3.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmQ_3.Location = New System.Drawing.Point(61, 22)
        Me.RBkmQ_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmQ_3.Name = "RBkmQ_3"
        Me.RBkmQ_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmQ_3.Size = New System.Drawing.Size(58, 20)
        Me.RBkmQ_3.TabIndex = 19
        Me.RBkmQ_3.Text = "弹指"
        Me.RBkmQ_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmQ_3.UseVisualStyleBackColor = False
        '
        'RBkmQ_C
        '
        Me.RBkmQ_C.AutoSize = True
        Me.RBkmQ_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel91.SetColumnSpan(Me.RBkmQ_C, 2)
        Me.RBkmQ_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmQ_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmQ_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmQ_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmQ_C.Name = "RBkmQ_C"
        Me.RBkmQ_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmQ_C.Size = New System.Drawing.Size(118, 20)
        Me.RBkmQ_C.TabIndex = 18
        Me.RBkmQ_C.Text = "탄지"
        Me.RBkmQ_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmQ_C.UseVisualStyleBackColor = False
        '
        'RBkmQ_2
        '
        Me.RBkmQ_2.AutoSize = True
        Me.RBkmQ_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmQ_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmQ_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmQ_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmQ_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmQ_2.Name = "RBkmQ_2"
        Me.RBkmQ_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmQ_2.Size = New System.Drawing.Size(59, 20)
        Me.RBkmQ_2.TabIndex = 17
        Me.RBkmQ_2.Text = "彈指"
        Me.RBkmQ_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmQ_2.UseVisualStyleBackColor = False
        '
        'RBkmQ_1
        '
        Me.RBkmQ_1.AutoSize = True
        Me.RBkmQ_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmQ_1.Checked = True
        Me.TableLayoutPanel91.SetColumnSpan(Me.RBkmQ_1, 2)
        Me.RBkmQ_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmQ_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmQ_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmQ_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmQ_1.Name = "RBkmQ_1"
        Me.RBkmQ_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmQ_1.Size = New System.Drawing.Size(118, 20)
        Me.RBkmQ_1.TabIndex = 16
        Me.RBkmQ_1.TabStop = True
        Me.RBkmQ_1.Text = "弾指"
        Me.RBkmQ_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmQ_1.UseVisualStyleBackColor = False
        '
        'Label777
        '
        Me.Label777.BackColor = System.Drawing.Color.Violet
        Me.Label777.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label777.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label777.Location = New System.Drawing.Point(134, 0)
        Me.Label777.Margin = New System.Windows.Forms.Padding(0)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(67, 20)
        Me.Label777.TabIndex = 69
        Me.Label777.Text = "須臾"
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label777, "しゅゆ")
        '
        'TableLayoutPanel92
        '
        Me.TableLayoutPanel92.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel92.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel92.ColumnCount = 1
        Me.TableLayoutPanel92.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel92.Controls.Add(Me.RBkmN_C, 0, 2)
        Me.TableLayoutPanel92.Controls.Add(Me.RBkmN_1, 0, 0)
        Me.TableLayoutPanel92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel92.Location = New System.Drawing.Point(67, 20)
        Me.TableLayoutPanel92.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel92.Name = "TableLayoutPanel92"
        Me.TableLayoutPanel92.RowCount = 3
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel92.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel92.Size = New System.Drawing.Size(67, 63)
        Me.TableLayoutPanel92.TabIndex = 48
        '
        'RBkmN_C
        '
        Me.RBkmN_C.AutoSize = True
        Me.RBkmN_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmN_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmN_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmN_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmN_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmN_C.Name = "RBkmN_C"
        Me.RBkmN_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmN_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkmN_C.TabIndex = 17
        Me.RBkmN_C.Text = "준순"
        Me.RBkmN_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmN_C.UseVisualStyleBackColor = False
        '
        'RBkmN_1
        '
        Me.RBkmN_1.AutoSize = True
        Me.RBkmN_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmN_1.Checked = True
        Me.RBkmN_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmN_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmN_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmN_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmN_1.Name = "RBkmN_1"
        Me.RBkmN_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmN_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkmN_1.TabIndex = 16
        Me.RBkmN_1.TabStop = True
        Me.RBkmN_1.Text = "逡巡"
        Me.RBkmN_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmN_1.UseVisualStyleBackColor = False
        '
        'Label772
        '
        Me.Label772.BackColor = System.Drawing.Color.Violet
        Me.Label772.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label772.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label772.Location = New System.Drawing.Point(461, 0)
        Me.Label772.Margin = New System.Windows.Forms.Padding(0)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(73, 20)
        Me.Label772.TabIndex = 81
        Me.Label772.Text = "六徳"
        Me.Label772.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label772, "りっとく")
        '
        'TableLayoutPanel94
        '
        Me.TableLayoutPanel94.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel94.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel94.ColumnCount = 1
        Me.TableLayoutPanel94.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel94.Controls.Add(Me.RBkmO_2, 0, 1)
        Me.TableLayoutPanel94.Controls.Add(Me.RBkmO_C, 0, 2)
        Me.TableLayoutPanel94.Controls.Add(Me.RBkmO_1, 0, 0)
        Me.TableLayoutPanel94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel94.Location = New System.Drawing.Point(134, 20)
        Me.TableLayoutPanel94.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel94.Name = "TableLayoutPanel94"
        Me.TableLayoutPanel94.RowCount = 3
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel94.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel94.Size = New System.Drawing.Size(67, 63)
        Me.TableLayoutPanel94.TabIndex = 71
        '
        'RBkmO_2
        '
        Me.RBkmO_2.AutoSize = True
        Me.RBkmO_2.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmO_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmO_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmO_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmO_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmO_2.Name = "RBkmO_2"
        Me.RBkmO_2.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmO_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkmO_2.TabIndex = 18
        Me.RBkmO_2.Text = "须臾"
        Me.RBkmO_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmO_2.UseVisualStyleBackColor = False
        '
        'RBkmO_C
        '
        Me.RBkmO_C.AutoSize = True
        Me.RBkmO_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmO_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmO_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmO_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmO_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmO_C.Name = "RBkmO_C"
        Me.RBkmO_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmO_C.Size = New System.Drawing.Size(65, 20)
        Me.RBkmO_C.TabIndex = 17
        Me.RBkmO_C.Text = "수유"
        Me.RBkmO_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmO_C.UseVisualStyleBackColor = False
        '
        'RBkmO_1
        '
        Me.RBkmO_1.AutoSize = True
        Me.RBkmO_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmO_1.Checked = True
        Me.RBkmO_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmO_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmO_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmO_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmO_1.Name = "RBkmO_1"
        Me.RBkmO_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmO_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkmO_1.TabIndex = 16
        Me.RBkmO_1.TabStop = True
        Me.RBkmO_1.Text = "須臾"
        Me.RBkmO_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmO_1.UseVisualStyleBackColor = False
        '
        'Label774
        '
        Me.Label774.BackColor = System.Drawing.Color.Violet
        Me.Label774.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label774.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label774.Location = New System.Drawing.Point(388, 0)
        Me.Label774.Margin = New System.Windows.Forms.Padding(0)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(73, 20)
        Me.Label774.TabIndex = 79
        Me.Label774.Text = "刹那"
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label774, "せつな")
        '
        'Label778
        '
        Me.Label778.BackColor = System.Drawing.Color.Violet
        Me.Label778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label778.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label778.Location = New System.Drawing.Point(268, 0)
        Me.Label778.Margin = New System.Windows.Forms.Padding(0)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(120, 20)
        Me.Label778.TabIndex = 70
        Me.Label778.Text = "弾指"
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label778, "だんし")
        '
        'Label782
        '
        Me.Label782.BackColor = System.Drawing.Color.Violet
        Me.Label782.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label782.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label782.Location = New System.Drawing.Point(0, 0)
        Me.Label782.Margin = New System.Windows.Forms.Padding(0)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(67, 20)
        Me.Label782.TabIndex = 92
        Me.Label782.Text = "模糊"
        Me.Label782.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label782, "もこ")
        '
        'TableLayoutPanel152
        '
        Me.TableLayoutPanel152.ColumnCount = 4
        Me.TableLayoutPanel152.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel152.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel152.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel152.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel152.Controls.Add(Me.Label786, 0, 0)
        Me.TableLayoutPanel152.Controls.Add(Me.TableLayoutPanel104, 3, 1)
        Me.TableLayoutPanel152.Controls.Add(Me.TableLayoutPanel105, 2, 1)
        Me.TableLayoutPanel152.Controls.Add(Me.TableLayoutPanel106, 0, 1)
        Me.TableLayoutPanel152.Controls.Add(Me.Label789, 1, 0)
        Me.TableLayoutPanel152.Controls.Add(Me.Label787, 3, 0)
        Me.TableLayoutPanel152.Controls.Add(Me.Label791, 2, 0)
        Me.TableLayoutPanel152.Controls.Add(Me.TableLayoutPanel109, 1, 1)
        Me.TableLayoutPanel152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel152.Location = New System.Drawing.Point(1, 1180)
        Me.TableLayoutPanel152.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel152.Name = "TableLayoutPanel152"
        Me.TableLayoutPanel152.RowCount = 2
        Me.TableLayoutPanel152.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel152.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel152.Size = New System.Drawing.Size(670, 83)
        Me.TableLayoutPanel152.TabIndex = 59
        '
        'Label786
        '
        Me.Label786.BackColor = System.Drawing.Color.Violet
        Me.Label786.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label786.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label786.Location = New System.Drawing.Point(0, 0)
        Me.Label786.Margin = New System.Windows.Forms.Padding(0)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(234, 20)
        Me.Label786.TabIndex = 47
        Me.Label786.Text = "清浄"
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label786, "しょうじょう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【命数を分割する場合は、書式" & _
        "規則でチェックを入れます】")
        '
        'TableLayoutPanel104
        '
        Me.TableLayoutPanel104.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel104.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel104.ColumnCount = 2
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel104.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel104.Controls.Add(Me.RBkmX_C, 0, 2)
        Me.TableLayoutPanel104.Controls.Add(Me.RBkmX_2, 0, 1)
        Me.TableLayoutPanel104.Controls.Add(Me.RBkmX_1, 0, 0)
        Me.TableLayoutPanel104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel104.Location = New System.Drawing.Point(515, 20)
        Me.TableLayoutPanel104.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel104.Name = "TableLayoutPanel104"
        Me.TableLayoutPanel104.RowCount = 3
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel104.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel104.Size = New System.Drawing.Size(155, 63)
        Me.TableLayoutPanel104.TabIndex = 80
        '
        'RBkmX_C
        '
        Me.RBkmX_C.AutoSize = True
        Me.RBkmX_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel104.SetColumnSpan(Me.RBkmX_C, 2)
        Me.RBkmX_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmX_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmX_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmX_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmX_C.Name = "RBkmX_C"
        Me.RBkmX_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmX_C.Size = New System.Drawing.Size(153, 20)
        Me.RBkmX_C.TabIndex = 18
        Me.RBkmX_C.Text = "열반적정"
        Me.RBkmX_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmX_C.UseVisualStyleBackColor = False
        '
        'RBkmX_2
        '
        Me.RBkmX_2.AutoSize = True
        Me.RBkmX_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel104.SetColumnSpan(Me.RBkmX_2, 2)
        Me.RBkmX_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmX_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmX_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmX_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmX_2.Name = "RBkmX_2"
        Me.RBkmX_2.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmX_2.Size = New System.Drawing.Size(153, 20)
        Me.RBkmX_2.TabIndex = 17
        Me.RBkmX_2.Text = "涅槃寂靜"
        Me.RBkmX_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmX_2.UseVisualStyleBackColor = False
        '
        'RBkmX_1
        '
        Me.RBkmX_1.AutoSize = True
        Me.RBkmX_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmX_1.Checked = True
        Me.TableLayoutPanel104.SetColumnSpan(Me.RBkmX_1, 2)
        Me.RBkmX_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmX_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmX_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmX_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmX_1.Name = "RBkmX_1"
        Me.RBkmX_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmX_1.Size = New System.Drawing.Size(153, 20)
        Me.RBkmX_1.TabIndex = 16
        Me.RBkmX_1.TabStop = True
        Me.RBkmX_1.Text = "涅槃寂静"
        Me.RBkmX_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmX_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel105
        '
        Me.TableLayoutPanel105.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel105.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel105.ColumnCount = 2
    End Sub

End Class
