Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart49()
        Me.LBxL362.Location = New System.Drawing.Point(190, 988)
        Me.LBxL362.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL362.Name = "LBxL362"
        Me.LBxL362.Size = New System.Drawing.Size(22, 20)
        Me.LBxL362.TabIndex = 522
        Me.LBxL362.Text = "𝟸"
        Me.LBxL362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL363
        '
        Me.LBxL363.AutoSize = True
        Me.LBxL363.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL363.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL363.Location = New System.Drawing.Point(213, 988)
        Me.LBxL363.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL363.Name = "LBxL363"
        Me.LBxL363.Size = New System.Drawing.Size(22, 20)
        Me.LBxL363.TabIndex = 523
        Me.LBxL363.Text = "𝟹"
        Me.LBxL363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL364
        '
        Me.LBxL364.AutoSize = True
        Me.LBxL364.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL364.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL364.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL364.Location = New System.Drawing.Point(236, 988)
        Me.LBxL364.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL364.Name = "LBxL364"
        Me.LBxL364.Size = New System.Drawing.Size(22, 20)
        Me.LBxL364.TabIndex = 524
        Me.LBxL364.Text = "𝟺"
        Me.LBxL364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL365
        '
        Me.LBxL365.AutoSize = True
        Me.LBxL365.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL365.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL365.Location = New System.Drawing.Point(259, 988)
        Me.LBxL365.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL365.Name = "LBxL365"
        Me.LBxL365.Size = New System.Drawing.Size(22, 20)
        Me.LBxL365.TabIndex = 525
        Me.LBxL365.Text = "𝟻"
        Me.LBxL365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL366
        '
        Me.LBxL366.AutoSize = True
        Me.LBxL366.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL366.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL366.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL366.Location = New System.Drawing.Point(282, 988)
        Me.LBxL366.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL366.Name = "LBxL366"
        Me.LBxL366.Size = New System.Drawing.Size(22, 20)
        Me.LBxL366.TabIndex = 526
        Me.LBxL366.Text = "𝟼"
        Me.LBxL366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL367
        '
        Me.LBxL367.AutoSize = True
        Me.LBxL367.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL367.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL367.Location = New System.Drawing.Point(305, 988)
        Me.LBxL367.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL367.Name = "LBxL367"
        Me.LBxL367.Size = New System.Drawing.Size(22, 20)
        Me.LBxL367.TabIndex = 527
        Me.LBxL367.Text = "𝟽"
        Me.LBxL367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL368
        '
        Me.LBxL368.AutoSize = True
        Me.LBxL368.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL368.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL368.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL368.Location = New System.Drawing.Point(328, 988)
        Me.LBxL368.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL368.Name = "LBxL368"
        Me.LBxL368.Size = New System.Drawing.Size(22, 20)
        Me.LBxL368.TabIndex = 528
        Me.LBxL368.Text = "𝟾"
        Me.LBxL368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel47.ColumnCount = 1
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.ButtonSyoGengo4, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(396, 193)
        Me.TableLayoutPanel47.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 2
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(295, 134)
        Me.TableLayoutPanel47.TabIndex = 46
        '
        'ButtonSyoGengo4
        '
        Me.ButtonSyoGengo4.BackColor = System.Drawing.Color.GreenYellow
        Me.ButtonSyoGengo4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSyoGengo4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSyoGengo4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyoGengo4.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSyoGengo4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSyoGengo4.Name = "ButtonSyoGengo4"
        Me.ButtonSyoGengo4.Size = New System.Drawing.Size(293, 20)
        Me.ButtonSyoGengo4.TabIndex = 476
        Me.ButtonSyoGengo4.Text = "表示用記号　(桁区切り / 小数点)"
        Me.ToolTip2.SetToolTip(Me.ButtonSyoGengo4, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonSyoGengo4.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.TableLayoutPanel36)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(1, 22)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(293, 111)
        Me.Panel5.TabIndex = 0
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.BackColor = System.Drawing.Color.Honeydew
        Me.TableLayoutPanel36.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel36.ColumnCount = 2
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.55474!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.44526!))
        Me.TableLayoutPanel36.Controls.Add(Me.LBxpA, 0, 8)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxpA, 0, 8)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp7, 1, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp7, 0, 7)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp5, 1, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp5, 0, 5)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp8, 1, 9)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp8, 0, 9)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp6, 1, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp6, 0, 6)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp9, 1, 10)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp4, 1, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp3, 1, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp2, 1, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp1, 1, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.LBxp0, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp0, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp1, 0, 1)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp2, 0, 2)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp3, 0, 3)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp4, 0, 4)
        Me.TableLayoutPanel36.Controls.Add(Me.RBxp9, 0, 10)
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 11
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(275, 232)
        Me.TableLayoutPanel36.TabIndex = 37
        '
        'LBxpA
        '
        Me.LBxpA.AutoSize = True
        Me.LBxpA.BackColor = System.Drawing.Color.Honeydew
        Me.LBxpA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxpA.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxpA.Location = New System.Drawing.Point(144, 169)
        Me.LBxpA.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxpA.Name = "LBxpA"
        Me.LBxpA.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxpA.Size = New System.Drawing.Size(130, 20)
        Me.LBxpA.TabIndex = 45
        Me.LBxpA.Text = "1 234 567/01"
        Me.LBxpA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxpA
        '
        Me.RBxpA.AutoSize = True
        Me.RBxpA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxpA.Location = New System.Drawing.Point(1, 169)
        Me.RBxpA.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxpA.Name = "RBxpA"
        Me.RBxpA.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxpA.Size = New System.Drawing.Size(142, 20)
        Me.RBxpA.TabIndex = 44
        Me.RBxpA.Text = "空白 / スラッシュ"
        Me.RBxpA.UseVisualStyleBackColor = True
        '
        'LBxp7
        '
        Me.LBxp7.AutoSize = True
        Me.LBxp7.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp7.Location = New System.Drawing.Point(144, 148)
        Me.LBxp7.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp7.Name = "LBxp7"
        Me.LBxp7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp7.Size = New System.Drawing.Size(130, 20)
        Me.LBxp7.TabIndex = 43
        Me.LBxp7.Text = "1 234 567;01"
        Me.LBxp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxp7
        '
        Me.RBxp7.AutoSize = True
        Me.RBxp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp7.Location = New System.Drawing.Point(1, 148)
        Me.RBxp7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp7.Name = "RBxp7"
        Me.RBxp7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp7.Size = New System.Drawing.Size(142, 20)
        Me.RBxp7.TabIndex = 8
        Me.RBxp7.Text = "空白 / セミコロン"
        Me.RBxp7.UseVisualStyleBackColor = True
        '
        'LBxp5
        '
        Me.LBxp5.AutoSize = True
        Me.LBxp5.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp5.Location = New System.Drawing.Point(144, 106)
        Me.LBxp5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp5.Name = "LBxp5"
        Me.LBxp5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp5.Size = New System.Drawing.Size(130, 20)
        Me.LBxp5.TabIndex = 41
        Me.LBxp5.Text = "1 234 567-01"
        Me.LBxp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxp5
        '
        Me.RBxp5.AutoSize = True
        Me.RBxp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp5.Location = New System.Drawing.Point(1, 106)
        Me.RBxp5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp5.Name = "RBxp5"
        Me.RBxp5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp5.Size = New System.Drawing.Size(142, 20)
        Me.RBxp5.TabIndex = 6
        Me.RBxp5.Text = "空白 / ハイフン"
        Me.RBxp5.UseVisualStyleBackColor = True
        '
        'LBxp8
        '
        Me.LBxp8.AutoSize = True
        Me.LBxp8.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp8.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp8.Location = New System.Drawing.Point(144, 190)
        Me.LBxp8.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp8.Name = "LBxp8"
        Me.LBxp8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp8.Size = New System.Drawing.Size(130, 20)
        Me.LBxp8.TabIndex = 39
        Me.LBxp8.Text = "1,234,567/01"
        Me.LBxp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxp8
        '
        Me.RBxp8.AutoSize = True
        Me.RBxp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp8.Location = New System.Drawing.Point(1, 190)
        Me.RBxp8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp8.Name = "RBxp8"
        Me.RBxp8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp8.Size = New System.Drawing.Size(142, 20)
        Me.RBxp8.TabIndex = 9
        Me.RBxp8.Text = "コンマ / スラッシュ"
        Me.RBxp8.UseVisualStyleBackColor = True
        '
        'LBxp6
        '
        Me.LBxp6.AutoSize = True
        Me.LBxp6.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp6.Location = New System.Drawing.Point(144, 127)
        Me.LBxp6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp6.Name = "LBxp6"
        Me.LBxp6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp6.Size = New System.Drawing.Size(130, 20)
        Me.LBxp6.TabIndex = 37
        Me.LBxp6.Text = "1 234 567.01"
        Me.LBxp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxp6
        '
        Me.RBxp6.AutoSize = True
        Me.RBxp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp6.Location = New System.Drawing.Point(1, 127)
        Me.RBxp6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp6.Name = "RBxp6"
        Me.RBxp6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp6.Size = New System.Drawing.Size(142, 20)
        Me.RBxp6.TabIndex = 7
        Me.RBxp6.Text = "空白 / ピリオド"
        Me.RBxp6.UseVisualStyleBackColor = True
        '
        'LBxp9
        '
        Me.LBxp9.AutoSize = True
        Me.LBxp9.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp9.Location = New System.Drawing.Point(144, 211)
        Me.LBxp9.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp9.Name = "LBxp9"
        Me.LBxp9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp9.Size = New System.Drawing.Size(130, 20)
        Me.LBxp9.TabIndex = 35
        Me.LBxp9.Text = "1、234、567・01"
        Me.LBxp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxp4
        '
        Me.LBxp4.AutoSize = True
        Me.LBxp4.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp4.Location = New System.Drawing.Point(144, 85)
        Me.LBxp4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp4.Name = "LBxp4"
        Me.LBxp4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp4.Size = New System.Drawing.Size(130, 20)
        Me.LBxp4.TabIndex = 34
        Me.LBxp4.Text = "1٬234٬567٫01"
        Me.LBxp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxp3
        '
        Me.LBxp3.AutoSize = True
        Me.LBxp3.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp3.Location = New System.Drawing.Point(144, 64)
        Me.LBxp3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp3.Name = "LBxp3"
        Me.LBxp3.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp3.Size = New System.Drawing.Size(130, 20)
        Me.LBxp3.TabIndex = 33
        Me.LBxp3.Text = "1'234'567.01"
        Me.LBxp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxp2
        '
        Me.LBxp2.AutoSize = True
        Me.LBxp2.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp2.Location = New System.Drawing.Point(144, 43)
        Me.LBxp2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp2.Name = "LBxp2"
        Me.LBxp2.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp2.Size = New System.Drawing.Size(130, 20)
        Me.LBxp2.TabIndex = 32
        Me.LBxp2.Text = "1 234 567,01"
        Me.LBxp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxp1
        '
        Me.LBxp1.AutoSize = True
        Me.LBxp1.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp1.Location = New System.Drawing.Point(144, 22)
        Me.LBxp1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp1.Name = "LBxp1"
        Me.LBxp1.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp1.Size = New System.Drawing.Size(130, 20)
        Me.LBxp1.TabIndex = 31
        Me.LBxp1.Text = "1.234.567,01"
        Me.LBxp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxp0
        '
        Me.LBxp0.AutoSize = True
        Me.LBxp0.BackColor = System.Drawing.Color.Honeydew
        Me.LBxp0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxp0.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxp0.Location = New System.Drawing.Point(144, 1)
        Me.LBxp0.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxp0.Name = "LBxp0"
        Me.LBxp0.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBxp0.Size = New System.Drawing.Size(130, 20)
        Me.LBxp0.TabIndex = 30
        Me.LBxp0.Text = "1,234,567.01"
        Me.LBxp0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxp0
        '
        Me.RBxp0.AutoSize = True
        Me.RBxp0.Checked = True
        Me.RBxp0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp0.Location = New System.Drawing.Point(1, 1)
        Me.RBxp0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp0.Name = "RBxp0"
        Me.RBxp0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp0.Size = New System.Drawing.Size(142, 20)
        Me.RBxp0.TabIndex = 1
        Me.RBxp0.TabStop = True
        Me.RBxp0.Text = "コンマ / ピリオド"
        Me.RBxp0.UseVisualStyleBackColor = True
        '
        'RBxp1
        '
        Me.RBxp1.AutoSize = True
        Me.RBxp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp1.Location = New System.Drawing.Point(1, 22)
        Me.RBxp1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp1.Name = "RBxp1"
        Me.RBxp1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp1.Size = New System.Drawing.Size(142, 20)
        Me.RBxp1.TabIndex = 2
        Me.RBxp1.Text = "ピリオド / コンマ"
        Me.RBxp1.UseVisualStyleBackColor = True
        '
        'RBxp2
        '
        Me.RBxp2.AutoSize = True
        Me.RBxp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp2.Location = New System.Drawing.Point(1, 43)
        Me.RBxp2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp2.Name = "RBxp2"
        Me.RBxp2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp2.Size = New System.Drawing.Size(142, 20)
        Me.RBxp2.TabIndex = 3
        Me.RBxp2.Text = "空白 / コンマ"
        Me.RBxp2.UseVisualStyleBackColor = True
        '
        'RBxp3
        '
        Me.RBxp3.AutoSize = True
        Me.RBxp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp3.Location = New System.Drawing.Point(1, 64)
        Me.RBxp3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp3.Name = "RBxp3"
        Me.RBxp3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp3.Size = New System.Drawing.Size(142, 20)
        Me.RBxp3.TabIndex = 4
        Me.RBxp3.Text = "アポストロフィ / ピリオド"
        Me.RBxp3.UseVisualStyleBackColor = True
        '
        'RBxp4
        '
        Me.RBxp4.AutoSize = True
        Me.RBxp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp4.Location = New System.Drawing.Point(1, 85)
        Me.RBxp4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp4.Name = "RBxp4"
        Me.RBxp4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp4.Size = New System.Drawing.Size(142, 20)
        Me.RBxp4.TabIndex = 5
        Me.RBxp4.Text = "アラビア風 (Momayyez)"
        Me.RBxp4.UseVisualStyleBackColor = True
        '
        'RBxp9
        '
        Me.RBxp9.AutoSize = True
        Me.RBxp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxp9.Location = New System.Drawing.Point(1, 211)
        Me.RBxp9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxp9.Name = "RBxp9"
        Me.RBxp9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxp9.Size = New System.Drawing.Size(142, 20)
        Me.RBxp9.TabIndex = 10
        Me.RBxp9.Text = "読点 / 中黒"
        Me.RBxp9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel35.ColumnCount = 2
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc7, 1, 6)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc7, 0, 6)
        Me.TableLayoutPanel35.Controls.Add(Me.ButtonSyoGengo3, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc4, 1, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc4, 0, 5)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc2, 1, 3)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc1, 1, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc6, 1, 8)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc5, 1, 7)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc3, 1, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.LBxc0, 1, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc0, 0, 1)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc3, 0, 4)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc5, 0, 7)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc6, 0, 8)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc1, 0, 2)
        Me.TableLayoutPanel35.Controls.Add(Me.RBxc2, 0, 3)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(396, 1)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(2, 1, 0, 2)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 9
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(295, 190)
        Me.TableLayoutPanel35.TabIndex = 0
        '
        'LBxc7
        '
        Me.LBxc7.AutoSize = True
        Me.LBxc7.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc7.Location = New System.Drawing.Point(92, 127)
        Me.LBxc7.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc7.Name = "LBxc7"
        Me.LBxc7.Size = New System.Drawing.Size(202, 20)
        Me.LBxc7.TabIndex = 477
        Me.LBxc7.Text = "1,23,45,67,89,01,23,45"
        Me.LBxc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxc7
        '
        Me.RBxc7.AutoSize = True
        Me.RBxc7.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc7.Location = New System.Drawing.Point(1, 127)
        Me.RBxc7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc7.Name = "RBxc7"
        Me.RBxc7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc7.Size = New System.Drawing.Size(90, 20)
        Me.RBxc7.TabIndex = 476
        Me.RBxc7.Text = "２桁"
        Me.RBxc7.UseVisualStyleBackColor = False
        '
        'ButtonSyoGengo3
        '
        Me.ButtonSyoGengo3.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel35.SetColumnSpan(Me.ButtonSyoGengo3, 2)
        Me.ButtonSyoGengo3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSyoGengo3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSyoGengo3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyoGengo3.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSyoGengo3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSyoGengo3.Name = "ButtonSyoGengo3"
        Me.ButtonSyoGengo3.Size = New System.Drawing.Size(293, 20)
        Me.ButtonSyoGengo3.TabIndex = 475
        Me.ButtonSyoGengo3.Text = "桁区切り規則　(整数部)"
        Me.ToolTip2.SetToolTip(Me.ButtonSyoGengo3, "このすぐ上には、上下に動かせる境界線があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonSyoGengo3.UseVisualStyleBackColor = False
        '
        'LBxc4
        '
        Me.LBxc4.AutoSize = True
        Me.LBxc4.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc4.Location = New System.Drawing.Point(92, 106)
        Me.LBxc4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc4.Name = "LBxc4"
        Me.LBxc4.Size = New System.Drawing.Size(202, 20)
        Me.LBxc4.TabIndex = 37
        Me.LBxc4.Text = "123456789012345"
        Me.LBxc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxc4
        '
        Me.RBxc4.AutoSize = True
        Me.RBxc4.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc4.Location = New System.Drawing.Point(1, 106)
        Me.RBxc4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc4.Name = "RBxc4"
        Me.RBxc4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc4.Size = New System.Drawing.Size(90, 20)
        Me.RBxc4.TabIndex = 5
        Me.RBxc4.Text = "なし"
        Me.RBxc4.UseVisualStyleBackColor = False
        '
        'LBxc2
        '
        Me.LBxc2.AutoSize = True
        Me.LBxc2.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc2.Location = New System.Drawing.Point(92, 64)
        Me.LBxc2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc2.Name = "LBxc2"
        Me.LBxc2.Size = New System.Drawing.Size(202, 20)
        Me.LBxc2.TabIndex = 35
        Me.LBxc2.Text = "123,456789,012345"
        Me.LBxc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxc1
        '
        Me.LBxc1.AutoSize = True
        Me.LBxc1.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc1.Location = New System.Drawing.Point(92, 43)
        Me.LBxc1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc1.Name = "LBxc1"
        Me.LBxc1.Size = New System.Drawing.Size(202, 20)
        Me.LBxc1.TabIndex = 34
        Me.LBxc1.Text = "123,4567,8901,2345"
        Me.LBxc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxc6
        '
        Me.LBxc6.AutoSize = True
        Me.LBxc6.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc6.Location = New System.Drawing.Point(92, 169)
        Me.LBxc6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc6.Name = "LBxc6"
        Me.LBxc6.Size = New System.Drawing.Size(202, 20)
        Me.LBxc6.TabIndex = 33
        Me.LBxc6.Text = "1,23,45,678,90,12,345"
        Me.LBxc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxc5
        '
        Me.LBxc5.AutoSize = True
        Me.LBxc5.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc5.Location = New System.Drawing.Point(92, 148)
        Me.LBxc5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc5.Name = "LBxc5"
        Me.LBxc5.Size = New System.Drawing.Size(202, 20)
        Me.LBxc5.TabIndex = 32
        Me.LBxc5.Text = "12,34,56,78,90,12,345"
        Me.LBxc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxc3
        '
        Me.LBxc3.AutoSize = True
        Me.LBxc3.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc3.Location = New System.Drawing.Point(92, 85)
        Me.LBxc3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc3.Name = "LBxc3"
        Me.LBxc3.Size = New System.Drawing.Size(202, 20)
        Me.LBxc3.TabIndex = 31
        Me.LBxc3.Text = "123456789012,345"
        Me.LBxc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBxc0
        '
        Me.LBxc0.AutoSize = True
        Me.LBxc0.BackColor = System.Drawing.Color.Honeydew
        Me.LBxc0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxc0.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxc0.Location = New System.Drawing.Point(92, 22)
        Me.LBxc0.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxc0.Name = "LBxc0"
        Me.LBxc0.Size = New System.Drawing.Size(202, 20)
        Me.LBxc0.TabIndex = 30
        Me.LBxc0.Text = "123,456,789,012,345"
        Me.LBxc0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBxc0
        '
        Me.RBxc0.AutoSize = True
        Me.RBxc0.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc0.Checked = True
        Me.RBxc0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc0.Location = New System.Drawing.Point(1, 22)
        Me.RBxc0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc0.Name = "RBxc0"
        Me.RBxc0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc0.Size = New System.Drawing.Size(90, 20)
        Me.RBxc0.TabIndex = 1
        Me.RBxc0.TabStop = True
        Me.RBxc0.Text = "３桁"
        Me.RBxc0.UseVisualStyleBackColor = False
        '
        'RBxc3
        '
        Me.RBxc3.AutoSize = True
        Me.RBxc3.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc3.Location = New System.Drawing.Point(1, 85)
        Me.RBxc3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc3.Name = "RBxc3"
        Me.RBxc3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc3.Size = New System.Drawing.Size(90, 20)
        Me.RBxc3.TabIndex = 4
        Me.RBxc3.Text = "下３桁"
        Me.RBxc3.UseVisualStyleBackColor = False
        '
        'RBxc5
        '
        Me.RBxc5.AutoSize = True
        Me.RBxc5.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc5.Location = New System.Drawing.Point(1, 148)
        Me.RBxc5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc5.Name = "RBxc5"
        Me.RBxc5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc5.Size = New System.Drawing.Size(90, 20)
        Me.RBxc5.TabIndex = 6
        Me.RBxc5.Text = "２桁＆下３桁"
        Me.RBxc5.UseMnemonic = False
        Me.RBxc5.UseVisualStyleBackColor = False
        '
        'RBxc6
        '
        Me.RBxc6.AutoSize = True
        Me.RBxc6.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc6.Location = New System.Drawing.Point(1, 169)
        Me.RBxc6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc6.Name = "RBxc6"
        Me.RBxc6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc6.Size = New System.Drawing.Size(90, 20)
        Me.RBxc6.TabIndex = 7
        Me.RBxc6.Text = "２-２-３桁"
        Me.RBxc6.UseVisualStyleBackColor = False
        '
        'RBxc1
        '
        Me.RBxc1.AutoSize = True
        Me.RBxc1.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc1.Location = New System.Drawing.Point(1, 43)
        Me.RBxc1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc1.Name = "RBxc1"
        Me.RBxc1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc1.Size = New System.Drawing.Size(90, 20)
        Me.RBxc1.TabIndex = 2
        Me.RBxc1.Text = "４桁"
        Me.RBxc1.UseVisualStyleBackColor = False
        '
        'RBxc2
        '
        Me.RBxc2.AutoSize = True
        Me.RBxc2.BackColor = System.Drawing.Color.Honeydew
        Me.RBxc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxc2.Location = New System.Drawing.Point(1, 64)
        Me.RBxc2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxc2.Name = "RBxc2"
        Me.RBxc2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxc2.Size = New System.Drawing.Size(90, 20)
        Me.RBxc2.TabIndex = 3
        Me.RBxc2.Text = "６桁"
        Me.RBxc2.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel65)
        Me.TabPage3.Location = New System.Drawing.Point(4, 39)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(711, 628)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "漢字文化圏"
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.ColumnCount = 1
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.Controls.Add(Me.TableLayoutPanel66, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.SplitContainer1, 0, 1)
        Me.TableLayoutPanel65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel65.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 2
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(711, 628)
        Me.TableLayoutPanel65.TabIndex = 0
        '
        'TableLayoutPanel66
        '
        Me.TableLayoutPanel66.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel66.ColumnCount = 5
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.ButtonKanji, 0, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.LBk2, 1, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.LBk4, 3, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.LBk3, 2, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.LBk5, 4, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.LBk1, 0, 2)
        Me.TableLayoutPanel66.Controls.Add(Me.RBk5, 4, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.RBk4, 3, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.RBk3, 2, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.RBk2, 1, 1)
        Me.TableLayoutPanel66.Controls.Add(Me.RBk1, 0, 1)
        Me.TableLayoutPanel66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel66.Margin = New System.Windows.Forms.Padding(10, 10, 10, 5)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 3
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(691, 65)
        Me.TableLayoutPanel66.TabIndex = 49
        '
        'ButtonKanji
        '
        Me.ButtonKanji.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel66.SetColumnSpan(Me.ButtonKanji, 5)
        Me.ButtonKanji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKanji.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKanji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKanji.Location = New System.Drawing.Point(1, 1)
    End Sub

End Class
