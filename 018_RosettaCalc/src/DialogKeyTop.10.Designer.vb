Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'LBxy023
        '
        Me.LBxy023.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy023.Name = "LBxy023"
        Me.LBxy023.Size = New System.Drawing.Size(22, 20)
        Me.LBxy023.TabIndex = 1859
        Me.LBxy023.Text = "ਗ"
        Me.LBxy023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy022
        '
        Me.LBxy022.AutoSize = True
        Me.LBxy022.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy022.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy022.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy022.Location = New System.Drawing.Point(193, 2863)
        Me.LBxy022.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy022.Name = "LBxy022"
        Me.LBxy022.Size = New System.Drawing.Size(22, 20)
        Me.LBxy022.TabIndex = 1858
        Me.LBxy022.Text = "ਖ"
        Me.LBxy022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy021
        '
        Me.LBxy021.AutoSize = True
        Me.LBxy021.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy021.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy021.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy021.Location = New System.Drawing.Point(170, 2863)
        Me.LBxy021.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy021.Name = "LBxy021"
        Me.LBxy021.Size = New System.Drawing.Size(22, 20)
        Me.LBxy021.TabIndex = 1857
        Me.LBxy021.Text = "ਕ"
        Me.LBxy021.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy020
        '
        Me.LBxy020.AutoSize = True
        Me.LBxy020.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy020.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy020.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy020.Location = New System.Drawing.Point(147, 2863)
        Me.LBxy020.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy020.Name = "LBxy020"
        Me.LBxy020.Size = New System.Drawing.Size(22, 20)
        Me.LBxy020.TabIndex = 1856
        Me.LBxy020.Text = "ਞ"
        Me.LBxy020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy019
        '
        Me.LBxy019.AutoSize = True
        Me.LBxy019.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy019.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy019.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy019.Location = New System.Drawing.Point(354, 2842)
        Me.LBxy019.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy019.Name = "LBxy019"
        Me.LBxy019.Size = New System.Drawing.Size(22, 20)
        Me.LBxy019.TabIndex = 1855
        Me.LBxy019.Text = "ঝ"
        Me.LBxy019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy018
        '
        Me.LBxy018.AutoSize = True
        Me.LBxy018.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy018.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy018.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy018.Location = New System.Drawing.Point(331, 2842)
        Me.LBxy018.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy018.Name = "LBxy018"
        Me.LBxy018.Size = New System.Drawing.Size(22, 20)
        Me.LBxy018.TabIndex = 1854
        Me.LBxy018.Text = "জ"
        Me.LBxy018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy017
        '
        Me.LBxy017.AutoSize = True
        Me.LBxy017.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy017.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy017.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy017.Location = New System.Drawing.Point(308, 2842)
        Me.LBxy017.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy017.Name = "LBxy017"
        Me.LBxy017.Size = New System.Drawing.Size(22, 20)
        Me.LBxy017.TabIndex = 1853
        Me.LBxy017.Text = "ছ"
        Me.LBxy017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy016
        '
        Me.LBxy016.AutoSize = True
        Me.LBxy016.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy016.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy016.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy016.Location = New System.Drawing.Point(285, 2842)
        Me.LBxy016.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy016.Name = "LBxy016"
        Me.LBxy016.Size = New System.Drawing.Size(22, 20)
        Me.LBxy016.TabIndex = 1852
        Me.LBxy016.Text = "চ"
        Me.LBxy016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy015
        '
        Me.LBxy015.AutoSize = True
        Me.LBxy015.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy015.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy015.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy015.Location = New System.Drawing.Point(262, 2842)
        Me.LBxy015.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy015.Name = "LBxy015"
        Me.LBxy015.Size = New System.Drawing.Size(22, 20)
        Me.LBxy015.TabIndex = 1851
        Me.LBxy015.Text = "ঙ"
        Me.LBxy015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy014
        '
        Me.LBxy014.AutoSize = True
        Me.LBxy014.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy014.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy014.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy014.Location = New System.Drawing.Point(239, 2842)
        Me.LBxy014.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy014.Name = "LBxy014"
        Me.LBxy014.Size = New System.Drawing.Size(22, 20)
        Me.LBxy014.TabIndex = 1850
        Me.LBxy014.Text = "ঘ"
        Me.LBxy014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy013
        '
        Me.LBxy013.AutoSize = True
        Me.LBxy013.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy013.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy013.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy013.Location = New System.Drawing.Point(216, 2842)
        Me.LBxy013.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy013.Name = "LBxy013"
        Me.LBxy013.Size = New System.Drawing.Size(22, 20)
        Me.LBxy013.TabIndex = 1849
        Me.LBxy013.Text = "গ"
        Me.LBxy013.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy012
        '
        Me.LBxy012.AutoSize = True
        Me.LBxy012.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy012.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy012.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy012.Location = New System.Drawing.Point(193, 2842)
        Me.LBxy012.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy012.Name = "LBxy012"
        Me.LBxy012.Size = New System.Drawing.Size(22, 20)
        Me.LBxy012.TabIndex = 1848
        Me.LBxy012.Text = "খ"
        Me.LBxy012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy011
        '
        Me.LBxy011.AutoSize = True
        Me.LBxy011.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy011.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy011.Location = New System.Drawing.Point(170, 2842)
        Me.LBxy011.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy011.Name = "LBxy011"
        Me.LBxy011.Size = New System.Drawing.Size(22, 20)
        Me.LBxy011.TabIndex = 1847
        Me.LBxy011.Text = "ক"
        Me.LBxy011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy010
        '
        Me.LBxy010.AutoSize = True
        Me.LBxy010.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy010.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy010.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy010.Location = New System.Drawing.Point(147, 2842)
        Me.LBxy010.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy010.Name = "LBxy010"
        Me.LBxy010.Size = New System.Drawing.Size(22, 20)
        Me.LBxy010.TabIndex = 1846
        Me.LBxy010.Text = "ঞ"
        Me.LBxy010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx919
        '
        Me.LBxx919.AutoSize = True
        Me.LBxx919.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx919.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx919.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx919.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx919.Location = New System.Drawing.Point(354, 3094)
        Me.LBxx919.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx919.Name = "LBxx919"
        Me.LBxx919.Size = New System.Drawing.Size(22, 20)
        Me.LBxx919.TabIndex = 1841
        Me.LBxx919.Text = ChrW(&HE329)
        Me.LBxx919.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx918
        '
        Me.LBxx918.AutoSize = True
        Me.LBxx918.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx918.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx918.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx918.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx918.Location = New System.Drawing.Point(331, 3094)
        Me.LBxx918.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx918.Name = "LBxx918"
        Me.LBxx918.Size = New System.Drawing.Size(22, 20)
        Me.LBxx918.TabIndex = 1840
        Me.LBxx918.Text = ChrW(&HE328)
        Me.LBxx918.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx917
        '
        Me.LBxx917.AutoSize = True
        Me.LBxx917.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx917.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx917.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx917.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx917.Location = New System.Drawing.Point(308, 3094)
        Me.LBxx917.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx917.Name = "LBxx917"
        Me.LBxx917.Size = New System.Drawing.Size(22, 20)
        Me.LBxx917.TabIndex = 1839
        Me.LBxx917.Text = ChrW(&HE327)
        Me.LBxx917.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx916
        '
        Me.LBxx916.AutoSize = True
        Me.LBxx916.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx916.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx916.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx916.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx916.Location = New System.Drawing.Point(285, 3094)
        Me.LBxx916.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx916.Name = "LBxx916"
        Me.LBxx916.Size = New System.Drawing.Size(22, 20)
        Me.LBxx916.TabIndex = 1838
        Me.LBxx916.Text = ChrW(&HE326)
        Me.LBxx916.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx915
        '
        Me.LBxx915.AutoSize = True
        Me.LBxx915.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx915.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx915.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx915.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx915.Location = New System.Drawing.Point(262, 3094)
        Me.LBxx915.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx915.Name = "LBxx915"
        Me.LBxx915.Size = New System.Drawing.Size(22, 20)
        Me.LBxx915.TabIndex = 1837
        Me.LBxx915.Text = ChrW(&HE325)
        Me.LBxx915.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx914
        '
        Me.LBxx914.AutoSize = True
        Me.LBxx914.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx914.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx914.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx914.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx914.Location = New System.Drawing.Point(239, 3094)
        Me.LBxx914.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx914.Name = "LBxx914"
        Me.LBxx914.Size = New System.Drawing.Size(22, 20)
        Me.LBxx914.TabIndex = 1836
        Me.LBxx914.Text = ChrW(&HE324)
        Me.LBxx914.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx913
        '
        Me.LBxx913.AutoSize = True
        Me.LBxx913.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx913.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx913.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx913.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx913.Location = New System.Drawing.Point(216, 3094)
        Me.LBxx913.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx913.Name = "LBxx913"
        Me.LBxx913.Size = New System.Drawing.Size(22, 20)
        Me.LBxx913.TabIndex = 1835
        Me.LBxx913.Text = ChrW(&HE323)
        Me.LBxx913.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx912
        '
        Me.LBxx912.AutoSize = True
        Me.LBxx912.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx912.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx912.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx912.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx912.Location = New System.Drawing.Point(193, 3094)
        Me.LBxx912.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx912.Name = "LBxx912"
        Me.LBxx912.Size = New System.Drawing.Size(22, 20)
        Me.LBxx912.TabIndex = 1834
        Me.LBxx912.Text = ChrW(&HE322)
        Me.LBxx912.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx911
        '
        Me.LBxx911.AutoSize = True
        Me.LBxx911.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx911.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx911.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx911.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx911.Location = New System.Drawing.Point(170, 3094)
        Me.LBxx911.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx911.Name = "LBxx911"
        Me.LBxx911.Size = New System.Drawing.Size(22, 20)
        Me.LBxx911.TabIndex = 1833
        Me.LBxx911.Text = ChrW(&HE321)
        Me.LBxx911.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx910
        '
        Me.LBxx910.AutoSize = True
        Me.LBxx910.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx910.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx910.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx910.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx910.Location = New System.Drawing.Point(147, 3094)
        Me.LBxx910.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx910.Name = "LBxx910"
        Me.LBxx910.Size = New System.Drawing.Size(22, 20)
        Me.LBxx910.TabIndex = 1832
        Me.LBxx910.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy009
        '
        Me.LBxy009.AutoSize = True
        Me.LBxy009.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy009.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy009.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy009.Location = New System.Drawing.Point(354, 2821)
        Me.LBxy009.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy009.Name = "LBxy009"
        Me.LBxy009.Size = New System.Drawing.Size(22, 20)
        Me.LBxy009.TabIndex = 1830
        Me.LBxy009.Text = "झ"
        Me.LBxy009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy008
        '
        Me.LBxy008.AutoSize = True
        Me.LBxy008.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy008.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy008.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy008.Location = New System.Drawing.Point(331, 2821)
        Me.LBxy008.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy008.Name = "LBxy008"
        Me.LBxy008.Size = New System.Drawing.Size(22, 20)
        Me.LBxy008.TabIndex = 1829
        Me.LBxy008.Text = "ज"
        Me.LBxy008.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy007
        '
        Me.LBxy007.AutoSize = True
        Me.LBxy007.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy007.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy007.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy007.Location = New System.Drawing.Point(308, 2821)
        Me.LBxy007.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy007.Name = "LBxy007"
        Me.LBxy007.Size = New System.Drawing.Size(22, 20)
        Me.LBxy007.TabIndex = 1828
        Me.LBxy007.Text = "छ"
        Me.LBxy007.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy006
        '
        Me.LBxy006.AutoSize = True
        Me.LBxy006.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy006.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy006.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy006.Location = New System.Drawing.Point(285, 2821)
        Me.LBxy006.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy006.Name = "LBxy006"
        Me.LBxy006.Size = New System.Drawing.Size(22, 20)
        Me.LBxy006.TabIndex = 1827
        Me.LBxy006.Text = "च"
        Me.LBxy006.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy005
        '
        Me.LBxy005.AutoSize = True
        Me.LBxy005.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy005.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy005.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy005.Location = New System.Drawing.Point(262, 2821)
        Me.LBxy005.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy005.Name = "LBxy005"
        Me.LBxy005.Size = New System.Drawing.Size(22, 20)
        Me.LBxy005.TabIndex = 1826
        Me.LBxy005.Text = "ङ"
        Me.LBxy005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy004
        '
        Me.LBxy004.AutoSize = True
        Me.LBxy004.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy004.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy004.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy004.Location = New System.Drawing.Point(239, 2821)
        Me.LBxy004.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy004.Name = "LBxy004"
        Me.LBxy004.Size = New System.Drawing.Size(22, 20)
        Me.LBxy004.TabIndex = 1825
        Me.LBxy004.Text = "घ"
        Me.LBxy004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy003
        '
        Me.LBxy003.AutoSize = True
        Me.LBxy003.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy003.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy003.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy003.Location = New System.Drawing.Point(216, 2821)
        Me.LBxy003.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy003.Name = "LBxy003"
        Me.LBxy003.Size = New System.Drawing.Size(22, 20)
        Me.LBxy003.TabIndex = 1824
        Me.LBxy003.Text = "ग"
        Me.LBxy003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy002
        '
        Me.LBxy002.AutoSize = True
        Me.LBxy002.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy002.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy002.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy002.Location = New System.Drawing.Point(193, 2821)
        Me.LBxy002.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy002.Name = "LBxy002"
        Me.LBxy002.Size = New System.Drawing.Size(22, 20)
        Me.LBxy002.TabIndex = 1823
        Me.LBxy002.Text = "ख"
        Me.LBxy002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy001
        '
        Me.LBxy001.AutoSize = True
        Me.LBxy001.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy001.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy001.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy001.Location = New System.Drawing.Point(170, 2821)
        Me.LBxy001.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy001.Name = "LBxy001"
        Me.LBxy001.Size = New System.Drawing.Size(22, 20)
        Me.LBxy001.TabIndex = 1822
        Me.LBxy001.Text = "क"
        Me.LBxy001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy000
        '
        Me.LBxy000.AutoSize = True
        Me.LBxy000.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy000.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy000.Location = New System.Drawing.Point(147, 2821)
        Me.LBxy000.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy000.Name = "LBxy000"
        Me.LBxy000.Size = New System.Drawing.Size(22, 20)
        Me.LBxy000.TabIndex = 1821
        Me.LBxy000.Text = "ञ"
        Me.LBxy000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx899
        '
        Me.LBxx899.AutoSize = True
        Me.LBxx899.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx899.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx899.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx899.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx899.Location = New System.Drawing.Point(354, 3052)
        Me.LBxx899.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx899.Name = "LBxx899"
        Me.LBxx899.Size = New System.Drawing.Size(22, 20)
        Me.LBxx899.TabIndex = 1819
        Me.LBxx899.Text = ChrW(&HE399)
        Me.LBxx899.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx898
        '
        Me.LBxx898.AutoSize = True
        Me.LBxx898.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx898.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx898.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx898.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx898.Location = New System.Drawing.Point(331, 3052)
        Me.LBxx898.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx898.Name = "LBxx898"
        Me.LBxx898.Size = New System.Drawing.Size(22, 20)
        Me.LBxx898.TabIndex = 1818
        Me.LBxx898.Text = ChrW(&HE398)
        Me.LBxx898.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx897
        '
        Me.LBxx897.AutoSize = True
        Me.LBxx897.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx897.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx897.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx897.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx897.Location = New System.Drawing.Point(308, 3052)
        Me.LBxx897.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx897.Name = "LBxx897"
        Me.LBxx897.Size = New System.Drawing.Size(22, 20)
        Me.LBxx897.TabIndex = 1817
        Me.LBxx897.Text = ChrW(&HE397)
        Me.LBxx897.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx896
        '
        Me.LBxx896.AutoSize = True
        Me.LBxx896.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx896.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx896.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx896.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx896.Location = New System.Drawing.Point(285, 3052)
        Me.LBxx896.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx896.Name = "LBxx896"
        Me.LBxx896.Size = New System.Drawing.Size(22, 20)
        Me.LBxx896.TabIndex = 1816
        Me.LBxx896.Text = ChrW(&HE396)
        Me.LBxx896.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx895
        '
        Me.LBxx895.AutoSize = True
        Me.LBxx895.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx895.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx895.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx895.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx895.Location = New System.Drawing.Point(262, 3052)
        Me.LBxx895.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx895.Name = "LBxx895"
        Me.LBxx895.Size = New System.Drawing.Size(22, 20)
        Me.LBxx895.TabIndex = 1815
        Me.LBxx895.Text = ChrW(&HE395)
        Me.LBxx895.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx894
        '
        Me.LBxx894.AutoSize = True
        Me.LBxx894.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx894.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx894.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx894.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx894.Location = New System.Drawing.Point(239, 3052)
        Me.LBxx894.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx894.Name = "LBxx894"
        Me.LBxx894.Size = New System.Drawing.Size(22, 20)
        Me.LBxx894.TabIndex = 1814
        Me.LBxx894.Text = ChrW(&HE394)
        Me.LBxx894.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx893
        '
        Me.LBxx893.AutoSize = True
        Me.LBxx893.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx893.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx893.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx893.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx893.Location = New System.Drawing.Point(216, 3052)
        Me.LBxx893.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx893.Name = "LBxx893"
        Me.LBxx893.Size = New System.Drawing.Size(22, 20)
        Me.LBxx893.TabIndex = 1813
        Me.LBxx893.Text = ChrW(&HE393)
        Me.LBxx893.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx892
        '
        Me.LBxx892.AutoSize = True
        Me.LBxx892.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx892.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx892.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx892.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx892.Location = New System.Drawing.Point(193, 3052)
        Me.LBxx892.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx892.Name = "LBxx892"
        Me.LBxx892.Size = New System.Drawing.Size(22, 20)
        Me.LBxx892.TabIndex = 1812
        Me.LBxx892.Text = ChrW(&HE392)
        Me.LBxx892.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx891
        '
        Me.LBxx891.AutoSize = True
        Me.LBxx891.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx891.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx891.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx891.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx891.Location = New System.Drawing.Point(170, 3052)
        Me.LBxx891.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx891.Name = "LBxx891"
        Me.LBxx891.Size = New System.Drawing.Size(22, 20)
        Me.LBxx891.TabIndex = 1811
        Me.LBxx891.Text = ChrW(&HE391)
        Me.LBxx891.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx890
        '
        Me.LBxx890.AutoSize = True
        Me.LBxx890.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.LBxx890.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx890.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx890.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx890.Location = New System.Drawing.Point(147, 3052)
        Me.LBxx890.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx890.Name = "LBxx890"
        Me.LBxx890.Size = New System.Drawing.Size(22, 20)
        Me.LBxx890.TabIndex = 1810
        Me.LBxx890.Text = ChrW(&HE390)
        Me.LBxx890.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx889
        '
        Me.LBxx889.AutoSize = True
        Me.LBxx889.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx889.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx889.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx889.Location = New System.Drawing.Point(354, 2779)
        Me.LBxx889.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx889.Name = "LBxx889"
        Me.LBxx889.Size = New System.Drawing.Size(22, 20)
        Me.LBxx889.TabIndex = 1808
        Me.LBxx889.Text = ChrW(&HE359)
        Me.LBxx889.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx888
        '
        Me.LBxx888.AutoSize = True
        Me.LBxx888.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx888.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx888.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx888.Location = New System.Drawing.Point(331, 2779)
        Me.LBxx888.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx888.Name = "LBxx888"
        Me.LBxx888.Size = New System.Drawing.Size(22, 20)
        Me.LBxx888.TabIndex = 1807
        Me.LBxx888.Text = ChrW(&HE358)
        Me.LBxx888.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx887
        '
        Me.LBxx887.AutoSize = True
        Me.LBxx887.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx887.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx887.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx887.Location = New System.Drawing.Point(308, 2779)
        Me.LBxx887.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx887.Name = "LBxx887"
        Me.LBxx887.Size = New System.Drawing.Size(22, 20)
        Me.LBxx887.TabIndex = 1806
        Me.LBxx887.Text = ChrW(&HE357)
        Me.LBxx887.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx886
        '
        Me.LBxx886.AutoSize = True
        Me.LBxx886.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx886.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx886.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx886.Location = New System.Drawing.Point(285, 2779)
        Me.LBxx886.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx886.Name = "LBxx886"
        Me.LBxx886.Size = New System.Drawing.Size(22, 20)
        Me.LBxx886.TabIndex = 1805
        Me.LBxx886.Text = ChrW(&HE356)
        Me.LBxx886.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx885
        '
        Me.LBxx885.AutoSize = True
        Me.LBxx885.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx885.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx885.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx885.Location = New System.Drawing.Point(262, 2779)
        Me.LBxx885.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx885.Name = "LBxx885"
        Me.LBxx885.Size = New System.Drawing.Size(22, 20)
        Me.LBxx885.TabIndex = 1804
        Me.LBxx885.Text = ChrW(&HE355)
        Me.LBxx885.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx884
        '
        Me.LBxx884.AutoSize = True
        Me.LBxx884.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx884.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx884.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx884.Location = New System.Drawing.Point(239, 2779)
        Me.LBxx884.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx884.Name = "LBxx884"
        Me.LBxx884.Size = New System.Drawing.Size(22, 20)
        Me.LBxx884.TabIndex = 1803
        Me.LBxx884.Text = ChrW(&HE354)
        Me.LBxx884.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx883
        '
        Me.LBxx883.AutoSize = True
        Me.LBxx883.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx883.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx883.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx883.Location = New System.Drawing.Point(216, 2779)
        Me.LBxx883.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx883.Name = "LBxx883"
        Me.LBxx883.Size = New System.Drawing.Size(22, 20)
        Me.LBxx883.TabIndex = 1802
        Me.LBxx883.Text = ChrW(&HE353)
        Me.LBxx883.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx882
        '
        Me.LBxx882.AutoSize = True
        Me.LBxx882.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx882.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx882.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx882.Location = New System.Drawing.Point(193, 2779)
        Me.LBxx882.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx882.Name = "LBxx882"
        Me.LBxx882.Size = New System.Drawing.Size(22, 20)
        Me.LBxx882.TabIndex = 1801
        Me.LBxx882.Text = ChrW(&HE352)
        Me.LBxx882.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx881
        '
        Me.LBxx881.AutoSize = True
        Me.LBxx881.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx881.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx881.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx881.Location = New System.Drawing.Point(170, 2779)
        Me.LBxx881.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx881.Name = "LBxx881"
        Me.LBxx881.Size = New System.Drawing.Size(22, 20)
        Me.LBxx881.TabIndex = 1800
        Me.LBxx881.Text = ChrW(&HE351)
        Me.LBxx881.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx880
        '
        Me.LBxx880.AutoSize = True
        Me.LBxx880.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx880.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx880.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx880.Location = New System.Drawing.Point(147, 2779)
        Me.LBxx880.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx880.Name = "LBxx880"
        Me.LBxx880.Size = New System.Drawing.Size(22, 20)
        Me.LBxx880.TabIndex = 1799
        Me.LBxx880.Text = ChrW(&HE350)
        Me.LBxx880.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx879
        '
        Me.LBxx879.AutoSize = True
        Me.LBxx879.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx879.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx879.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx879.Location = New System.Drawing.Point(354, 2758)
        Me.LBxx879.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx879.Name = "LBxx879"
        Me.LBxx879.Size = New System.Drawing.Size(22, 20)
        Me.LBxx879.TabIndex = 1798
        Me.LBxx879.Text = ChrW(&HE338)
        Me.LBxx879.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx878
        '
        Me.LBxx878.AutoSize = True
        Me.LBxx878.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx878.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx878.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx878.Location = New System.Drawing.Point(331, 2758)
        Me.LBxx878.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx878.Name = "LBxx878"
        Me.LBxx878.Size = New System.Drawing.Size(22, 20)
        Me.LBxx878.TabIndex = 1797
        Me.LBxx878.Text = ChrW(&HE337)
        Me.LBxx878.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx877
        '
        Me.LBxx877.AutoSize = True
        Me.LBxx877.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx877.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx877.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx877.Location = New System.Drawing.Point(308, 2758)
        Me.LBxx877.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx877.Name = "LBxx877"
        Me.LBxx877.Size = New System.Drawing.Size(22, 20)
        Me.LBxx877.TabIndex = 1796
        Me.LBxx877.Text = ChrW(&HE336)
        Me.LBxx877.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx876
        '
        Me.LBxx876.AutoSize = True
        Me.LBxx876.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx876.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx876.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx876.Location = New System.Drawing.Point(285, 2758)
        Me.LBxx876.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx876.Name = "LBxx876"
        Me.LBxx876.Size = New System.Drawing.Size(22, 20)
        Me.LBxx876.TabIndex = 1795
        Me.LBxx876.Text = ChrW(&HE335)
        Me.LBxx876.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx875
        '
        Me.LBxx875.AutoSize = True
        Me.LBxx875.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx875.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx875.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx875.Location = New System.Drawing.Point(262, 2758)
        Me.LBxx875.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx875.Name = "LBxx875"
        Me.LBxx875.Size = New System.Drawing.Size(22, 20)
        Me.LBxx875.TabIndex = 1794
        Me.LBxx875.Text = ChrW(&HE334)
        Me.LBxx875.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx874
        '
        Me.LBxx874.AutoSize = True
        Me.LBxx874.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx874.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx874.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx874.Location = New System.Drawing.Point(239, 2758)
        Me.LBxx874.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx874.Name = "LBxx874"
        Me.LBxx874.Size = New System.Drawing.Size(22, 20)
        Me.LBxx874.TabIndex = 1793
        Me.LBxx874.Text = ChrW(&HE333)
        Me.LBxx874.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx873
        '
        Me.LBxx873.AutoSize = True
        Me.LBxx873.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx873.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx873.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx873.Location = New System.Drawing.Point(216, 2758)
        Me.LBxx873.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx873.Name = "LBxx873"
        Me.LBxx873.Size = New System.Drawing.Size(22, 20)
        Me.LBxx873.TabIndex = 1792
        Me.LBxx873.Text = ChrW(&HE332)
        Me.LBxx873.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx872
        '
        Me.LBxx872.AutoSize = True
        Me.LBxx872.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx872.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx872.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx872.Location = New System.Drawing.Point(193, 2758)
        Me.LBxx872.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx872.Name = "LBxx872"
        Me.LBxx872.Size = New System.Drawing.Size(22, 20)
        Me.LBxx872.TabIndex = 1791
        Me.LBxx872.Text = ChrW(&HE331)
        Me.LBxx872.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx871
        '
        Me.LBxx871.AutoSize = True
        Me.LBxx871.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx871.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx871.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx871.Location = New System.Drawing.Point(170, 2758)
        Me.LBxx871.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx871.Name = "LBxx871"
        Me.LBxx871.Size = New System.Drawing.Size(22, 20)
        Me.LBxx871.TabIndex = 1790
        Me.LBxx871.Text = ChrW(&HE330)
        Me.LBxx871.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx870
        '
        Me.LBxx870.AutoSize = True
        Me.LBxx870.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.LBxx870.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx870.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx870.Location = New System.Drawing.Point(147, 2758)
        Me.LBxx870.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx870.Name = "LBxx870"
        Me.LBxx870.Size = New System.Drawing.Size(22, 20)
        Me.LBxx870.TabIndex = 1788
        Me.LBxx870.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx869
        '
        Me.LBxx869.AutoSize = True
        Me.LBxx869.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx869.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx869.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx869.Location = New System.Drawing.Point(354, 2443)
        Me.LBxx869.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx869.Name = "LBxx869"
        Me.LBxx869.Size = New System.Drawing.Size(22, 20)
        Me.LBxx869.TabIndex = 1786
        Me.LBxx869.Text = "𐭸𐭻𐭻"
        Me.LBxx869.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx868
        '
        Me.LBxx868.AutoSize = True
        Me.LBxx868.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx868.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx868.Font = New System.Drawing.Font("Noto Sans Inscriptional Pahlavi", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx868.Location = New System.Drawing.Point(331, 2443)
        Me.LBxx868.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx868.Name = "LBxx868"
        Me.LBxx868.Size = New System.Drawing.Size(22, 20)
    End Sub

End Class
