Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()

        '
        'LBxx152
        '
        Me.LBxx152.Location = New System.Drawing.Point(193, 1435)
        Me.LBxx152.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx152.Name = "LBxx152"
        Me.LBxx152.Size = New System.Drawing.Size(22, 20)
        Me.LBxx152.TabIndex = 913
        Me.LBxx152.Text = "𐄈"
        Me.LBxx152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx151
        '
        Me.LBxx151.AutoSize = True
        Me.LBxx151.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx151.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx151.Location = New System.Drawing.Point(170, 1435)
        Me.LBxx151.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx151.Name = "LBxx151"
        Me.LBxx151.Size = New System.Drawing.Size(22, 20)
        Me.LBxx151.TabIndex = 912
        Me.LBxx151.Text = "𐄇"
        Me.LBxx151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx150
        '
        Me.LBxx150.AutoSize = True
        Me.LBxx150.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx150.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx150.Location = New System.Drawing.Point(147, 1435)
        Me.LBxx150.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx150.Name = "LBxx150"
        Me.LBxx150.Size = New System.Drawing.Size(22, 20)
        Me.LBxx150.TabIndex = 911
        Me.LBxx150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx149
        '
        Me.LBxx149.AutoSize = True
        Me.LBxx149.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx149.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx149.Location = New System.Drawing.Point(354, 2275)
        Me.LBxx149.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx149.Name = "LBxx149"
        Me.LBxx149.Size = New System.Drawing.Size(22, 20)
        Me.LBxx149.TabIndex = 910
        Me.LBxx149.Text = "𒐇"
        Me.LBxx149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx148
        '
        Me.LBxx148.AutoSize = True
        Me.LBxx148.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx148.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx148.Location = New System.Drawing.Point(331, 2275)
        Me.LBxx148.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx148.Name = "LBxx148"
        Me.LBxx148.Size = New System.Drawing.Size(22, 20)
        Me.LBxx148.TabIndex = 909
        Me.LBxx148.Text = "𒐆"
        Me.LBxx148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx147
        '
        Me.LBxx147.AutoSize = True
        Me.LBxx147.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx147.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx147.Location = New System.Drawing.Point(308, 2275)
        Me.LBxx147.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx147.Name = "LBxx147"
        Me.LBxx147.Size = New System.Drawing.Size(22, 20)
        Me.LBxx147.TabIndex = 908
        Me.LBxx147.Text = "𒐅"
        Me.LBxx147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx146
        '
        Me.LBxx146.AutoSize = True
        Me.LBxx146.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx146.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx146.Location = New System.Drawing.Point(285, 2275)
        Me.LBxx146.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx146.Name = "LBxx146"
        Me.LBxx146.Size = New System.Drawing.Size(22, 20)
        Me.LBxx146.TabIndex = 907
        Me.LBxx146.Text = "𒐄"
        Me.LBxx146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx145
        '
        Me.LBxx145.AutoSize = True
        Me.LBxx145.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx145.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx145.Location = New System.Drawing.Point(262, 2275)
        Me.LBxx145.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx145.Name = "LBxx145"
        Me.LBxx145.Size = New System.Drawing.Size(22, 20)
        Me.LBxx145.TabIndex = 906
        Me.LBxx145.Text = "𒐃"
        Me.LBxx145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx144
        '
        Me.LBxx144.AutoSize = True
        Me.LBxx144.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx144.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx144.Location = New System.Drawing.Point(239, 2275)
        Me.LBxx144.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx144.Name = "LBxx144"
        Me.LBxx144.Size = New System.Drawing.Size(22, 20)
        Me.LBxx144.TabIndex = 905
        Me.LBxx144.Text = "𒐂"
        Me.LBxx144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx143
        '
        Me.LBxx143.AutoSize = True
        Me.LBxx143.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx143.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx143.Location = New System.Drawing.Point(216, 2275)
        Me.LBxx143.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx143.Name = "LBxx143"
        Me.LBxx143.Size = New System.Drawing.Size(22, 20)
        Me.LBxx143.TabIndex = 904
        Me.LBxx143.Text = "𒐻"
        Me.LBxx143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx142
        '
        Me.LBxx142.AutoSize = True
        Me.LBxx142.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx142.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx142.Location = New System.Drawing.Point(193, 2275)
        Me.LBxx142.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx142.Name = "LBxx142"
        Me.LBxx142.Size = New System.Drawing.Size(22, 20)
        Me.LBxx142.TabIndex = 903
        Me.LBxx142.Text = "𒋰"
        Me.LBxx142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx141
        '
        Me.LBxx141.AutoSize = True
        Me.LBxx141.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx141.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx141.Location = New System.Drawing.Point(170, 2275)
        Me.LBxx141.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx141.Name = "LBxx141"
        Me.LBxx141.Size = New System.Drawing.Size(22, 20)
        Me.LBxx141.TabIndex = 902
        Me.LBxx141.Text = "𒀸"
        Me.LBxx141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx140
        '
        Me.LBxx140.AutoSize = True
        Me.LBxx140.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx140.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx140.Location = New System.Drawing.Point(147, 2275)
        Me.LBxx140.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx140.Name = "LBxx140"
        Me.LBxx140.Size = New System.Drawing.Size(22, 20)
        Me.LBxx140.TabIndex = 901
        Me.LBxx140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx139
        '
        Me.LBxx139.AutoSize = True
        Me.LBxx139.BackColor = System.Drawing.Color.Gold
        Me.LBxx139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx139.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx139.Location = New System.Drawing.Point(354, 1897)
        Me.LBxx139.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx139.Name = "LBxx139"
        Me.LBxx139.Size = New System.Drawing.Size(22, 20)
        Me.LBxx139.TabIndex = 900
        Me.LBxx139.Text = "𓐂"
        Me.LBxx139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx138
        '
        Me.LBxx138.AutoSize = True
        Me.LBxx138.BackColor = System.Drawing.Color.Gold
        Me.LBxx138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx138.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx138.Location = New System.Drawing.Point(331, 1897)
        Me.LBxx138.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx138.Name = "LBxx138"
        Me.LBxx138.Size = New System.Drawing.Size(22, 20)
        Me.LBxx138.TabIndex = 899
        Me.LBxx138.Text = "𓐁"
        Me.LBxx138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx137
        '
        Me.LBxx137.AutoSize = True
        Me.LBxx137.BackColor = System.Drawing.Color.Gold
        Me.LBxx137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx137.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx137.Location = New System.Drawing.Point(308, 1897)
        Me.LBxx137.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx137.Name = "LBxx137"
        Me.LBxx137.Size = New System.Drawing.Size(22, 20)
        Me.LBxx137.TabIndex = 898
        Me.LBxx137.Text = "𓐀"
        Me.LBxx137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx136
        '
        Me.LBxx136.AutoSize = True
        Me.LBxx136.BackColor = System.Drawing.Color.Gold
        Me.LBxx136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx136.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx136.Location = New System.Drawing.Point(285, 1897)
        Me.LBxx136.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx136.Name = "LBxx136"
        Me.LBxx136.Size = New System.Drawing.Size(22, 20)
        Me.LBxx136.TabIndex = 897
        Me.LBxx136.Text = "𓏿"
        Me.LBxx136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx135
        '
        Me.LBxx135.AutoSize = True
        Me.LBxx135.BackColor = System.Drawing.Color.Gold
        Me.LBxx135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx135.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx135.Location = New System.Drawing.Point(262, 1897)
        Me.LBxx135.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx135.Name = "LBxx135"
        Me.LBxx135.Size = New System.Drawing.Size(22, 20)
        Me.LBxx135.TabIndex = 896
        Me.LBxx135.Text = "𓏾"
        Me.LBxx135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx134
        '
        Me.LBxx134.AutoSize = True
        Me.LBxx134.BackColor = System.Drawing.Color.Gold
        Me.LBxx134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx134.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx134.Location = New System.Drawing.Point(239, 1897)
        Me.LBxx134.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx134.Name = "LBxx134"
        Me.LBxx134.Size = New System.Drawing.Size(22, 20)
        Me.LBxx134.TabIndex = 895
        Me.LBxx134.Text = "𓏽"
        Me.LBxx134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx133
        '
        Me.LBxx133.AutoSize = True
        Me.LBxx133.BackColor = System.Drawing.Color.Gold
        Me.LBxx133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx133.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx133.Location = New System.Drawing.Point(216, 1897)
        Me.LBxx133.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx133.Name = "LBxx133"
        Me.LBxx133.Size = New System.Drawing.Size(22, 20)
        Me.LBxx133.TabIndex = 894
        Me.LBxx133.Text = "𓏼"
        Me.LBxx133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx132
        '
        Me.LBxx132.AutoSize = True
        Me.LBxx132.BackColor = System.Drawing.Color.Gold
        Me.LBxx132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx132.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx132.Location = New System.Drawing.Point(193, 1897)
        Me.LBxx132.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx132.Name = "LBxx132"
        Me.LBxx132.Size = New System.Drawing.Size(22, 20)
        Me.LBxx132.TabIndex = 893
        Me.LBxx132.Text = "𓏻"
        Me.LBxx132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx131
        '
        Me.LBxx131.AutoSize = True
        Me.LBxx131.BackColor = System.Drawing.Color.Gold
        Me.LBxx131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx131.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx131.Location = New System.Drawing.Point(170, 1897)
        Me.LBxx131.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx131.Name = "LBxx131"
        Me.LBxx131.Size = New System.Drawing.Size(22, 20)
        Me.LBxx131.TabIndex = 892
        Me.LBxx131.Text = "𓏺"
        Me.LBxx131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx130
        '
        Me.LBxx130.AutoSize = True
        Me.LBxx130.BackColor = System.Drawing.Color.Gold
        Me.LBxx130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx130.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx130.Location = New System.Drawing.Point(147, 1897)
        Me.LBxx130.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx130.Name = "LBxx130"
        Me.LBxx130.Size = New System.Drawing.Size(22, 20)
        Me.LBxx130.TabIndex = 891
        Me.LBxx130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx129
        '
        Me.LBxx129.AutoSize = True
        Me.LBxx129.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx129.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx129.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx129.Location = New System.Drawing.Point(354, 1876)
        Me.LBxx129.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx129.Name = "LBxx129"
        Me.LBxx129.Size = New System.Drawing.Size(22, 20)
        Me.LBxx129.TabIndex = 890
        Me.LBxx129.Text = "⠊"
        Me.LBxx129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx128
        '
        Me.LBxx128.AutoSize = True
        Me.LBxx128.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx128.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx128.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx128.Location = New System.Drawing.Point(331, 1876)
        Me.LBxx128.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx128.Name = "LBxx128"
        Me.LBxx128.Size = New System.Drawing.Size(22, 20)
        Me.LBxx128.TabIndex = 889
        Me.LBxx128.Text = "⠓"
        Me.LBxx128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx127
        '
        Me.LBxx127.AutoSize = True
        Me.LBxx127.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx127.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx127.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx127.Location = New System.Drawing.Point(308, 1876)
        Me.LBxx127.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx127.Name = "LBxx127"
        Me.LBxx127.Size = New System.Drawing.Size(22, 20)
        Me.LBxx127.TabIndex = 888
        Me.LBxx127.Text = "⠛"
        Me.LBxx127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx126
        '
        Me.LBxx126.AutoSize = True
        Me.LBxx126.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx126.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx126.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx126.Location = New System.Drawing.Point(285, 1876)
        Me.LBxx126.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx126.Name = "LBxx126"
        Me.LBxx126.Size = New System.Drawing.Size(22, 20)
        Me.LBxx126.TabIndex = 887
        Me.LBxx126.Text = "⠋"
        Me.LBxx126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx125
        '
        Me.LBxx125.AutoSize = True
        Me.LBxx125.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx125.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx125.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx125.Location = New System.Drawing.Point(262, 1876)
        Me.LBxx125.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx125.Name = "LBxx125"
        Me.LBxx125.Size = New System.Drawing.Size(22, 20)
        Me.LBxx125.TabIndex = 886
        Me.LBxx125.Text = "⠑"
        Me.LBxx125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx124
        '
        Me.LBxx124.AutoSize = True
        Me.LBxx124.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx124.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx124.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx124.Location = New System.Drawing.Point(239, 1876)
        Me.LBxx124.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx124.Name = "LBxx124"
        Me.LBxx124.Size = New System.Drawing.Size(22, 20)
        Me.LBxx124.TabIndex = 885
        Me.LBxx124.Text = "⠙"
        Me.LBxx124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx123
        '
        Me.LBxx123.AutoSize = True
        Me.LBxx123.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx123.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx123.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx123.Location = New System.Drawing.Point(216, 1876)
        Me.LBxx123.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx123.Name = "LBxx123"
        Me.LBxx123.Size = New System.Drawing.Size(22, 20)
        Me.LBxx123.TabIndex = 884
        Me.LBxx123.Text = "⠉"
        Me.LBxx123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx122
        '
        Me.LBxx122.AutoSize = True
        Me.LBxx122.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx122.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx122.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx122.Location = New System.Drawing.Point(193, 1876)
        Me.LBxx122.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx122.Name = "LBxx122"
        Me.LBxx122.Size = New System.Drawing.Size(22, 20)
        Me.LBxx122.TabIndex = 883
        Me.LBxx122.Text = "⠃"
        Me.LBxx122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx121
        '
        Me.LBxx121.AutoSize = True
        Me.LBxx121.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx121.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx121.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx121.Location = New System.Drawing.Point(170, 1876)
        Me.LBxx121.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx121.Name = "LBxx121"
        Me.LBxx121.Size = New System.Drawing.Size(22, 20)
        Me.LBxx121.TabIndex = 882
        Me.LBxx121.Text = "⠁"
        Me.LBxx121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx120
        '
        Me.LBxx120.AutoSize = True
        Me.LBxx120.BackColor = System.Drawing.Color.RoyalBlue
        Me.LBxx120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx120.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx120.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx120.Location = New System.Drawing.Point(147, 1876)
        Me.LBxx120.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx120.Name = "LBxx120"
        Me.LBxx120.Size = New System.Drawing.Size(22, 20)
        Me.LBxx120.TabIndex = 881
        Me.LBxx120.Text = "⠚"
        Me.LBxx120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx119
        '
        Me.LBxx119.AutoSize = True
        Me.LBxx119.BackColor = System.Drawing.Color.Khaki
        Me.LBxx119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx119.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx119.Location = New System.Drawing.Point(354, 1834)
        Me.LBxx119.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx119.Name = "LBxx119"
        Me.LBxx119.Size = New System.Drawing.Size(22, 20)
        Me.LBxx119.TabIndex = 872
        Me.LBxx119.Text = "ط"
        Me.LBxx119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx118
        '
        Me.LBxx118.AutoSize = True
        Me.LBxx118.BackColor = System.Drawing.Color.Khaki
        Me.LBxx118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx118.Location = New System.Drawing.Point(331, 1834)
        Me.LBxx118.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx118.Name = "LBxx118"
        Me.LBxx118.Size = New System.Drawing.Size(22, 20)
        Me.LBxx118.TabIndex = 871
        Me.LBxx118.Text = "ح"
        Me.LBxx118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx117
        '
        Me.LBxx117.AutoSize = True
        Me.LBxx117.BackColor = System.Drawing.Color.Khaki
        Me.LBxx117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx117.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx117.Location = New System.Drawing.Point(308, 1834)
        Me.LBxx117.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx117.Name = "LBxx117"
        Me.LBxx117.Size = New System.Drawing.Size(22, 20)
        Me.LBxx117.TabIndex = 870
        Me.LBxx117.Text = "ز"
        Me.LBxx117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx116
        '
        Me.LBxx116.AutoSize = True
        Me.LBxx116.BackColor = System.Drawing.Color.Khaki
        Me.LBxx116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx116.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx116.Location = New System.Drawing.Point(285, 1834)
        Me.LBxx116.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx116.Name = "LBxx116"
        Me.LBxx116.Size = New System.Drawing.Size(22, 20)
        Me.LBxx116.TabIndex = 869
        Me.LBxx116.Text = "و"
        Me.LBxx116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx115
        '
        Me.LBxx115.AutoSize = True
        Me.LBxx115.BackColor = System.Drawing.Color.Khaki
        Me.LBxx115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx115.Location = New System.Drawing.Point(262, 1834)
        Me.LBxx115.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx115.Name = "LBxx115"
        Me.LBxx115.Size = New System.Drawing.Size(22, 20)
        Me.LBxx115.TabIndex = 868
        Me.LBxx115.Text = "ه"
        Me.LBxx115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx114
        '
        Me.LBxx114.AutoSize = True
        Me.LBxx114.BackColor = System.Drawing.Color.Khaki
        Me.LBxx114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx114.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx114.Location = New System.Drawing.Point(239, 1834)
        Me.LBxx114.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx114.Name = "LBxx114"
        Me.LBxx114.Size = New System.Drawing.Size(22, 20)
        Me.LBxx114.TabIndex = 867
        Me.LBxx114.Text = "د"
        Me.LBxx114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx113
        '
        Me.LBxx113.AutoSize = True
        Me.LBxx113.BackColor = System.Drawing.Color.Khaki
        Me.LBxx113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx113.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx113.Location = New System.Drawing.Point(216, 1834)
        Me.LBxx113.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx113.Name = "LBxx113"
        Me.LBxx113.Size = New System.Drawing.Size(22, 20)
        Me.LBxx113.TabIndex = 866
        Me.LBxx113.Text = "ج"
        Me.LBxx113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx112
        '
        Me.LBxx112.AutoSize = True
        Me.LBxx112.BackColor = System.Drawing.Color.Khaki
        Me.LBxx112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx112.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx112.Location = New System.Drawing.Point(193, 1834)
        Me.LBxx112.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx112.Name = "LBxx112"
        Me.LBxx112.Size = New System.Drawing.Size(22, 20)
        Me.LBxx112.TabIndex = 865
        Me.LBxx112.Text = "ب"
        Me.LBxx112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx111
        '
        Me.LBxx111.AutoSize = True
        Me.LBxx111.BackColor = System.Drawing.Color.Khaki
        Me.LBxx111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx111.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx111.Location = New System.Drawing.Point(170, 1834)
        Me.LBxx111.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx111.Name = "LBxx111"
        Me.LBxx111.Size = New System.Drawing.Size(22, 20)
        Me.LBxx111.TabIndex = 864
        Me.LBxx111.Text = "ا"
        Me.LBxx111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx110
        '
        Me.LBxx110.AutoSize = True
        Me.LBxx110.BackColor = System.Drawing.Color.Khaki
        Me.LBxx110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx110.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx110.Location = New System.Drawing.Point(147, 1834)
        Me.LBxx110.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx110.Name = "LBxx110"
        Me.LBxx110.Size = New System.Drawing.Size(22, 20)
        Me.LBxx110.TabIndex = 863
        Me.LBxx110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx109
        '
        Me.LBxx109.AutoSize = True
        Me.LBxx109.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx109.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx109.Location = New System.Drawing.Point(354, 1813)
        Me.LBxx109.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx109.Name = "LBxx109"
        Me.LBxx109.Size = New System.Drawing.Size(22, 20)
        Me.LBxx109.TabIndex = 862
        Me.LBxx109.Text = "ט"
        Me.LBxx109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx108
        '
        Me.LBxx108.AutoSize = True
        Me.LBxx108.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx108.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx108.Location = New System.Drawing.Point(331, 1813)
        Me.LBxx108.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx108.Name = "LBxx108"
        Me.LBxx108.Size = New System.Drawing.Size(22, 20)
        Me.LBxx108.TabIndex = 861
        Me.LBxx108.Text = "ח"
        Me.LBxx108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx107
        '
        Me.LBxx107.AutoSize = True
        Me.LBxx107.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx107.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx107.Location = New System.Drawing.Point(308, 1813)
        Me.LBxx107.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx107.Name = "LBxx107"
        Me.LBxx107.Size = New System.Drawing.Size(22, 20)
        Me.LBxx107.TabIndex = 860
        Me.LBxx107.Text = "ז"
        Me.LBxx107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx106
        '
        Me.LBxx106.AutoSize = True
        Me.LBxx106.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx106.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx106.Location = New System.Drawing.Point(285, 1813)
        Me.LBxx106.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx106.Name = "LBxx106"
        Me.LBxx106.Size = New System.Drawing.Size(22, 20)
        Me.LBxx106.TabIndex = 859
        Me.LBxx106.Text = "ו"
        Me.LBxx106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx105
        '
        Me.LBxx105.AutoSize = True
        Me.LBxx105.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx105.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx105.Location = New System.Drawing.Point(262, 1813)
        Me.LBxx105.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx105.Name = "LBxx105"
        Me.LBxx105.Size = New System.Drawing.Size(22, 20)
        Me.LBxx105.TabIndex = 858
        Me.LBxx105.Text = "ה"
        Me.LBxx105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx104
        '
        Me.LBxx104.AutoSize = True
        Me.LBxx104.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx104.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx104.Location = New System.Drawing.Point(239, 1813)
        Me.LBxx104.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx104.Name = "LBxx104"
        Me.LBxx104.Size = New System.Drawing.Size(22, 20)
        Me.LBxx104.TabIndex = 856
        Me.LBxx104.Text = "ד"
        Me.LBxx104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx103
        '
        Me.LBxx103.AutoSize = True
        Me.LBxx103.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx103.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx103.Location = New System.Drawing.Point(216, 1813)
        Me.LBxx103.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx103.Name = "LBxx103"
        Me.LBxx103.Size = New System.Drawing.Size(22, 20)
        Me.LBxx103.TabIndex = 855
        Me.LBxx103.Text = "ג"
        Me.LBxx103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx102
        '
        Me.LBxx102.AutoSize = True
        Me.LBxx102.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx102.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx102.Location = New System.Drawing.Point(193, 1813)
        Me.LBxx102.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx102.Name = "LBxx102"
        Me.LBxx102.Size = New System.Drawing.Size(22, 20)
        Me.LBxx102.TabIndex = 854
        Me.LBxx102.Text = "ב"
        Me.LBxx102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx101
        '
        Me.LBxx101.AutoSize = True
        Me.LBxx101.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx101.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx101.Location = New System.Drawing.Point(170, 1813)
        Me.LBxx101.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx101.Name = "LBxx101"
        Me.LBxx101.Size = New System.Drawing.Size(22, 20)
        Me.LBxx101.TabIndex = 853
        Me.LBxx101.Text = "א"
        Me.LBxx101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx100
        '
        Me.LBxx100.AutoSize = True
        Me.LBxx100.BackColor = System.Drawing.Color.YellowGreen
        Me.LBxx100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx100.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx100.Location = New System.Drawing.Point(147, 1813)
        Me.LBxx100.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx100.Name = "LBxx100"
        Me.LBxx100.Size = New System.Drawing.Size(22, 20)
        Me.LBxx100.TabIndex = 852
        Me.LBxx100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx099
        '
        Me.LBxx099.AutoSize = True
        Me.LBxx099.BackColor = System.Drawing.Color.Peru
        Me.LBxx099.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx099.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx099.Location = New System.Drawing.Point(354, 1792)
        Me.LBxx099.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx099.Name = "LBxx099"
        Me.LBxx099.Size = New System.Drawing.Size(22, 20)
        Me.LBxx099.TabIndex = 851
        Me.LBxx099.Text = "፱"
        Me.LBxx099.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx098
        '
        Me.LBxx098.AutoSize = True
        Me.LBxx098.BackColor = System.Drawing.Color.Peru
        Me.LBxx098.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx098.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx098.Location = New System.Drawing.Point(331, 1792)
        Me.LBxx098.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx098.Name = "LBxx098"
        Me.LBxx098.Size = New System.Drawing.Size(22, 20)
        Me.LBxx098.TabIndex = 850
        Me.LBxx098.Text = "፰"
        Me.LBxx098.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx097
        '
        Me.LBxx097.AutoSize = True
        Me.LBxx097.BackColor = System.Drawing.Color.Peru
        Me.LBxx097.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx097.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx097.Location = New System.Drawing.Point(308, 1792)
        Me.LBxx097.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx097.Name = "LBxx097"
        Me.LBxx097.Size = New System.Drawing.Size(22, 20)
        Me.LBxx097.TabIndex = 849
        Me.LBxx097.Text = "፯"
        Me.LBxx097.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx096
        '
        Me.LBxx096.AutoSize = True
        Me.LBxx096.BackColor = System.Drawing.Color.Peru
        Me.LBxx096.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx096.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx096.Location = New System.Drawing.Point(285, 1792)
        Me.LBxx096.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx096.Name = "LBxx096"
        Me.LBxx096.Size = New System.Drawing.Size(22, 20)
        Me.LBxx096.TabIndex = 848
        Me.LBxx096.Text = "፮"
        Me.LBxx096.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx095
        '
        Me.LBxx095.AutoSize = True
        Me.LBxx095.BackColor = System.Drawing.Color.Peru
        Me.LBxx095.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx095.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx095.Location = New System.Drawing.Point(262, 1792)
        Me.LBxx095.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx095.Name = "LBxx095"
        Me.LBxx095.Size = New System.Drawing.Size(22, 20)
        Me.LBxx095.TabIndex = 847
        Me.LBxx095.Text = "፭"
        Me.LBxx095.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx094
        '
        Me.LBxx094.AutoSize = True
        Me.LBxx094.BackColor = System.Drawing.Color.Peru
        Me.LBxx094.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx094.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx094.Location = New System.Drawing.Point(239, 1792)
        Me.LBxx094.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx094.Name = "LBxx094"
        Me.LBxx094.Size = New System.Drawing.Size(22, 20)
        Me.LBxx094.TabIndex = 846
        Me.LBxx094.Text = "፬"
        Me.LBxx094.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx093
        '
        Me.LBxx093.AutoSize = True
        Me.LBxx093.BackColor = System.Drawing.Color.Peru
        Me.LBxx093.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx093.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx093.Location = New System.Drawing.Point(216, 1792)
        Me.LBxx093.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx093.Name = "LBxx093"
        Me.LBxx093.Size = New System.Drawing.Size(22, 20)
        Me.LBxx093.TabIndex = 845
        Me.LBxx093.Text = "፫"
        Me.LBxx093.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx092
        '
        Me.LBxx092.AutoSize = True
        Me.LBxx092.BackColor = System.Drawing.Color.Peru
        Me.LBxx092.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx092.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx092.Location = New System.Drawing.Point(193, 1792)
        Me.LBxx092.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx092.Name = "LBxx092"
        Me.LBxx092.Size = New System.Drawing.Size(22, 20)
        Me.LBxx092.TabIndex = 844
        Me.LBxx092.Text = "፪"
        Me.LBxx092.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx091
        '
        Me.LBxx091.AutoSize = True
        Me.LBxx091.BackColor = System.Drawing.Color.Peru
        Me.LBxx091.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx091.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx091.Location = New System.Drawing.Point(170, 1792)
        Me.LBxx091.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx091.Name = "LBxx091"
        Me.LBxx091.Size = New System.Drawing.Size(22, 20)
        Me.LBxx091.TabIndex = 843
        Me.LBxx091.Text = "፩"
        Me.LBxx091.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx090
        '
        Me.LBxx090.AutoSize = True
        Me.LBxx090.BackColor = System.Drawing.Color.Peru
        Me.LBxx090.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx090.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx090.Location = New System.Drawing.Point(147, 1792)
        Me.LBxx090.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx090.Name = "LBxx090"
        Me.LBxx090.Size = New System.Drawing.Size(22, 20)
        Me.LBxx090.TabIndex = 842
        Me.LBxx090.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx089
        '
        Me.LBxx089.AutoSize = True
        Me.LBxx089.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx089.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx089.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx089.Location = New System.Drawing.Point(354, 1708)
        Me.LBxx089.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx089.Name = "LBxx089"
        Me.LBxx089.Size = New System.Drawing.Size(22, 20)
        Me.LBxx089.TabIndex = 841
        Me.LBxx089.Text = "Ѳ"
        Me.LBxx089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx088
        '
        Me.LBxx088.AutoSize = True
        Me.LBxx088.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx088.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx088.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx088.Location = New System.Drawing.Point(331, 1708)
        Me.LBxx088.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx088.Name = "LBxx088"
        Me.LBxx088.Size = New System.Drawing.Size(22, 20)
        Me.LBxx088.TabIndex = 840
        Me.LBxx088.Text = "И"
        Me.LBxx088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx087
        '
        Me.LBxx087.AutoSize = True
        Me.LBxx087.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx087.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx087.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx087.Location = New System.Drawing.Point(308, 1708)
        Me.LBxx087.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx087.Name = "LBxx087"
        Me.LBxx087.Size = New System.Drawing.Size(22, 20)
        Me.LBxx087.TabIndex = 839
        Me.LBxx087.Text = "З"
        Me.LBxx087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx086
        '
        Me.LBxx086.AutoSize = True
        Me.LBxx086.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx086.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx086.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx086.Location = New System.Drawing.Point(285, 1708)
        Me.LBxx086.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx086.Name = "LBxx086"
        Me.LBxx086.Size = New System.Drawing.Size(22, 20)
        Me.LBxx086.TabIndex = 838
        Me.LBxx086.Text = "Ѕ"
        Me.LBxx086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx085
        '
        Me.LBxx085.AutoSize = True
        Me.LBxx085.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx085.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx085.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx085.Location = New System.Drawing.Point(262, 1708)
    End Sub

End Class
