Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'LBxL653
        '
        Me.LBxL653.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL653.Name = "LBxL653"
        Me.LBxL653.Size = New System.Drawing.Size(22, 20)
        Me.LBxL653.TabIndex = 1934
        Me.LBxL653.Text = "𑜳"
        Me.LBxL653.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL652
        '
        Me.LBxL652.AutoSize = True
        Me.LBxL652.BackColor = System.Drawing.Color.Silver
        Me.LBxL652.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL652.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL652.Location = New System.Drawing.Point(193, 1366)
        Me.LBxL652.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL652.Name = "LBxL652"
        Me.LBxL652.Size = New System.Drawing.Size(22, 20)
        Me.LBxL652.TabIndex = 1933
        Me.LBxL652.Text = "𑜲"
        Me.LBxL652.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL651
        '
        Me.LBxL651.AutoSize = True
        Me.LBxL651.BackColor = System.Drawing.Color.Silver
        Me.LBxL651.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL651.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL651.Location = New System.Drawing.Point(170, 1366)
        Me.LBxL651.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL651.Name = "LBxL651"
        Me.LBxL651.Size = New System.Drawing.Size(22, 20)
        Me.LBxL651.TabIndex = 1932
        Me.LBxL651.Text = "𑜱"
        Me.LBxL651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL650
        '
        Me.LBxL650.AutoSize = True
        Me.LBxL650.BackColor = System.Drawing.Color.Silver
        Me.LBxL650.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL650.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL650.Location = New System.Drawing.Point(147, 1366)
        Me.LBxL650.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL650.Name = "LBxL650"
        Me.LBxL650.Size = New System.Drawing.Size(22, 20)
        Me.LBxL650.TabIndex = 1931
        Me.LBxL650.Text = "𑜰"
        Me.LBxL650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy089
        '
        Me.LBxy089.AutoSize = True
        Me.LBxy089.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy089.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy089.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy089.Location = New System.Drawing.Point(354, 2989)
        Me.LBxy089.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy089.Name = "LBxy089"
        Me.LBxy089.Size = New System.Drawing.Size(22, 20)
        Me.LBxy089.TabIndex = 1929
        Me.LBxy089.Text = "ඣ"
        Me.LBxy089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy088
        '
        Me.LBxy088.AutoSize = True
        Me.LBxy088.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy088.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy088.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy088.Location = New System.Drawing.Point(331, 2989)
        Me.LBxy088.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy088.Name = "LBxy088"
        Me.LBxy088.Size = New System.Drawing.Size(22, 20)
        Me.LBxy088.TabIndex = 1928
        Me.LBxy088.Text = "ජ"
        Me.LBxy088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy087
        '
        Me.LBxy087.AutoSize = True
        Me.LBxy087.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy087.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy087.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy087.Location = New System.Drawing.Point(308, 2989)
        Me.LBxy087.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy087.Name = "LBxy087"
        Me.LBxy087.Size = New System.Drawing.Size(22, 20)
        Me.LBxy087.TabIndex = 1927
        Me.LBxy087.Text = "ඡ"
        Me.LBxy087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy086
        '
        Me.LBxy086.AutoSize = True
        Me.LBxy086.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy086.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy086.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy086.Location = New System.Drawing.Point(285, 2989)
        Me.LBxy086.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy086.Name = "LBxy086"
        Me.LBxy086.Size = New System.Drawing.Size(22, 20)
        Me.LBxy086.TabIndex = 1926
        Me.LBxy086.Text = "ච"
        Me.LBxy086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy085
        '
        Me.LBxy085.AutoSize = True
        Me.LBxy085.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy085.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy085.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy085.Location = New System.Drawing.Point(262, 2989)
        Me.LBxy085.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy085.Name = "LBxy085"
        Me.LBxy085.Size = New System.Drawing.Size(22, 20)
        Me.LBxy085.TabIndex = 1925
        Me.LBxy085.Text = "ඞ"
        Me.LBxy085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy084
        '
        Me.LBxy084.AutoSize = True
        Me.LBxy084.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy084.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy084.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy084.Location = New System.Drawing.Point(239, 2989)
        Me.LBxy084.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy084.Name = "LBxy084"
        Me.LBxy084.Size = New System.Drawing.Size(22, 20)
        Me.LBxy084.TabIndex = 1924
        Me.LBxy084.Text = "ඝ"
        Me.LBxy084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy083
        '
        Me.LBxy083.AutoSize = True
        Me.LBxy083.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy083.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy083.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy083.Location = New System.Drawing.Point(216, 2989)
        Me.LBxy083.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy083.Name = "LBxy083"
        Me.LBxy083.Size = New System.Drawing.Size(22, 20)
        Me.LBxy083.TabIndex = 1923
        Me.LBxy083.Text = "ග"
        Me.LBxy083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy082
        '
        Me.LBxy082.AutoSize = True
        Me.LBxy082.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy082.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy082.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy082.Location = New System.Drawing.Point(193, 2989)
        Me.LBxy082.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy082.Name = "LBxy082"
        Me.LBxy082.Size = New System.Drawing.Size(22, 20)
        Me.LBxy082.TabIndex = 1922
        Me.LBxy082.Text = "ඛ"
        Me.LBxy082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy081
        '
        Me.LBxy081.AutoSize = True
        Me.LBxy081.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy081.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy081.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy081.Location = New System.Drawing.Point(170, 2989)
        Me.LBxy081.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy081.Name = "LBxy081"
        Me.LBxy081.Size = New System.Drawing.Size(22, 20)
        Me.LBxy081.TabIndex = 1921
        Me.LBxy081.Text = "ක"
        Me.LBxy081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy080
        '
        Me.LBxy080.AutoSize = True
        Me.LBxy080.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy080.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy080.Location = New System.Drawing.Point(147, 2989)
        Me.LBxy080.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy080.Name = "LBxy080"
        Me.LBxy080.Size = New System.Drawing.Size(22, 20)
        Me.LBxy080.TabIndex = 1920
        Me.LBxy080.Text = "ඤ"
        Me.LBxy080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy079
        '
        Me.LBxy079.AutoSize = True
        Me.LBxy079.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy079.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy079.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy079.Location = New System.Drawing.Point(354, 2968)
        Me.LBxy079.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy079.Name = "LBxy079"
        Me.LBxy079.Size = New System.Drawing.Size(22, 20)
        Me.LBxy079.TabIndex = 1919
        Me.LBxy079.Text = "ഝ"
        Me.LBxy079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy078
        '
        Me.LBxy078.AutoSize = True
        Me.LBxy078.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy078.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy078.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy078.Location = New System.Drawing.Point(331, 2968)
        Me.LBxy078.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy078.Name = "LBxy078"
        Me.LBxy078.Size = New System.Drawing.Size(22, 20)
        Me.LBxy078.TabIndex = 1918
        Me.LBxy078.Text = "ജ"
        Me.LBxy078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy077
        '
        Me.LBxy077.AutoSize = True
        Me.LBxy077.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy077.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy077.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy077.Location = New System.Drawing.Point(308, 2968)
        Me.LBxy077.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy077.Name = "LBxy077"
        Me.LBxy077.Size = New System.Drawing.Size(22, 20)
        Me.LBxy077.TabIndex = 1917
        Me.LBxy077.Text = "ഛ"
        Me.LBxy077.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy076
        '
        Me.LBxy076.AutoSize = True
        Me.LBxy076.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy076.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy076.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy076.Location = New System.Drawing.Point(285, 2968)
        Me.LBxy076.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy076.Name = "LBxy076"
        Me.LBxy076.Size = New System.Drawing.Size(22, 20)
        Me.LBxy076.TabIndex = 1916
        Me.LBxy076.Text = "ച"
        Me.LBxy076.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy075
        '
        Me.LBxy075.AutoSize = True
        Me.LBxy075.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy075.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy075.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy075.Location = New System.Drawing.Point(262, 2968)
        Me.LBxy075.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy075.Name = "LBxy075"
        Me.LBxy075.Size = New System.Drawing.Size(22, 20)
        Me.LBxy075.TabIndex = 1915
        Me.LBxy075.Text = "ങ"
        Me.LBxy075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy074
        '
        Me.LBxy074.AutoSize = True
        Me.LBxy074.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy074.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy074.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy074.Location = New System.Drawing.Point(239, 2968)
        Me.LBxy074.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy074.Name = "LBxy074"
        Me.LBxy074.Size = New System.Drawing.Size(22, 20)
        Me.LBxy074.TabIndex = 1914
        Me.LBxy074.Text = "ഘ"
        Me.LBxy074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy073
        '
        Me.LBxy073.AutoSize = True
        Me.LBxy073.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy073.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy073.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy073.Location = New System.Drawing.Point(216, 2968)
        Me.LBxy073.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy073.Name = "LBxy073"
        Me.LBxy073.Size = New System.Drawing.Size(22, 20)
        Me.LBxy073.TabIndex = 1913
        Me.LBxy073.Text = "ഗ"
        Me.LBxy073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy072
        '
        Me.LBxy072.AutoSize = True
        Me.LBxy072.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy072.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy072.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy072.Location = New System.Drawing.Point(193, 2968)
        Me.LBxy072.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy072.Name = "LBxy072"
        Me.LBxy072.Size = New System.Drawing.Size(22, 20)
        Me.LBxy072.TabIndex = 1912
        Me.LBxy072.Text = "ഖ"
        Me.LBxy072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy071
        '
        Me.LBxy071.AutoSize = True
        Me.LBxy071.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy071.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy071.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy071.Location = New System.Drawing.Point(170, 2968)
        Me.LBxy071.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy071.Name = "LBxy071"
        Me.LBxy071.Size = New System.Drawing.Size(22, 20)
        Me.LBxy071.TabIndex = 1911
        Me.LBxy071.Text = "ക"
        Me.LBxy071.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy070
        '
        Me.LBxy070.AutoSize = True
        Me.LBxy070.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy070.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy070.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy070.Location = New System.Drawing.Point(147, 2968)
        Me.LBxy070.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy070.Name = "LBxy070"
        Me.LBxy070.Size = New System.Drawing.Size(22, 20)
        Me.LBxy070.TabIndex = 1910
        Me.LBxy070.Text = "ഞ"
        Me.LBxy070.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy069
        '
        Me.LBxy069.AutoSize = True
        Me.LBxy069.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy069.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy069.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy069.Location = New System.Drawing.Point(354, 2947)
        Me.LBxy069.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy069.Name = "LBxy069"
        Me.LBxy069.Size = New System.Drawing.Size(22, 20)
        Me.LBxy069.TabIndex = 1909
        Me.LBxy069.Text = "ಝ"
        Me.LBxy069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy068
        '
        Me.LBxy068.AutoSize = True
        Me.LBxy068.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy068.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy068.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy068.Location = New System.Drawing.Point(331, 2947)
        Me.LBxy068.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy068.Name = "LBxy068"
        Me.LBxy068.Size = New System.Drawing.Size(22, 20)
        Me.LBxy068.TabIndex = 1908
        Me.LBxy068.Text = "ಜ"
        Me.LBxy068.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy067
        '
        Me.LBxy067.AutoSize = True
        Me.LBxy067.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy067.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy067.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy067.Location = New System.Drawing.Point(308, 2947)
        Me.LBxy067.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy067.Name = "LBxy067"
        Me.LBxy067.Size = New System.Drawing.Size(22, 20)
        Me.LBxy067.TabIndex = 1907
        Me.LBxy067.Text = "ಛ"
        Me.LBxy067.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy066
        '
        Me.LBxy066.AutoSize = True
        Me.LBxy066.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy066.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy066.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy066.Location = New System.Drawing.Point(285, 2947)
        Me.LBxy066.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy066.Name = "LBxy066"
        Me.LBxy066.Size = New System.Drawing.Size(22, 20)
        Me.LBxy066.TabIndex = 1906
        Me.LBxy066.Text = "ಚ"
        Me.LBxy066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy065
        '
        Me.LBxy065.AutoSize = True
        Me.LBxy065.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy065.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy065.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy065.Location = New System.Drawing.Point(262, 2947)
        Me.LBxy065.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy065.Name = "LBxy065"
        Me.LBxy065.Size = New System.Drawing.Size(22, 20)
        Me.LBxy065.TabIndex = 1905
        Me.LBxy065.Text = "ಙ"
        Me.LBxy065.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy064
        '
        Me.LBxy064.AutoSize = True
        Me.LBxy064.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy064.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy064.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy064.Location = New System.Drawing.Point(239, 2947)
        Me.LBxy064.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy064.Name = "LBxy064"
        Me.LBxy064.Size = New System.Drawing.Size(22, 20)
        Me.LBxy064.TabIndex = 1904
        Me.LBxy064.Text = "ಘ"
        Me.LBxy064.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy062
        '
        Me.LBxy062.AutoSize = True
        Me.LBxy062.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy062.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy062.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy062.Location = New System.Drawing.Point(193, 2947)
        Me.LBxy062.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy062.Name = "LBxy062"
        Me.LBxy062.Size = New System.Drawing.Size(22, 20)
        Me.LBxy062.TabIndex = 1903
        Me.LBxy062.Text = "ಖ"
        Me.LBxy062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy063
        '
        Me.LBxy063.AutoSize = True
        Me.LBxy063.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy063.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy063.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy063.Location = New System.Drawing.Point(216, 2947)
        Me.LBxy063.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy063.Name = "LBxy063"
        Me.LBxy063.Size = New System.Drawing.Size(22, 20)
        Me.LBxy063.TabIndex = 1902
        Me.LBxy063.Text = "ಗ"
        Me.LBxy063.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy061
        '
        Me.LBxy061.AutoSize = True
        Me.LBxy061.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy061.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy061.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy061.Location = New System.Drawing.Point(170, 2947)
        Me.LBxy061.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy061.Name = "LBxy061"
        Me.LBxy061.Size = New System.Drawing.Size(22, 20)
        Me.LBxy061.TabIndex = 1901
        Me.LBxy061.Text = "ಕ"
        Me.LBxy061.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy060
        '
        Me.LBxy060.AutoSize = True
        Me.LBxy060.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy060.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy060.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy060.Location = New System.Drawing.Point(147, 2947)
        Me.LBxy060.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy060.Name = "LBxy060"
        Me.LBxy060.Size = New System.Drawing.Size(22, 20)
        Me.LBxy060.TabIndex = 1900
        Me.LBxy060.Text = "ಞ"
        Me.LBxy060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy059
        '
        Me.LBxy059.AutoSize = True
        Me.LBxy059.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy059.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy059.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy059.Location = New System.Drawing.Point(354, 2926)
        Me.LBxy059.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy059.Name = "LBxy059"
        Me.LBxy059.Size = New System.Drawing.Size(22, 20)
        Me.LBxy059.TabIndex = 1899
        Me.LBxy059.Text = "ఝ"
        Me.LBxy059.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy058
        '
        Me.LBxy058.AutoSize = True
        Me.LBxy058.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy058.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy058.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy058.Location = New System.Drawing.Point(331, 2926)
        Me.LBxy058.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy058.Name = "LBxy058"
        Me.LBxy058.Size = New System.Drawing.Size(22, 20)
        Me.LBxy058.TabIndex = 1898
        Me.LBxy058.Text = "జ"
        Me.LBxy058.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy057
        '
        Me.LBxy057.AutoSize = True
        Me.LBxy057.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy057.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy057.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy057.Location = New System.Drawing.Point(308, 2926)
        Me.LBxy057.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy057.Name = "LBxy057"
        Me.LBxy057.Size = New System.Drawing.Size(22, 20)
        Me.LBxy057.TabIndex = 1897
        Me.LBxy057.Text = "ఛ"
        Me.LBxy057.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy056
        '
        Me.LBxy056.AutoSize = True
        Me.LBxy056.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy056.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy056.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy056.Location = New System.Drawing.Point(285, 2926)
        Me.LBxy056.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy056.Name = "LBxy056"
        Me.LBxy056.Size = New System.Drawing.Size(22, 20)
        Me.LBxy056.TabIndex = 1896
        Me.LBxy056.Text = "చ"
        Me.LBxy056.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy055
        '
        Me.LBxy055.AutoSize = True
        Me.LBxy055.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy055.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy055.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy055.Location = New System.Drawing.Point(262, 2926)
        Me.LBxy055.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy055.Name = "LBxy055"
        Me.LBxy055.Size = New System.Drawing.Size(22, 20)
        Me.LBxy055.TabIndex = 1895
        Me.LBxy055.Text = "ఙ"
        Me.LBxy055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy054
        '
        Me.LBxy054.AutoSize = True
        Me.LBxy054.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy054.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy054.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy054.Location = New System.Drawing.Point(239, 2926)
        Me.LBxy054.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy054.Name = "LBxy054"
        Me.LBxy054.Size = New System.Drawing.Size(22, 20)
        Me.LBxy054.TabIndex = 1894
        Me.LBxy054.Text = "ఘ"
        Me.LBxy054.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy053
        '
        Me.LBxy053.AutoSize = True
        Me.LBxy053.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy053.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy053.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy053.Location = New System.Drawing.Point(216, 2926)
        Me.LBxy053.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy053.Name = "LBxy053"
        Me.LBxy053.Size = New System.Drawing.Size(22, 20)
        Me.LBxy053.TabIndex = 1893
        Me.LBxy053.Text = "గ"
        Me.LBxy053.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy052
        '
        Me.LBxy052.AutoSize = True
        Me.LBxy052.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy052.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy052.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy052.Location = New System.Drawing.Point(193, 2926)
        Me.LBxy052.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy052.Name = "LBxy052"
        Me.LBxy052.Size = New System.Drawing.Size(22, 20)
        Me.LBxy052.TabIndex = 1892
        Me.LBxy052.Text = "ఖ"
        Me.LBxy052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy051
        '
        Me.LBxy051.AutoSize = True
        Me.LBxy051.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy051.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy051.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy051.Location = New System.Drawing.Point(170, 2926)
        Me.LBxy051.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy051.Name = "LBxy051"
        Me.LBxy051.Size = New System.Drawing.Size(22, 20)
        Me.LBxy051.TabIndex = 1891
        Me.LBxy051.Text = "క"
        Me.LBxy051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy050
        '
        Me.LBxy050.AutoSize = True
        Me.LBxy050.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy050.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy050.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy050.Location = New System.Drawing.Point(147, 2926)
        Me.LBxy050.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy050.Name = "LBxy050"
        Me.LBxy050.Size = New System.Drawing.Size(22, 20)
        Me.LBxy050.TabIndex = 1890
        Me.LBxy050.Text = "ఞ"
        Me.LBxy050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy049
        '
        Me.LBxy049.AutoSize = True
        Me.LBxy049.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy049.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy049.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy049.Location = New System.Drawing.Point(354, 2905)
        Me.LBxy049.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy049.Name = "LBxy049"
        Me.LBxy049.Size = New System.Drawing.Size(22, 20)
        Me.LBxy049.TabIndex = 1885
        Me.LBxy049.Text = "ଝ"
        Me.LBxy049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy048
        '
        Me.LBxy048.AutoSize = True
        Me.LBxy048.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy048.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy048.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy048.Location = New System.Drawing.Point(331, 2905)
        Me.LBxy048.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy048.Name = "LBxy048"
        Me.LBxy048.Size = New System.Drawing.Size(22, 20)
        Me.LBxy048.TabIndex = 1884
        Me.LBxy048.Text = "ଜ"
        Me.LBxy048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy047
        '
        Me.LBxy047.AutoSize = True
        Me.LBxy047.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy047.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy047.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy047.Location = New System.Drawing.Point(308, 2905)
        Me.LBxy047.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy047.Name = "LBxy047"
        Me.LBxy047.Size = New System.Drawing.Size(22, 20)
        Me.LBxy047.TabIndex = 1883
        Me.LBxy047.Text = "ଛ"
        Me.LBxy047.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy046
        '
        Me.LBxy046.AutoSize = True
        Me.LBxy046.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy046.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy046.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy046.Location = New System.Drawing.Point(285, 2905)
        Me.LBxy046.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy046.Name = "LBxy046"
        Me.LBxy046.Size = New System.Drawing.Size(22, 20)
        Me.LBxy046.TabIndex = 1882
        Me.LBxy046.Text = "ଚ"
        Me.LBxy046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy045
        '
        Me.LBxy045.AutoSize = True
        Me.LBxy045.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy045.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy045.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy045.Location = New System.Drawing.Point(262, 2905)
        Me.LBxy045.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy045.Name = "LBxy045"
        Me.LBxy045.Size = New System.Drawing.Size(22, 20)
        Me.LBxy045.TabIndex = 1881
        Me.LBxy045.Text = "ଙ"
        Me.LBxy045.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy044
        '
        Me.LBxy044.AutoSize = True
        Me.LBxy044.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy044.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy044.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy044.Location = New System.Drawing.Point(239, 2905)
        Me.LBxy044.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy044.Name = "LBxy044"
        Me.LBxy044.Size = New System.Drawing.Size(22, 20)
        Me.LBxy044.TabIndex = 1880
        Me.LBxy044.Text = "ଘ"
        Me.LBxy044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy043
        '
        Me.LBxy043.AutoSize = True
        Me.LBxy043.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy043.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy043.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy043.Location = New System.Drawing.Point(216, 2905)
        Me.LBxy043.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy043.Name = "LBxy043"
        Me.LBxy043.Size = New System.Drawing.Size(22, 20)
        Me.LBxy043.TabIndex = 1879
        Me.LBxy043.Text = "ଗ"
        Me.LBxy043.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy042
        '
        Me.LBxy042.AutoSize = True
        Me.LBxy042.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy042.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy042.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy042.Location = New System.Drawing.Point(193, 2905)
        Me.LBxy042.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy042.Name = "LBxy042"
        Me.LBxy042.Size = New System.Drawing.Size(22, 20)
        Me.LBxy042.TabIndex = 1878
        Me.LBxy042.Text = "ଖ"
        Me.LBxy042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy041
        '
        Me.LBxy041.AutoSize = True
        Me.LBxy041.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy041.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy041.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy041.Location = New System.Drawing.Point(170, 2905)
        Me.LBxy041.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy041.Name = "LBxy041"
        Me.LBxy041.Size = New System.Drawing.Size(22, 20)
        Me.LBxy041.TabIndex = 1877
        Me.LBxy041.Text = "କ"
        Me.LBxy041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy040
        '
        Me.LBxy040.AutoSize = True
        Me.LBxy040.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy040.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy040.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxy040.Location = New System.Drawing.Point(147, 2905)
        Me.LBxy040.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy040.Name = "LBxy040"
        Me.LBxy040.Size = New System.Drawing.Size(22, 20)
        Me.LBxy040.TabIndex = 1876
        Me.LBxy040.Text = "ଞ"
        Me.LBxy040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy036
        '
        Me.LBxy036.AutoSize = True
        Me.LBxy036.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy036.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy036.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy036.Location = New System.Drawing.Point(285, 2884)
        Me.LBxy036.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy036.Name = "LBxy036"
        Me.LBxy036.Size = New System.Drawing.Size(22, 20)
        Me.LBxy036.TabIndex = 1875
        Me.LBxy036.Text = "ચ"
        Me.LBxy036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy039
        '
        Me.LBxy039.AutoSize = True
        Me.LBxy039.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy039.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy039.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy039.Location = New System.Drawing.Point(354, 2884)
        Me.LBxy039.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy039.Name = "LBxy039"
        Me.LBxy039.Size = New System.Drawing.Size(22, 20)
        Me.LBxy039.TabIndex = 1874
        Me.LBxy039.Text = "ઝ"
        Me.LBxy039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy038
        '
        Me.LBxy038.AutoSize = True
        Me.LBxy038.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy038.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy038.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy038.Location = New System.Drawing.Point(331, 2884)
        Me.LBxy038.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy038.Name = "LBxy038"
        Me.LBxy038.Size = New System.Drawing.Size(22, 20)
        Me.LBxy038.TabIndex = 1873
        Me.LBxy038.Text = "જ"
        Me.LBxy038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy037
        '
        Me.LBxy037.AutoSize = True
        Me.LBxy037.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy037.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy037.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy037.Location = New System.Drawing.Point(308, 2884)
        Me.LBxy037.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy037.Name = "LBxy037"
        Me.LBxy037.Size = New System.Drawing.Size(22, 20)
        Me.LBxy037.TabIndex = 1872
        Me.LBxy037.Text = "છ"
        Me.LBxy037.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy035
        '
        Me.LBxy035.AutoSize = True
        Me.LBxy035.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy035.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy035.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy035.Location = New System.Drawing.Point(262, 2884)
        Me.LBxy035.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy035.Name = "LBxy035"
        Me.LBxy035.Size = New System.Drawing.Size(22, 20)
        Me.LBxy035.TabIndex = 1871
        Me.LBxy035.Text = "ઙ"
        Me.LBxy035.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy034
        '
        Me.LBxy034.AutoSize = True
        Me.LBxy034.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy034.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy034.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy034.Location = New System.Drawing.Point(239, 2884)
        Me.LBxy034.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy034.Name = "LBxy034"
        Me.LBxy034.Size = New System.Drawing.Size(22, 20)
        Me.LBxy034.TabIndex = 1870
        Me.LBxy034.Text = "ઘ"
        Me.LBxy034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy033
        '
        Me.LBxy033.AutoSize = True
        Me.LBxy033.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy033.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy033.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy033.Location = New System.Drawing.Point(216, 2884)
        Me.LBxy033.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy033.Name = "LBxy033"
        Me.LBxy033.Size = New System.Drawing.Size(22, 20)
        Me.LBxy033.TabIndex = 1869
        Me.LBxy033.Text = "ગ"
        Me.LBxy033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy032
        '
        Me.LBxy032.AutoSize = True
        Me.LBxy032.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy032.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy032.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy032.Location = New System.Drawing.Point(193, 2884)
        Me.LBxy032.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy032.Name = "LBxy032"
        Me.LBxy032.Size = New System.Drawing.Size(22, 20)
        Me.LBxy032.TabIndex = 1868
        Me.LBxy032.Text = "ખ"
        Me.LBxy032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy031
        '
        Me.LBxy031.AutoSize = True
        Me.LBxy031.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy031.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy031.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy031.Location = New System.Drawing.Point(170, 2884)
        Me.LBxy031.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy031.Name = "LBxy031"
        Me.LBxy031.Size = New System.Drawing.Size(22, 20)
        Me.LBxy031.TabIndex = 1867
        Me.LBxy031.Text = "ક"
        Me.LBxy031.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy030
        '
        Me.LBxy030.AutoSize = True
        Me.LBxy030.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy030.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy030.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy030.Location = New System.Drawing.Point(147, 2884)
        Me.LBxy030.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy030.Name = "LBxy030"
        Me.LBxy030.Size = New System.Drawing.Size(22, 20)
        Me.LBxy030.TabIndex = 1866
        Me.LBxy030.Text = "ઞ"
        Me.LBxy030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy029
        '
        Me.LBxy029.AutoSize = True
        Me.LBxy029.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy029.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy029.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy029.Location = New System.Drawing.Point(354, 2863)
        Me.LBxy029.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy029.Name = "LBxy029"
        Me.LBxy029.Size = New System.Drawing.Size(22, 20)
        Me.LBxy029.TabIndex = 1865
        Me.LBxy029.Text = "ਝ"
        Me.LBxy029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy028
        '
        Me.LBxy028.AutoSize = True
        Me.LBxy028.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy028.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy028.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy028.Location = New System.Drawing.Point(331, 2863)
        Me.LBxy028.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy028.Name = "LBxy028"
        Me.LBxy028.Size = New System.Drawing.Size(22, 20)
        Me.LBxy028.TabIndex = 1864
        Me.LBxy028.Text = "ਜ"
        Me.LBxy028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy027
        '
        Me.LBxy027.AutoSize = True
        Me.LBxy027.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy027.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy027.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy027.Location = New System.Drawing.Point(308, 2863)
        Me.LBxy027.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy027.Name = "LBxy027"
        Me.LBxy027.Size = New System.Drawing.Size(22, 20)
        Me.LBxy027.TabIndex = 1863
        Me.LBxy027.Text = "ਛ"
        Me.LBxy027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy026
        '
        Me.LBxy026.AutoSize = True
        Me.LBxy026.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy026.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy026.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy026.Location = New System.Drawing.Point(285, 2863)
        Me.LBxy026.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy026.Name = "LBxy026"
        Me.LBxy026.Size = New System.Drawing.Size(22, 20)
        Me.LBxy026.TabIndex = 1862
        Me.LBxy026.Text = "ਚ"
        Me.LBxy026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy025
        '
        Me.LBxy025.AutoSize = True
        Me.LBxy025.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy025.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy025.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy025.Location = New System.Drawing.Point(262, 2863)
        Me.LBxy025.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy025.Name = "LBxy025"
        Me.LBxy025.Size = New System.Drawing.Size(22, 20)
        Me.LBxy025.TabIndex = 1861
        Me.LBxy025.Text = "ਙ"
        Me.LBxy025.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy024
        '
        Me.LBxy024.AutoSize = True
        Me.LBxy024.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy024.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy024.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy024.Location = New System.Drawing.Point(239, 2863)
        Me.LBxy024.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxy024.Name = "LBxy024"
        Me.LBxy024.Size = New System.Drawing.Size(22, 20)
        Me.LBxy024.TabIndex = 1860
        Me.LBxy024.Text = "ਘ"
        Me.LBxy024.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxy023
        '
        Me.LBxy023.AutoSize = True
        Me.LBxy023.BackColor = System.Drawing.Color.Moccasin
        Me.LBxy023.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxy023.Font = New System.Drawing.Font("Mangal", 9.75!)
        Me.LBxy023.Location = New System.Drawing.Point(216, 2863)
    End Sub

End Class
