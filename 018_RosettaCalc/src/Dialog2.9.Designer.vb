Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'RBknI_F
        '
        Me.RBknI_F.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_F.Name = "RBknI_F"
        Me.RBknI_F.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBknI_F.Size = New System.Drawing.Size(82, 20)
        Me.RBknI_F.TabIndex = 56
        Me.RBknI_F.Text = "秭"
        Me.RBknI_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBknI_F, "ベトナム語のチュノム表記(千進法)では[1,000,000,000](10の9乗)をあらわします。")
        Me.RBknI_F.UseVisualStyleBackColor = False
        '
        'RBknI_2
        '
        Me.RBknI_2.AutoSize = True
        Me.RBknI_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknI_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_2.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknI_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_2.Name = "RBknI_2"
        Me.RBknI_2.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_2.Size = New System.Drawing.Size(40, 20)
        Me.RBknI_2.TabIndex = 53
        Me.RBknI_2.Text = "杼"
        Me.RBknI_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_2.UseVisualStyleBackColor = False
        '
        'RBknI_C
        '
        Me.RBknI_C.AutoSize = True
        Me.RBknI_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel25.SetColumnSpan(Me.RBknI_C, 2)
        Me.RBknI_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknI_C.Location = New System.Drawing.Point(1, 169)
        Me.RBknI_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_C.Name = "RBknI_C"
        Me.RBknI_C.Padding = New System.Windows.Forms.Padding(2, 0, 10, 0)
        Me.RBknI_C.Size = New System.Drawing.Size(82, 20)
        Me.RBknI_C.TabIndex = 50
        Me.RBknI_C.Text = "자"
        Me.RBknI_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBknI_C, "자")
        Me.RBknI_C.UseVisualStyleBackColor = False
        '
        'RBknI_4
        '
        Me.RBknI_4.AutoSize = True
        Me.RBknI_4.BackColor = System.Drawing.Color.Gold
        Me.RBknI_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_4.Location = New System.Drawing.Point(42, 1)
        Me.RBknI_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_4.Name = "RBknI_4"
        Me.RBknI_4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_4.Size = New System.Drawing.Size(41, 20)
        Me.RBknI_4.TabIndex = 17
        Me.RBknI_4.Text = "秭"
        Me.RBknI_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknI_4.UseVisualStyleBackColor = False
        '
        'RBknI_1
        '
        Me.RBknI_1.AutoSize = True
        Me.RBknI_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknI_1.Checked = True
        Me.RBknI_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknI_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknI_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknI_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknI_1.Name = "RBknI_1"
        Me.RBknI_1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.RBknI_1.Size = New System.Drawing.Size(40, 20)
        Me.RBknI_1.TabIndex = 16
        Me.RBknI_1.TabStop = True
        Me.RBknI_1.Text = "𥝱"
        Me.RBknI_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBknI_1, "「𥝱」は日本で主流の文字です。もとは「秭」。")
        Me.RBknI_1.UseVisualStyleBackColor = False
        '
        'Label761
        '
        Me.Label761.BackColor = System.Drawing.Color.Cyan
        Me.Label761.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label761.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label761.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label761.Location = New System.Drawing.Point(629, 0)
        Me.Label761.Margin = New System.Windows.Forms.Padding(0)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(41, 20)
        Me.Label761.TabIndex = 65
        Me.Label761.Text = "極"
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label761, "ごく")
        '
        'TableLayoutPanel61
        '
        Me.TableLayoutPanel61.ColumnCount = 9
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel86, 8, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelTaisuu, 8, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel64, 7, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel78, 3, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelMuryou, 7, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LabelMuryouTaisuu, 5, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel76, 1, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel79, 4, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel82, 5, 1)
        Me.TableLayoutPanel61.Controls.Add(Me.Label764, 3, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label762, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label763, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label735, 4, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.TableLayoutPanel75, 0, 1)
        Me.TableLayoutPanel61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(1, 505)
        Me.TableLayoutPanel61.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 2
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(670, 250)
        Me.TableLayoutPanel61.TabIndex = 55
        '
        'TableLayoutPanel86
        '
        Me.TableLayoutPanel86.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel86.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel86.ColumnCount = 1
        Me.TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel86.Controls.Add(Me.RBknV_Z, 0, 3)
        Me.TableLayoutPanel86.Controls.Add(Me.RBknV_C, 0, 10)
        Me.TableLayoutPanel86.Controls.Add(Me.RBknV_4, 0, 1)
        Me.TableLayoutPanel86.Controls.Add(Me.RBknV_1, 0, 0)
        Me.TableLayoutPanel86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel86.Location = New System.Drawing.Point(605, 20)
        Me.TableLayoutPanel86.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel86.Name = "TableLayoutPanel86"
        Me.TableLayoutPanel86.RowCount = 11
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel86.Size = New System.Drawing.Size(65, 230)
        Me.TableLayoutPanel86.TabIndex = 90
        '
        'RBknV_Z
        '
        Me.RBknV_Z.AutoSize = True
        Me.RBknV_Z.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBknV_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknV_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknV_Z.Location = New System.Drawing.Point(1, 64)
        Me.RBknV_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknV_Z.Name = "RBknV_Z"
        Me.RBknV_Z.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.TableLayoutPanel86.SetRowSpan(Me.RBknV_Z, 7)
        Me.RBknV_Z.Size = New System.Drawing.Size(63, 146)
        Me.RBknV_Z.TabIndex = 92
        Me.RBknV_Z.Text = "亿亿亿亿亿亿亿亿亿"
        Me.RBknV_Z.UseVisualStyleBackColor = False
        '
        'RBknV_C
        '
        Me.RBknV_C.AutoSize = True
        Me.RBknV_C.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBknV_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknV_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknV_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknV_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknV_C.Name = "RBknV_C"
        Me.RBknV_C.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknV_C.Size = New System.Drawing.Size(63, 20)
        Me.RBknV_C.TabIndex = 90
        Me.RBknV_C.Text = "대수"
        Me.RBknV_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknV_C.UseVisualStyleBackColor = False
        '
        'RBknV_4
        '
        Me.RBknV_4.AutoSize = True
        Me.RBknV_4.BackColor = System.Drawing.Color.DarkTurquoise
        Me.RBknV_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknV_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknV_4.Location = New System.Drawing.Point(1, 22)
        Me.RBknV_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknV_4.Name = "RBknV_4"
        Me.RBknV_4.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknV_4.Size = New System.Drawing.Size(63, 20)
        Me.RBknV_4.TabIndex = 89
        Me.RBknV_4.Text = "大數"
        Me.RBknV_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknV_4.UseVisualStyleBackColor = False
        '
        'RBknV_1
        '
        Me.RBknV_1.AutoSize = True
        Me.RBknV_1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBknV_1.Checked = True
        Me.RBknV_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknV_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknV_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknV_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknV_1.Name = "RBknV_1"
        Me.RBknV_1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknV_1.Size = New System.Drawing.Size(63, 20)
        Me.RBknV_1.TabIndex = 88
        Me.RBknV_1.TabStop = True
        Me.RBknV_1.Text = "大数"
        Me.RBknV_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknV_1.UseVisualStyleBackColor = False
        '
        'LabelTaisuu
        '
        Me.LabelTaisuu.BackColor = System.Drawing.Color.CadetBlue
        Me.LabelTaisuu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTaisuu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTaisuu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTaisuu.Location = New System.Drawing.Point(605, 0)
        Me.LabelTaisuu.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTaisuu.Name = "LabelTaisuu"
        Me.LabelTaisuu.Size = New System.Drawing.Size(65, 20)
        Me.LabelTaisuu.TabIndex = 87
        Me.LabelTaisuu.Text = "大数"
        Me.LabelTaisuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelTaisuu, "たいすう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【「無量大数」を「無量」と「大數」に分ける場合】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【利用するには書式規則でチェックを入れます】")
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel64.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel64.ColumnCount = 1
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.RBknU_Z, 0, 3)
        Me.TableLayoutPanel64.Controls.Add(Me.RBknU_9, 0, 2)
        Me.TableLayoutPanel64.Controls.Add(Me.RBknU_C, 0, 10)
        Me.TableLayoutPanel64.Controls.Add(Me.RBknU_1, 0, 0)
        Me.TableLayoutPanel64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(545, 20)
        Me.TableLayoutPanel64.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 11
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(60, 230)
        Me.TableLayoutPanel64.TabIndex = 89
        '
        'RBknU_Z
        '
        Me.RBknU_Z.AutoSize = True
        Me.RBknU_Z.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBknU_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknU_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknU_Z.Location = New System.Drawing.Point(1, 64)
        Me.RBknU_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknU_Z.Name = "RBknU_Z"
        Me.RBknU_Z.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.TableLayoutPanel64.SetRowSpan(Me.RBknU_Z, 7)
        Me.RBknU_Z.Size = New System.Drawing.Size(58, 146)
        Me.RBknU_Z.TabIndex = 91
        Me.RBknU_Z.Text = "万亿亿亿亿亿亿亿亿"
        Me.RBknU_Z.UseVisualStyleBackColor = False
        '
        'RBknU_9
        '
        Me.RBknU_9.AutoSize = True
        Me.RBknU_9.BackColor = System.Drawing.Color.DarkSalmon
        Me.RBknU_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknU_9.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknU_9.Location = New System.Drawing.Point(1, 43)
        Me.RBknU_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknU_9.Name = "RBknU_9"
        Me.RBknU_9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknU_9.Size = New System.Drawing.Size(58, 20)
        Me.RBknU_9.TabIndex = 90
        Me.RBknU_9.Text = "无量"
        Me.RBknU_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknU_9.UseVisualStyleBackColor = False
        '
        'RBknU_C
        '
        Me.RBknU_C.AutoSize = True
        Me.RBknU_C.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBknU_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknU_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknU_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknU_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknU_C.Name = "RBknU_C"
        Me.RBknU_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknU_C.Size = New System.Drawing.Size(58, 20)
        Me.RBknU_C.TabIndex = 89
        Me.RBknU_C.Text = "무량"
        Me.RBknU_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknU_C.UseVisualStyleBackColor = False
        '
        'RBknU_1
        '
        Me.RBknU_1.AutoSize = True
        Me.RBknU_1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBknU_1.Checked = True
        Me.RBknU_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknU_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknU_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknU_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknU_1.Name = "RBknU_1"
        Me.RBknU_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknU_1.Size = New System.Drawing.Size(58, 20)
        Me.RBknU_1.TabIndex = 88
        Me.RBknU_1.TabStop = True
        Me.RBknU_1.Text = "無量"
        Me.RBknU_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknU_1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel78
        '
        Me.TableLayoutPanel78.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel78.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel78.ColumnCount = 1
        Me.TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_Z, 0, 4)
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_5, 0, 3)
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_3, 0, 2)
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_2, 0, 1)
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_C, 0, 10)
        Me.TableLayoutPanel78.Controls.Add(Me.RBknR_1, 0, 0)
        Me.TableLayoutPanel78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel78.Location = New System.Drawing.Point(219, 20)
        Me.TableLayoutPanel78.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel78.Name = "TableLayoutPanel78"
        Me.TableLayoutPanel78.RowCount = 11
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel78.Size = New System.Drawing.Size(73, 230)
        Me.TableLayoutPanel78.TabIndex = 76
        '
        'RBknR_Z
        '
        Me.RBknR_Z.AutoSize = True
        Me.RBknR_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.RBknR_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknR_Z.Location = New System.Drawing.Point(1, 85)
        Me.RBknR_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_Z.Name = "RBknR_Z"
        Me.RBknR_Z.Padding = New System.Windows.Forms.Padding(13, 0, 10, 0)
        Me.TableLayoutPanel78.SetRowSpan(Me.RBknR_Z, 6)
        Me.RBknR_Z.Size = New System.Drawing.Size(71, 125)
        Me.RBknR_Z.TabIndex = 21
        Me.RBknR_Z.Text = "万亿亿亿亿亿亿亿"
        Me.RBknR_Z.UseVisualStyleBackColor = False
        '
        'RBknR_5
        '
        Me.RBknR_5.AutoSize = True
        Me.RBknR_5.BackColor = System.Drawing.SystemColors.Control
        Me.RBknR_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknR_5.Location = New System.Drawing.Point(1, 64)
        Me.RBknR_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_5.Name = "RBknR_5"
        Me.RBknR_5.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknR_5.Size = New System.Drawing.Size(71, 20)
        Me.RBknR_5.TabIndex = 20
        Me.RBknR_5.Text = "那山他"
        Me.RBknR_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknR_5.UseVisualStyleBackColor = False
        '
        'RBknR_3
        '
        Me.RBknR_3.AutoSize = True
        Me.RBknR_3.BackColor = System.Drawing.SystemColors.Control
        Me.RBknR_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknR_3.Location = New System.Drawing.Point(1, 43)
        Me.RBknR_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_3.Name = "RBknR_3"
        Me.RBknR_3.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknR_3.Size = New System.Drawing.Size(71, 20)
        Me.RBknR_3.TabIndex = 19
        Me.RBknR_3.Text = "那田他"
        Me.RBknR_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknR_3.UseVisualStyleBackColor = False
        '
        'RBknR_2
        '
        Me.RBknR_2.AutoSize = True
        Me.RBknR_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknR_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknR_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknR_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_2.Name = "RBknR_2"
        Me.RBknR_2.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknR_2.Size = New System.Drawing.Size(71, 20)
        Me.RBknR_2.TabIndex = 18
        Me.RBknR_2.Text = "那由多"
        Me.RBknR_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknR_2.UseVisualStyleBackColor = False
        '
        'RBknR_C
        '
        Me.RBknR_C.AutoSize = True
        Me.RBknR_C.BackColor = System.Drawing.Color.YellowGreen
        Me.RBknR_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknR_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknR_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_C.Name = "RBknR_C"
        Me.RBknR_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknR_C.Size = New System.Drawing.Size(71, 20)
        Me.RBknR_C.TabIndex = 17
        Me.RBknR_C.Text = "나유타"
        Me.RBknR_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknR_C.UseVisualStyleBackColor = False
        '
        'RBknR_1
        '
        Me.RBknR_1.AutoSize = True
        Me.RBknR_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknR_1.Checked = True
        Me.RBknR_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknR_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknR_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknR_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknR_1.Name = "RBknR_1"
        Me.RBknR_1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBknR_1.Size = New System.Drawing.Size(71, 20)
        Me.RBknR_1.TabIndex = 16
        Me.RBknR_1.TabStop = True
        Me.RBknR_1.Text = "那由他"
        Me.RBknR_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknR_1.UseVisualStyleBackColor = False
        '
        'LabelMuryou
        '
        Me.LabelMuryou.BackColor = System.Drawing.Color.CadetBlue
        Me.LabelMuryou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMuryou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMuryou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMuryou.Location = New System.Drawing.Point(545, 0)
        Me.LabelMuryou.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMuryou.Name = "LabelMuryou"
        Me.LabelMuryou.Size = New System.Drawing.Size(60, 20)
        Me.LabelMuryou.TabIndex = 86
        Me.LabelMuryou.Text = "無量"
        Me.LabelMuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelMuryou, "むりょう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【「無量大数」を「無量」と「大數」に分ける場合】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【利用するには書式規則でチェックを入れます】")
        '
        'LabelMuryouTaisuu
        '
        Me.LabelMuryouTaisuu.BackColor = System.Drawing.Color.Cyan
        Me.LabelMuryouTaisuu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel61.SetColumnSpan(Me.LabelMuryouTaisuu, 2)
        Me.LabelMuryouTaisuu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMuryouTaisuu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMuryouTaisuu.Location = New System.Drawing.Point(385, 0)
        Me.LabelMuryouTaisuu.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelMuryouTaisuu.Name = "LabelMuryouTaisuu"
        Me.LabelMuryouTaisuu.Size = New System.Drawing.Size(160, 20)
        Me.LabelMuryouTaisuu.TabIndex = 91
        Me.LabelMuryouTaisuu.Text = "無量大数（無量数）"
        Me.LabelMuryouTaisuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelMuryouTaisuu, "むりょうたいすう、むりょうすう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【「無量」と「大数」に分ける場合は書式規則でチェックを入れます】")
        '
        'TableLayoutPanel76
        '
        Me.TableLayoutPanel76.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel76.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel76.ColumnCount = 2
        Me.TableLayoutPanel61.SetColumnSpan(Me.TableLayoutPanel76, 2)
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel76.Controls.Add(Me.Label37, 0, 4)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_Z, 0, 5)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_5, 1, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_2, 0, 1)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_1, 0, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_3, 0, 2)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_4, 0, 3)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_6, 1, 1)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_7, 1, 2)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_8, 1, 3)
        Me.TableLayoutPanel76.Controls.Add(Me.RBknQ_C, 0, 10)
        Me.TableLayoutPanel76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel76.Location = New System.Drawing.Point(73, 20)
        Me.TableLayoutPanel76.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel76.Name = "TableLayoutPanel76"
        Me.TableLayoutPanel76.RowCount = 11
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel76.Size = New System.Drawing.Size(146, 230)
        Me.TableLayoutPanel76.TabIndex = 74
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel76.SetColumnSpan(Me.Label37, 2)
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(1, 85)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(144, 20)
        Me.Label37.TabIndex = 64
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBknQ_Z
        '
        Me.RBknQ_Z.AutoSize = True
        Me.RBknQ_Z.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel76.SetColumnSpan(Me.RBknQ_Z, 2)
        Me.RBknQ_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_Z.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_Z.Location = New System.Drawing.Point(1, 106)
        Me.RBknQ_Z.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_Z.Name = "RBknQ_Z"
        Me.RBknQ_Z.Padding = New System.Windows.Forms.Padding(50, 0, 50, 0)
        Me.TableLayoutPanel76.SetRowSpan(Me.RBknQ_Z, 5)
        Me.RBknQ_Z.Size = New System.Drawing.Size(144, 104)
        Me.RBknQ_Z.TabIndex = 25
        Me.RBknQ_Z.Text = "亿亿亿亿亿亿亿"
        Me.RBknQ_Z.UseVisualStyleBackColor = False
        '
        'RBknQ_5
        '
        Me.RBknQ_5.AutoSize = True
        Me.RBknQ_5.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_5.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_5.Location = New System.Drawing.Point(73, 1)
        Me.RBknQ_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_5.Name = "RBknQ_5"
        Me.RBknQ_5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_5.Size = New System.Drawing.Size(72, 20)
        Me.RBknQ_5.TabIndex = 24
        Me.RBknQ_5.Text = "阿僧秖"
        Me.RBknQ_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_5.UseVisualStyleBackColor = False
        '
        'RBknQ_2
        '
        Me.RBknQ_2.AutoSize = True
        Me.RBknQ_2.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknQ_2.Location = New System.Drawing.Point(1, 22)
        Me.RBknQ_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_2.Name = "RBknQ_2"
        Me.RBknQ_2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_2.Size = New System.Drawing.Size(71, 20)
        Me.RBknQ_2.TabIndex = 20
        Me.RBknQ_2.Text = "阿僧祗"
        Me.RBknQ_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_2.UseVisualStyleBackColor = False
        '
        'RBknQ_1
        '
        Me.RBknQ_1.AutoSize = True
        Me.RBknQ_1.BackColor = System.Drawing.Color.LightYellow
        Me.RBknQ_1.Checked = True
        Me.RBknQ_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknQ_1.Location = New System.Drawing.Point(1, 1)
        Me.RBknQ_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_1.Name = "RBknQ_1"
        Me.RBknQ_1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_1.Size = New System.Drawing.Size(71, 20)
        Me.RBknQ_1.TabIndex = 16
        Me.RBknQ_1.TabStop = True
        Me.RBknQ_1.Text = "阿僧祇"
        Me.RBknQ_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_1.UseVisualStyleBackColor = False
        '
        'RBknQ_3
        '
        Me.RBknQ_3.AutoSize = True
        Me.RBknQ_3.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_3.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_3.Location = New System.Drawing.Point(1, 43)
        Me.RBknQ_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_3.Name = "RBknQ_3"
        Me.RBknQ_3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_3.Size = New System.Drawing.Size(71, 20)
        Me.RBknQ_3.TabIndex = 22
        Me.RBknQ_3.Text = "阿僧衹"
        Me.RBknQ_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_3.UseVisualStyleBackColor = False
        '
        'RBknQ_4
        '
        Me.RBknQ_4.AutoSize = True
        Me.RBknQ_4.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_4.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_4.Location = New System.Drawing.Point(1, 64)
        Me.RBknQ_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_4.Name = "RBknQ_4"
        Me.RBknQ_4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_4.Size = New System.Drawing.Size(71, 20)
        Me.RBknQ_4.TabIndex = 23
        Me.RBknQ_4.Text = "阿僧袛"
        Me.RBknQ_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_4.UseVisualStyleBackColor = False
        '
        'RBknQ_6
        '
        Me.RBknQ_6.AutoSize = True
        Me.RBknQ_6.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_6.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_6.Location = New System.Drawing.Point(73, 22)
        Me.RBknQ_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_6.Name = "RBknQ_6"
        Me.RBknQ_6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_6.Size = New System.Drawing.Size(72, 20)
        Me.RBknQ_6.TabIndex = 21
        Me.RBknQ_6.Text = "阿憎祇"
        Me.RBknQ_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_6.UseVisualStyleBackColor = False
        '
        'RBknQ_7
        '
        Me.RBknQ_7.AutoSize = True
        Me.RBknQ_7.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_7.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_7.Location = New System.Drawing.Point(73, 43)
        Me.RBknQ_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_7.Name = "RBknQ_7"
        Me.RBknQ_7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_7.Size = New System.Drawing.Size(72, 20)
        Me.RBknQ_7.TabIndex = 19
        Me.RBknQ_7.Text = "阿曾祇"
        Me.RBknQ_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_7.UseVisualStyleBackColor = False
        '
        'RBknQ_8
        '
        Me.RBknQ_8.AutoSize = True
        Me.RBknQ_8.BackColor = System.Drawing.SystemColors.Control
        Me.RBknQ_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_8.Font = New System.Drawing.Font("SimHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBknQ_8.Location = New System.Drawing.Point(73, 64)
        Me.RBknQ_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_8.Name = "RBknQ_8"
        Me.RBknQ_8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_8.Size = New System.Drawing.Size(72, 20)
        Me.RBknQ_8.TabIndex = 18
        Me.RBknQ_8.Text = "阿僧只"
        Me.RBknQ_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_8.UseVisualStyleBackColor = False
        '
        'RBknQ_C
        '
        Me.RBknQ_C.AutoSize = True
        Me.RBknQ_C.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel76.SetColumnSpan(Me.RBknQ_C, 2)
        Me.RBknQ_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBknQ_C.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBknQ_C.Location = New System.Drawing.Point(1, 211)
        Me.RBknQ_C.Margin = New System.Windows.Forms.Padding(0)
        Me.RBknQ_C.Name = "RBknQ_C"
        Me.RBknQ_C.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBknQ_C.Size = New System.Drawing.Size(144, 20)
        Me.RBknQ_C.TabIndex = 17
        Me.RBknQ_C.Text = "아승기"
        Me.RBknQ_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBknQ_C.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel79
        '
        Me.TableLayoutPanel79.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel79.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel79.ColumnCount = 1
        Me.TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel79.Controls.Add(Me.RBknS_Z, 0, 4)
        Me.TableLayoutPanel79.Controls.Add(Me.RBknS_9, 0, 2)
        Me.TableLayoutPanel79.Controls.Add(Me.RBknS_C, 0, 10)
        Me.TableLayoutPanel79.Controls.Add(Me.RBknS_1, 0, 0)
        Me.TableLayoutPanel79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel79.Location = New System.Drawing.Point(292, 20)
        Me.TableLayoutPanel79.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel79.Name = "TableLayoutPanel79"
        Me.TableLayoutPanel79.RowCount = 11
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    End Sub

End Class
