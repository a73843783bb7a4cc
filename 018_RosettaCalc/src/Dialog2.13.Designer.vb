Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel105.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel105.Controls.Add(Me.RBkmW_3, 1, 0)
        Me.TableLayoutPanel105.Controls.Add(Me.RBkmW_2, 0, 1)
        Me.TableLayoutPanel105.Controls.Add(Me.RBkmW_C, 0, 2)
        Me.TableLayoutPanel105.Controls.Add(Me.RBkmW_1, 0, 0)
        Me.TableLayoutPanel105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel105.Location = New System.Drawing.Point(341, 20)
        Me.TableLayoutPanel105.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel105.Name = "TableLayoutPanel105"
        Me.TableLayoutPanel105.RowCount = 3
        Me.TableLayoutPanel105.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel105.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel105.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel105.Size = New System.Drawing.Size(174, 63)
        Me.TableLayoutPanel105.TabIndex = 75
        '
        'RBkmW_3
        '
        Me.RBkmW_3.AutoSize = True
        Me.RBkmW_3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBkmW_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmW_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmW_3.Location = New System.Drawing.Point(89, 1)
        Me.RBkmW_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmW_3.Name = "RBkmW_3"
        Me.RBkmW_3.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmW_3.Size = New System.Drawing.Size(84, 20)
        Me.RBkmW_3.TabIndex = 19
        Me.RBkmW_3.Text = "菴摩羅"
        Me.RBkmW_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmW_3.UseVisualStyleBackColor = False
        '
        'RBkmW_2
        '
        Me.RBkmW_2.AutoSize = True
        Me.RBkmW_2.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmW_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmW_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmW_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmW_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmW_2.Name = "RBkmW_2"
        Me.RBkmW_2.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmW_2.Size = New System.Drawing.Size(87, 20)
        Me.RBkmW_2.TabIndex = 18
        Me.RBkmW_2.Text = "阿摩罗"
        Me.RBkmW_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmW_2.UseVisualStyleBackColor = False
        '
        'RBkmW_C
        '
        Me.RBkmW_C.AutoSize = True
        Me.RBkmW_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel105.SetColumnSpan(Me.RBkmW_C, 2)
        Me.RBkmW_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmW_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmW_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmW_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmW_C.Name = "RBkmW_C"
        Me.RBkmW_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmW_C.Size = New System.Drawing.Size(172, 20)
        Me.RBkmW_C.TabIndex = 17
        Me.RBkmW_C.Text = "아마라"
        Me.RBkmW_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmW_C.UseVisualStyleBackColor = False
        '
        'RBkmW_1
        '
        Me.RBkmW_1.AutoSize = True
        Me.RBkmW_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmW_1.Checked = True
        Me.RBkmW_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmW_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmW_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmW_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmW_1.Name = "RBkmW_1"
        Me.RBkmW_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmW_1.Size = New System.Drawing.Size(87, 20)
        Me.RBkmW_1.TabIndex = 16
        Me.RBkmW_1.TabStop = True
        Me.RBkmW_1.Text = "阿摩羅"
        Me.RBkmW_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmW_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel106
        '
        Me.TableLayoutPanel106.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel106.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel106.ColumnCount = 4
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel106.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_dummy, 2, 0)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_9, 3, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_8, 2, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_C, 0, 2)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_3, 1, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_2, 0, 1)
        Me.TableLayoutPanel106.Controls.Add(Me.RBkmU_1, 0, 0)
        Me.TableLayoutPanel106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel106.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel106.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel106.Name = "TableLayoutPanel106"
        Me.TableLayoutPanel106.RowCount = 3
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel106.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel106.Size = New System.Drawing.Size(234, 63)
        Me.TableLayoutPanel106.TabIndex = 48
        '
        'RBkmU_dummy
        '
        Me.RBkmU_dummy.AutoSize = True
        Me.RBkmU_dummy.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TableLayoutPanel106.SetColumnSpan(Me.RBkmU_dummy, 2)
        Me.RBkmU_dummy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_dummy.Enabled = False
        Me.RBkmU_dummy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmU_dummy.Location = New System.Drawing.Point(119, 1)
        Me.RBkmU_dummy.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_dummy.Name = "RBkmU_dummy"
        Me.RBkmU_dummy.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmU_dummy.Size = New System.Drawing.Size(114, 20)
        Me.RBkmU_dummy.TabIndex = 22
        Me.RBkmU_dummy.Text = "(清静)"
        Me.RBkmU_dummy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBkmU_dummy, "ここは使えません。")
        Me.RBkmU_dummy.UseVisualStyleBackColor = False
        '
        'RBkmU_9
        '
        Me.RBkmU_9.AutoSize = True
        Me.RBkmU_9.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkmU_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmU_9.Location = New System.Drawing.Point(177, 22)
        Me.RBkmU_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_9.Name = "RBkmU_9"
        Me.RBkmU_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmU_9.Size = New System.Drawing.Size(56, 20)
        Me.RBkmU_9.TabIndex = 21
        Me.RBkmU_9.Text = "清静"
        Me.RBkmU_9.UseVisualStyleBackColor = False
        '
        'RBkmU_8
        '
        Me.RBkmU_8.AutoSize = True
        Me.RBkmU_8.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkmU_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmU_8.Location = New System.Drawing.Point(119, 22)
        Me.RBkmU_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_8.Name = "RBkmU_8"
        Me.RBkmU_8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmU_8.Size = New System.Drawing.Size(57, 20)
        Me.RBkmU_8.TabIndex = 20
        Me.RBkmU_8.Text = "淸靜"
        Me.RBkmU_8.UseVisualStyleBackColor = False
        '
        'RBkmU_C
        '
        Me.RBkmU_C.AutoSize = True
        Me.RBkmU_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel106.SetColumnSpan(Me.RBkmU_C, 4)
        Me.RBkmU_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmU_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmU_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_C.Name = "RBkmU_C"
        Me.RBkmU_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmU_C.Size = New System.Drawing.Size(232, 20)
        Me.RBkmU_C.TabIndex = 19
        Me.RBkmU_C.Text = "청정"
        Me.RBkmU_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmU_C.UseVisualStyleBackColor = False
        '
        'RBkmU_3
        '
        Me.RBkmU_3.AutoSize = True
        Me.RBkmU_3.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmU_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_3.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmU_3.Location = New System.Drawing.Point(61, 22)
        Me.RBkmU_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_3.Name = "RBkmU_3"
        Me.RBkmU_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmU_3.Size = New System.Drawing.Size(57, 20)
        Me.RBkmU_3.TabIndex = 18
        Me.RBkmU_3.Text = "清净"
        Me.RBkmU_3.UseVisualStyleBackColor = False
        '
        'RBkmU_2
        '
        Me.RBkmU_2.AutoSize = True
        Me.RBkmU_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmU_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmU_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmU_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_2.Name = "RBkmU_2"
        Me.RBkmU_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmU_2.Size = New System.Drawing.Size(59, 20)
        Me.RBkmU_2.TabIndex = 17
        Me.RBkmU_2.Text = "淸淨"
        Me.RBkmU_2.UseVisualStyleBackColor = False
        '
        'RBkmU_1
        '
        Me.RBkmU_1.AutoSize = True
        Me.RBkmU_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmU_1.Checked = True
        Me.TableLayoutPanel106.SetColumnSpan(Me.RBkmU_1, 2)
        Me.RBkmU_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmU_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmU_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmU_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmU_1.Name = "RBkmU_1"
        Me.RBkmU_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmU_1.Size = New System.Drawing.Size(117, 20)
        Me.RBkmU_1.TabIndex = 16
        Me.RBkmU_1.TabStop = True
        Me.RBkmU_1.Text = "清浄"
        Me.RBkmU_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmU_1.UseVisualStyleBackColor = False
        '
        'Label789
        '
        Me.Label789.BackColor = System.Drawing.Color.Violet
        Me.Label789.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label789.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label789.Location = New System.Drawing.Point(234, 0)
        Me.Label789.Margin = New System.Windows.Forms.Padding(0)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(107, 20)
        Me.Label789.TabIndex = 50
        Me.Label789.Text = "阿頼耶"
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label789, "あらや")
        '
        'Label787
        '
        Me.Label787.BackColor = System.Drawing.Color.Violet
        Me.Label787.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label787.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label787.Location = New System.Drawing.Point(515, 0)
        Me.Label787.Margin = New System.Windows.Forms.Padding(0)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(155, 20)
        Me.Label787.TabIndex = 79
        Me.Label787.Text = "涅槃寂静"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label787, "ねはんじゃくじょう")
        '
        'Label791
        '
        Me.Label791.BackColor = System.Drawing.Color.Violet
        Me.Label791.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label791.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label791.Location = New System.Drawing.Point(341, 0)
        Me.Label791.Margin = New System.Windows.Forms.Padding(0)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(174, 20)
        Me.Label791.TabIndex = 70
        Me.Label791.Text = "阿摩羅（菴摩羅）"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label791, "あまら、あんまら")
        '
        'TableLayoutPanel109
        '
        Me.TableLayoutPanel109.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel109.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel109.ColumnCount = 1
        Me.TableLayoutPanel109.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel109.Controls.Add(Me.RBkmV_2, 0, 1)
        Me.TableLayoutPanel109.Controls.Add(Me.RBkmV_C, 0, 2)
        Me.TableLayoutPanel109.Controls.Add(Me.RBkmV_1, 0, 0)
        Me.TableLayoutPanel109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel109.Location = New System.Drawing.Point(234, 20)
        Me.TableLayoutPanel109.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel109.Name = "TableLayoutPanel109"
        Me.TableLayoutPanel109.RowCount = 3
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel109.Size = New System.Drawing.Size(107, 63)
        Me.TableLayoutPanel109.TabIndex = 52
        '
        'RBkmV_2
        '
        Me.RBkmV_2.AutoSize = True
        Me.RBkmV_2.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmV_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmV_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmV_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmV_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmV_2.Name = "RBkmV_2"
        Me.RBkmV_2.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmV_2.Size = New System.Drawing.Size(105, 20)
        Me.RBkmV_2.TabIndex = 18
        Me.RBkmV_2.Text = "阿赖耶"
        Me.RBkmV_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmV_2.UseVisualStyleBackColor = False
        '
        'RBkmV_C
        '
        Me.RBkmV_C.AutoSize = True
        Me.RBkmV_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmV_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmV_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmV_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmV_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmV_C.Name = "RBkmV_C"
        Me.RBkmV_C.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmV_C.Size = New System.Drawing.Size(105, 20)
        Me.RBkmV_C.TabIndex = 17
        Me.RBkmV_C.Text = "아뢰야"
        Me.RBkmV_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmV_C.UseVisualStyleBackColor = False
        '
        'RBkmV_1
        '
        Me.RBkmV_1.AutoSize = True
        Me.RBkmV_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmV_1.Checked = True
        Me.RBkmV_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmV_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmV_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmV_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmV_1.Name = "RBkmV_1"
        Me.RBkmV_1.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBkmV_1.Size = New System.Drawing.Size(105, 20)
        Me.RBkmV_1.TabIndex = 16
        Me.RBkmV_1.TabStop = True
        Me.RBkmV_1.Text = "阿頼耶"
        Me.RBkmV_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmV_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel229
        '
        Me.TableLayoutPanel229.ColumnCount = 10
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel229.Controls.Add(Me.Label39, 9, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.Label83, 8, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.Label16, 7, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel114, 9, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.Label14, 6, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel30, 8, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.Label7, 5, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel224, 7, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel223, 6, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel222, 5, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.Label33, 2, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.Label32, 1, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel221, 4, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel220, 3, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel20, 2, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel19, 1, 1)
        Me.TableLayoutPanel229.Controls.Add(Me.TableLayoutPanel18, 0, 1)
        Me.TableLayoutPanel229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel229.Location = New System.Drawing.Point(1, 757)
        Me.TableLayoutPanel229.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel229.Name = "TableLayoutPanel229"
        Me.TableLayoutPanel229.RowCount = 2
        Me.TableLayoutPanel229.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel229.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel229.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel229.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel229.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel229.Size = New System.Drawing.Size(670, 250)
        Me.TableLayoutPanel229.TabIndex = 60
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Silver
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Location = New System.Drawing.Point(603, 0)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 20)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "[2000]"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Silver
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Location = New System.Drawing.Point(538, 0)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 20)
        Me.Label83.TabIndex = 54
        Me.Label83.Text = "[200]"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.DarkGray
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(469, 0)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 20)
        Me.Label16.TabIndex = 100
        Me.Label16.Text = "[90]"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel114
        '
        Me.TableLayoutPanel114.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel114.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel114.ColumnCount = 1
        Me.TableLayoutPanel114.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel114.Controls.Add(Me.RBkm1_9, 0, 3)
        Me.TableLayoutPanel114.Controls.Add(Me.RBkm1_8, 0, 2)
        Me.TableLayoutPanel114.Controls.Add(Me.RBkm1_1, 0, 0)
        Me.TableLayoutPanel114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel114.Location = New System.Drawing.Point(603, 20)
        Me.TableLayoutPanel114.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel114.Name = "TableLayoutPanel114"
        Me.TableLayoutPanel114.RowCount = 5
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel114.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel114.TabIndex = 93
        '
        'RBkm1_9
        '
        Me.RBkm1_9.AutoSize = True
        Me.RBkm1_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkm1_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm1_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm1_9.Location = New System.Drawing.Point(1, 64)
        Me.RBkm1_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm1_9.Name = "RBkm1_9"
        Me.RBkm1_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm1_9.Size = New System.Drawing.Size(65, 20)
        Me.RBkm1_9.TabIndex = 18
        Me.RBkm1_9.Text = "[两]"
        Me.RBkm1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm1_9, "[2000]の場合の[2]の部分に[两]の字を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[000]の部分は別途指定の[千]や[仟]などの字になります。")
        Me.RBkm1_9.UseVisualStyleBackColor = False
        '
        'RBkm1_8
        '
        Me.RBkm1_8.AutoSize = True
        Me.RBkm1_8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkm1_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm1_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm1_8.Location = New System.Drawing.Point(1, 43)
        Me.RBkm1_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm1_8.Name = "RBkm1_8"
        Me.RBkm1_8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm1_8.Size = New System.Drawing.Size(65, 20)
        Me.RBkm1_8.TabIndex = 17
        Me.RBkm1_8.Text = "[兩]"
        Me.RBkm1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm1_8, "[2000]の場合の[2]の部分に[兩]の字を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[000]の部分は" & _
        "別途指定の[千]や[仟]などの字になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RBkm1_8.UseVisualStyleBackColor = False
        '
        'RBkm1_1
        '
        Me.RBkm1_1.AutoSize = True
        Me.RBkm1_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm1_1.Checked = True
        Me.RBkm1_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm1_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm1_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm1_1.Name = "RBkm1_1"
        Me.RBkm1_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm1_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm1_1.TabIndex = 16
        Me.RBkm1_1.TabStop = True
        Me.RBkm1_1.Text = "-"
        Me.RBkm1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm1_1, "（利用しない）")
        Me.RBkm1_1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.DarkGray
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(402, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 20)
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "[80]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.RBkm0_9, 0, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.RBkm0_8, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.RBkm0_4, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.RBkm0_1, 0, 0)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(538, 20)
        Me.TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 5
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(65, 230)
        Me.TableLayoutPanel30.TabIndex = 47
        '
        'RBkm0_9
        '
        Me.RBkm0_9.AutoSize = True
        Me.RBkm0_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkm0_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm0_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm0_9.Location = New System.Drawing.Point(1, 64)
        Me.RBkm0_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm0_9.Name = "RBkm0_9"
        Me.RBkm0_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm0_9.Size = New System.Drawing.Size(63, 20)
        Me.RBkm0_9.TabIndex = 19
        Me.RBkm0_9.Text = "[两]"
        Me.RBkm0_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm0_9, "[200]の場合の[2]の部分に[两]の字を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[00]の部分は別途指定の[" & _
        "百]や[佰]などの字になります。")
        Me.RBkm0_9.UseVisualStyleBackColor = False
        '
        'RBkm0_8
        '
        Me.RBkm0_8.AutoSize = True
        Me.RBkm0_8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkm0_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm0_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm0_8.Location = New System.Drawing.Point(1, 43)
        Me.RBkm0_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm0_8.Name = "RBkm0_8"
        Me.RBkm0_8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm0_8.Size = New System.Drawing.Size(63, 20)
        Me.RBkm0_8.TabIndex = 18
        Me.RBkm0_8.Text = "[兩]"
        Me.RBkm0_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm0_8, "[200]の場合の[2]の部分に[兩]の字を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[00]の部分は別途指定の[百]" & _
        "や[佰]などの字になります。")
        Me.RBkm0_8.UseVisualStyleBackColor = False
        '
        'RBkm0_4
        '
        Me.RBkm0_4.AutoSize = True
        Me.RBkm0_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBkm0_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm0_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm0_4.Location = New System.Drawing.Point(1, 22)
        Me.RBkm0_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm0_4.Name = "RBkm0_4"
        Me.RBkm0_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm0_4.Size = New System.Drawing.Size(63, 20)
        Me.RBkm0_4.TabIndex = 17
        Me.RBkm0_4.Text = "皕"
        Me.RBkm0_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm0_4.UseVisualStyleBackColor = False
        '
        'RBkm0_1
        '
        Me.RBkm0_1.AutoSize = True
        Me.RBkm0_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm0_1.Checked = True
        Me.RBkm0_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm0_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm0_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm0_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm0_1.Name = "RBkm0_1"
        Me.RBkm0_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm0_1.Size = New System.Drawing.Size(63, 20)
        Me.RBkm0_1.TabIndex = 16
        Me.RBkm0_1.TabStop = True
        Me.RBkm0_1.Text = "-"
        Me.RBkm0_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm0_1, "（利用しない）")
        Me.RBkm0_1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkGray
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(335, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 20)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "[70]"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel224
        '
        Me.TableLayoutPanel224.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel224.ColumnCount = 1
        Me.TableLayoutPanel224.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel224.Controls.Add(Me.RBkm9_4, 0, 2)
        Me.TableLayoutPanel224.Controls.Add(Me.RBkm9_2, 0, 1)
        Me.TableLayoutPanel224.Controls.Add(Me.RBkm9_1, 0, 0)
        Me.TableLayoutPanel224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel224.Location = New System.Drawing.Point(469, 20)
        Me.TableLayoutPanel224.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel224.Name = "TableLayoutPanel224"
        Me.TableLayoutPanel224.RowCount = 4
        Me.TableLayoutPanel224.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel224.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel224.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel224.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel224.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel224.TabIndex = 105
        '
        'RBkm9_4
        '
        Me.RBkm9_4.AutoSize = True
        Me.RBkm9_4.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkm9_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm9_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm9_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm9_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm9_4.Name = "RBkm9_4"
        Me.RBkm9_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm9_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm9_4.TabIndex = 41
        Me.RBkm9_4.Text = "桦"
        Me.RBkm9_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm9_4.UseVisualStyleBackColor = False
        '
        'RBkm9_2
        '
        Me.RBkm9_2.AutoSize = True
        Me.RBkm9_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkm9_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm9_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm9_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm9_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm9_2.Name = "RBkm9_2"
        Me.RBkm9_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm9_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm9_2.TabIndex = 40
        Me.RBkm9_2.Text = "樺"
        Me.RBkm9_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm9_2.UseVisualStyleBackColor = False
        '
        'RBkm9_1
        '
        Me.RBkm9_1.AutoSize = True
        Me.RBkm9_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm9_1.Checked = True
        Me.RBkm9_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm9_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm9_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm9_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm9_1.Name = "RBkm9_1"
        Me.RBkm9_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm9_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm9_1.TabIndex = 17
        Me.RBkm9_1.TabStop = True
        Me.RBkm9_1.Text = "-"
        Me.RBkm9_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm9_1, "（利用しない）")
        Me.RBkm9_1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(268, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 20)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "[60]"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel223
        '
        Me.TableLayoutPanel223.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel223.ColumnCount = 1
        Me.TableLayoutPanel223.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel223.Controls.Add(Me.RBkm8_4, 0, 2)
        Me.TableLayoutPanel223.Controls.Add(Me.RBkm8_2, 0, 1)
        Me.TableLayoutPanel223.Controls.Add(Me.RBkm8_1, 0, 0)
        Me.TableLayoutPanel223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel223.Location = New System.Drawing.Point(402, 20)
        Me.TableLayoutPanel223.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel223.Name = "TableLayoutPanel223"
        Me.TableLayoutPanel223.RowCount = 4
        Me.TableLayoutPanel223.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel223.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel223.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel223.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel223.Size = New System.Drawing.Size(67, 230)
        Me.TableLayoutPanel223.TabIndex = 104
        '
        'RBkm8_4
        '
        Me.RBkm8_4.AutoSize = True
        Me.RBkm8_4.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBkm8_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm8_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm8_4.Location = New System.Drawing.Point(1, 43)
        Me.RBkm8_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm8_4.Name = "RBkm8_4"
        Me.RBkm8_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm8_4.Size = New System.Drawing.Size(65, 20)
        Me.RBkm8_4.TabIndex = 41
        Me.RBkm8_4.Text = "枯"
        Me.RBkm8_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm8_4.UseVisualStyleBackColor = False
        '
        'RBkm8_2
        '
        Me.RBkm8_2.AutoSize = True
        Me.RBkm8_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBkm8_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm8_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkm8_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkm8_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm8_2.Name = "RBkm8_2"
        Me.RBkm8_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm8_2.Size = New System.Drawing.Size(65, 20)
        Me.RBkm8_2.TabIndex = 40
        Me.RBkm8_2.Text = "枯"
        Me.RBkm8_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkm8_2.UseVisualStyleBackColor = False
        '
        'RBkm8_1
        '
        Me.RBkm8_1.AutoSize = True
        Me.RBkm8_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkm8_1.Checked = True
        Me.RBkm8_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkm8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkm8_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkm8_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkm8_1.Name = "RBkm8_1"
        Me.RBkm8_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkm8_1.Size = New System.Drawing.Size(65, 20)
        Me.RBkm8_1.TabIndex = 17
        Me.RBkm8_1.TabStop = True
        Me.RBkm8_1.Text = "-"
        Me.RBkm8_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkm8_1, "（利用しない）")
        Me.RBkm8_1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(201, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 20)
    End Sub

End Class
