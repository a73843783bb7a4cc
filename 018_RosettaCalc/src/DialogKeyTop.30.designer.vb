Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LBxL343.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL343.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL343.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL343.Location = New System.Drawing.Point(216, 946)
        Me.LBxL343.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL343.Name = "LBxL343"
        Me.LBxL343.Size = New System.Drawing.Size(22, 20)
        Me.LBxL343.TabIndex = 503
        Me.LBxL343.Text = "𝟥"
        Me.LBxL343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL344
        '
        Me.LBxL344.AutoSize = True
        Me.LBxL344.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL344.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL344.Location = New System.Drawing.Point(239, 946)
        Me.LBxL344.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL344.Name = "LBxL344"
        Me.LBxL344.Size = New System.Drawing.Size(22, 20)
        Me.LBxL344.TabIndex = 504
        Me.LBxL344.Text = "𝟦"
        Me.LBxL344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL345
        '
        Me.LBxL345.AutoSize = True
        Me.LBxL345.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL345.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL345.Location = New System.Drawing.Point(262, 946)
        Me.LBxL345.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL345.Name = "LBxL345"
        Me.LBxL345.Size = New System.Drawing.Size(22, 20)
        Me.LBxL345.TabIndex = 505
        Me.LBxL345.Text = "𝟧"
        Me.LBxL345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL346
        '
        Me.LBxL346.AutoSize = True
        Me.LBxL346.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL346.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL346.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL346.Location = New System.Drawing.Point(285, 946)
        Me.LBxL346.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL346.Name = "LBxL346"
        Me.LBxL346.Size = New System.Drawing.Size(22, 20)
        Me.LBxL346.TabIndex = 506
        Me.LBxL346.Text = "𝟨"
        Me.LBxL346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL347
        '
        Me.LBxL347.AutoSize = True
        Me.LBxL347.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL347.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL347.Location = New System.Drawing.Point(308, 946)
        Me.LBxL347.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL347.Name = "LBxL347"
        Me.LBxL347.Size = New System.Drawing.Size(22, 20)
        Me.LBxL347.TabIndex = 507
        Me.LBxL347.Text = "𝟩"
        Me.LBxL347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL348
        '
        Me.LBxL348.AutoSize = True
        Me.LBxL348.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL348.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL348.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL348.Location = New System.Drawing.Point(331, 946)
        Me.LBxL348.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL348.Name = "LBxL348"
        Me.LBxL348.Size = New System.Drawing.Size(22, 20)
        Me.LBxL348.TabIndex = 508
        Me.LBxL348.Text = "𝟪"
        Me.LBxL348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL349
        '
        Me.LBxL349.AutoSize = True
        Me.LBxL349.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL349.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL349.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL349.Location = New System.Drawing.Point(354, 946)
        Me.LBxL349.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL349.Name = "LBxL349"
        Me.LBxL349.Size = New System.Drawing.Size(22, 20)
        Me.LBxL349.TabIndex = 509
        Me.LBxL349.Text = "𝟫"
        Me.LBxL349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL350
        '
        Me.LBxL350.AutoSize = True
        Me.LBxL350.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL350.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL350.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL350.Location = New System.Drawing.Point(147, 967)
        Me.LBxL350.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL350.Name = "LBxL350"
        Me.LBxL350.Size = New System.Drawing.Size(22, 20)
        Me.LBxL350.TabIndex = 510
        Me.LBxL350.Text = "𝟬"
        Me.LBxL350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL351
        '
        Me.LBxL351.AutoSize = True
        Me.LBxL351.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL351.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL351.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL351.Location = New System.Drawing.Point(170, 967)
        Me.LBxL351.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL351.Name = "LBxL351"
        Me.LBxL351.Size = New System.Drawing.Size(22, 20)
        Me.LBxL351.TabIndex = 511
        Me.LBxL351.Text = "𝟭"
        Me.LBxL351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL352
        '
        Me.LBxL352.AutoSize = True
        Me.LBxL352.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL352.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL352.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL352.Location = New System.Drawing.Point(193, 967)
        Me.LBxL352.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL352.Name = "LBxL352"
        Me.LBxL352.Size = New System.Drawing.Size(22, 20)
        Me.LBxL352.TabIndex = 512
        Me.LBxL352.Text = "𝟮"
        Me.LBxL352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL353
        '
        Me.LBxL353.AutoSize = True
        Me.LBxL353.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL353.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL353.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL353.Location = New System.Drawing.Point(216, 967)
        Me.LBxL353.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL353.Name = "LBxL353"
        Me.LBxL353.Size = New System.Drawing.Size(22, 20)
        Me.LBxL353.TabIndex = 513
        Me.LBxL353.Text = "𝟯"
        Me.LBxL353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL354
        '
        Me.LBxL354.AutoSize = True
        Me.LBxL354.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL354.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL354.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL354.Location = New System.Drawing.Point(239, 967)
        Me.LBxL354.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL354.Name = "LBxL354"
        Me.LBxL354.Size = New System.Drawing.Size(22, 20)
        Me.LBxL354.TabIndex = 514
        Me.LBxL354.Text = "𝟰"
        Me.LBxL354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL355
        '
        Me.LBxL355.AutoSize = True
        Me.LBxL355.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL355.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL355.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL355.Location = New System.Drawing.Point(262, 967)
        Me.LBxL355.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL355.Name = "LBxL355"
        Me.LBxL355.Size = New System.Drawing.Size(22, 20)
        Me.LBxL355.TabIndex = 515
        Me.LBxL355.Text = "𝟱"
        Me.LBxL355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL356
        '
        Me.LBxL356.AutoSize = True
        Me.LBxL356.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL356.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL356.Location = New System.Drawing.Point(285, 967)
        Me.LBxL356.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL356.Name = "LBxL356"
        Me.LBxL356.Size = New System.Drawing.Size(22, 20)
        Me.LBxL356.TabIndex = 516
        Me.LBxL356.Text = "𝟲"
        Me.LBxL356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL357
        '
        Me.LBxL357.AutoSize = True
        Me.LBxL357.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL357.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL357.Location = New System.Drawing.Point(308, 967)
        Me.LBxL357.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL357.Name = "LBxL357"
        Me.LBxL357.Size = New System.Drawing.Size(22, 20)
        Me.LBxL357.TabIndex = 517
        Me.LBxL357.Text = "𝟳"
        Me.LBxL357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL358
        '
        Me.LBxL358.AutoSize = True
        Me.LBxL358.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL358.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL358.Location = New System.Drawing.Point(331, 967)
        Me.LBxL358.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL358.Name = "LBxL358"
        Me.LBxL358.Size = New System.Drawing.Size(22, 20)
        Me.LBxL358.TabIndex = 518
        Me.LBxL358.Text = "𝟴"
        Me.LBxL358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL359
        '
        Me.LBxL359.AutoSize = True
        Me.LBxL359.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL359.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL359.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL359.Location = New System.Drawing.Point(354, 967)
        Me.LBxL359.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL359.Name = "LBxL359"
        Me.LBxL359.Size = New System.Drawing.Size(22, 20)
        Me.LBxL359.TabIndex = 519
        Me.LBxL359.Text = "𝟵"
        Me.LBxL359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL360
        '
        Me.LBxL360.AutoSize = True
        Me.LBxL360.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL360.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL360.Location = New System.Drawing.Point(147, 988)
        Me.LBxL360.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL360.Name = "LBxL360"
        Me.LBxL360.Size = New System.Drawing.Size(22, 20)
        Me.LBxL360.TabIndex = 520
        Me.LBxL360.Text = "𝟶"
        Me.LBxL360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL361
        '
        Me.LBxL361.AutoSize = True
        Me.LBxL361.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL361.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL361.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL361.Location = New System.Drawing.Point(170, 988)
        Me.LBxL361.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL361.Name = "LBxL361"
        Me.LBxL361.Size = New System.Drawing.Size(22, 20)
        Me.LBxL361.TabIndex = 521
        Me.LBxL361.Text = "𝟷"
        Me.LBxL361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL362
        '
        Me.LBxL362.AutoSize = True
        Me.LBxL362.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL362.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL362.Location = New System.Drawing.Point(193, 988)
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
        Me.LBxL363.Location = New System.Drawing.Point(216, 988)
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
        Me.LBxL364.Location = New System.Drawing.Point(239, 988)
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
        Me.LBxL365.Location = New System.Drawing.Point(262, 988)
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
        Me.LBxL366.Location = New System.Drawing.Point(285, 988)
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
        Me.LBxL367.Location = New System.Drawing.Point(308, 988)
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
        Me.LBxL368.Location = New System.Drawing.Point(331, 988)
        Me.LBxL368.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL368.Name = "LBxL368"
        Me.LBxL368.Size = New System.Drawing.Size(22, 20)
        Me.LBxL368.TabIndex = 528
        Me.LBxL368.Text = "𝟾"
        Me.LBxL368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSeparatorRed
        '
        Me.LabelSeparatorRed.AutoSize = True
        Me.LabelSeparatorRed.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel37.SetColumnSpan(Me.LabelSeparatorRed, 11)
        Me.LabelSeparatorRed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSeparatorRed.Location = New System.Drawing.Point(1, 1387)
        Me.LabelSeparatorRed.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSeparatorRed.Name = "LabelSeparatorRed"
        Me.LabelSeparatorRed.Size = New System.Drawing.Size(375, 5)
        Me.LabelSeparatorRed.TabIndex = 961
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel1, 2)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewSC, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonInput, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButtonSelect, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewNB, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 341)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(754, 187)
        Me.TableLayoutPanel1.TabIndex = 52
        '
        'DataGridViewSC
        '
        Me.DataGridViewSC.AllowUserToAddRows = False
        Me.DataGridViewSC.AllowUserToDeleteRows = False
        Me.DataGridViewSC.AllowUserToResizeRows = False
        Me.DataGridViewSC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewSC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSC.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridViewSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSC.Location = New System.Drawing.Point(149, 2)
        Me.DataGridViewSC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewSC.MultiSelect = False
        Me.DataGridViewSC.Name = "DataGridViewSC"
        Me.DataGridViewSC.ReadOnly = True
        Me.DataGridViewSC.RowHeadersVisible = False
        Me.DataGridViewSC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewSC.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewSC.RowTemplate.Height = 21
        Me.DataGridViewSC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewSC.Size = New System.Drawing.Size(603, 72)
        Me.DataGridViewSC.TabIndex = 53
        Me.DataGridViewSC.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonSelectionFontCopy, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonSelectionCharsCopy, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel3, 3, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(69, 150)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(683, 35)
        Me.TableLayoutPanel4.TabIndex = 51
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanel3.ColumnCount = 9
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn8, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn7, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn6, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn5, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn4, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn3, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn2, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Rbtn1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(218, 1)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(464, 33)
        Me.TableLayoutPanel3.TabIndex = 49
        '
        'DataGridViewNB
        '
        Me.DataGridViewNB.AllowDrop = True
        Me.DataGridViewNB.AllowUserToAddRows = False
        Me.DataGridViewNB.AllowUserToDeleteRows = False
        Me.DataGridViewNB.AllowUserToResizeRows = False
        Me.DataGridViewNB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewNB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNB.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridViewNB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewNB.Location = New System.Drawing.Point(149, 76)
        Me.DataGridViewNB.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewNB.MultiSelect = False
        Me.DataGridViewNB.Name = "DataGridViewNB"
        Me.DataGridViewNB.RowHeadersVisible = False
        Me.DataGridViewNB.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewNB.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewNB.RowTemplate.Height = 21
        Me.DataGridViewNB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewNB.Size = New System.Drawing.Size(603, 72)
        Me.DataGridViewNB.TabIndex = 50
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBoxSetteiToolTip, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(10, 567)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(754, 34)
        Me.TableLayoutPanel5.TabIndex = 53
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(487, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(84, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(577, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(84, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(409, 13)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel_dentakuKeys)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(352, 325)
        Me.SplitContainer1.SplitterDistance = 144
        Me.SplitContainer1.TabIndex = 54
        '
        'TableLayoutPanel_dentakuKeys
        '
        Me.TableLayoutPanel_dentakuKeys.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanel_dentakuKeys.ColumnCount = 6
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_BS, 0, 1)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_AC, 0, 3)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_7seven, 1, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_4four, 1, 1)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_1one, 1, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_0zero, 1, 3)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_8eight, 2, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_5five, 2, 1)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_2two, 2, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_period, 2, 3)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_9nine, 3, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_6six, 3, 1)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_3three, 3, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_equal, 3, 3)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_plus, 4, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_minus, 4, 1)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_kakeru, 4, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_waru, 5, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonS_Mminus, 5, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonS_Mplus, 5, 3)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonSS_plusminus, 0, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonL_C, 0, 2)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.ExButtonSS_MRC, 5, 1)
        Me.TableLayoutPanel_dentakuKeys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_dentakuKeys.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_dentakuKeys.Name = "TableLayoutPanel_dentakuKeys"
        Me.TableLayoutPanel_dentakuKeys.RowCount = 4
        Me.TableLayoutPanel_dentakuKeys.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_dentakuKeys.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_dentakuKeys.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_dentakuKeys.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_dentakuKeys.Size = New System.Drawing.Size(352, 144)
        Me.TableLayoutPanel_dentakuKeys.TabIndex = 47
        '
        'ExButtonL_BS
        '
        Me.ExButtonL_BS.BackColor = System.Drawing.Color.Green
        Me.ExButtonL_BS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_BS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_BS.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_BS.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_BS.Location = New System.Drawing.Point(3, 39)
        Me.ExButtonL_BS.Name = "ExButtonL_BS"
        Me.ExButtonL_BS.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_BS.TabIndex = 49
        Me.ExButtonL_BS.Text = "BS"
        Me.ExButtonL_BS.UseVisualStyleBackColor = False
        '
        'ExButtonL_AC
        '
        Me.ExButtonL_AC.BackColor = System.Drawing.Color.OrangeRed
        Me.ExButtonL_AC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_AC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_AC.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_AC.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_AC.Location = New System.Drawing.Point(3, 111)
        Me.ExButtonL_AC.Name = "ExButtonL_AC"
        Me.ExButtonL_AC.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_AC.TabIndex = 48
        Me.ExButtonL_AC.Text = "ＣＡ"
        Me.ExButtonL_AC.UseVisualStyleBackColor = False
        '
        'ExButtonL_7seven
        '
        Me.ExButtonL_7seven.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_7seven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_7seven.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_7seven.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_7seven.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_7seven.Location = New System.Drawing.Point(61, 3)
        Me.ExButtonL_7seven.Name = "ExButtonL_7seven"
        Me.ExButtonL_7seven.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_7seven.TabIndex = 23
        Me.ExButtonL_7seven.Tag = "7"
        Me.ExButtonL_7seven.Text = "7"
        Me.ExButtonL_7seven.UseVisualStyleBackColor = False
        '
        'ExButtonL_4four
        '
        Me.ExButtonL_4four.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_4four.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_4four.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_4four.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_4four.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_4four.Location = New System.Drawing.Point(61, 39)
        Me.ExButtonL_4four.Name = "ExButtonL_4four"
        Me.ExButtonL_4four.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_4four.TabIndex = 24
        Me.ExButtonL_4four.Tag = "4"
        Me.ExButtonL_4four.Text = "4"
        Me.ExButtonL_4four.UseVisualStyleBackColor = False
        '
        'ExButtonL_1one
        '
        Me.ExButtonL_1one.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_1one.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_1one.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_1one.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_1one.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_1one.Location = New System.Drawing.Point(61, 75)
        Me.ExButtonL_1one.Name = "ExButtonL_1one"
        Me.ExButtonL_1one.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_1one.TabIndex = 25
        Me.ExButtonL_1one.Tag = "1"
        Me.ExButtonL_1one.Text = "1"
        Me.ExButtonL_1one.UseVisualStyleBackColor = False
        '
        'ExButtonL_0zero
        '
        Me.ExButtonL_0zero.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_0zero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_0zero.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_0zero.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_0zero.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_0zero.Location = New System.Drawing.Point(61, 111)
        Me.ExButtonL_0zero.Name = "ExButtonL_0zero"
        Me.ExButtonL_0zero.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_0zero.TabIndex = 26
        Me.ExButtonL_0zero.Tag = "0"
        Me.ExButtonL_0zero.Text = "0"
        Me.ExButtonL_0zero.UseVisualStyleBackColor = False
        '
        'ExButtonL_8eight
        '
        Me.ExButtonL_8eight.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_8eight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_8eight.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_8eight.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_8eight.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_8eight.Location = New System.Drawing.Point(119, 3)
        Me.ExButtonL_8eight.Name = "ExButtonL_8eight"
        Me.ExButtonL_8eight.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_8eight.TabIndex = 27
        Me.ExButtonL_8eight.Tag = "8"
        Me.ExButtonL_8eight.Text = "8"
        Me.ExButtonL_8eight.UseVisualStyleBackColor = False
        '
        'ExButtonL_5five
        '
        Me.ExButtonL_5five.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_5five.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_5five.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_5five.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_5five.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_5five.Location = New System.Drawing.Point(119, 39)
        Me.ExButtonL_5five.Name = "ExButtonL_5five"
        Me.ExButtonL_5five.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_5five.TabIndex = 28
        Me.ExButtonL_5five.Tag = "5"
        Me.ExButtonL_5five.Text = "5"
        Me.ExButtonL_5five.UseVisualStyleBackColor = False
        '
        'ExButtonL_2two
        '
        Me.ExButtonL_2two.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_2two.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_2two.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_2two.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_2two.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_2two.Location = New System.Drawing.Point(119, 75)
        Me.ExButtonL_2two.Name = "ExButtonL_2two"
        Me.ExButtonL_2two.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_2two.TabIndex = 29
        Me.ExButtonL_2two.Tag = "2"
        Me.ExButtonL_2two.Text = "2"
        Me.ExButtonL_2two.UseVisualStyleBackColor = False
        '
        'ExButtonL_period
        '
        Me.ExButtonL_period.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_period.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_period.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_period.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_period.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_period.Location = New System.Drawing.Point(119, 111)
        Me.ExButtonL_period.Name = "ExButtonL_period"
        Me.ExButtonL_period.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_period.TabIndex = 30
        Me.ExButtonL_period.Text = "・"
        Me.ExButtonL_period.UseVisualStyleBackColor = False
        '
        'ExButtonL_9nine
        '
        Me.ExButtonL_9nine.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_9nine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_9nine.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_9nine.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_9nine.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_9nine.Location = New System.Drawing.Point(177, 3)
        Me.ExButtonL_9nine.Name = "ExButtonL_9nine"
        Me.ExButtonL_9nine.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_9nine.TabIndex = 31
        Me.ExButtonL_9nine.Tag = "9"
        Me.ExButtonL_9nine.Text = "9"
        Me.ExButtonL_9nine.UseVisualStyleBackColor = False
        '
        'ExButtonL_6six
        '
        Me.ExButtonL_6six.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_6six.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_6six.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_6six.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_6six.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_6six.Location = New System.Drawing.Point(177, 39)
        Me.ExButtonL_6six.Name = "ExButtonL_6six"
        Me.ExButtonL_6six.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_6six.TabIndex = 32
        Me.ExButtonL_6six.Tag = "6"
        Me.ExButtonL_6six.Text = "6"
        Me.ExButtonL_6six.UseVisualStyleBackColor = False
        '
        'ExButtonL_3three
        '
        Me.ExButtonL_3three.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_3three.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_3three.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_3three.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_3three.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_3three.Location = New System.Drawing.Point(177, 75)
        Me.ExButtonL_3three.Name = "ExButtonL_3three"
        Me.ExButtonL_3three.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_3three.TabIndex = 33
        Me.ExButtonL_3three.Tag = "3"
        Me.ExButtonL_3three.Text = "3"
        Me.ExButtonL_3three.UseVisualStyleBackColor = False
        '
        'ExButtonL_equal
        '
        Me.ExButtonL_equal.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_equal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_equal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_equal.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_equal.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_equal.Location = New System.Drawing.Point(177, 111)
        Me.ExButtonL_equal.Name = "ExButtonL_equal"
        Me.ExButtonL_equal.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_equal.TabIndex = 34
        Me.ExButtonL_equal.Text = "＝"
        Me.ExButtonL_equal.UseVisualStyleBackColor = False
        '
        'ExButtonL_plus
        '
        Me.ExButtonL_plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_plus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_plus.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 27.3!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_plus.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_plus.Location = New System.Drawing.Point(235, 75)
        Me.ExButtonL_plus.Name = "ExButtonL_plus"
        Me.TableLayoutPanel_dentakuKeys.SetRowSpan(Me.ExButtonL_plus, 2)
        Me.ExButtonL_plus.Size = New System.Drawing.Size(52, 66)
        Me.ExButtonL_plus.TabIndex = 35
        Me.ExButtonL_plus.Text = "＋"
        Me.ExButtonL_plus.UseVisualStyleBackColor = False
        '
        'ExButtonL_minus
        '
        Me.ExButtonL_minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_minus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_minus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_minus.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_minus.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_minus.Location = New System.Drawing.Point(235, 39)
        Me.ExButtonL_minus.Name = "ExButtonL_minus"
        Me.ExButtonL_minus.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_minus.TabIndex = 36
        Me.ExButtonL_minus.Text = "－"
        Me.ExButtonL_minus.UseVisualStyleBackColor = False
        '
        'ExButtonL_kakeru
        '
        Me.ExButtonL_kakeru.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_kakeru.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_kakeru.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_kakeru.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_kakeru.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_kakeru.Location = New System.Drawing.Point(235, 3)
        Me.ExButtonL_kakeru.Name = "ExButtonL_kakeru"
        Me.ExButtonL_kakeru.Size = New System.Drawing.Size(52, 30)
        Me.ExButtonL_kakeru.TabIndex = 37
        Me.ExButtonL_kakeru.Text = "×"
        Me.ExButtonL_kakeru.UseVisualStyleBackColor = False
        '
        'ExButtonL_waru
        '
        Me.ExButtonL_waru.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExButtonL_waru.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExButtonL_waru.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExButtonL_waru.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ExButtonL_waru.ForeColor = System.Drawing.Color.Gainsboro
        Me.ExButtonL_waru.Location = New System.Drawing.Point(293, 3)
        Me.ExButtonL_waru.Name = "ExButtonL_waru"
        Me.ExButtonL_waru.Size = New System.Drawing.Size(56, 30)
    End Sub

End Class
