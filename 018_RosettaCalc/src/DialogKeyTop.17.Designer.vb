Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        '
        'LBxx482
        '
        Me.LBxx482.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx482.Location = New System.Drawing.Point(193, 2485)
        Me.LBxx482.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx482.Name = "LBxx482"
        Me.LBxx482.Size = New System.Drawing.Size(22, 20)
        Me.LBxx482.TabIndex = 1296
        Me.LBxx482.Tag = ""
        Me.LBxx482.Text = "1"
        Me.LBxx482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx481
        '
        Me.LBxx481.AutoSize = True
        Me.LBxx481.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx481.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx481.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx481.Location = New System.Drawing.Point(170, 2485)
        Me.LBxx481.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx481.Name = "LBxx481"
        Me.LBxx481.Size = New System.Drawing.Size(22, 20)
        Me.LBxx481.TabIndex = 1295
        Me.LBxx481.Tag = ""
        Me.LBxx481.Text = "0"
        Me.LBxx481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx480
        '
        Me.LBxx480.AutoSize = True
        Me.LBxx480.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx480.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx480.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx480.Location = New System.Drawing.Point(147, 2485)
        Me.LBxx480.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx480.Name = "LBxx480"
        Me.LBxx480.Size = New System.Drawing.Size(22, 20)
        Me.LBxx480.TabIndex = 1270
        Me.LBxx480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx479
        '
        Me.LBxx479.AutoSize = True
        Me.LBxx479.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx479.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx479.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx479.Location = New System.Drawing.Point(354, 2044)
        Me.LBxx479.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx479.Name = "LBxx479"
        Me.LBxx479.Size = New System.Drawing.Size(22, 20)
        Me.LBxx479.TabIndex = 1269
        Me.LBxx479.Text = "𐧈"
        Me.LBxx479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx478
        '
        Me.LBxx478.AutoSize = True
        Me.LBxx478.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx478.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx478.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx478.Location = New System.Drawing.Point(331, 2044)
        Me.LBxx478.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx478.Name = "LBxx478"
        Me.LBxx478.Size = New System.Drawing.Size(22, 20)
        Me.LBxx478.TabIndex = 1268
        Me.LBxx478.Text = "𐧇"
        Me.LBxx478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx477
        '
        Me.LBxx477.AutoSize = True
        Me.LBxx477.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx477.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx477.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx477.Location = New System.Drawing.Point(308, 2044)
        Me.LBxx477.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx477.Name = "LBxx477"
        Me.LBxx477.Size = New System.Drawing.Size(22, 20)
        Me.LBxx477.TabIndex = 1267
        Me.LBxx477.Text = "𐧆"
        Me.LBxx477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx476
        '
        Me.LBxx476.AutoSize = True
        Me.LBxx476.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx476.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx476.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx476.Location = New System.Drawing.Point(285, 2044)
        Me.LBxx476.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx476.Name = "LBxx476"
        Me.LBxx476.Size = New System.Drawing.Size(22, 20)
        Me.LBxx476.TabIndex = 1266
        Me.LBxx476.Text = "𐧅"
        Me.LBxx476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx475
        '
        Me.LBxx475.AutoSize = True
        Me.LBxx475.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx475.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx475.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx475.Location = New System.Drawing.Point(262, 2044)
        Me.LBxx475.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx475.Name = "LBxx475"
        Me.LBxx475.Size = New System.Drawing.Size(22, 20)
        Me.LBxx475.TabIndex = 1265
        Me.LBxx475.Text = "𐧄"
        Me.LBxx475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx474
        '
        Me.LBxx474.AutoSize = True
        Me.LBxx474.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx474.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx474.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx474.Location = New System.Drawing.Point(239, 2044)
        Me.LBxx474.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx474.Name = "LBxx474"
        Me.LBxx474.Size = New System.Drawing.Size(22, 20)
        Me.LBxx474.TabIndex = 1264
        Me.LBxx474.Text = "𐧃"
        Me.LBxx474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx473
        '
        Me.LBxx473.AutoSize = True
        Me.LBxx473.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx473.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx473.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx473.Location = New System.Drawing.Point(216, 2044)
        Me.LBxx473.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx473.Name = "LBxx473"
        Me.LBxx473.Size = New System.Drawing.Size(22, 20)
        Me.LBxx473.TabIndex = 1263
        Me.LBxx473.Text = "𐧂"
        Me.LBxx473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx472
        '
        Me.LBxx472.AutoSize = True
        Me.LBxx472.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx472.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx472.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx472.Location = New System.Drawing.Point(193, 2044)
        Me.LBxx472.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx472.Name = "LBxx472"
        Me.LBxx472.Size = New System.Drawing.Size(22, 20)
        Me.LBxx472.TabIndex = 1262
        Me.LBxx472.Text = "𐧁"
        Me.LBxx472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx471
        '
        Me.LBxx471.AutoSize = True
        Me.LBxx471.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx471.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx471.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx471.Location = New System.Drawing.Point(170, 2044)
        Me.LBxx471.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx471.Name = "LBxx471"
        Me.LBxx471.Size = New System.Drawing.Size(22, 20)
        Me.LBxx471.TabIndex = 1261
        Me.LBxx471.Text = "𐧀"
        Me.LBxx471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx470
        '
        Me.LBxx470.AutoSize = True
        Me.LBxx470.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx470.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx470.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx470.Location = New System.Drawing.Point(147, 2044)
        Me.LBxx470.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx470.Name = "LBxx470"
        Me.LBxx470.Size = New System.Drawing.Size(22, 20)
        Me.LBxx470.TabIndex = 1260
        Me.LBxx470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx469
        '
        Me.LBxx469.AutoSize = True
        Me.LBxx469.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx469.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx469.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx469.Location = New System.Drawing.Point(354, 2023)
        Me.LBxx469.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx469.Name = "LBxx469"
        Me.LBxx469.Size = New System.Drawing.Size(22, 20)
        Me.LBxx469.TabIndex = 1259
        Me.LBxx469.Text = ChrW(&HE1C8)
        Me.LBxx469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx468
        '
        Me.LBxx468.AutoSize = True
        Me.LBxx468.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx468.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx468.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx468.Location = New System.Drawing.Point(331, 2023)
        Me.LBxx468.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx468.Name = "LBxx468"
        Me.LBxx468.Size = New System.Drawing.Size(22, 20)
        Me.LBxx468.TabIndex = 1258
        Me.LBxx468.Text = ChrW(&HE1C7)
        Me.LBxx468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx467
        '
        Me.LBxx467.AutoSize = True
        Me.LBxx467.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx467.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx467.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx467.Location = New System.Drawing.Point(308, 2023)
        Me.LBxx467.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx467.Name = "LBxx467"
        Me.LBxx467.Size = New System.Drawing.Size(22, 20)
        Me.LBxx467.TabIndex = 1257
        Me.LBxx467.Text = ChrW(&HE1C6)
        Me.LBxx467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx466
        '
        Me.LBxx466.AutoSize = True
        Me.LBxx466.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx466.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx466.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx466.Location = New System.Drawing.Point(285, 2023)
        Me.LBxx466.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx466.Name = "LBxx466"
        Me.LBxx466.Size = New System.Drawing.Size(22, 20)
        Me.LBxx466.TabIndex = 1256
        Me.LBxx466.Text = ChrW(&HE1C5)
        Me.LBxx466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx465
        '
        Me.LBxx465.AutoSize = True
        Me.LBxx465.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx465.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx465.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx465.Location = New System.Drawing.Point(262, 2023)
        Me.LBxx465.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx465.Name = "LBxx465"
        Me.LBxx465.Size = New System.Drawing.Size(22, 20)
        Me.LBxx465.TabIndex = 1255
        Me.LBxx465.Text = ChrW(&HE1C4)
        Me.LBxx465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx464
        '
        Me.LBxx464.AutoSize = True
        Me.LBxx464.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx464.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx464.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx464.Location = New System.Drawing.Point(239, 2023)
        Me.LBxx464.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx464.Name = "LBxx464"
        Me.LBxx464.Size = New System.Drawing.Size(22, 20)
        Me.LBxx464.TabIndex = 1254
        Me.LBxx464.Text = ChrW(&HE1C3)
        Me.LBxx464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx463
        '
        Me.LBxx463.AutoSize = True
        Me.LBxx463.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx463.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx463.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx463.Location = New System.Drawing.Point(216, 2023)
        Me.LBxx463.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx463.Name = "LBxx463"
        Me.LBxx463.Size = New System.Drawing.Size(22, 20)
        Me.LBxx463.TabIndex = 1253
        Me.LBxx463.Text = ChrW(&HE1C2)
        Me.LBxx463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx462
        '
        Me.LBxx462.AutoSize = True
        Me.LBxx462.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx462.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx462.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx462.Location = New System.Drawing.Point(193, 2023)
        Me.LBxx462.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx462.Name = "LBxx462"
        Me.LBxx462.Size = New System.Drawing.Size(22, 20)
        Me.LBxx462.TabIndex = 1252
        Me.LBxx462.Text = ChrW(&HE1C1)
        Me.LBxx462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx461
        '
        Me.LBxx461.AutoSize = True
        Me.LBxx461.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx461.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx461.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx461.Location = New System.Drawing.Point(170, 2023)
        Me.LBxx461.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx461.Name = "LBxx461"
        Me.LBxx461.Size = New System.Drawing.Size(22, 20)
        Me.LBxx461.TabIndex = 1251
        Me.LBxx461.Text = ChrW(&HE1C0)
        Me.LBxx461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx460
        '
        Me.LBxx460.AutoSize = True
        Me.LBxx460.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx460.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx460.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx460.Location = New System.Drawing.Point(147, 2023)
        Me.LBxx460.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx460.Name = "LBxx460"
        Me.LBxx460.Size = New System.Drawing.Size(22, 20)
        Me.LBxx460.TabIndex = 1250
        Me.LBxx460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx459
        '
        Me.LBxx459.AutoSize = True
        Me.LBxx459.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx459.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx459.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx459.Location = New System.Drawing.Point(354, 2002)
        Me.LBxx459.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx459.Name = "LBxx459"
        Me.LBxx459.Size = New System.Drawing.Size(22, 20)
        Me.LBxx459.TabIndex = 1249
        Me.LBxx459.Text = ChrW(&HE188)
        Me.LBxx459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx458
        '
        Me.LBxx458.AutoSize = True
        Me.LBxx458.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx458.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx458.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx458.Location = New System.Drawing.Point(331, 2002)
        Me.LBxx458.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx458.Name = "LBxx458"
        Me.LBxx458.Size = New System.Drawing.Size(22, 20)
        Me.LBxx458.TabIndex = 1248
        Me.LBxx458.Text = ChrW(&HE187)
        Me.LBxx458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx457
        '
        Me.LBxx457.AutoSize = True
        Me.LBxx457.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx457.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx457.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx457.Location = New System.Drawing.Point(308, 2002)
        Me.LBxx457.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx457.Name = "LBxx457"
        Me.LBxx457.Size = New System.Drawing.Size(22, 20)
        Me.LBxx457.TabIndex = 1247
        Me.LBxx457.Text = ChrW(&HE186)
        Me.LBxx457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx456
        '
        Me.LBxx456.AutoSize = True
        Me.LBxx456.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx456.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx456.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx456.Location = New System.Drawing.Point(285, 2002)
        Me.LBxx456.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx456.Name = "LBxx456"
        Me.LBxx456.Size = New System.Drawing.Size(22, 20)
        Me.LBxx456.TabIndex = 1246
        Me.LBxx456.Text = ChrW(&HE185)
        Me.LBxx456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx455
        '
        Me.LBxx455.AutoSize = True
        Me.LBxx455.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx455.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx455.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx455.Location = New System.Drawing.Point(262, 2002)
        Me.LBxx455.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx455.Name = "LBxx455"
        Me.LBxx455.Size = New System.Drawing.Size(22, 20)
        Me.LBxx455.TabIndex = 1245
        Me.LBxx455.Text = ChrW(&HE184)
        Me.LBxx455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx454
        '
        Me.LBxx454.AutoSize = True
        Me.LBxx454.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx454.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx454.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx454.Location = New System.Drawing.Point(239, 2002)
        Me.LBxx454.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx454.Name = "LBxx454"
        Me.LBxx454.Size = New System.Drawing.Size(22, 20)
        Me.LBxx454.TabIndex = 1244
        Me.LBxx454.Text = ChrW(&HE183)
        Me.LBxx454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx453
        '
        Me.LBxx453.AutoSize = True
        Me.LBxx453.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx453.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx453.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx453.Location = New System.Drawing.Point(216, 2002)
        Me.LBxx453.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx453.Name = "LBxx453"
        Me.LBxx453.Size = New System.Drawing.Size(22, 20)
        Me.LBxx453.TabIndex = 1243
        Me.LBxx453.Text = ChrW(&HE182)
        Me.LBxx453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx452
        '
        Me.LBxx452.AutoSize = True
        Me.LBxx452.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx452.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx452.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx452.Location = New System.Drawing.Point(193, 2002)
        Me.LBxx452.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx452.Name = "LBxx452"
        Me.LBxx452.Size = New System.Drawing.Size(22, 20)
        Me.LBxx452.TabIndex = 1242
        Me.LBxx452.Text = ChrW(&HE181)
        Me.LBxx452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx451
        '
        Me.LBxx451.AutoSize = True
        Me.LBxx451.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx451.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx451.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx451.Location = New System.Drawing.Point(170, 2002)
        Me.LBxx451.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx451.Name = "LBxx451"
        Me.LBxx451.Size = New System.Drawing.Size(22, 20)
        Me.LBxx451.TabIndex = 1241
        Me.LBxx451.Text = ChrW(&HE180)
        Me.LBxx451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx450
        '
        Me.LBxx450.AutoSize = True
        Me.LBxx450.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx450.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx450.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx450.Location = New System.Drawing.Point(147, 2002)
        Me.LBxx450.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx450.Name = "LBxx450"
        Me.LBxx450.Size = New System.Drawing.Size(22, 20)
        Me.LBxx450.TabIndex = 1240
        Me.LBxx450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx449
        '
        Me.LBxx449.AutoSize = True
        Me.LBxx449.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx449.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx449.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx449.Location = New System.Drawing.Point(354, 1981)
        Me.LBxx449.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx449.Name = "LBxx449"
        Me.LBxx449.Size = New System.Drawing.Size(22, 20)
        Me.LBxx449.TabIndex = 1239
        Me.LBxx449.Text = ChrW(&HE148)
        Me.LBxx449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx448
        '
        Me.LBxx448.AutoSize = True
        Me.LBxx448.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx448.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx448.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx448.Location = New System.Drawing.Point(331, 1981)
        Me.LBxx448.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx448.Name = "LBxx448"
        Me.LBxx448.Size = New System.Drawing.Size(22, 20)
        Me.LBxx448.TabIndex = 1238
        Me.LBxx448.Text = ChrW(&HE147)
        Me.LBxx448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx447
        '
        Me.LBxx447.AutoSize = True
        Me.LBxx447.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx447.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx447.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx447.Location = New System.Drawing.Point(308, 1981)
        Me.LBxx447.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx447.Name = "LBxx447"
        Me.LBxx447.Size = New System.Drawing.Size(22, 20)
        Me.LBxx447.TabIndex = 1237
        Me.LBxx447.Text = ChrW(&HE146)
        Me.LBxx447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx446
        '
        Me.LBxx446.AutoSize = True
        Me.LBxx446.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx446.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx446.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx446.Location = New System.Drawing.Point(285, 1981)
        Me.LBxx446.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx446.Name = "LBxx446"
        Me.LBxx446.Size = New System.Drawing.Size(22, 20)
        Me.LBxx446.TabIndex = 1236
        Me.LBxx446.Text = ChrW(&HE145)
        Me.LBxx446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx445
        '
        Me.LBxx445.AutoSize = True
        Me.LBxx445.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx445.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx445.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx445.Location = New System.Drawing.Point(262, 1981)
        Me.LBxx445.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx445.Name = "LBxx445"
        Me.LBxx445.Size = New System.Drawing.Size(22, 20)
        Me.LBxx445.TabIndex = 1235
        Me.LBxx445.Text = ChrW(&HE144)
        Me.LBxx445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx444
        '
        Me.LBxx444.AutoSize = True
        Me.LBxx444.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx444.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx444.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx444.Location = New System.Drawing.Point(239, 1981)
        Me.LBxx444.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx444.Name = "LBxx444"
        Me.LBxx444.Size = New System.Drawing.Size(22, 20)
        Me.LBxx444.TabIndex = 1234
        Me.LBxx444.Text = ChrW(&HE143)
        Me.LBxx444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx443
        '
        Me.LBxx443.AutoSize = True
        Me.LBxx443.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx443.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx443.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx443.Location = New System.Drawing.Point(216, 1981)
        Me.LBxx443.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx443.Name = "LBxx443"
        Me.LBxx443.Size = New System.Drawing.Size(22, 20)
        Me.LBxx443.TabIndex = 1233
        Me.LBxx443.Text = ChrW(&HE142)
        Me.LBxx443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx442
        '
        Me.LBxx442.AutoSize = True
        Me.LBxx442.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx442.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx442.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx442.Location = New System.Drawing.Point(193, 1981)
        Me.LBxx442.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx442.Name = "LBxx442"
        Me.LBxx442.Size = New System.Drawing.Size(22, 20)
        Me.LBxx442.TabIndex = 1232
        Me.LBxx442.Text = ChrW(&HE141)
        Me.LBxx442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx441
        '
        Me.LBxx441.AutoSize = True
        Me.LBxx441.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx441.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx441.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx441.Location = New System.Drawing.Point(170, 1981)
        Me.LBxx441.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx441.Name = "LBxx441"
        Me.LBxx441.Size = New System.Drawing.Size(22, 20)
        Me.LBxx441.TabIndex = 1231
        Me.LBxx441.Text = ChrW(&HE140)
        Me.LBxx441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx440
        '
        Me.LBxx440.AutoSize = True
        Me.LBxx440.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx440.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx440.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx440.Location = New System.Drawing.Point(147, 1981)
        Me.LBxx440.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx440.Name = "LBxx440"
        Me.LBxx440.Size = New System.Drawing.Size(22, 20)
        Me.LBxx440.TabIndex = 1230
        Me.LBxx440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx439
        '
        Me.LBxx439.AutoSize = True
        Me.LBxx439.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx439.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx439.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx439.Location = New System.Drawing.Point(354, 1960)
        Me.LBxx439.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx439.Name = "LBxx439"
        Me.LBxx439.Size = New System.Drawing.Size(22, 20)
        Me.LBxx439.TabIndex = 1229
        Me.LBxx439.Text = ChrW(&HE108)
        Me.LBxx439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx438
        '
        Me.LBxx438.AutoSize = True
        Me.LBxx438.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx438.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx438.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx438.Location = New System.Drawing.Point(331, 1960)
        Me.LBxx438.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx438.Name = "LBxx438"
        Me.LBxx438.Size = New System.Drawing.Size(22, 20)
        Me.LBxx438.TabIndex = 1228
        Me.LBxx438.Text = ChrW(&HE107)
        Me.LBxx438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx437
        '
        Me.LBxx437.AutoSize = True
        Me.LBxx437.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx437.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx437.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx437.Location = New System.Drawing.Point(308, 1960)
        Me.LBxx437.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx437.Name = "LBxx437"
        Me.LBxx437.Size = New System.Drawing.Size(22, 20)
        Me.LBxx437.TabIndex = 1227
        Me.LBxx437.Text = ChrW(&HE106)
        Me.LBxx437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx436
        '
        Me.LBxx436.AutoSize = True
        Me.LBxx436.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx436.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx436.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx436.Location = New System.Drawing.Point(285, 1960)
        Me.LBxx436.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx436.Name = "LBxx436"
        Me.LBxx436.Size = New System.Drawing.Size(22, 20)
        Me.LBxx436.TabIndex = 1226
        Me.LBxx436.Text = ChrW(&HE105)
        Me.LBxx436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx435
        '
        Me.LBxx435.AutoSize = True
        Me.LBxx435.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx435.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx435.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx435.Location = New System.Drawing.Point(262, 1960)
        Me.LBxx435.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx435.Name = "LBxx435"
        Me.LBxx435.Size = New System.Drawing.Size(22, 20)
        Me.LBxx435.TabIndex = 1225
        Me.LBxx435.Text = ChrW(&HE104)
        Me.LBxx435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx434
        '
        Me.LBxx434.AutoSize = True
        Me.LBxx434.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx434.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx434.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx434.Location = New System.Drawing.Point(239, 1960)
        Me.LBxx434.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx434.Name = "LBxx434"
        Me.LBxx434.Size = New System.Drawing.Size(22, 20)
        Me.LBxx434.TabIndex = 1224
        Me.LBxx434.Text = ChrW(&HE103)
        Me.LBxx434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx433
        '
        Me.LBxx433.AutoSize = True
        Me.LBxx433.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx433.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx433.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx433.Location = New System.Drawing.Point(216, 1960)
        Me.LBxx433.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx433.Name = "LBxx433"
        Me.LBxx433.Size = New System.Drawing.Size(22, 20)
        Me.LBxx433.TabIndex = 1223
        Me.LBxx433.Text = ChrW(&HE102)
        Me.LBxx433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx432
        '
        Me.LBxx432.AutoSize = True
        Me.LBxx432.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx432.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx432.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx432.Location = New System.Drawing.Point(193, 1960)
        Me.LBxx432.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx432.Name = "LBxx432"
        Me.LBxx432.Size = New System.Drawing.Size(22, 20)
        Me.LBxx432.TabIndex = 1222
        Me.LBxx432.Text = ChrW(&HE101)
        Me.LBxx432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx431
        '
        Me.LBxx431.AutoSize = True
        Me.LBxx431.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx431.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx431.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx431.Location = New System.Drawing.Point(170, 1960)
        Me.LBxx431.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx431.Name = "LBxx431"
        Me.LBxx431.Size = New System.Drawing.Size(22, 20)
        Me.LBxx431.TabIndex = 1221
        Me.LBxx431.Text = ChrW(&HE100)
        Me.LBxx431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx430
        '
        Me.LBxx430.AutoSize = True
        Me.LBxx430.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.LBxx430.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx430.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx430.Location = New System.Drawing.Point(147, 1960)
        Me.LBxx430.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx430.Name = "LBxx430"
        Me.LBxx430.Size = New System.Drawing.Size(22, 20)
        Me.LBxx430.TabIndex = 1220
        Me.LBxx430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx429
        '
        Me.LBxx429.AutoSize = True
        Me.LBxx429.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx429.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx429.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx429.Location = New System.Drawing.Point(354, 2317)
        Me.LBxx429.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx429.Name = "LBxx429"
        Me.LBxx429.Size = New System.Drawing.Size(22, 20)
        Me.LBxx429.TabIndex = 1214
        Me.LBxx429.Text = ChrW(&HE4A8)
        Me.LBxx429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx428
        '
        Me.LBxx428.AutoSize = True
        Me.LBxx428.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx428.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx428.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx428.Location = New System.Drawing.Point(331, 2317)
        Me.LBxx428.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx428.Name = "LBxx428"
        Me.LBxx428.Size = New System.Drawing.Size(22, 20)
        Me.LBxx428.TabIndex = 1213
        Me.LBxx428.Text = ChrW(&HE4A7)
        Me.LBxx428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx427
        '
        Me.LBxx427.AutoSize = True
        Me.LBxx427.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx427.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx427.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx427.Location = New System.Drawing.Point(308, 2317)
        Me.LBxx427.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx427.Name = "LBxx427"
        Me.LBxx427.Size = New System.Drawing.Size(22, 20)
        Me.LBxx427.TabIndex = 1212
        Me.LBxx427.Text = ChrW(&HE4A6)
        Me.LBxx427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx426
        '
        Me.LBxx426.AutoSize = True
        Me.LBxx426.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx426.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx426.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx426.Location = New System.Drawing.Point(285, 2317)
        Me.LBxx426.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx426.Name = "LBxx426"
        Me.LBxx426.Size = New System.Drawing.Size(22, 20)
        Me.LBxx426.TabIndex = 1211
        Me.LBxx426.Text = ChrW(&HE4A5)
        Me.LBxx426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx425
        '
        Me.LBxx425.AutoSize = True
        Me.LBxx425.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx425.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx425.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx425.Location = New System.Drawing.Point(262, 2317)
        Me.LBxx425.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx425.Name = "LBxx425"
        Me.LBxx425.Size = New System.Drawing.Size(22, 20)
        Me.LBxx425.TabIndex = 1210
        Me.LBxx425.Text = ChrW(&HE4A4)
        Me.LBxx425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx424
        '
        Me.LBxx424.AutoSize = True
        Me.LBxx424.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx424.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx424.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx424.Location = New System.Drawing.Point(239, 2317)
        Me.LBxx424.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx424.Name = "LBxx424"
        Me.LBxx424.Size = New System.Drawing.Size(22, 20)
        Me.LBxx424.TabIndex = 1209
        Me.LBxx424.Text = ChrW(&HE4A3)
        Me.LBxx424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx423
        '
        Me.LBxx423.AutoSize = True
        Me.LBxx423.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx423.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx423.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx423.Location = New System.Drawing.Point(216, 2317)
        Me.LBxx423.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx423.Name = "LBxx423"
        Me.LBxx423.Size = New System.Drawing.Size(22, 20)
        Me.LBxx423.TabIndex = 1208
        Me.LBxx423.Text = ChrW(&HE4A2)
        Me.LBxx423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx422
        '
        Me.LBxx422.AutoSize = True
        Me.LBxx422.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx422.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx422.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx422.Location = New System.Drawing.Point(193, 2317)
        Me.LBxx422.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx422.Name = "LBxx422"
        Me.LBxx422.Size = New System.Drawing.Size(22, 20)
        Me.LBxx422.TabIndex = 1207
        Me.LBxx422.Text = ChrW(&HE4A1)
        Me.LBxx422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx421
        '
        Me.LBxx421.AutoSize = True
        Me.LBxx421.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx421.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx421.Location = New System.Drawing.Point(170, 2317)
        Me.LBxx421.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx421.Name = "LBxx421"
        Me.LBxx421.Size = New System.Drawing.Size(22, 20)
        Me.LBxx421.TabIndex = 1206
        Me.LBxx421.Text = ChrW(&HE4A0)
        Me.LBxx421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx420
        '
        Me.LBxx420.AutoSize = True
        Me.LBxx420.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx420.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx420.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx420.Location = New System.Drawing.Point(147, 2317)
        Me.LBxx420.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx420.Name = "LBxx420"
        Me.LBxx420.Size = New System.Drawing.Size(22, 20)
        Me.LBxx420.TabIndex = 1205
        Me.LBxx420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx419
        '
        Me.LBxx419.AutoSize = True
        Me.LBxx419.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx419.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx419.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx419.Location = New System.Drawing.Point(354, 3472)
        Me.LBxx419.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx419.Name = "LBxx419"
        Me.LBxx419.Size = New System.Drawing.Size(22, 20)
        Me.LBxx419.TabIndex = 1203
        Me.LBxx419.Text = "i"
        Me.LBxx419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx418
        '
        Me.LBxx418.AutoSize = True
        Me.LBxx418.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx418.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx418.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx418.Location = New System.Drawing.Point(331, 3472)
        Me.LBxx418.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx418.Name = "LBxx418"
        Me.LBxx418.Size = New System.Drawing.Size(22, 20)
        Me.LBxx418.TabIndex = 1202
        Me.LBxx418.Text = "h"
        Me.LBxx418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx417
        '
        Me.LBxx417.AutoSize = True
        Me.LBxx417.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx417.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx417.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx417.Location = New System.Drawing.Point(308, 3472)
        Me.LBxx417.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx417.Name = "LBxx417"
        Me.LBxx417.Size = New System.Drawing.Size(22, 20)
        Me.LBxx417.TabIndex = 1201
        Me.LBxx417.Text = "g"
        Me.LBxx417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx416
        '
        Me.LBxx416.AutoSize = True
        Me.LBxx416.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx416.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx416.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx416.Location = New System.Drawing.Point(285, 3472)
    End Sub
End Class
