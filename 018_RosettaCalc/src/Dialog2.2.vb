Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'RBknJ_1
        '
        Me.RBknJ_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknJ_1.TabIndex = 16
        Me.RBknJ_1.TabStop = True
        Me.RBknJ_1.Text = "穣"
        Me.RBknJ_1.UseVisualStyleBackColor = False
        '
        'Label737
        '
        Me.Label737.BackColor = System.Drawing.Color.Cyan
        Me.Label737.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label737.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label737.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label737.Location = New System.Drawing.Point(465, 0)
        Me.Label737.Margin = New System.Windows.Forms.Padding(0)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(41, 20)
        Me.Label737.TabIndex = 61
        Me.Label737.Text = "溝"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label737, "こう")
        '
        'Label736
        '
        Me.Label736.BackColor = System.Drawing.Color.Cyan
        Me.Label736.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label736.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label736.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label736.Location = New System.Drawing.Point(424, 0)
        Me.Label736.Margin = New System.Windows.Forms.Padding(0)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(41, 20)
        Me.Label736.TabIndex = 60
        Me.Label736.Text = "穣"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label736, "じょう")
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel60.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel60.ColumnCount = 1
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_6, 0, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_L, 0, 10)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_K, 0, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_2, 0, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_Z, 0, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_9, 0, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_C, 0, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.RBknH_1, 0, 0)
        Me.TableLayoutPanel60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(299, 20)
        Me.TableLayoutPanel60.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        Me.TableLayoutPanel60.RowCount = 11
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel60.TabIndex = 59
        '
        'RBknH_6
        '
        Me.RBknH_6.AutoSize = True
        Me.RBknH_6.BackColor = System.Drawing.SystemColors.Control
        Me.RBknH_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_6.Location = New System.Drawing.Point(1, 43)
        Me.RBknH_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_6.Name = "RBknH_6"
        Me.RBknH_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_6.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_6.TabIndex = 58
        Me.RBknH_6.Text = "該"
        Me.RBknH_6.UseVisualStyleBackColor = False
        '
        'RBknH_L
        '
        Me.RBknH_L.AutoSize = True
        Me.RBknH_L.BackColor = System.Drawing.SystemColors.Control
        Me.RBknH_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_L.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_L.Location = New System.Drawing.Point(1, 211)
        Me.RBknH_L.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_L.Name = "RBknH_L"
        Me.RBknH_L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_L.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_L.TabIndex = 57
        Me.RBknH_L.Text = "嫁"
        Me.RBknH_L.UseVisualStyleBackColor = False
        '
        'RBknH_K
        '
        Me.RBknH_K.AutoSize = True
        Me.RBknH_K.BackColor = System.Drawing.SystemColors.Control
        Me.RBknH_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_K.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_K.Location = New System.Drawing.Point(1, 190)
        Me.RBknH_K.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_K.Name = "RBknH_K"
        Me.RBknH_K.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_K.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_K.TabIndex = 56
        Me.RBknH_K.Text = "姟"
        Me.RBknH_K.UseVisualStyleBackColor = False
        '
        'RBknH_2
        '
        Me.RBknH_2.AutoSize = True
        Me.RBknH_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknH_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknH_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_2.Name = "RBknH_2"
        Me.RBknH_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_2.TabIndex = 55
        Me.RBknH_2.Text = "陔"
        Me.RBknH_2.UseVisualStyleBackColor = False
        '
        'RBknH_Z
        '
        Me.RBknH_Z.AutoSize = True
        Me.RBknH_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknH_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknH_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_Z.Name = "RBknH_Z"
        Me.RBknH_Z.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel60.SetRowSpan(Me.RBknH_Z, 3)
        Me.RBknH_Z.Size = New System.Drawing.Size(39, 62)
        Me.RBknH_Z.TabIndex = 54
        Me.RBknH_Z.Text = "万亿亿"
        Me.RBknH_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknH_Z.UseVisualStyleBackColor = False
        '
        'RBknH_9
        '
        Me.RBknH_9.AutoSize = True
        Me.RBknH_9.BackColor = System.Drawing.SystemColors.Control
        Me.RBknH_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknH_9.Location = New System.Drawing.Point(1, 64)
        Me.RBknH_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_9.Name = "RBknH_9"
        Me.RBknH_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_9.TabIndex = 52
        Me.RBknH_9.Text = "顺"
        Me.RBknH_9.UseVisualStyleBackColor = False
        '
        'RBknH_C
        '
        Me.RBknH_C.AutoSize = True
        Me.RBknH_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknH_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknH_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknH_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_C.Name = "RBknH_C"
        Me.RBknH_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_C.TabIndex = 17
        Me.RBknH_C.Text = "해"
        Me.RBknH_C.UseVisualStyleBackColor = False
        '
        'RBknH_1
        '
        Me.RBknH_1.AutoSize = True
        Me.RBknH_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknH_1.Checked = True
        Me.RBknH_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknH_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknH_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknH_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknH_1.Name = "RBknH_1"
        Me.RBknH_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknH_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknH_1.TabIndex = 16
        Me.RBknH_1.TabStop = True
        Me.RBknH_1.Text = "垓"
        Me.RBknH_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel50.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel50.ColumnCount = 1
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_W, 0, 9)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_6, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_Z, 0, 5)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_2, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_9, 0, 3)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_C, 0, 8)
        Me.TableLayoutPanel50.Controls.Add(Me.RBknG_1, 0, 0)
        Me.TableLayoutPanel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(258, 20)
        Me.TableLayoutPanel50.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 13
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel50.TabIndex = 58
        '
        'RBknG_W
        '
        Me.RBknG_W.AutoSize = True
        Me.RBknG_W.BackColor = System.Drawing.SystemColors.Control
        Me.RBknG_W.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_W.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknG_W.Location = New System.Drawing.Point(1, 190)
        Me.RBknG_W.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_W.Name = "RBknG_W"
        Me.RBknG_W.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel50.SetRowSpan(Me.RBknG_W, 2)
        Me.RBknG_W.Size = New System.Drawing.Size(39, 41)
        Me.RBknG_W.TabIndex = 58
        Me.RBknG_W.Text = "万万亿"
        Me.RBknG_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknG_W.UseVisualStyleBackColor = False
        '
        'RBknG_6
        '
        Me.RBknG_6.AutoSize = True
        Me.RBknG_6.BackColor = System.Drawing.SystemColors.Control
        Me.RBknG_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknG_6.Location = New System.Drawing.Point(1, 43)
        Me.RBknG_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_6.Name = "RBknG_6"
        Me.RBknG_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknG_6.Size = New System.Drawing.Size(39, 20)
        Me.RBknG_6.TabIndex = 55
        Me.RBknG_6.Text = "経"
        Me.RBknG_6.UseVisualStyleBackColor = False
        '
        'RBknG_Z
        '
        Me.RBknG_Z.AutoSize = True
        Me.RBknG_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknG_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknG_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknG_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_Z.Name = "RBknG_Z"
        Me.RBknG_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel50.SetRowSpan(Me.RBknG_Z, 3)
        Me.RBknG_Z.Size = New System.Drawing.Size(39, 62)
        Me.RBknG_Z.TabIndex = 54
        Me.RBknG_Z.Text = "亿亿"
        Me.RBknG_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknG_Z.UseVisualStyleBackColor = False
        '
        'RBknG_2
        '
        Me.RBknG_2.AutoSize = True
        Me.RBknG_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknG_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknG_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknG_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_2.Name = "RBknG_2"
        Me.RBknG_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknG_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknG_2.TabIndex = 52
        Me.RBknG_2.Text = "經"
        Me.RBknG_2.UseVisualStyleBackColor = False
        '
        'RBknG_9
        '
        Me.RBknG_9.AutoSize = True
        Me.RBknG_9.BackColor = System.Drawing.SystemColors.Control
        Me.RBknG_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknG_9.Location = New System.Drawing.Point(1, 64)
        Me.RBknG_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_9.Name = "RBknG_9"
        Me.RBknG_9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknG_9.Size = New System.Drawing.Size(39, 20)
        Me.RBknG_9.TabIndex = 51
        Me.RBknG_9.Text = "经"
        Me.RBknG_9.UseVisualStyleBackColor = False
        '
        'RBknG_C
        '
        Me.RBknG_C.AutoSize = True
        Me.RBknG_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknG_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknG_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknG_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_C.Name = "RBknG_C"
        Me.RBknG_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknG_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknG_C.TabIndex = 17
        Me.RBknG_C.Text = "경"
        Me.RBknG_C.UseVisualStyleBackColor = False
        '
        'RBknG_1
        '
        Me.RBknG_1.AutoSize = True
        Me.RBknG_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknG_1.Checked = True
        Me.RBknG_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknG_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknG_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknG_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknG_1.Name = "RBknG_1"
        Me.RBknG_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknG_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknG_1.TabIndex = 16
        Me.RBknG_1.TabStop = True
        Me.RBknG_1.Text = "京"
        Me.RBknG_1.UseVisualStyleBackColor = False
        '
        'Label732
        '
        Me.Label732.BackColor = System.Drawing.Color.Cyan
        Me.Label732.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label732.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label732.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label732.Location = New System.Drawing.Point(299, 0)
        Me.Label732.Margin = New System.Windows.Forms.Padding(0)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(41, 20)
        Me.Label732.TabIndex = 59
        Me.Label732.Text = "垓"
        Me.Label732.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label732, "がい")
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Cyan
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(258, 0)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(41, 20)
        Me.Label94.TabIndex = 58
        Me.Label94.Text = "京"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label94, "けい、きょう")
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel58.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel58.ColumnCount = 1
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel58.Controls.Add(Me.RBknF_2, 0, 1)
        Me.TableLayoutPanel58.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel58.Controls.Add(Me.RBknF_Z, 0, 5)
        Me.TableLayoutPanel58.Controls.Add(Me.RBknF_F, 0, 10)
        Me.TableLayoutPanel58.Controls.Add(Me.RBknF_C, 0, 8)
        Me.TableLayoutPanel58.Controls.Add(Me.RBknF_1, 0, 0)
        Me.TableLayoutPanel58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel58.Location = New System.Drawing.Point(217, 20)
        Me.TableLayoutPanel58.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        Me.TableLayoutPanel58.RowCount = 11
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel58.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel58.TabIndex = 57
        '
        'RBknF_2
        '
        Me.RBknF_2.AutoSize = True
        Me.RBknF_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknF_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknF_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknF_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknF_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknF_2.Name = "RBknF_2"
        Me.RBknF_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknF_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknF_2.TabIndex = 55
        Me.RBknF_2.Text = "𡊥"
        Me.RBknF_2.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Gainsboro
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(1, 43)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.TableLayoutPanel58.SetRowSpan(Me.Label35, 3)
        Me.Label35.Size = New System.Drawing.Size(39, 62)
        Me.Label35.TabIndex = 54
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknF_Z
        '
        Me.RBknF_Z.AutoSize = True
        Me.RBknF_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknF_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknF_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknF_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknF_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknF_Z.Name = "RBknF_Z"
        Me.RBknF_Z.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.TableLayoutPanel58.SetRowSpan(Me.RBknF_Z, 3)
        Me.RBknF_Z.Size = New System.Drawing.Size(39, 62)
        Me.RBknF_Z.TabIndex = 53
        Me.RBknF_Z.Text = "万亿"
        Me.RBknF_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknF_Z.UseVisualStyleBackColor = False
        '
        'RBknF_F
        '
        Me.RBknF_F.AutoSize = True
        Me.RBknF_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RBknF_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknF_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknF_F.Location = New System.Drawing.Point(1, 211)
        Me.RBknF_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknF_F.Name = "RBknF_F"
        Me.RBknF_F.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknF_F.Size = New System.Drawing.Size(39, 20)
        Me.RBknF_F.TabIndex = 51
        Me.RBknF_F.Text = "兆"
        Me.ToolTip2.SetToolTip(Me.RBknF_F, "ベトナム語のチュノム表記(千進法)では[1,000,000](10の6乗)をあらわします。")
        Me.RBknF_F.UseVisualStyleBackColor = False
        '
        'RBknF_C
        '
        Me.RBknF_C.AutoSize = True
        Me.RBknF_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknF_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknF_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknF_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknF_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknF_C.Name = "RBknF_C"
        Me.RBknF_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknF_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknF_C.TabIndex = 17
        Me.RBknF_C.Text = "조"
        Me.RBknF_C.UseVisualStyleBackColor = False
        '
        'RBknF_1
        '
        Me.RBknF_1.AutoSize = True
        Me.RBknF_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknF_1.Checked = True
        Me.RBknF_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknF_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknF_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknF_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknF_1.Name = "RBknF_1"
        Me.RBknF_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknF_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknF_1.TabIndex = 16
        Me.RBknF_1.TabStop = True
        Me.RBknF_1.Text = "兆"
        Me.RBknF_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel34.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel34.ColumnCount = 1
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_2, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_7, 0, 5)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_6, 0, 4)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_W, 0, 9)
        Me.TableLayoutPanel34.Controls.Add(Me.Label52, 0, 2)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_C, 0, 8)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_Z, 0, 6)
        Me.TableLayoutPanel34.Controls.Add(Me.RBknE_1, 0, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(176, 20)
        Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 12
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(41, 230)
        Me.TableLayoutPanel34.TabIndex = 48
        '
        'RBknE_2
        '
        Me.RBknE_2.AutoSize = True
        Me.RBknE_2.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknE_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknE_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknE_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_2.Name = "RBknE_2"
        Me.RBknE_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknE_2.Size = New System.Drawing.Size(39, 20)
        Me.RBknE_2.TabIndex = 60
        Me.RBknE_2.Text = "亿"
        Me.RBknE_2.UseVisualStyleBackColor = False
        '
        'RBknE_7
        '
        Me.RBknE_7.AutoSize = True
        Me.RBknE_7.BackColor = System.Drawing.Color.Crimson
        Me.RBknE_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknE_7.Location = New System.Drawing.Point(1, 106)
        Me.RBknE_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_7.Name = "RBknE_7"
        Me.RBknE_7.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknE_7.Size = New System.Drawing.Size(39, 20)
        Me.RBknE_7.TabIndex = 59
        Me.RBknE_7.Text = "億"
        Me.RBknE_7.UseVisualStyleBackColor = False
        '
        'RBknE_6
        '
        Me.RBknE_6.AutoSize = True
        Me.RBknE_6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBknE_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknE_6.Location = New System.Drawing.Point(1, 85)
        Me.RBknE_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_6.Name = "RBknE_6"
        Me.RBknE_6.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknE_6.Size = New System.Drawing.Size(39, 20)
        Me.RBknE_6.TabIndex = 58
        Me.RBknE_6.Text = "億"
        Me.RBknE_6.UseVisualStyleBackColor = False
        '
        'RBknE_W
        '
        Me.RBknE_W.AutoSize = True
        Me.RBknE_W.BackColor = System.Drawing.SystemColors.Control
        Me.RBknE_W.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_W.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknE_W.Location = New System.Drawing.Point(1, 190)
        Me.RBknE_W.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_W.Name = "RBknE_W"
        Me.RBknE_W.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel34.SetRowSpan(Me.RBknE_W, 2)
        Me.RBknE_W.Size = New System.Drawing.Size(39, 41)
        Me.RBknE_W.TabIndex = 57
        Me.RBknE_W.Text = "万万"
        Me.RBknE_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknE_W.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Gainsboro
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(1, 43)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.TableLayoutPanel34.SetRowSpan(Me.Label52, 2)
        Me.Label52.Size = New System.Drawing.Size(39, 41)
        Me.Label52.TabIndex = 52
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknE_C
        '
        Me.RBknE_C.AutoSize = True
        Me.RBknE_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknE_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknE_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknE_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_C.Name = "RBknE_C"
        Me.RBknE_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknE_C.Size = New System.Drawing.Size(39, 20)
        Me.RBknE_C.TabIndex = 50
        Me.RBknE_C.Text = "억"
        Me.RBknE_C.UseVisualStyleBackColor = False
        '
        'RBknE_Z
        '
        Me.RBknE_Z.AutoSize = True
        Me.RBknE_Z.BackColor = System.Drawing.Color.Tomato
        Me.RBknE_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknE_Z.Location = New System.Drawing.Point(1, 127)
        Me.RBknE_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_Z.Name = "RBknE_Z"
        Me.RBknE_Z.Padding = New System.Windows.Forms.Padding(2, 0, 0, 5)
        Me.TableLayoutPanel34.SetRowSpan(Me.RBknE_Z, 2)
        Me.RBknE_Z.Size = New System.Drawing.Size(39, 41)
        Me.RBknE_Z.TabIndex = 17
        Me.RBknE_Z.Text = "亿"
        Me.RBknE_Z.UseVisualStyleBackColor = False
        '
        'RBknE_1
        '
        Me.RBknE_1.AutoSize = True
        Me.RBknE_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknE_1.Checked = True
        Me.RBknE_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknE_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknE_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknE_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknE_1.Name = "RBknE_1"
        Me.RBknE_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknE_1.Size = New System.Drawing.Size(39, 20)
        Me.RBknE_1.TabIndex = 16
        Me.RBknE_1.TabStop = True
        Me.RBknE_1.Text = "億"
        Me.RBknE_1.UseVisualStyleBackColor = False
        '
        'Label729
        '
        Me.Label729.BackColor = System.Drawing.Color.Cyan
        Me.Label729.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label729.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label729.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label729.Location = New System.Drawing.Point(217, 0)
        Me.Label729.Margin = New System.Windows.Forms.Padding(0)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(41, 20)
        Me.Label729.TabIndex = 56
        Me.Label729.Text = "兆"
        Me.Label729.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label729, "ちょう")
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label76, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_D, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_A, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_C, 0, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_2, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_1, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_7, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RBknD_6, 0, 4)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(131, 20)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 10
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(45, 230)
        Me.TableLayoutPanel17.TabIndex = 35
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Location = New System.Drawing.Point(1, 43)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.TableLayoutPanel17.SetRowSpan(Me.Label76, 2)
        Me.Label76.Size = New System.Drawing.Size(43, 41)
        Me.Label76.TabIndex = 56
        '
        'RBknD_D
        '
        Me.RBknD_D.AutoSize = True
        Me.RBknD_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBknD_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknD_D.Location = New System.Drawing.Point(1, 148)
        Me.RBknD_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_D.Name = "RBknD_D"
        Me.RBknD_D.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_D.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_D.TabIndex = 55
        Me.RBknD_D.Text = "팔"
        Me.RBknD_D.UseVisualStyleBackColor = False
        '
        'RBknD_A
        '
        Me.RBknD_A.AutoSize = True
        Me.RBknD_A.BackColor = System.Drawing.Color.Plum
        Me.RBknD_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_A.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknD_A.Location = New System.Drawing.Point(1, 127)
        Me.RBknD_A.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_A.Name = "RBknD_A"
        Me.RBknD_A.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_A.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_A.TabIndex = 54
        Me.RBknD_A.Text = "萬"
        Me.ToolTip2.SetToolTip(Me.RBknD_A, "(漢数字)")
        Me.RBknD_A.UseVisualStyleBackColor = False
        '
        'RBknD_C
        '
        Me.RBknD_C.AutoSize = True
        Me.RBknD_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknD_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknD_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknD_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_C.Name = "RBknD_C"
        Me.RBknD_C.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_C.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_C.TabIndex = 53
        Me.RBknD_C.Text = "만"
        Me.RBknD_C.UseVisualStyleBackColor = False
        '
        'RBknD_2
        '
        Me.RBknD_2.AutoSize = True
        Me.RBknD_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBknD_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknD_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknD_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknD_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknD_2.Name = "RBknD_2"
        Me.RBknD_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknD_2.Size = New System.Drawing.Size(43, 20)
        Me.RBknD_2.TabIndex = 17
        Me.RBknD_2.Text = "萬"
        Me.RBknD_2.UseVisualStyleBackColor = False
        '
        'RBknD_1
        '
        Me.RBknD_1.AutoSize = True
    End Sub

End Class
