Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'Label91
        '
        Me.Label91.Text = "繊"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label91, "せん")
        '
        'Label767
        '
        Me.Label767.BackColor = System.Drawing.Color.Violet
        Me.Label767.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label767.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label767.Location = New System.Drawing.Point(333, 0)
        Me.Label767.Margin = New System.Windows.Forms.Padding(0)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(53, 21)
        Me.Label767.TabIndex = 81
        Me.Label767.Text = "微"
        Me.Label767.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label767, "び")
        '
        'Label780
        '
        Me.Label780.BackColor = System.Drawing.Color.Violet
        Me.Label780.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label780.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label780.Location = New System.Drawing.Point(581, 0)
        Me.Label780.Margin = New System.Windows.Forms.Padding(0)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(43, 21)
        Me.Label780.TabIndex = 88
        Me.Label780.Text = "渺"
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label780, "びょう")
        '
        'Label769
        '
        Me.Label769.BackColor = System.Drawing.Color.Violet
        Me.Label769.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label769.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label769.Location = New System.Drawing.Point(495, 0)
        Me.Label769.Margin = New System.Windows.Forms.Padding(0)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(43, 21)
        Me.Label769.TabIndex = 83
        Me.Label769.Text = "塵"
        Me.Label769.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label769, "じん")
        '
        'Label765
        '
        Me.Label765.BackColor = System.Drawing.Color.Violet
        Me.Label765.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label765.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label765.Location = New System.Drawing.Point(280, 0)
        Me.Label765.Margin = New System.Windows.Forms.Padding(0)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(53, 21)
        Me.Label765.TabIndex = 79
        Me.Label765.Text = "忽"
        Me.Label765.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label765, "こつ")
        '
        'Label779
        '
        Me.Label779.BackColor = System.Drawing.Color.Violet
        Me.Label779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label779.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label779.Location = New System.Drawing.Point(538, 0)
        Me.Label779.Margin = New System.Windows.Forms.Padding(0)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(43, 21)
        Me.Label779.TabIndex = 87
        Me.Label779.Text = "埃"
        Me.Label779.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label779, "あい")
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Violet
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel81.SetColumnSpan(Me.Label45, 2)
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(210, 0)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 21)
        Me.Label45.TabIndex = 50
        Me.Label45.Text = "糸"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label45, "し")
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Violet
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel81.SetColumnSpan(Me.Label102, 2)
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Location = New System.Drawing.Point(0, 0)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(70, 21)
        Me.Label102.TabIndex = 70
        Me.Label102.Text = "分"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label102, "ぶ")
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Violet
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel81.SetColumnSpan(Me.Label44, 2)
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Location = New System.Drawing.Point(140, 0)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 21)
        Me.Label44.TabIndex = 49
        Me.Label44.Text = "毛"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label44, "もう")
        '
        'TableLayoutPanel77
        '
        Me.TableLayoutPanel77.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel77.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel77.ColumnCount = 2
        Me.TableLayoutPanel81.SetColumnSpan(Me.TableLayoutPanel77, 2)
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel77.Controls.Add(Me.RBkmA_D, 1, 2)
        Me.TableLayoutPanel77.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel77.Controls.Add(Me.RBkmA_1, 0, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.RBkmA_C, 0, 2)
        Me.TableLayoutPanel77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel77.Location = New System.Drawing.Point(0, 21)
        Me.TableLayoutPanel77.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel77.Name = "TableLayoutPanel77"
        Me.TableLayoutPanel77.RowCount = 3
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel77.Size = New System.Drawing.Size(70, 63)
        Me.TableLayoutPanel77.TabIndex = 75
        '
        'RBkmA_D
        '
        Me.RBkmA_D.AutoSize = True
        Me.RBkmA_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkmA_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmA_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmA_D.Location = New System.Drawing.Point(36, 43)
        Me.RBkmA_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmA_D.Name = "RBkmA_D"
        Me.RBkmA_D.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmA_D.Size = New System.Drawing.Size(33, 20)
        Me.RBkmA_D.TabIndex = 66
        Me.RBkmA_D.Text = "푼"
        Me.RBkmA_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmA_D.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel77.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 22)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 20)
        Me.Label9.TabIndex = 65
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBkmA_1
        '
        Me.RBkmA_1.AutoSize = True
        Me.RBkmA_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmA_1.Checked = True
        Me.TableLayoutPanel77.SetColumnSpan(Me.RBkmA_1, 2)
        Me.RBkmA_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmA_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmA_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmA_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmA_1.Name = "RBkmA_1"
        Me.RBkmA_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmA_1.Size = New System.Drawing.Size(68, 20)
        Me.RBkmA_1.TabIndex = 16
        Me.RBkmA_1.TabStop = True
        Me.RBkmA_1.Text = "分"
        Me.RBkmA_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmA_1.UseVisualStyleBackColor = False
        '
        'RBkmA_C
        '
        Me.RBkmA_C.AutoSize = True
        Me.RBkmA_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmA_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmA_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmA_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmA_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmA_C.Name = "RBkmA_C"
        Me.RBkmA_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmA_C.Size = New System.Drawing.Size(34, 20)
        Me.RBkmA_C.TabIndex = 17
        Me.RBkmA_C.Text = "분"
        Me.RBkmA_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmA_C.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Violet
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel81.SetColumnSpan(Me.Label43, 2)
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(70, 0)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 21)
        Me.Label43.TabIndex = 47
        Me.Label43.Text = "厘"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label43, "りん")
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel27.ColumnCount = 2
        Me.TableLayoutPanel81.SetColumnSpan(Me.TableLayoutPanel27, 2)
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.RBkmB_3, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.RBkmB_C, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.RBkmB_2, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.RBkmB_1, 0, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(70, 21)
        Me.TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 3
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(70, 63)
        Me.TableLayoutPanel27.TabIndex = 48
        '
        'RBkmB_3
        '
        Me.RBkmB_3.AutoSize = True
        Me.RBkmB_3.BackColor = System.Drawing.SystemColors.Control
        Me.RBkmB_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmB_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmB_3.Location = New System.Drawing.Point(37, 22)
        Me.RBkmB_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmB_3.Name = "RBkmB_3"
        Me.RBkmB_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmB_3.Size = New System.Drawing.Size(32, 20)
        Me.RBkmB_3.TabIndex = 19
        Me.RBkmB_3.Text = "氂"
        Me.RBkmB_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmB_3.UseVisualStyleBackColor = False
        '
        'RBkmB_C
        '
        Me.RBkmB_C.AutoSize = True
        Me.RBkmB_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel27.SetColumnSpan(Me.RBkmB_C, 2)
        Me.RBkmB_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmB_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmB_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmB_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmB_C.Name = "RBkmB_C"
        Me.RBkmB_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmB_C.Size = New System.Drawing.Size(68, 20)
        Me.RBkmB_C.TabIndex = 18
        Me.RBkmB_C.Text = "리"
        Me.RBkmB_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmB_C.UseVisualStyleBackColor = False
        '
        'RBkmB_2
        '
        Me.RBkmB_2.AutoSize = True
        Me.RBkmB_2.BackColor = System.Drawing.Color.MintCream
        Me.RBkmB_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmB_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmB_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmB_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmB_2.Name = "RBkmB_2"
        Me.RBkmB_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmB_2.Size = New System.Drawing.Size(35, 20)
        Me.RBkmB_2.TabIndex = 17
        Me.RBkmB_2.Text = "釐"
        Me.RBkmB_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmB_2.UseVisualStyleBackColor = False
        '
        'RBkmB_1
        '
        Me.RBkmB_1.AutoSize = True
        Me.RBkmB_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmB_1.Checked = True
        Me.TableLayoutPanel27.SetColumnSpan(Me.RBkmB_1, 2)
        Me.RBkmB_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmB_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmB_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmB_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmB_1.Name = "RBkmB_1"
        Me.RBkmB_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmB_1.Size = New System.Drawing.Size(68, 20)
        Me.RBkmB_1.TabIndex = 16
        Me.RBkmB_1.TabStop = True
        Me.RBkmB_1.Text = "厘"
        Me.RBkmB_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmB_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel81.SetColumnSpan(Me.TableLayoutPanel28, 2)
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.RBkmC_D, 1, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.RBkmC_C, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.RBkmC_2, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.RBkmC_1, 0, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(140, 21)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 3
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(70, 63)
        Me.TableLayoutPanel28.TabIndex = 51
        '
        'RBkmC_D
        '
        Me.RBkmC_D.AutoSize = True
        Me.RBkmC_D.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBkmC_D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmC_D.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmC_D.Location = New System.Drawing.Point(37, 43)
        Me.RBkmC_D.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmC_D.Name = "RBkmC_D"
        Me.RBkmC_D.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmC_D.Size = New System.Drawing.Size(32, 20)
        Me.RBkmC_D.TabIndex = 19
        Me.RBkmC_D.Text = "호"
        Me.RBkmC_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmC_D.UseVisualStyleBackColor = False
        '
        'RBkmC_C
        '
        Me.RBkmC_C.AutoSize = True
        Me.RBkmC_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmC_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmC_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmC_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmC_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmC_C.Name = "RBkmC_C"
        Me.RBkmC_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmC_C.Size = New System.Drawing.Size(35, 20)
        Me.RBkmC_C.TabIndex = 18
        Me.RBkmC_C.Text = "모"
        Me.RBkmC_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmC_C.UseVisualStyleBackColor = False
        '
        'RBkmC_2
        '
        Me.RBkmC_2.AutoSize = True
        Me.RBkmC_2.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel28.SetColumnSpan(Me.RBkmC_2, 2)
        Me.RBkmC_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmC_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmC_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmC_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmC_2.Name = "RBkmC_2"
        Me.RBkmC_2.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmC_2.Size = New System.Drawing.Size(68, 20)
        Me.RBkmC_2.TabIndex = 17
        Me.RBkmC_2.Text = "毫"
        Me.RBkmC_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmC_2.UseVisualStyleBackColor = False
        '
        'RBkmC_1
        '
        Me.RBkmC_1.AutoSize = True
        Me.RBkmC_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmC_1.Checked = True
        Me.TableLayoutPanel28.SetColumnSpan(Me.RBkmC_1, 2)
        Me.RBkmC_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmC_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmC_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmC_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmC_1.Name = "RBkmC_1"
        Me.RBkmC_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmC_1.Size = New System.Drawing.Size(68, 20)
        Me.RBkmC_1.TabIndex = 16
        Me.RBkmC_1.TabStop = True
        Me.RBkmC_1.Text = "毛"
        Me.RBkmC_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmC_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel29.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel81.SetColumnSpan(Me.TableLayoutPanel29, 2)
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.RBkmD_3, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.RBkmD_C, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.RBkmD_2, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.RBkmD_1, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(210, 21)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 3
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(70, 63)
        Me.TableLayoutPanel29.TabIndex = 52
        '
        'RBkmD_3
        '
        Me.RBkmD_3.AutoSize = True
        Me.RBkmD_3.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmD_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmD_3.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmD_3.Location = New System.Drawing.Point(36, 22)
        Me.RBkmD_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmD_3.Name = "RBkmD_3"
        Me.RBkmD_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmD_3.Size = New System.Drawing.Size(33, 20)
        Me.RBkmD_3.TabIndex = 19
        Me.RBkmD_3.Text = "丝"
        Me.RBkmD_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmD_3.UseVisualStyleBackColor = False
        '
        'RBkmD_C
        '
        Me.RBkmD_C.AutoSize = True
        Me.RBkmD_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel29.SetColumnSpan(Me.RBkmD_C, 2)
        Me.RBkmD_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmD_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmD_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmD_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmD_C.Name = "RBkmD_C"
        Me.RBkmD_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmD_C.Size = New System.Drawing.Size(68, 20)
        Me.RBkmD_C.TabIndex = 18
        Me.RBkmD_C.Text = "사"
        Me.RBkmD_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmD_C.UseVisualStyleBackColor = False
        '
        'RBkmD_2
        '
        Me.RBkmD_2.AutoSize = True
        Me.RBkmD_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmD_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmD_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmD_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmD_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmD_2.Name = "RBkmD_2"
        Me.RBkmD_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmD_2.Size = New System.Drawing.Size(34, 20)
        Me.RBkmD_2.TabIndex = 17
        Me.RBkmD_2.Text = "絲"
        Me.RBkmD_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmD_2.UseVisualStyleBackColor = False
        '
        'RBkmD_1
        '
        Me.RBkmD_1.AutoSize = True
        Me.RBkmD_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmD_1.Checked = True
        Me.TableLayoutPanel29.SetColumnSpan(Me.RBkmD_1, 2)
        Me.RBkmD_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmD_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmD_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmD_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmD_1.Name = "RBkmD_1"
        Me.RBkmD_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmD_1.Size = New System.Drawing.Size(68, 20)
        Me.RBkmD_1.TabIndex = 16
        Me.RBkmD_1.TabStop = True
        Me.RBkmD_1.Text = "糸"
        Me.RBkmD_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmD_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel80
        '
        Me.TableLayoutPanel80.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel80.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel80.ColumnCount = 1
        Me.TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel80.Controls.Add(Me.RBkmE_C, 0, 2)
        Me.TableLayoutPanel80.Controls.Add(Me.RBkmE_1, 0, 0)
        Me.TableLayoutPanel80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel80.Location = New System.Drawing.Point(280, 21)
        Me.TableLayoutPanel80.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel80.Name = "TableLayoutPanel80"
        Me.TableLayoutPanel80.RowCount = 3
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel80.Size = New System.Drawing.Size(53, 63)
        Me.TableLayoutPanel80.TabIndex = 80
        '
        'RBkmE_C
        '
        Me.RBkmE_C.AutoSize = True
        Me.RBkmE_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmE_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmE_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmE_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmE_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmE_C.Name = "RBkmE_C"
        Me.RBkmE_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmE_C.Size = New System.Drawing.Size(51, 20)
        Me.RBkmE_C.TabIndex = 17
        Me.RBkmE_C.Text = "홀"
        Me.RBkmE_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmE_C.UseVisualStyleBackColor = False
        '
        'RBkmE_1
        '
        Me.RBkmE_1.AutoSize = True
        Me.RBkmE_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmE_1.Checked = True
        Me.RBkmE_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmE_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmE_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmE_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmE_1.Name = "RBkmE_1"
        Me.RBkmE_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmE_1.Size = New System.Drawing.Size(51, 20)
        Me.RBkmE_1.TabIndex = 16
        Me.RBkmE_1.TabStop = True
        Me.RBkmE_1.Text = "忽"
        Me.RBkmE_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmE_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel83
        '
        Me.TableLayoutPanel83.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel83.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel83.ColumnCount = 1
        Me.TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel83.Controls.Add(Me.RBkmF_C, 0, 2)
        Me.TableLayoutPanel83.Controls.Add(Me.RBkmF_1, 0, 0)
        Me.TableLayoutPanel83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel83.Location = New System.Drawing.Point(333, 21)
        Me.TableLayoutPanel83.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel83.Name = "TableLayoutPanel83"
        Me.TableLayoutPanel83.RowCount = 3
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel83.Size = New System.Drawing.Size(53, 63)
        Me.TableLayoutPanel83.TabIndex = 84
        '
        'RBkmF_C
        '
        Me.RBkmF_C.AutoSize = True
        Me.RBkmF_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmF_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmF_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmF_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmF_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmF_C.Name = "RBkmF_C"
        Me.RBkmF_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmF_C.Size = New System.Drawing.Size(51, 20)
        Me.RBkmF_C.TabIndex = 17
        Me.RBkmF_C.Text = "미"
        Me.RBkmF_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmF_C.UseVisualStyleBackColor = False
        '
        'RBkmF_1
        '
        Me.RBkmF_1.AutoSize = True
        Me.RBkmF_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmF_1.Checked = True
        Me.RBkmF_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmF_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmF_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmF_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmF_1.Name = "RBkmF_1"
        Me.RBkmF_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmF_1.Size = New System.Drawing.Size(51, 20)
        Me.RBkmF_1.TabIndex = 16
        Me.RBkmF_1.TabStop = True
        Me.RBkmF_1.Text = "微"
        Me.RBkmF_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmF_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel73
        '
        Me.TableLayoutPanel73.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel73.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel73.ColumnCount = 2
        Me.TableLayoutPanel81.SetColumnSpan(Me.TableLayoutPanel73, 2)
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel73.Controls.Add(Me.RBkmG_3, 1, 1)
        Me.TableLayoutPanel73.Controls.Add(Me.RBkmG_C, 0, 2)
        Me.TableLayoutPanel73.Controls.Add(Me.RBkmG_2, 0, 1)
        Me.TableLayoutPanel73.Controls.Add(Me.RBkmG_1, 0, 0)
        Me.TableLayoutPanel73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel73.Location = New System.Drawing.Point(386, 21)
        Me.TableLayoutPanel73.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel73.Name = "TableLayoutPanel73"
        Me.TableLayoutPanel73.RowCount = 3
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel73.Size = New System.Drawing.Size(66, 63)
        Me.TableLayoutPanel73.TabIndex = 71
        '
        'RBkmG_3
        '
        Me.RBkmG_3.AutoSize = True
        Me.RBkmG_3.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkmG_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmG_3.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmG_3.Location = New System.Drawing.Point(34, 22)
        Me.RBkmG_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmG_3.Name = "RBkmG_3"
        Me.RBkmG_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmG_3.Size = New System.Drawing.Size(31, 20)
        Me.RBkmG_3.TabIndex = 19
        Me.RBkmG_3.Text = "纤"
        Me.RBkmG_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmG_3.UseVisualStyleBackColor = False
        '
        'RBkmG_C
        '
        Me.RBkmG_C.AutoSize = True
        Me.RBkmG_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel73.SetColumnSpan(Me.RBkmG_C, 2)
        Me.RBkmG_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmG_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmG_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmG_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmG_C.Name = "RBkmG_C"
        Me.RBkmG_C.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmG_C.Size = New System.Drawing.Size(64, 20)
        Me.RBkmG_C.TabIndex = 18
        Me.RBkmG_C.Text = "섬"
        Me.RBkmG_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmG_C.UseVisualStyleBackColor = False
        '
        'RBkmG_2
        '
        Me.RBkmG_2.AutoSize = True
        Me.RBkmG_2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkmG_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmG_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkmG_2.Location = New System.Drawing.Point(1, 22)
        Me.RBkmG_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmG_2.Name = "RBkmG_2"
        Me.RBkmG_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmG_2.Size = New System.Drawing.Size(32, 20)
        Me.RBkmG_2.TabIndex = 17
        Me.RBkmG_2.Text = "纖"
        Me.RBkmG_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmG_2.UseVisualStyleBackColor = False
        '
        'RBkmG_1
        '
        Me.RBkmG_1.AutoSize = True
        Me.RBkmG_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmG_1.Checked = True
        Me.TableLayoutPanel73.SetColumnSpan(Me.RBkmG_1, 2)
        Me.RBkmG_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmG_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmG_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmG_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmG_1.Name = "RBkmG_1"
        Me.RBkmG_1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBkmG_1.Size = New System.Drawing.Size(64, 20)
        Me.RBkmG_1.TabIndex = 16
        Me.RBkmG_1.TabStop = True
        Me.RBkmG_1.Text = "繊"
        Me.RBkmG_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmG_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel84
        '
        Me.TableLayoutPanel84.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel84.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel84.ColumnCount = 1
        Me.TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel84.Controls.Add(Me.RBkmH_C, 0, 2)
        Me.TableLayoutPanel84.Controls.Add(Me.RBkmH_1, 0, 0)
        Me.TableLayoutPanel84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel84.Location = New System.Drawing.Point(452, 21)
        Me.TableLayoutPanel84.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel84.Name = "TableLayoutPanel84"
        Me.TableLayoutPanel84.RowCount = 3
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel84.Size = New System.Drawing.Size(43, 63)
        Me.TableLayoutPanel84.TabIndex = 85
        '
        'RBkmH_C
        '
        Me.RBkmH_C.AutoSize = True
        Me.RBkmH_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkmH_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmH_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmH_C.Location = New System.Drawing.Point(1, 43)
        Me.RBkmH_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmH_C.Name = "RBkmH_C"
        Me.RBkmH_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmH_C.Size = New System.Drawing.Size(41, 20)
        Me.RBkmH_C.TabIndex = 17
        Me.RBkmH_C.Text = "사"
        Me.RBkmH_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmH_C.UseVisualStyleBackColor = False
        '
        'RBkmH_1
        '
        Me.RBkmH_1.AutoSize = True
        Me.RBkmH_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkmH_1.Checked = True
        Me.RBkmH_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkmH_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkmH_1.Location = New System.Drawing.Point(1, 1)
        Me.RBkmH_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkmH_1.Name = "RBkmH_1"
        Me.RBkmH_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkmH_1.Size = New System.Drawing.Size(41, 20)
        Me.RBkmH_1.TabIndex = 16
        Me.RBkmH_1.TabStop = True
        Me.RBkmH_1.Text = "沙"
        Me.RBkmH_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkmH_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel100
        '
        Me.TableLayoutPanel100.ColumnCount = 8
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel88, 7, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel99, 0, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label771, 7, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel87, 3, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label770, 3, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel89, 6, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label773, 1, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel90, 5, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel91, 4, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label777, 2, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel92, 1, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label772, 6, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.TableLayoutPanel94, 2, 1)
        Me.TableLayoutPanel100.Controls.Add(Me.Label774, 5, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.Label778, 4, 0)
        Me.TableLayoutPanel100.Controls.Add(Me.Label782, 0, 0)
        Me.TableLayoutPanel100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel100.Location = New System.Drawing.Point(1, 1095)
        Me.TableLayoutPanel100.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel100.Name = "TableLayoutPanel100"
        Me.TableLayoutPanel100.RowCount = 2
        Me.TableLayoutPanel100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel100.Size = New System.Drawing.Size(670, 83)
        Me.TableLayoutPanel100.TabIndex = 58
        '
        'TableLayoutPanel88
        '
        Me.TableLayoutPanel88.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel88.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel88.ColumnCount = 2
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_D, 1, 2)
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_4, 1, 1)
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_3, 1, 0)
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_C, 0, 2)
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_2, 0, 1)
        Me.TableLayoutPanel88.Controls.Add(Me.RBkmT_1, 0, 0)
        Me.TableLayoutPanel88.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
