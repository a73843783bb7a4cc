Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'TableLayoutPanel79
        '
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.Size = New System.Drawing.Size(93, 230)
        Me.TableLayoutPanel79.TabIndex = 78
        '
        'RBknS_Z
        '
        Me.RBknS_Z.AutoSize = True
        Me.RBknS_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknS_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknS_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknS_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknS_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknS_Z.Name = "RBknS_Z"
        Me.RBknS_Z.Padding = New System.Windows.Forms.Padding(23, 0, 20, 0)
        Me.TableLayoutPanel79.SetRowSpan(Me.RBknS_Z, 6)
        Me.RBknS_Z.Size = New System.Drawing.Size(91, 125)
        Me.RBknS_Z.TabIndex = 22
        Me.RBknS_Z.Text = "亿亿亿亿亿亿亿亿"
        Me.RBknS_Z.UseVisualStyleBackColor = False
        '
        'RBknS_9
        '
        Me.RBknS_9.AutoSize = True
        Me.RBknS_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknS_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknS_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknS_9.Location = New System.Drawing.Point(1, 43)
        Me.RBknS_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknS_9.Name = "RBknS_9"
        Me.RBknS_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknS_9.Size = New System.Drawing.Size(91, 20)
        Me.RBknS_9.TabIndex = 18
        Me.RBknS_9.Text = "不可思议"
        Me.RBknS_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknS_9.UseVisualStyleBackColor = False
        '
        'RBknS_C
        '
        Me.RBknS_C.AutoSize = True
        Me.RBknS_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknS_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknS_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknS_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknS_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknS_C.Name = "RBknS_C"
        Me.RBknS_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknS_C.Size = New System.Drawing.Size(91, 20)
        Me.RBknS_C.TabIndex = 17
        Me.RBknS_C.Text = "불가사의"
        Me.RBknS_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknS_C.UseVisualStyleBackColor = False
        '
        'RBknS_1
        '
        Me.RBknS_1.AutoSize = True
        Me.RBknS_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknS_1.Checked = True
        Me.RBknS_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknS_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknS_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknS_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknS_1.Name = "RBknS_1"
        Me.RBknS_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknS_1.Size = New System.Drawing.Size(91, 20)
        Me.RBknS_1.TabIndex = 16
        Me.RBknS_1.TabStop = True
        Me.RBknS_1.Text = "不可思議"
        Me.RBknS_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknS_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel82
        '
        Me.TableLayoutPanel82.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel82.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel82.ColumnCount = 2
        Me.TableLayoutPanel61.SetColumnSpan(Me.TableLayoutPanel82, 2)
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.0!))
        Me.TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.0!))
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_Z, 0, 3)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_0, 1, 2)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_9, 0, 2)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_2, 1, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_5, 1, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_D, 1, 10)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_4, 0, 1)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_C, 0, 10)
        Me.TableLayoutPanel82.Controls.Add(Me.RBknT_1, 0, 0)
        Me.TableLayoutPanel82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel82.Location = New System.Drawing.Point(385, 20)
        Me.TableLayoutPanel82.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel82.Name = "TableLayoutPanel82"
        Me.TableLayoutPanel82.RowCount = 11
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel82.Size = New System.Drawing.Size(160, 230)
        Me.TableLayoutPanel82.TabIndex = 82
        '
        'RBknT_Z
        '
        Me.RBknT_Z.AutoSize = True
        Me.RBknT_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel82.SetColumnSpan(Me.RBknT_Z, 2)
        Me.RBknT_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknT_Z.Location = New System.Drawing.Point(1, 64)
        Me.RBknT_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_Z.Name = "RBknT_Z"
        Me.RBknT_Z.Padding = New System.Windows.Forms.Padding(63, 0, 60, 0)
        Me.TableLayoutPanel82.SetRowSpan(Me.RBknT_Z, 7)
        Me.RBknT_Z.Size = New System.Drawing.Size(158, 146)
        Me.RBknT_Z.TabIndex = 24
        Me.RBknT_Z.Text = "万亿亿亿亿亿亿亿亿"
        Me.RBknT_Z.UseVisualStyleBackColor = False
        '
        'RBknT_0
        '
        Me.RBknT_0.AutoSize = True
        Me.RBknT_0.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBknT_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_0.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknT_0.Location = New System.Drawing.Point(86, 43)
        Me.RBknT_0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_0.Name = "RBknT_0"
        Me.RBknT_0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_0.Size = New System.Drawing.Size(73, 20)
        Me.RBknT_0.TabIndex = 23
        Me.RBknT_0.Text = "无量数"
        Me.RBknT_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_0.UseVisualStyleBackColor = False
        '
        'RBknT_9
        '
        Me.RBknT_9.AutoSize = True
        Me.RBknT_9.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknT_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknT_9.Location = New System.Drawing.Point(1, 43)
        Me.RBknT_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_9.Name = "RBknT_9"
        Me.RBknT_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_9.Size = New System.Drawing.Size(84, 20)
        Me.RBknT_9.TabIndex = 22
        Me.RBknT_9.Text = "无量大数"
        Me.RBknT_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_9.UseVisualStyleBackColor = False
        '
        'RBknT_2
        '
        Me.RBknT_2.AutoSize = True
        Me.RBknT_2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBknT_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknT_2.Location = New System.Drawing.Point(86, 1)
        Me.RBknT_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_2.Name = "RBknT_2"
        Me.RBknT_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_2.Size = New System.Drawing.Size(73, 20)
        Me.RBknT_2.TabIndex = 21
        Me.RBknT_2.Text = "無量数"
        Me.RBknT_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_2.UseVisualStyleBackColor = False
        '
        'RBknT_5
        '
        Me.RBknT_5.AutoSize = True
        Me.RBknT_5.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBknT_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_5.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknT_5.Location = New System.Drawing.Point(86, 22)
        Me.RBknT_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_5.Name = "RBknT_5"
        Me.RBknT_5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_5.Size = New System.Drawing.Size(73, 20)
        Me.RBknT_5.TabIndex = 20
        Me.RBknT_5.Text = "無量數"
        Me.RBknT_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_5.UseVisualStyleBackColor = False
        '
        'RBknT_D
        '
        Me.RBknT_D.AutoSize = True
        Me.RBknT_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBknT_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknT_D.Location = New System.Drawing.Point(86, 211)
        Me.RBknT_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_D.Name = "RBknT_D"
        Me.RBknT_D.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_D.Size = New System.Drawing.Size(73, 20)
        Me.RBknT_D.TabIndex = 19
        Me.RBknT_D.Text = "무량수"
        Me.RBknT_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_D.UseVisualStyleBackColor = False
        '
        'RBknT_4
        '
        Me.RBknT_4.AutoSize = True
        Me.RBknT_4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBknT_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknT_4.Location = New System.Drawing.Point(1, 22)
        Me.RBknT_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_4.Name = "RBknT_4"
        Me.RBknT_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_4.Size = New System.Drawing.Size(84, 20)
        Me.RBknT_4.TabIndex = 18
        Me.RBknT_4.Text = "無量大數"
        Me.RBknT_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_4.UseVisualStyleBackColor = False
        '
        'RBknT_C
        '
        Me.RBknT_C.AutoSize = True
        Me.RBknT_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknT_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknT_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknT_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_C.Name = "RBknT_C"
        Me.RBknT_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_C.Size = New System.Drawing.Size(84, 20)
        Me.RBknT_C.TabIndex = 17
        Me.RBknT_C.Text = "무량대수"
        Me.RBknT_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_C.UseVisualStyleBackColor = False
        '
        'RBknT_1
        '
        Me.RBknT_1.AutoSize = True
        Me.RBknT_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknT_1.Checked = True
        Me.RBknT_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknT_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknT_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknT_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknT_1.Name = "RBknT_1"
        Me.RBknT_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknT_1.Size = New System.Drawing.Size(84, 20)
        Me.RBknT_1.TabIndex = 16
        Me.RBknT_1.TabStop = True
        Me.RBknT_1.Text = "無量大数"
        Me.RBknT_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknT_1.UseVisualStyleBackColor = False
        '
        'Label764
        '
        Me.Label764.BackColor = System.Drawing.Color.Cyan
        Me.Label764.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label764.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label764.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label764.Location = New System.Drawing.Point(219, 0)
        Me.Label764.Margin = New System.Windows.Forms.Padding(0)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(73, 20)
        Me.Label764.TabIndex = 68
        Me.Label764.Text = "那由他"
        Me.Label764.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label764, "なゆた")
        '
        'Label762
        '
        Me.Label762.BackColor = System.Drawing.Color.Cyan
        Me.Label762.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label762.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label762.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label762.Location = New System.Drawing.Point(0, 0)
        Me.Label762.Margin = New System.Windows.Forms.Padding(0)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(73, 20)
        Me.Label762.TabIndex = 66
        Me.Label762.Text = "恒河沙"
        Me.Label762.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label762, "ごうがしゃ")
        '
        'Label763
        '
        Me.Label763.BackColor = System.Drawing.Color.Cyan
        Me.Label763.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel61.SetColumnSpan(Me.Label763, 2)
        Me.Label763.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label763.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label763.Location = New System.Drawing.Point(73, 0)
        Me.Label763.Margin = New System.Windows.Forms.Padding(0)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(146, 20)
        Me.Label763.TabIndex = 67
        Me.Label763.Text = "阿僧祇"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label763, "あそうぎ")
        '
        'Label735
        '
        Me.Label735.BackColor = System.Drawing.Color.Cyan
        Me.Label735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label735.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label735.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label735.Location = New System.Drawing.Point(292, 0)
        Me.Label735.Margin = New System.Windows.Forms.Padding(0)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(93, 20)
        Me.Label735.TabIndex = 77
        Me.Label735.Text = "不可思議"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label735, "ふかしぎ")
        '
        'TableLayoutPanel75
        '
        Me.TableLayoutPanel75.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel75.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel75.ColumnCount = 1
        Me.TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel75.Controls.Add(Me.Label51, 0, 3)
        Me.TableLayoutPanel75.Controls.Add(Me.RBknP_Z, 0, 5)
        Me.TableLayoutPanel75.Controls.Add(Me.RBknP_8, 0, 2)
        Me.TableLayoutPanel75.Controls.Add(Me.RBknP_4, 0, 1)
        Me.TableLayoutPanel75.Controls.Add(Me.RBknP_C, 0, 10)
        Me.TableLayoutPanel75.Controls.Add(Me.RBknP_1, 0, 0)
        Me.TableLayoutPanel75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel75.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel75.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel75.Name = "TableLayoutPanel75"
        Me.TableLayoutPanel75.RowCount = 11
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel75.Size = New System.Drawing.Size(73, 230)
        Me.TableLayoutPanel75.TabIndex = 73
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Location = New System.Drawing.Point(1, 64)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.TableLayoutPanel75.SetRowSpan(Me.Label51, 2)
        Me.Label51.Size = New System.Drawing.Size(71, 41)
        Me.Label51.TabIndex = 57
        '
        'RBknP_Z
        '
        Me.RBknP_Z.AutoSize = True
        Me.RBknP_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknP_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknP_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknP_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknP_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknP_Z.Name = "RBknP_Z"
        Me.RBknP_Z.Padding = New System.Windows.Forms.Padding(13, 0, 10, 0)
        Me.TableLayoutPanel75.SetRowSpan(Me.RBknP_Z, 5)
        Me.RBknP_Z.Size = New System.Drawing.Size(71, 104)
        Me.RBknP_Z.TabIndex = 20
        Me.RBknP_Z.Text = "万亿亿亿亿亿亿"
        Me.RBknP_Z.UseVisualStyleBackColor = False
        '
        'RBknP_8
        '
        Me.RBknP_8.AutoSize = True
        Me.RBknP_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknP_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknP_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknP_8.Location = New System.Drawing.Point(1, 43)
        Me.RBknP_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknP_8.Name = "RBknP_8"
        Me.RBknP_8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknP_8.Size = New System.Drawing.Size(71, 20)
        Me.RBknP_8.TabIndex = 19
        Me.RBknP_8.Text = "恆河砂"
        Me.RBknP_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknP_8.UseVisualStyleBackColor = False
        '
        'RBknP_4
        '
        Me.RBknP_4.AutoSize = True
        Me.RBknP_4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBknP_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknP_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknP_4.Location = New System.Drawing.Point(1, 22)
        Me.RBknP_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknP_4.Name = "RBknP_4"
        Me.RBknP_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknP_4.Size = New System.Drawing.Size(71, 20)
        Me.RBknP_4.TabIndex = 18
        Me.RBknP_4.Text = "恆河沙"
        Me.RBknP_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknP_4.UseVisualStyleBackColor = False
        '
        'RBknP_C
        '
        Me.RBknP_C.AutoSize = True
        Me.RBknP_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknP_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknP_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknP_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknP_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknP_C.Name = "RBknP_C"
        Me.RBknP_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknP_C.Size = New System.Drawing.Size(71, 20)
        Me.RBknP_C.TabIndex = 17
        Me.RBknP_C.Text = "항하사"
        Me.RBknP_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknP_C.UseVisualStyleBackColor = False
        '
        'RBknP_1
        '
        Me.RBknP_1.AutoSize = True
        Me.RBknP_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknP_1.Checked = True
        Me.RBknP_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknP_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknP_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknP_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknP_1.Name = "RBknP_1"
        Me.RBknP_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknP_1.Size = New System.Drawing.Size(71, 20)
        Me.RBknP_1.TabIndex = 16
        Me.RBknP_1.TabStop = True
        Me.RBknP_1.Text = "恒河沙"
        Me.RBknP_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknP_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel81
        '
        Me.TableLayoutPanel81.ColumnCount = 17
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.2425!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.945562!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.945562!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.94941!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.94941!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.454012!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.454012!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.454012!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.454012!))
        Me.TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.454012!))
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel98, 16, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel97, 15, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel96, 14, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel85, 13, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.Label768, 12, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label781, 16, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label91, 10, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label767, 9, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label780, 15, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label769, 13, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label765, 8, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label779, 14, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label45, 6, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label102, 0, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label44, 4, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel77, 0, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.Label43, 2, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel27, 2, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel28, 4, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel29, 6, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel80, 8, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel83, 9, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel73, 10, 1)
        Me.TableLayoutPanel81.Controls.Add(Me.TableLayoutPanel84, 12, 1)
        Me.TableLayoutPanel81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel81.Location = New System.Drawing.Point(1, 1009)
        Me.TableLayoutPanel81.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel81.Name = "TableLayoutPanel81"
        Me.TableLayoutPanel81.RowCount = 2
        Me.TableLayoutPanel81.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel81.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel81.Size = New System.Drawing.Size(670, 84)
        Me.TableLayoutPanel81.TabIndex = 56
        '
        'TableLayoutPanel98
        '
        Me.TableLayoutPanel98.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel98.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel98.ColumnCount = 1
        Me.TableLayoutPanel98.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel98.Controls.Add(Me.RBkmL_C, 0, 2)
        Me.TableLayoutPanel98.Controls.Add(Me.RBkmL_1, 0, 0)
        Me.TableLayoutPanel98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel98.Location = New System.Drawing.Point(624, 21)
        Me.TableLayoutPanel98.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel98.Name = "TableLayoutPanel98"
        Me.TableLayoutPanel98.RowCount = 3
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel98.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel98.Size = New System.Drawing.Size(46, 63)
        Me.TableLayoutPanel98.TabIndex = 93
        '
        'RBkmL_C
        '
        Me.RBkmL_C.AutoSize = True
        Me.RBkmL_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmL_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmL_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmL_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmL_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmL_C.Name = "RBkmL_C"
        Me.RBkmL_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmL_C.Size = New System.Drawing.Size(44, 20)
        Me.RBkmL_C.TabIndex = 17
        Me.RBkmL_C.Text = "막"
        Me.RBkmL_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmL_C.UseVisualStyleBackColor = False
        '
        'RBkmL_1
        '
        Me.RBkmL_1.AutoSize = True
        Me.RBkmL_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmL_1.Checked = True
        Me.RBkmL_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmL_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmL_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmL_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmL_1.Name = "RBkmL_1"
        Me.RBkmL_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmL_1.Size = New System.Drawing.Size(44, 20)
        Me.RBkmL_1.TabIndex = 16
        Me.RBkmL_1.TabStop = True
        Me.RBkmL_1.Text = "漠"
        Me.RBkmL_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmL_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel97
        '
        Me.TableLayoutPanel97.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel97.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel97.ColumnCount = 1
        Me.TableLayoutPanel97.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel97.Controls.Add(Me.RBkmK_C, 0, 2)
        Me.TableLayoutPanel97.Controls.Add(Me.RBkmK_1, 0, 0)
        Me.TableLayoutPanel97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel97.Location = New System.Drawing.Point(581, 21)
        Me.TableLayoutPanel97.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel97.Name = "TableLayoutPanel97"
        Me.TableLayoutPanel97.RowCount = 3
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel97.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel97.Size = New System.Drawing.Size(43, 63)
        Me.TableLayoutPanel97.TabIndex = 90
        '
        'RBkmK_C
        '
        Me.RBkmK_C.AutoSize = True
        Me.RBkmK_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmK_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmK_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmK_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmK_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmK_C.Name = "RBkmK_C"
        Me.RBkmK_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmK_C.Size = New System.Drawing.Size(41, 20)
        Me.RBkmK_C.TabIndex = 17
        Me.RBkmK_C.Text = "묘"
        Me.RBkmK_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmK_C.UseVisualStyleBackColor = False
        '
        'RBkmK_1
        '
        Me.RBkmK_1.AutoSize = True
        Me.RBkmK_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmK_1.Checked = True
        Me.RBkmK_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmK_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmK_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmK_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmK_1.Name = "RBkmK_1"
        Me.RBkmK_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmK_1.Size = New System.Drawing.Size(41, 20)
        Me.RBkmK_1.TabIndex = 16
        Me.RBkmK_1.TabStop = True
        Me.RBkmK_1.Text = "渺"
        Me.RBkmK_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmK_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel96
        '
        Me.TableLayoutPanel96.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel96.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel96.ColumnCount = 1
        Me.TableLayoutPanel96.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel96.Controls.Add(Me.RBkmJ_C, 0, 2)
        Me.TableLayoutPanel96.Controls.Add(Me.RBkmJ_1, 0, 0)
        Me.TableLayoutPanel96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel96.Location = New System.Drawing.Point(538, 21)
        Me.TableLayoutPanel96.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel96.Name = "TableLayoutPanel96"
        Me.TableLayoutPanel96.RowCount = 3
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel96.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel96.Size = New System.Drawing.Size(43, 63)
        Me.TableLayoutPanel96.TabIndex = 89
        '
        'RBkmJ_C
        '
        Me.RBkmJ_C.AutoSize = True
        Me.RBkmJ_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmJ_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmJ_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmJ_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmJ_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmJ_C.Name = "RBkmJ_C"
        Me.RBkmJ_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmJ_C.Size = New System.Drawing.Size(41, 20)
        Me.RBkmJ_C.TabIndex = 17
        Me.RBkmJ_C.Text = "애"
        Me.RBkmJ_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmJ_C.UseVisualStyleBackColor = False
        '
        'RBkmJ_1
        '
        Me.RBkmJ_1.AutoSize = True
        Me.RBkmJ_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmJ_1.Checked = True
        Me.RBkmJ_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmJ_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmJ_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmJ_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmJ_1.Name = "RBkmJ_1"
        Me.RBkmJ_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmJ_1.Size = New System.Drawing.Size(41, 20)
        Me.RBkmJ_1.TabIndex = 16
        Me.RBkmJ_1.TabStop = True
        Me.RBkmJ_1.Text = "埃"
        Me.RBkmJ_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmJ_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel85
        '
        Me.TableLayoutPanel85.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel85.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel85.ColumnCount = 1
        Me.TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel85.Controls.Add(Me.RBkmI_2, 0, 1)
        Me.TableLayoutPanel85.Controls.Add(Me.RBkmI_C, 0, 2)
        Me.TableLayoutPanel85.Controls.Add(Me.RBkmI_1, 0, 0)
        Me.TableLayoutPanel85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel85.Location = New System.Drawing.Point(495, 21)
        Me.TableLayoutPanel85.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        Me.TableLayoutPanel85.RowCount = 3
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel85.Size = New System.Drawing.Size(43, 63)
        Me.TableLayoutPanel85.TabIndex = 86
        '
        'RBkmI_2
        '
        Me.RBkmI_2.AutoSize = True
        Me.RBkmI_2.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmI_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmI_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmI_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmI_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmI_2.Name = "RBkmI_2"
        Me.RBkmI_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmI_2.Size = New System.Drawing.Size(41, 20)
        Me.RBkmI_2.TabIndex = 18
        Me.RBkmI_2.Text = "尘"
        Me.RBkmI_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmI_2.UseVisualStyleBackColor = False
        '
        'RBkmI_C
        '
        Me.RBkmI_C.AutoSize = True
        Me.RBkmI_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmI_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmI_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmI_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmI_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmI_C.Name = "RBkmI_C"
        Me.RBkmI_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmI_C.Size = New System.Drawing.Size(41, 20)
        Me.RBkmI_C.TabIndex = 17
        Me.RBkmI_C.Text = "진"
        Me.RBkmI_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmI_C.UseVisualStyleBackColor = False
        '
        'RBkmI_1
        '
        Me.RBkmI_1.AutoSize = True
        Me.RBkmI_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmI_1.Checked = True
        Me.RBkmI_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmI_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmI_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmI_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmI_1.Name = "RBkmI_1"
        Me.RBkmI_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmI_1.Size = New System.Drawing.Size(41, 20)
        Me.RBkmI_1.TabIndex = 16
        Me.RBkmI_1.TabStop = True
        Me.RBkmI_1.Text = "塵"
        Me.RBkmI_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmI_1.UseVisualStyleBackColor = False
        '
        'Label768
        '
        Me.Label768.BackColor = System.Drawing.Color.Violet
        Me.Label768.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label768.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label768.Location = New System.Drawing.Point(452, 0)
        Me.Label768.Margin = New System.Windows.Forms.Padding(0)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(43, 21)
        Me.Label768.TabIndex = 82
        Me.Label768.Text = "沙"
        Me.Label768.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label768, "しゃ")
        '
        'Label781
        '
        Me.Label781.BackColor = System.Drawing.Color.Violet
        Me.Label781.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label781.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label781.Location = New System.Drawing.Point(624, 0)
        Me.Label781.Margin = New System.Windows.Forms.Padding(0)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(46, 21)
        Me.Label781.TabIndex = 91
        Me.Label781.Text = "漠"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label781, "ばく")
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Violet
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel81.SetColumnSpan(Me.Label91, 2)
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Location = New System.Drawing.Point(386, 0)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(66, 21)
        Me.Label91.TabIndex = 69
    End Sub
End Class
