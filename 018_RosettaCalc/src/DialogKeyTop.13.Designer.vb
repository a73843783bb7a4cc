Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'LBxL577
        '
        Me.LBxL577.Name = "LBxL577"
        Me.LBxL577.Size = New System.Drawing.Size(22, 20)
        Me.LBxL577.TabIndex = 1571
        Me.LBxL577.Text = "𑋷"
        Me.LBxL577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL576
        '
        Me.LBxL576.AutoSize = True
        Me.LBxL576.BackColor = System.Drawing.Color.Silver
        Me.LBxL576.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL576.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL576.Location = New System.Drawing.Point(285, 1198)
        Me.LBxL576.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL576.Name = "LBxL576"
        Me.LBxL576.Size = New System.Drawing.Size(22, 20)
        Me.LBxL576.TabIndex = 1570
        Me.LBxL576.Text = "𑋶"
        Me.LBxL576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL575
        '
        Me.LBxL575.AutoSize = True
        Me.LBxL575.BackColor = System.Drawing.Color.Silver
        Me.LBxL575.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL575.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL575.Location = New System.Drawing.Point(262, 1198)
        Me.LBxL575.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL575.Name = "LBxL575"
        Me.LBxL575.Size = New System.Drawing.Size(22, 20)
        Me.LBxL575.TabIndex = 1569
        Me.LBxL575.Text = "𑋵"
        Me.LBxL575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL574
        '
        Me.LBxL574.AutoSize = True
        Me.LBxL574.BackColor = System.Drawing.Color.Silver
        Me.LBxL574.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL574.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL574.Location = New System.Drawing.Point(239, 1198)
        Me.LBxL574.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL574.Name = "LBxL574"
        Me.LBxL574.Size = New System.Drawing.Size(22, 20)
        Me.LBxL574.TabIndex = 1568
        Me.LBxL574.Text = "𑋴"
        Me.LBxL574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL573
        '
        Me.LBxL573.AutoSize = True
        Me.LBxL573.BackColor = System.Drawing.Color.Silver
        Me.LBxL573.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL573.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL573.Location = New System.Drawing.Point(216, 1198)
        Me.LBxL573.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL573.Name = "LBxL573"
        Me.LBxL573.Size = New System.Drawing.Size(22, 20)
        Me.LBxL573.TabIndex = 1567
        Me.LBxL573.Text = "𑋳"
        Me.LBxL573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL572
        '
        Me.LBxL572.AutoSize = True
        Me.LBxL572.BackColor = System.Drawing.Color.Silver
        Me.LBxL572.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL572.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL572.Location = New System.Drawing.Point(193, 1198)
        Me.LBxL572.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL572.Name = "LBxL572"
        Me.LBxL572.Size = New System.Drawing.Size(22, 20)
        Me.LBxL572.TabIndex = 1566
        Me.LBxL572.Text = "𑋲"
        Me.LBxL572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL571
        '
        Me.LBxL571.AutoSize = True
        Me.LBxL571.BackColor = System.Drawing.Color.Silver
        Me.LBxL571.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL571.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL571.Location = New System.Drawing.Point(170, 1198)
        Me.LBxL571.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL571.Name = "LBxL571"
        Me.LBxL571.Size = New System.Drawing.Size(22, 20)
        Me.LBxL571.TabIndex = 1565
        Me.LBxL571.Text = "𑋱"
        Me.LBxL571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL570
        '
        Me.LBxL570.AutoSize = True
        Me.LBxL570.BackColor = System.Drawing.Color.Silver
        Me.LBxL570.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL570.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL570.Location = New System.Drawing.Point(147, 1198)
        Me.LBxL570.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL570.Name = "LBxL570"
        Me.LBxL570.Size = New System.Drawing.Size(22, 20)
        Me.LBxL570.TabIndex = 1564
        Me.LBxL570.Text = "𑋰"
        Me.LBxL570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx739
        '
        Me.LBxx739.AutoSize = True
        Me.LBxx739.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx739.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx739.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx739.Location = New System.Drawing.Point(354, 2695)
        Me.LBxx739.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx739.Name = "LBxx739"
        Me.LBxx739.Size = New System.Drawing.Size(22, 20)
        Me.LBxx739.TabIndex = 1555
        Me.LBxx739.Text = "𑁯"
        Me.LBxx739.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx738
        '
        Me.LBxx738.AutoSize = True
        Me.LBxx738.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx738.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx738.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx738.Location = New System.Drawing.Point(331, 2695)
        Me.LBxx738.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx738.Name = "LBxx738"
        Me.LBxx738.Size = New System.Drawing.Size(22, 20)
        Me.LBxx738.TabIndex = 1554
        Me.LBxx738.Text = "𑁮"
        Me.LBxx738.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx737
        '
        Me.LBxx737.AutoSize = True
        Me.LBxx737.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx737.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx737.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx737.Location = New System.Drawing.Point(308, 2695)
        Me.LBxx737.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx737.Name = "LBxx737"
        Me.LBxx737.Size = New System.Drawing.Size(22, 20)
        Me.LBxx737.TabIndex = 1553
        Me.LBxx737.Text = "𑁭"
        Me.LBxx737.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx736
        '
        Me.LBxx736.AutoSize = True
        Me.LBxx736.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx736.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx736.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx736.Location = New System.Drawing.Point(285, 2695)
        Me.LBxx736.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx736.Name = "LBxx736"
        Me.LBxx736.Size = New System.Drawing.Size(22, 20)
        Me.LBxx736.TabIndex = 1552
        Me.LBxx736.Text = "𑁬"
        Me.LBxx736.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx735
        '
        Me.LBxx735.AutoSize = True
        Me.LBxx735.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx735.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx735.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx735.Location = New System.Drawing.Point(262, 2695)
        Me.LBxx735.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx735.Name = "LBxx735"
        Me.LBxx735.Size = New System.Drawing.Size(22, 20)
        Me.LBxx735.TabIndex = 1551
        Me.LBxx735.Text = "𑁫"
        Me.LBxx735.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx734
        '
        Me.LBxx734.AutoSize = True
        Me.LBxx734.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx734.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx734.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx734.Location = New System.Drawing.Point(239, 2695)
        Me.LBxx734.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx734.Name = "LBxx734"
        Me.LBxx734.Size = New System.Drawing.Size(22, 20)
        Me.LBxx734.TabIndex = 1550
        Me.LBxx734.Text = "𑁪"
        Me.LBxx734.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx733
        '
        Me.LBxx733.AutoSize = True
        Me.LBxx733.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx733.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx733.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx733.Location = New System.Drawing.Point(216, 2695)
        Me.LBxx733.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx733.Name = "LBxx733"
        Me.LBxx733.Size = New System.Drawing.Size(22, 20)
        Me.LBxx733.TabIndex = 1549
        Me.LBxx733.Text = "𑁩"
        Me.LBxx733.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx732
        '
        Me.LBxx732.AutoSize = True
        Me.LBxx732.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx732.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx732.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx732.Location = New System.Drawing.Point(193, 2695)
        Me.LBxx732.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx732.Name = "LBxx732"
        Me.LBxx732.Size = New System.Drawing.Size(22, 20)
        Me.LBxx732.TabIndex = 1548
        Me.LBxx732.Text = "𑁨"
        Me.LBxx732.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx731
        '
        Me.LBxx731.AutoSize = True
        Me.LBxx731.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx731.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx731.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx731.Location = New System.Drawing.Point(170, 2695)
        Me.LBxx731.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx731.Name = "LBxx731"
        Me.LBxx731.Size = New System.Drawing.Size(22, 20)
        Me.LBxx731.TabIndex = 1547
        Me.LBxx731.Text = "𑁧"
        Me.LBxx731.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx730
        '
        Me.LBxx730.AutoSize = True
        Me.LBxx730.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx730.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx730.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx730.Location = New System.Drawing.Point(147, 2695)
        Me.LBxx730.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx730.Name = "LBxx730"
        Me.LBxx730.Size = New System.Drawing.Size(22, 20)
        Me.LBxx730.TabIndex = 1546
        Me.LBxx730.Text = "𑁦"
        Me.LBxx730.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx729
        '
        Me.LBxx729.AutoSize = True
        Me.LBxx729.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx729.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx729.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx729.Location = New System.Drawing.Point(354, 2737)
        Me.LBxx729.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx729.Name = "LBxx729"
        Me.LBxx729.Size = New System.Drawing.Size(22, 20)
        Me.LBxx729.TabIndex = 1545
        Me.LBxx729.Text = "©"
        Me.LBxx729.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx728
        '
        Me.LBxx728.AutoSize = True
        Me.LBxx728.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx728.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx728.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx728.Location = New System.Drawing.Point(331, 2737)
        Me.LBxx728.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx728.Name = "LBxx728"
        Me.LBxx728.Size = New System.Drawing.Size(22, 20)
        Me.LBxx728.TabIndex = 1544
        Me.LBxx728.Text = "¨"
        Me.LBxx728.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx727
        '
        Me.LBxx727.AutoSize = True
        Me.LBxx727.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx727.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx727.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx727.Location = New System.Drawing.Point(308, 2737)
        Me.LBxx727.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx727.Name = "LBxx727"
        Me.LBxx727.Size = New System.Drawing.Size(22, 20)
        Me.LBxx727.TabIndex = 1543
        Me.LBxx727.Text = "§"
        Me.LBxx727.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx726
        '
        Me.LBxx726.AutoSize = True
        Me.LBxx726.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx726.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx726.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx726.Location = New System.Drawing.Point(285, 2737)
        Me.LBxx726.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx726.Name = "LBxx726"
        Me.LBxx726.Size = New System.Drawing.Size(22, 20)
        Me.LBxx726.TabIndex = 1542
        Me.LBxx726.Text = "¦"
        Me.LBxx726.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx725
        '
        Me.LBxx725.AutoSize = True
        Me.LBxx725.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx725.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx725.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx725.Location = New System.Drawing.Point(262, 2737)
        Me.LBxx725.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx725.Name = "LBxx725"
        Me.LBxx725.Size = New System.Drawing.Size(22, 20)
        Me.LBxx725.TabIndex = 1541
        Me.LBxx725.Text = "¥"
        Me.LBxx725.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx724
        '
        Me.LBxx724.AutoSize = True
        Me.LBxx724.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx724.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx724.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx724.Location = New System.Drawing.Point(239, 2737)
        Me.LBxx724.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx724.Name = "LBxx724"
        Me.LBxx724.Size = New System.Drawing.Size(22, 20)
        Me.LBxx724.TabIndex = 1540
        Me.LBxx724.Text = "¤"
        Me.LBxx724.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx723
        '
        Me.LBxx723.AutoSize = True
        Me.LBxx723.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx723.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx723.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx723.Location = New System.Drawing.Point(216, 2737)
        Me.LBxx723.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx723.Name = "LBxx723"
        Me.LBxx723.Size = New System.Drawing.Size(22, 20)
        Me.LBxx723.TabIndex = 1539
        Me.LBxx723.Text = "£"
        Me.LBxx723.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx722
        '
        Me.LBxx722.AutoSize = True
        Me.LBxx722.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx722.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx722.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx722.Location = New System.Drawing.Point(193, 2737)
        Me.LBxx722.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx722.Name = "LBxx722"
        Me.LBxx722.Size = New System.Drawing.Size(22, 20)
        Me.LBxx722.TabIndex = 1538
        Me.LBxx722.Text = "¢"
        Me.LBxx722.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx721
        '
        Me.LBxx721.AutoSize = True
        Me.LBxx721.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx721.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx721.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx721.Location = New System.Drawing.Point(170, 2737)
        Me.LBxx721.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx721.Name = "LBxx721"
        Me.LBxx721.Size = New System.Drawing.Size(22, 20)
        Me.LBxx721.TabIndex = 1537
        Me.LBxx721.Text = "¡"
        Me.LBxx721.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx720
        '
        Me.LBxx720.AutoSize = True
        Me.LBxx720.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx720.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx720.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx720.Location = New System.Drawing.Point(147, 2737)
        Me.LBxx720.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx720.Name = "LBxx720"
        Me.LBxx720.Size = New System.Drawing.Size(22, 20)
        Me.LBxx720.TabIndex = 1536
        Me.LBxx720.Text = ChrW(&HA0)
        Me.LBxx720.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx719
        '
        Me.LBxx719.AutoSize = True
        Me.LBxx719.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx719.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx719.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx719.Location = New System.Drawing.Point(354, 2674)
        Me.LBxx719.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx719.Name = "LBxx719"
        Me.LBxx719.Size = New System.Drawing.Size(22, 20)
        Me.LBxx719.TabIndex = 1533
        Me.LBxx719.Text = "𑁚"
        Me.LBxx719.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx718
        '
        Me.LBxx718.AutoSize = True
        Me.LBxx718.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx718.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx718.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx718.Location = New System.Drawing.Point(331, 2674)
        Me.LBxx718.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx718.Name = "LBxx718"
        Me.LBxx718.Size = New System.Drawing.Size(22, 20)
        Me.LBxx718.TabIndex = 1532
        Me.LBxx718.Text = "𑁙"
        Me.LBxx718.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx717
        '
        Me.LBxx717.AutoSize = True
        Me.LBxx717.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx717.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx717.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx717.Location = New System.Drawing.Point(308, 2674)
        Me.LBxx717.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx717.Name = "LBxx717"
        Me.LBxx717.Size = New System.Drawing.Size(22, 20)
        Me.LBxx717.TabIndex = 1531
        Me.LBxx717.Text = "𑁘"
        Me.LBxx717.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx716
        '
        Me.LBxx716.AutoSize = True
        Me.LBxx716.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx716.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx716.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx716.Location = New System.Drawing.Point(285, 2674)
        Me.LBxx716.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx716.Name = "LBxx716"
        Me.LBxx716.Size = New System.Drawing.Size(22, 20)
        Me.LBxx716.TabIndex = 1530
        Me.LBxx716.Text = "𑁗"
        Me.LBxx716.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx715
        '
        Me.LBxx715.AutoSize = True
        Me.LBxx715.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx715.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx715.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx715.Location = New System.Drawing.Point(262, 2674)
        Me.LBxx715.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx715.Name = "LBxx715"
        Me.LBxx715.Size = New System.Drawing.Size(22, 20)
        Me.LBxx715.TabIndex = 1529
        Me.LBxx715.Text = "𑁖"
        Me.LBxx715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx714
        '
        Me.LBxx714.AutoSize = True
        Me.LBxx714.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx714.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx714.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx714.Location = New System.Drawing.Point(239, 2674)
        Me.LBxx714.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx714.Name = "LBxx714"
        Me.LBxx714.Size = New System.Drawing.Size(22, 20)
        Me.LBxx714.TabIndex = 1528
        Me.LBxx714.Text = "𑁕"
        Me.LBxx714.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx713
        '
        Me.LBxx713.AutoSize = True
        Me.LBxx713.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx713.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx713.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx713.Location = New System.Drawing.Point(216, 2674)
        Me.LBxx713.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx713.Name = "LBxx713"
        Me.LBxx713.Size = New System.Drawing.Size(22, 20)
        Me.LBxx713.TabIndex = 1527
        Me.LBxx713.Text = "𑁔"
        Me.LBxx713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx712
        '
        Me.LBxx712.AutoSize = True
        Me.LBxx712.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx712.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx712.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx712.Location = New System.Drawing.Point(193, 2674)
        Me.LBxx712.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx712.Name = "LBxx712"
        Me.LBxx712.Size = New System.Drawing.Size(22, 20)
        Me.LBxx712.TabIndex = 1526
        Me.LBxx712.Text = "𑁓"
        Me.LBxx712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx711
        '
        Me.LBxx711.AutoSize = True
        Me.LBxx711.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx711.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx711.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx711.Location = New System.Drawing.Point(170, 2674)
        Me.LBxx711.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx711.Name = "LBxx711"
        Me.LBxx711.Size = New System.Drawing.Size(22, 20)
        Me.LBxx711.TabIndex = 1525
        Me.LBxx711.Text = "𑁒"
        Me.LBxx711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx710
        '
        Me.LBxx710.AutoSize = True
        Me.LBxx710.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx710.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx710.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx710.Location = New System.Drawing.Point(147, 2674)
        Me.LBxx710.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx710.Name = "LBxx710"
        Me.LBxx710.Size = New System.Drawing.Size(22, 20)
        Me.LBxx710.TabIndex = 1524
        Me.LBxx710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx709
        '
        Me.LBxx709.AutoSize = True
        Me.LBxx709.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx709.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx709.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx709.Location = New System.Drawing.Point(354, 2716)
        Me.LBxx709.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx709.Name = "LBxx709"
        Me.LBxx709.Size = New System.Drawing.Size(22, 20)
        Me.LBxx709.TabIndex = 1523
        Me.LBxx709.Text = ChrW(&H88) & ChrW(&HE088)
        Me.LBxx709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx708
        '
        Me.LBxx708.AutoSize = True
        Me.LBxx708.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx708.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx708.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx708.Location = New System.Drawing.Point(331, 2716)
        Me.LBxx708.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx708.Name = "LBxx708"
        Me.LBxx708.Size = New System.Drawing.Size(22, 20)
        Me.LBxx708.TabIndex = 1522
        Me.LBxx708.Text = ChrW(&H87) & ChrW(&HE087)
        Me.LBxx708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx707
        '
        Me.LBxx707.AutoSize = True
        Me.LBxx707.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx707.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx707.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx707.Location = New System.Drawing.Point(308, 2716)
        Me.LBxx707.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx707.Name = "LBxx707"
        Me.LBxx707.Size = New System.Drawing.Size(22, 20)
        Me.LBxx707.TabIndex = 1521
        Me.LBxx707.Text = ChrW(&H86) & ChrW(&HE086)
        Me.LBxx707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx706
        '
        Me.LBxx706.AutoSize = True
        Me.LBxx706.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx706.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx706.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx706.Location = New System.Drawing.Point(285, 2716)
        Me.LBxx706.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx706.Name = "LBxx706"
        Me.LBxx706.Size = New System.Drawing.Size(22, 20)
        Me.LBxx706.TabIndex = 1520
        Me.LBxx706.Text = ChrW(&H85) & ChrW(&HE085)
        Me.LBxx706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx705
        '
        Me.LBxx705.AutoSize = True
        Me.LBxx705.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx705.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx705.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx705.Location = New System.Drawing.Point(262, 2716)
        Me.LBxx705.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx705.Name = "LBxx705"
        Me.LBxx705.Size = New System.Drawing.Size(22, 20)
        Me.LBxx705.TabIndex = 1519
        Me.LBxx705.Text = ChrW(&H84) & ChrW(&HE084)
        Me.LBxx705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx704
        '
        Me.LBxx704.AutoSize = True
        Me.LBxx704.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx704.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx704.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx704.Location = New System.Drawing.Point(239, 2716)
        Me.LBxx704.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx704.Name = "LBxx704"
        Me.LBxx704.Size = New System.Drawing.Size(22, 20)
        Me.LBxx704.TabIndex = 1518
        Me.LBxx704.Text = ChrW(&H83) & ChrW(&HE083)
        Me.LBxx704.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx703
        '
        Me.LBxx703.AutoSize = True
        Me.LBxx703.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx703.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx703.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx703.Location = New System.Drawing.Point(216, 2716)
        Me.LBxx703.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx703.Name = "LBxx703"
        Me.LBxx703.Size = New System.Drawing.Size(22, 20)
        Me.LBxx703.TabIndex = 1517
        Me.LBxx703.Text = ChrW(&H82) & ChrW(&HE082)
        Me.LBxx703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx702
        '
        Me.LBxx702.AutoSize = True
        Me.LBxx702.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx702.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx702.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx702.Location = New System.Drawing.Point(193, 2716)
        Me.LBxx702.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx702.Name = "LBxx702"
        Me.LBxx702.Size = New System.Drawing.Size(22, 20)
        Me.LBxx702.TabIndex = 1516
        Me.LBxx702.Text = ChrW(&H81) & ChrW(&HE081)
        Me.LBxx702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx701
        '
        Me.LBxx701.AutoSize = True
        Me.LBxx701.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx701.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx701.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx701.Location = New System.Drawing.Point(170, 2716)
        Me.LBxx701.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx701.Name = "LBxx701"
        Me.LBxx701.Size = New System.Drawing.Size(22, 20)
        Me.LBxx701.TabIndex = 1515
        Me.LBxx701.Text = ChrW(&H80) & ChrW(&HE080)
        Me.LBxx701.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx699
        '
        Me.LBxx699.AutoSize = True
        Me.LBxx699.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx699.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx699.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx699.Location = New System.Drawing.Point(354, 2464)
        Me.LBxx699.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx699.Name = "LBxx699"
        Me.LBxx699.Size = New System.Drawing.Size(22, 20)
        Me.LBxx699.TabIndex = 1514
        Me.LBxx699.Text = "𐩀𐩃𐩃"
        Me.LBxx699.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx698
        '
        Me.LBxx698.AutoSize = True
        Me.LBxx698.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx698.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx698.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx698.Location = New System.Drawing.Point(331, 2464)
        Me.LBxx698.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx698.Name = "LBxx698"
        Me.LBxx698.Size = New System.Drawing.Size(22, 20)
        Me.LBxx698.TabIndex = 1513
        Me.LBxx698.Text = "𐩃𐩃"
        Me.LBxx698.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx697
        '
        Me.LBxx697.AutoSize = True
        Me.LBxx697.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx697.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx697.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx697.Location = New System.Drawing.Point(308, 2464)
        Me.LBxx697.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx697.Name = "LBxx697"
        Me.LBxx697.Size = New System.Drawing.Size(22, 20)
        Me.LBxx697.TabIndex = 1512
        Me.LBxx697.Text = "𐩂𐩃"
        Me.LBxx697.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx696
        '
        Me.LBxx696.AutoSize = True
        Me.LBxx696.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx696.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx696.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx696.Location = New System.Drawing.Point(285, 2464)
        Me.LBxx696.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx696.Name = "LBxx696"
        Me.LBxx696.Size = New System.Drawing.Size(22, 20)
        Me.LBxx696.TabIndex = 1511
        Me.LBxx696.Text = "𐩁𐩃"
        Me.LBxx696.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx695
        '
        Me.LBxx695.AutoSize = True
        Me.LBxx695.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx695.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx695.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx695.Location = New System.Drawing.Point(262, 2464)
        Me.LBxx695.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx695.Name = "LBxx695"
        Me.LBxx695.Size = New System.Drawing.Size(22, 20)
        Me.LBxx695.TabIndex = 1510
        Me.LBxx695.Text = "𐩀𐩃"
        Me.LBxx695.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx694
        '
        Me.LBxx694.AutoSize = True
        Me.LBxx694.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx694.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx694.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx694.Location = New System.Drawing.Point(239, 2464)
        Me.LBxx694.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx694.Name = "LBxx694"
        Me.LBxx694.Size = New System.Drawing.Size(22, 20)
        Me.LBxx694.TabIndex = 1509
        Me.LBxx694.Text = "𐩃"
        Me.LBxx694.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx693
        '
        Me.LBxx693.AutoSize = True
        Me.LBxx693.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx693.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx693.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx693.Location = New System.Drawing.Point(216, 2464)
        Me.LBxx693.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx693.Name = "LBxx693"
        Me.LBxx693.Size = New System.Drawing.Size(22, 20)
        Me.LBxx693.TabIndex = 1508
        Me.LBxx693.Text = "𐩂"
        Me.LBxx693.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx692
        '
        Me.LBxx692.AutoSize = True
        Me.LBxx692.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx692.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx692.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx692.Location = New System.Drawing.Point(193, 2464)
        Me.LBxx692.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx692.Name = "LBxx692"
        Me.LBxx692.Size = New System.Drawing.Size(22, 20)
        Me.LBxx692.TabIndex = 1507
        Me.LBxx692.Text = "𐩁"
        Me.LBxx692.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx691
        '
        Me.LBxx691.AutoSize = True
        Me.LBxx691.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx691.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx691.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx691.Location = New System.Drawing.Point(170, 2464)
        Me.LBxx691.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx691.Name = "LBxx691"
        Me.LBxx691.Size = New System.Drawing.Size(22, 20)
        Me.LBxx691.TabIndex = 1506
        Me.LBxx691.Text = "𐩀"
        Me.LBxx691.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx700
        '
        Me.LBxx700.AutoSize = True
        Me.LBxx700.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx700.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx700.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx700.Location = New System.Drawing.Point(147, 2716)
        Me.LBxx700.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx700.Name = "LBxx700"
        Me.LBxx700.Size = New System.Drawing.Size(22, 20)
        Me.LBxx700.TabIndex = 1505
        Me.LBxx700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx690
        '
        Me.LBxx690.AutoSize = True
        Me.LBxx690.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx690.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx690.Font = New System.Drawing.Font("Noto Sans Kharoshthi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx690.Location = New System.Drawing.Point(147, 2464)
        Me.LBxx690.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx690.Name = "LBxx690"
        Me.LBxx690.Size = New System.Drawing.Size(22, 20)
        Me.LBxx690.TabIndex = 1504
        Me.LBxx690.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx689
        '
        Me.LBxx689.AutoSize = True
        Me.LBxx689.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx689.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx689.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx689.Location = New System.Drawing.Point(354, 2590)
        Me.LBxx689.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx689.Name = "LBxx689"
        Me.LBxx689.Size = New System.Drawing.Size(22, 20)
        Me.LBxx689.TabIndex = 1503
        Me.LBxx689.Text = ChrW(&HE070) & ChrW(&HE073) & ChrW(&HE073)
        Me.LBxx689.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx688
        '
        Me.LBxx688.AutoSize = True
        Me.LBxx688.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx688.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx688.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx688.Location = New System.Drawing.Point(331, 2590)
        Me.LBxx688.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx688.Name = "LBxx688"
        Me.LBxx688.Size = New System.Drawing.Size(22, 20)
        Me.LBxx688.TabIndex = 1502
        Me.LBxx688.Text = ChrW(&HE073) & ChrW(&HE073)
        Me.LBxx688.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx687
        '
        Me.LBxx687.AutoSize = True
        Me.LBxx687.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx687.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx687.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx687.Location = New System.Drawing.Point(308, 2590)
        Me.LBxx687.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx687.Name = "LBxx687"
        Me.LBxx687.Size = New System.Drawing.Size(22, 20)
        Me.LBxx687.TabIndex = 1501
        Me.LBxx687.Text = ChrW(&HE072) & ChrW(&HE073)
        Me.LBxx687.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx686
        '
        Me.LBxx686.AutoSize = True
        Me.LBxx686.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx686.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx686.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx686.Location = New System.Drawing.Point(285, 2590)
        Me.LBxx686.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx686.Name = "LBxx686"
        Me.LBxx686.Size = New System.Drawing.Size(22, 20)
        Me.LBxx686.TabIndex = 1500
        Me.LBxx686.Text = ChrW(&HE071) & ChrW(&HE073)
        Me.LBxx686.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx685
        '
        Me.LBxx685.AutoSize = True
        Me.LBxx685.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx685.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx685.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx685.Location = New System.Drawing.Point(262, 2590)
        Me.LBxx685.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx685.Name = "LBxx685"
        Me.LBxx685.Size = New System.Drawing.Size(22, 20)
        Me.LBxx685.TabIndex = 1499
        Me.LBxx685.Text = ChrW(&HE070) & ChrW(&HE073)
        Me.LBxx685.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx684
        '
        Me.LBxx684.AutoSize = True
        Me.LBxx684.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx684.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx684.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx684.Location = New System.Drawing.Point(239, 2590)
        Me.LBxx684.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx684.Name = "LBxx684"
        Me.LBxx684.Size = New System.Drawing.Size(22, 20)
        Me.LBxx684.TabIndex = 1498
        Me.LBxx684.Text = "s"
        Me.LBxx684.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx683
        '
        Me.LBxx683.AutoSize = True
        Me.LBxx683.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx683.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx683.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx683.Location = New System.Drawing.Point(216, 2590)
        Me.LBxx683.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx683.Name = "LBxx683"
        Me.LBxx683.Size = New System.Drawing.Size(22, 20)
        Me.LBxx683.TabIndex = 1497
        Me.LBxx683.Text = "r"
        Me.LBxx683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx682
        '
        Me.LBxx682.AutoSize = True
        Me.LBxx682.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx682.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx682.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx682.Location = New System.Drawing.Point(193, 2590)
        Me.LBxx682.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx682.Name = "LBxx682"
        Me.LBxx682.Size = New System.Drawing.Size(22, 20)
        Me.LBxx682.TabIndex = 1496
        Me.LBxx682.Text = "q"
        Me.LBxx682.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx681
        '
        Me.LBxx681.AutoSize = True
        Me.LBxx681.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx681.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx681.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx681.Location = New System.Drawing.Point(170, 2590)
        Me.LBxx681.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx681.Name = "LBxx681"
        Me.LBxx681.Size = New System.Drawing.Size(22, 20)
        Me.LBxx681.TabIndex = 1495
    End Sub

End Class
