Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'LBxx868
        '
        Me.LBxx868.TabIndex = 1785
        Me.LBxx868.Text = "𐭻𐭻"
        Me.LBxx868.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx867
        '
        Me.LBxx867.AutoSize = True
        Me.LBxx867.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx867.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx867.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx867.Location = New System.Drawing.Point(308, 2443)
        Me.LBxx867.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx867.Name = "LBxx867"
        Me.LBxx867.Size = New System.Drawing.Size(22, 20)
        Me.LBxx867.TabIndex = 1784
        Me.LBxx867.Text = "𐭺𐭻"
        Me.LBxx867.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx866
        '
        Me.LBxx866.AutoSize = True
        Me.LBxx866.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx866.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx866.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx866.Location = New System.Drawing.Point(285, 2443)
        Me.LBxx866.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx866.Name = "LBxx866"
        Me.LBxx866.Size = New System.Drawing.Size(22, 20)
        Me.LBxx866.TabIndex = 1783
        Me.LBxx866.Text = "𐭹𐭻"
        Me.LBxx866.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx865
        '
        Me.LBxx865.AutoSize = True
        Me.LBxx865.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx865.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx865.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx865.Location = New System.Drawing.Point(262, 2443)
        Me.LBxx865.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx865.Name = "LBxx865"
        Me.LBxx865.Size = New System.Drawing.Size(22, 20)
        Me.LBxx865.TabIndex = 1782
        Me.LBxx865.Text = "𐭸𐭻"
        Me.LBxx865.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx864
        '
        Me.LBxx864.AutoSize = True
        Me.LBxx864.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx864.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx864.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx864.Location = New System.Drawing.Point(239, 2443)
        Me.LBxx864.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx864.Name = "LBxx864"
        Me.LBxx864.Size = New System.Drawing.Size(22, 20)
        Me.LBxx864.TabIndex = 1781
        Me.LBxx864.Text = "𐭻"
        Me.LBxx864.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx863
        '
        Me.LBxx863.AutoSize = True
        Me.LBxx863.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx863.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx863.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx863.Location = New System.Drawing.Point(216, 2443)
        Me.LBxx863.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx863.Name = "LBxx863"
        Me.LBxx863.Size = New System.Drawing.Size(22, 20)
        Me.LBxx863.TabIndex = 1780
        Me.LBxx863.Text = "𐭺"
        Me.LBxx863.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx862
        '
        Me.LBxx862.AutoSize = True
        Me.LBxx862.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx862.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx862.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx862.Location = New System.Drawing.Point(193, 2443)
        Me.LBxx862.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx862.Name = "LBxx862"
        Me.LBxx862.Size = New System.Drawing.Size(22, 20)
        Me.LBxx862.TabIndex = 1779
        Me.LBxx862.Text = "𐭹"
        Me.LBxx862.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx861
        '
        Me.LBxx861.AutoSize = True
        Me.LBxx861.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx861.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx861.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx861.Location = New System.Drawing.Point(170, 2443)
        Me.LBxx861.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx861.Name = "LBxx861"
        Me.LBxx861.Size = New System.Drawing.Size(22, 20)
        Me.LBxx861.TabIndex = 1778
        Me.LBxx861.Text = "𐭸"
        Me.LBxx861.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx860
        '
        Me.LBxx860.AutoSize = True
        Me.LBxx860.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx860.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx860.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx860.Location = New System.Drawing.Point(147, 2443)
        Me.LBxx860.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx860.Name = "LBxx860"
        Me.LBxx860.Size = New System.Drawing.Size(22, 20)
        Me.LBxx860.TabIndex = 1777
        Me.LBxx860.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx859
        '
        Me.LBxx859.AutoSize = True
        Me.LBxx859.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx859.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx859.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx859.Location = New System.Drawing.Point(354, 2422)
        Me.LBxx859.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx859.Name = "LBxx859"
        Me.LBxx859.Size = New System.Drawing.Size(22, 20)
        Me.LBxx859.TabIndex = 1775
        Me.LBxx859.Text = "𐭘𐭛𐭛"
        Me.LBxx859.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx858
        '
        Me.LBxx858.AutoSize = True
        Me.LBxx858.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx858.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx858.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx858.Location = New System.Drawing.Point(331, 2422)
        Me.LBxx858.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx858.Name = "LBxx858"
        Me.LBxx858.Size = New System.Drawing.Size(22, 20)
        Me.LBxx858.TabIndex = 1774
        Me.LBxx858.Text = "𐭛𐭛"
        Me.LBxx858.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx857
        '
        Me.LBxx857.AutoSize = True
        Me.LBxx857.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx857.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx857.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx857.Location = New System.Drawing.Point(308, 2422)
        Me.LBxx857.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx857.Name = "LBxx857"
        Me.LBxx857.Size = New System.Drawing.Size(22, 20)
        Me.LBxx857.TabIndex = 1773
        Me.LBxx857.Text = "𐭚𐭛"
        Me.LBxx857.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx856
        '
        Me.LBxx856.AutoSize = True
        Me.LBxx856.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx856.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx856.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx856.Location = New System.Drawing.Point(285, 2422)
        Me.LBxx856.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx856.Name = "LBxx856"
        Me.LBxx856.Size = New System.Drawing.Size(22, 20)
        Me.LBxx856.TabIndex = 1772
        Me.LBxx856.Text = "𐭙𐭛"
        Me.LBxx856.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx855
        '
        Me.LBxx855.AutoSize = True
        Me.LBxx855.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx855.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx855.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx855.Location = New System.Drawing.Point(262, 2422)
        Me.LBxx855.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx855.Name = "LBxx855"
        Me.LBxx855.Size = New System.Drawing.Size(22, 20)
        Me.LBxx855.TabIndex = 1771
        Me.LBxx855.Text = "𐭘𐭛"
        Me.LBxx855.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx854
        '
        Me.LBxx854.AutoSize = True
        Me.LBxx854.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx854.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx854.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx854.Location = New System.Drawing.Point(239, 2422)
        Me.LBxx854.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx854.Name = "LBxx854"
        Me.LBxx854.Size = New System.Drawing.Size(22, 20)
        Me.LBxx854.TabIndex = 1770
        Me.LBxx854.Text = "𐭛"
        Me.LBxx854.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx853
        '
        Me.LBxx853.AutoSize = True
        Me.LBxx853.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx853.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx853.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx853.Location = New System.Drawing.Point(216, 2422)
        Me.LBxx853.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx853.Name = "LBxx853"
        Me.LBxx853.Size = New System.Drawing.Size(22, 20)
        Me.LBxx853.TabIndex = 1769
        Me.LBxx853.Text = "𐭚"
        Me.LBxx853.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx852
        '
        Me.LBxx852.AutoSize = True
        Me.LBxx852.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx852.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx852.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx852.Location = New System.Drawing.Point(193, 2422)
        Me.LBxx852.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx852.Name = "LBxx852"
        Me.LBxx852.Size = New System.Drawing.Size(22, 20)
        Me.LBxx852.TabIndex = 1768
        Me.LBxx852.Text = "𐭙"
        Me.LBxx852.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx851
        '
        Me.LBxx851.AutoSize = True
        Me.LBxx851.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx851.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx851.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx851.Location = New System.Drawing.Point(170, 2422)
        Me.LBxx851.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx851.Name = "LBxx851"
        Me.LBxx851.Size = New System.Drawing.Size(22, 20)
        Me.LBxx851.TabIndex = 1767
        Me.LBxx851.Text = "𐭘"
        Me.LBxx851.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx850
        '
        Me.LBxx850.AutoSize = True
        Me.LBxx850.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx850.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx850.Font = New System.Drawing.Font("Noto Sans Inscriptional Parthia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx850.Location = New System.Drawing.Point(147, 2422)
        Me.LBxx850.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx850.Name = "LBxx850"
        Me.LBxx850.Size = New System.Drawing.Size(22, 20)
        Me.LBxx850.TabIndex = 1766
        Me.LBxx850.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx849
        '
        Me.LBxx849.AutoSize = True
        Me.LBxx849.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx849.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx849.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx849.Location = New System.Drawing.Point(354, 2653)
        Me.LBxx849.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx849.Name = "LBxx849"
        Me.LBxx849.Size = New System.Drawing.Size(22, 20)
        Me.LBxx849.TabIndex = 1764
        Me.LBxx849.Text = ChrW(&HE2E4) & ChrW(&HE2E5)
        Me.LBxx849.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx848
        '
        Me.LBxx848.AutoSize = True
        Me.LBxx848.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx848.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx848.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx848.Location = New System.Drawing.Point(331, 2653)
        Me.LBxx848.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx848.Name = "LBxx848"
        Me.LBxx848.Size = New System.Drawing.Size(22, 20)
        Me.LBxx848.TabIndex = 1763
        Me.LBxx848.Text = ChrW(&HE2E2) & ChrW(&HE2E5)
        Me.LBxx848.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx847
        '
        Me.LBxx847.AutoSize = True
        Me.LBxx847.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx847.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx847.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx847.Location = New System.Drawing.Point(308, 2653)
        Me.LBxx847.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx847.Name = "LBxx847"
        Me.LBxx847.Size = New System.Drawing.Size(22, 20)
        Me.LBxx847.TabIndex = 1762
        Me.LBxx847.Text = ChrW(&HE2E1) & ChrW(&HE2E5)
        Me.LBxx847.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx846
        '
        Me.LBxx846.AutoSize = True
        Me.LBxx846.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx846.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx846.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx846.Location = New System.Drawing.Point(285, 2653)
        Me.LBxx846.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx846.Name = "LBxx846"
        Me.LBxx846.Size = New System.Drawing.Size(22, 20)
        Me.LBxx846.TabIndex = 1761
        Me.LBxx846.Text = ChrW(&HE2E0) & ChrW(&HE2E5)
        Me.LBxx846.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx845
        '
        Me.LBxx845.AutoSize = True
        Me.LBxx845.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx845.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx845.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx845.Location = New System.Drawing.Point(262, 2653)
        Me.LBxx845.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx845.Name = "LBxx845"
        Me.LBxx845.Size = New System.Drawing.Size(22, 20)
        Me.LBxx845.TabIndex = 1760
        Me.LBxx845.Text = ChrW(&HE2E5)
        Me.LBxx845.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx844
        '
        Me.LBxx844.AutoSize = True
        Me.LBxx844.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx844.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx844.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx844.Location = New System.Drawing.Point(239, 2653)
        Me.LBxx844.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx844.Name = "LBxx844"
        Me.LBxx844.Size = New System.Drawing.Size(22, 20)
        Me.LBxx844.TabIndex = 1759
        Me.LBxx844.Text = ChrW(&HE2E4)
        Me.LBxx844.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx843
        '
        Me.LBxx843.AutoSize = True
        Me.LBxx843.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx843.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx843.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx843.Location = New System.Drawing.Point(216, 2653)
        Me.LBxx843.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx843.Name = "LBxx843"
        Me.LBxx843.Size = New System.Drawing.Size(22, 20)
        Me.LBxx843.TabIndex = 1758
        Me.LBxx843.Text = ChrW(&HE2E2)
        Me.LBxx843.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx842
        '
        Me.LBxx842.AutoSize = True
        Me.LBxx842.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx842.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx842.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx842.Location = New System.Drawing.Point(193, 2653)
        Me.LBxx842.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx842.Name = "LBxx842"
        Me.LBxx842.Size = New System.Drawing.Size(22, 20)
        Me.LBxx842.TabIndex = 1757
        Me.LBxx842.Text = ChrW(&HE2E1)
        Me.LBxx842.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx841
        '
        Me.LBxx841.AutoSize = True
        Me.LBxx841.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx841.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx841.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx841.Location = New System.Drawing.Point(170, 2653)
        Me.LBxx841.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx841.Name = "LBxx841"
        Me.LBxx841.Size = New System.Drawing.Size(22, 20)
        Me.LBxx841.TabIndex = 1756
        Me.LBxx841.Text = ChrW(&HE2E0)
        Me.LBxx841.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx840
        '
        Me.LBxx840.AutoSize = True
        Me.LBxx840.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx840.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx840.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx840.Location = New System.Drawing.Point(147, 2653)
        Me.LBxx840.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx840.Name = "LBxx840"
        Me.LBxx840.Size = New System.Drawing.Size(22, 20)
        Me.LBxx840.TabIndex = 1755
        Me.LBxx840.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx839
        '
        Me.LBxx839.AutoSize = True
        Me.LBxx839.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx839.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx839.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx839.Location = New System.Drawing.Point(354, 2632)
        Me.LBxx839.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx839.Name = "LBxx839"
        Me.LBxx839.Size = New System.Drawing.Size(22, 20)
        Me.LBxx839.TabIndex = 1754
        Me.LBxx839.Text = ChrW(&HE2E3) & ChrW(&HE2E5)
        Me.LBxx839.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx838
        '
        Me.LBxx838.AutoSize = True
        Me.LBxx838.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx838.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx838.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx838.Location = New System.Drawing.Point(331, 2632)
        Me.LBxx838.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx838.Name = "LBxx838"
        Me.LBxx838.Size = New System.Drawing.Size(22, 20)
        Me.LBxx838.TabIndex = 1753
        Me.LBxx838.Text = ChrW(&HE2E2) & ChrW(&HE2E5)
        Me.LBxx838.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx837
        '
        Me.LBxx837.AutoSize = True
        Me.LBxx837.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx837.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx837.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx837.Location = New System.Drawing.Point(308, 2632)
        Me.LBxx837.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx837.Name = "LBxx837"
        Me.LBxx837.Size = New System.Drawing.Size(22, 20)
        Me.LBxx837.TabIndex = 1752
        Me.LBxx837.Text = ChrW(&HE2E1) & ChrW(&HE2E5)
        Me.LBxx837.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx836
        '
        Me.LBxx836.AutoSize = True
        Me.LBxx836.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx836.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx836.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx836.Location = New System.Drawing.Point(285, 2632)
        Me.LBxx836.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx836.Name = "LBxx836"
        Me.LBxx836.Size = New System.Drawing.Size(22, 20)
        Me.LBxx836.TabIndex = 1751
        Me.LBxx836.Text = ChrW(&HE2E0) & ChrW(&HE2E5)
        Me.LBxx836.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx835
        '
        Me.LBxx835.AutoSize = True
        Me.LBxx835.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx835.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx835.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx835.Location = New System.Drawing.Point(262, 2632)
        Me.LBxx835.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx835.Name = "LBxx835"
        Me.LBxx835.Size = New System.Drawing.Size(22, 20)
        Me.LBxx835.TabIndex = 1750
        Me.LBxx835.Text = ChrW(&HE2E5)
        Me.LBxx835.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx834
        '
        Me.LBxx834.AutoSize = True
        Me.LBxx834.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx834.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx834.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx834.Location = New System.Drawing.Point(239, 2632)
        Me.LBxx834.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx834.Name = "LBxx834"
        Me.LBxx834.Size = New System.Drawing.Size(22, 20)
        Me.LBxx834.TabIndex = 1749
        Me.LBxx834.Text = ChrW(&HE2E3)
        Me.LBxx834.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx833
        '
        Me.LBxx833.AutoSize = True
        Me.LBxx833.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx833.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx833.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx833.Location = New System.Drawing.Point(216, 2632)
        Me.LBxx833.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx833.Name = "LBxx833"
        Me.LBxx833.Size = New System.Drawing.Size(22, 20)
        Me.LBxx833.TabIndex = 1748
        Me.LBxx833.Text = ChrW(&HE2E2)
        Me.LBxx833.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx832
        '
        Me.LBxx832.AutoSize = True
        Me.LBxx832.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx832.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx832.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx832.Location = New System.Drawing.Point(193, 2632)
        Me.LBxx832.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx832.Name = "LBxx832"
        Me.LBxx832.Size = New System.Drawing.Size(22, 20)
        Me.LBxx832.TabIndex = 1747
        Me.LBxx832.Text = ChrW(&HE2E1)
        Me.LBxx832.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx831
        '
        Me.LBxx831.AutoSize = True
        Me.LBxx831.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx831.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx831.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx831.Location = New System.Drawing.Point(170, 2632)
        Me.LBxx831.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx831.Name = "LBxx831"
        Me.LBxx831.Size = New System.Drawing.Size(22, 20)
        Me.LBxx831.TabIndex = 1746
        Me.LBxx831.Text = ChrW(&HE2E0)
        Me.LBxx831.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx830
        '
        Me.LBxx830.AutoSize = True
        Me.LBxx830.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx830.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx830.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx830.Location = New System.Drawing.Point(147, 2632)
        Me.LBxx830.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx830.Name = "LBxx830"
        Me.LBxx830.Size = New System.Drawing.Size(22, 20)
        Me.LBxx830.TabIndex = 1745
        Me.LBxx830.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx829
        '
        Me.LBxx829.AutoSize = True
        Me.LBxx829.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx829.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx829.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx829.Location = New System.Drawing.Point(354, 2611)
        Me.LBxx829.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx829.Name = "LBxx829"
        Me.LBxx829.Size = New System.Drawing.Size(22, 20)
        Me.LBxx829.TabIndex = 1744
        Me.LBxx829.Text = ChrW(&HE2D3) & ChrW(&HE2D4)
        Me.LBxx829.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx828
        '
        Me.LBxx828.AutoSize = True
        Me.LBxx828.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx828.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx828.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx828.Location = New System.Drawing.Point(331, 2611)
        Me.LBxx828.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx828.Name = "LBxx828"
        Me.LBxx828.Size = New System.Drawing.Size(22, 20)
        Me.LBxx828.TabIndex = 1743
        Me.LBxx828.Text = ChrW(&HE2D2) & ChrW(&HE2D4)
        Me.LBxx828.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx827
        '
        Me.LBxx827.AutoSize = True
        Me.LBxx827.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx827.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx827.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx827.Location = New System.Drawing.Point(308, 2611)
        Me.LBxx827.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx827.Name = "LBxx827"
        Me.LBxx827.Size = New System.Drawing.Size(22, 20)
        Me.LBxx827.TabIndex = 1742
        Me.LBxx827.Text = ChrW(&HE2D1) & ChrW(&HE2D4)
        Me.LBxx827.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx826
        '
        Me.LBxx826.AutoSize = True
        Me.LBxx826.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx826.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx826.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx826.Location = New System.Drawing.Point(285, 2611)
        Me.LBxx826.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx826.Name = "LBxx826"
        Me.LBxx826.Size = New System.Drawing.Size(22, 20)
        Me.LBxx826.TabIndex = 1741
        Me.LBxx826.Text = ChrW(&HE2D0) & ChrW(&HE2D4)
        Me.LBxx826.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx825
        '
        Me.LBxx825.AutoSize = True
        Me.LBxx825.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx825.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx825.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx825.Location = New System.Drawing.Point(262, 2611)
        Me.LBxx825.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx825.Name = "LBxx825"
        Me.LBxx825.Size = New System.Drawing.Size(22, 20)
        Me.LBxx825.TabIndex = 1740
        Me.LBxx825.Text = ChrW(&HE2D4)
        Me.LBxx825.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx824
        '
        Me.LBxx824.AutoSize = True
        Me.LBxx824.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx824.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx824.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx824.Location = New System.Drawing.Point(239, 2611)
        Me.LBxx824.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx824.Name = "LBxx824"
        Me.LBxx824.Size = New System.Drawing.Size(22, 20)
        Me.LBxx824.TabIndex = 1739
        Me.LBxx824.Text = ChrW(&HE2D3)
        Me.LBxx824.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx823
        '
        Me.LBxx823.AutoSize = True
        Me.LBxx823.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx823.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx823.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx823.Location = New System.Drawing.Point(216, 2611)
        Me.LBxx823.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx823.Name = "LBxx823"
        Me.LBxx823.Size = New System.Drawing.Size(22, 20)
        Me.LBxx823.TabIndex = 1738
        Me.LBxx823.Text = ChrW(&HE2D2)
        Me.LBxx823.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx822
        '
        Me.LBxx822.AutoSize = True
        Me.LBxx822.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx822.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx822.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx822.Location = New System.Drawing.Point(193, 2611)
        Me.LBxx822.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx822.Name = "LBxx822"
        Me.LBxx822.Size = New System.Drawing.Size(22, 20)
        Me.LBxx822.TabIndex = 1737
        Me.LBxx822.Text = ChrW(&HE2D1)
        Me.LBxx822.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx821
        '
        Me.LBxx821.AutoSize = True
        Me.LBxx821.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx821.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx821.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx821.Location = New System.Drawing.Point(170, 2611)
        Me.LBxx821.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx821.Name = "LBxx821"
        Me.LBxx821.Size = New System.Drawing.Size(22, 20)
        Me.LBxx821.TabIndex = 1736
        Me.LBxx821.Text = ChrW(&HE2D0)
        Me.LBxx821.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx820
        '
        Me.LBxx820.AutoSize = True
        Me.LBxx820.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx820.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx820.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx820.Location = New System.Drawing.Point(147, 2611)
        Me.LBxx820.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx820.Name = "LBxx820"
        Me.LBxx820.Size = New System.Drawing.Size(22, 20)
        Me.LBxx820.TabIndex = 1735
        Me.LBxx820.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx819
        '
        Me.LBxx819.AutoSize = True
        Me.LBxx819.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx819.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx819.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx819.Location = New System.Drawing.Point(354, 2569)
        Me.LBxx819.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx819.Name = "LBxx819"
        Me.LBxx819.Size = New System.Drawing.Size(22, 20)
        Me.LBxx819.TabIndex = 1734
        Me.LBxx819.Text = ChrW(&HE300) & ChrW(&HE303) & ChrW(&HE303)
        Me.LBxx819.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx818
        '
        Me.LBxx818.AutoSize = True
        Me.LBxx818.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx818.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx818.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx818.Location = New System.Drawing.Point(331, 2569)
        Me.LBxx818.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx818.Name = "LBxx818"
        Me.LBxx818.Size = New System.Drawing.Size(22, 20)
        Me.LBxx818.TabIndex = 1733
        Me.LBxx818.Text = ChrW(&HE303) & ChrW(&HE303)
        Me.LBxx818.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx817
        '
        Me.LBxx817.AutoSize = True
        Me.LBxx817.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx817.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx817.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx817.Location = New System.Drawing.Point(308, 2569)
        Me.LBxx817.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx817.Name = "LBxx817"
        Me.LBxx817.Size = New System.Drawing.Size(22, 20)
        Me.LBxx817.TabIndex = 1732
        Me.LBxx817.Text = ChrW(&HE302) & ChrW(&HE303)
        Me.LBxx817.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx816
        '
        Me.LBxx816.AutoSize = True
        Me.LBxx816.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx816.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx816.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx816.Location = New System.Drawing.Point(285, 2569)
        Me.LBxx816.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx816.Name = "LBxx816"
        Me.LBxx816.Size = New System.Drawing.Size(22, 20)
        Me.LBxx816.TabIndex = 1731
        Me.LBxx816.Text = ChrW(&HE301) & ChrW(&HE303)
        Me.LBxx816.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx815
        '
        Me.LBxx815.AutoSize = True
        Me.LBxx815.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx815.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx815.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx815.Location = New System.Drawing.Point(262, 2569)
        Me.LBxx815.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx815.Name = "LBxx815"
        Me.LBxx815.Size = New System.Drawing.Size(22, 20)
        Me.LBxx815.TabIndex = 1730
        Me.LBxx815.Text = ChrW(&HE300) & ChrW(&HE303)
        Me.LBxx815.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx814
        '
        Me.LBxx814.AutoSize = True
        Me.LBxx814.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx814.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx814.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx814.Location = New System.Drawing.Point(239, 2569)
        Me.LBxx814.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx814.Name = "LBxx814"
        Me.LBxx814.Size = New System.Drawing.Size(22, 20)
        Me.LBxx814.TabIndex = 1729
        Me.LBxx814.Text = ChrW(&HE303)
        Me.LBxx814.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx813
        '
        Me.LBxx813.AutoSize = True
        Me.LBxx813.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx813.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx813.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx813.Location = New System.Drawing.Point(216, 2569)
        Me.LBxx813.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx813.Name = "LBxx813"
        Me.LBxx813.Size = New System.Drawing.Size(22, 20)
        Me.LBxx813.TabIndex = 1728
        Me.LBxx813.Text = ChrW(&HE302)
        Me.LBxx813.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx812
        '
        Me.LBxx812.AutoSize = True
        Me.LBxx812.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx812.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx812.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx812.Location = New System.Drawing.Point(193, 2569)
        Me.LBxx812.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx812.Name = "LBxx812"
        Me.LBxx812.Size = New System.Drawing.Size(22, 20)
        Me.LBxx812.TabIndex = 1727
        Me.LBxx812.Text = ChrW(&HE301)
        Me.LBxx812.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx811
        '
        Me.LBxx811.AutoSize = True
        Me.LBxx811.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx811.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx811.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx811.Location = New System.Drawing.Point(170, 2569)
        Me.LBxx811.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx811.Name = "LBxx811"
        Me.LBxx811.Size = New System.Drawing.Size(22, 20)
        Me.LBxx811.TabIndex = 1726
        Me.LBxx811.Text = ChrW(&HE300)
        Me.LBxx811.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx810
        '
        Me.LBxx810.AutoSize = True
        Me.LBxx810.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx810.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx810.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx810.Location = New System.Drawing.Point(147, 2569)
        Me.LBxx810.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx810.Name = "LBxx810"
        Me.LBxx810.Size = New System.Drawing.Size(22, 20)
        Me.LBxx810.TabIndex = 1725
        Me.LBxx810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx809
        '
        Me.LBxx809.AutoSize = True
        Me.LBxx809.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx809.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx809.Font = New System.Drawing.Font("Quivira", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx809.Location = New System.Drawing.Point(354, 2359)
        Me.LBxx809.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx809.Name = "LBxx809"
        Me.LBxx809.Size = New System.Drawing.Size(22, 20)
        Me.LBxx809.TabIndex = 1720
        Me.LBxx809.Text = "𐩽𐩽𐩽𐩽𐩭"
        Me.LBxx809.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx808
        '
        Me.LBxx808.AutoSize = True
        Me.LBxx808.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx808.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx808.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx808.Location = New System.Drawing.Point(331, 2359)
        Me.LBxx808.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx808.Name = "LBxx808"
        Me.LBxx808.Size = New System.Drawing.Size(22, 20)
        Me.LBxx808.TabIndex = 1719
        Me.LBxx808.Text = "𐩽𐩽𐩽𐩭"
        Me.LBxx808.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx807
        '
        Me.LBxx807.AutoSize = True
        Me.LBxx807.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx807.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx807.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx807.Location = New System.Drawing.Point(308, 2359)
        Me.LBxx807.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx807.Name = "LBxx807"
        Me.LBxx807.Size = New System.Drawing.Size(22, 20)
        Me.LBxx807.TabIndex = 1718
        Me.LBxx807.Text = "𐩽𐩽𐩭"
        Me.LBxx807.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx806
        '
        Me.LBxx806.AutoSize = True
        Me.LBxx806.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx806.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx806.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx806.Location = New System.Drawing.Point(285, 2359)
        Me.LBxx806.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx806.Name = "LBxx806"
        Me.LBxx806.Size = New System.Drawing.Size(22, 20)
        Me.LBxx806.TabIndex = 1717
        Me.LBxx806.Text = "𐩽𐩭"
        Me.LBxx806.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx805
        '
        Me.LBxx805.AutoSize = True
        Me.LBxx805.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx805.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx805.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx805.Location = New System.Drawing.Point(262, 2359)
        Me.LBxx805.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx805.Name = "LBxx805"
        Me.LBxx805.Size = New System.Drawing.Size(22, 20)
        Me.LBxx805.TabIndex = 1716
        Me.LBxx805.Text = "𐩭"
        Me.LBxx805.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx804
        '
        Me.LBxx804.AutoSize = True
        Me.LBxx804.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx804.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx804.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx804.Location = New System.Drawing.Point(239, 2359)
        Me.LBxx804.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx804.Name = "LBxx804"
        Me.LBxx804.Size = New System.Drawing.Size(22, 20)
        Me.LBxx804.TabIndex = 1715
        Me.LBxx804.Text = "𐩽𐩽𐩽𐩽"
        Me.LBxx804.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx803
        '
        Me.LBxx803.AutoSize = True
        Me.LBxx803.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx803.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx803.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx803.Location = New System.Drawing.Point(216, 2359)
        Me.LBxx803.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx803.Name = "LBxx803"
        Me.LBxx803.Size = New System.Drawing.Size(22, 20)
        Me.LBxx803.TabIndex = 1714
        Me.LBxx803.Text = "𐩽𐩽𐩽"
        Me.LBxx803.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx802
        '
        Me.LBxx802.AutoSize = True
        Me.LBxx802.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx802.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx802.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx802.Location = New System.Drawing.Point(193, 2359)
        Me.LBxx802.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx802.Name = "LBxx802"
        Me.LBxx802.Size = New System.Drawing.Size(22, 20)

    End Sub
End Class
