Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        '
        'LBxL114
        '
        Me.LBxL114.Location = New System.Drawing.Point(239, 127)
        Me.LBxL114.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL114.Name = "LBxL114"
        Me.LBxL114.Size = New System.Drawing.Size(22, 20)
        Me.LBxL114.TabIndex = 251
        Me.LBxL114.Text = "४"
        Me.LBxL114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL115
        '
        Me.LBxL115.AutoSize = True
        Me.LBxL115.BackColor = System.Drawing.Color.Yellow
        Me.LBxL115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL115.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL115.Location = New System.Drawing.Point(262, 127)
        Me.LBxL115.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL115.Name = "LBxL115"
        Me.LBxL115.Size = New System.Drawing.Size(22, 20)
        Me.LBxL115.TabIndex = 250
        Me.LBxL115.Text = "५"
        Me.LBxL115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL116
        '
        Me.LBxL116.AutoSize = True
        Me.LBxL116.BackColor = System.Drawing.Color.Yellow
        Me.LBxL116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL116.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL116.Location = New System.Drawing.Point(285, 127)
        Me.LBxL116.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL116.Name = "LBxL116"
        Me.LBxL116.Size = New System.Drawing.Size(22, 20)
        Me.LBxL116.TabIndex = 249
        Me.LBxL116.Text = "६"
        Me.LBxL116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL117
        '
        Me.LBxL117.AutoSize = True
        Me.LBxL117.BackColor = System.Drawing.Color.Yellow
        Me.LBxL117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL117.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL117.Location = New System.Drawing.Point(308, 127)
        Me.LBxL117.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL117.Name = "LBxL117"
        Me.LBxL117.Size = New System.Drawing.Size(22, 20)
        Me.LBxL117.TabIndex = 248
        Me.LBxL117.Text = "७"
        Me.LBxL117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL118
        '
        Me.LBxL118.AutoSize = True
        Me.LBxL118.BackColor = System.Drawing.Color.Yellow
        Me.LBxL118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL118.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL118.Location = New System.Drawing.Point(331, 127)
        Me.LBxL118.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL118.Name = "LBxL118"
        Me.LBxL118.Size = New System.Drawing.Size(22, 20)
        Me.LBxL118.TabIndex = 247
        Me.LBxL118.Text = "८"
        Me.LBxL118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL119
        '
        Me.LBxL119.AutoSize = True
        Me.LBxL119.BackColor = System.Drawing.Color.Yellow
        Me.LBxL119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL119.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL119.Location = New System.Drawing.Point(354, 127)
        Me.LBxL119.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL119.Name = "LBxL119"
        Me.LBxL119.Size = New System.Drawing.Size(22, 20)
        Me.LBxL119.TabIndex = 246
        Me.LBxL119.Text = "९"
        Me.LBxL119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL100
        '
        Me.LBxL100.AutoSize = True
        Me.LBxL100.BackColor = System.Drawing.Color.Orange
        Me.LBxL100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL100.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL100.Location = New System.Drawing.Point(147, 652)
        Me.LBxL100.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL100.Name = "LBxL100"
        Me.LBxL100.Size = New System.Drawing.Size(22, 20)
        Me.LBxL100.TabIndex = 245
        Me.LBxL100.Text = "༠"
        Me.LBxL100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL101
        '
        Me.LBxL101.AutoSize = True
        Me.LBxL101.BackColor = System.Drawing.Color.Orange
        Me.LBxL101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL101.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL101.Location = New System.Drawing.Point(170, 652)
        Me.LBxL101.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL101.Name = "LBxL101"
        Me.LBxL101.Size = New System.Drawing.Size(22, 20)
        Me.LBxL101.TabIndex = 244
        Me.LBxL101.Text = "༡"
        Me.LBxL101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL102
        '
        Me.LBxL102.AutoSize = True
        Me.LBxL102.BackColor = System.Drawing.Color.Orange
        Me.LBxL102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL102.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL102.Location = New System.Drawing.Point(193, 652)
        Me.LBxL102.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL102.Name = "LBxL102"
        Me.LBxL102.Size = New System.Drawing.Size(22, 20)
        Me.LBxL102.TabIndex = 243
        Me.LBxL102.Text = "༢"
        Me.LBxL102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL103
        '
        Me.LBxL103.AutoSize = True
        Me.LBxL103.BackColor = System.Drawing.Color.Orange
        Me.LBxL103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL103.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL103.Location = New System.Drawing.Point(216, 652)
        Me.LBxL103.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL103.Name = "LBxL103"
        Me.LBxL103.Size = New System.Drawing.Size(22, 20)
        Me.LBxL103.TabIndex = 242
        Me.LBxL103.Text = "༣"
        Me.LBxL103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL104
        '
        Me.LBxL104.AutoSize = True
        Me.LBxL104.BackColor = System.Drawing.Color.Orange
        Me.LBxL104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL104.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL104.Location = New System.Drawing.Point(239, 652)
        Me.LBxL104.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL104.Name = "LBxL104"
        Me.LBxL104.Size = New System.Drawing.Size(22, 20)
        Me.LBxL104.TabIndex = 241
        Me.LBxL104.Text = "༤"
        Me.LBxL104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL105
        '
        Me.LBxL105.AutoSize = True
        Me.LBxL105.BackColor = System.Drawing.Color.Orange
        Me.LBxL105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL105.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL105.Location = New System.Drawing.Point(262, 652)
        Me.LBxL105.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL105.Name = "LBxL105"
        Me.LBxL105.Size = New System.Drawing.Size(22, 20)
        Me.LBxL105.TabIndex = 240
        Me.LBxL105.Text = "༥"
        Me.LBxL105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL106
        '
        Me.LBxL106.AutoSize = True
        Me.LBxL106.BackColor = System.Drawing.Color.Orange
        Me.LBxL106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL106.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL106.Location = New System.Drawing.Point(285, 652)
        Me.LBxL106.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL106.Name = "LBxL106"
        Me.LBxL106.Size = New System.Drawing.Size(22, 20)
        Me.LBxL106.TabIndex = 239
        Me.LBxL106.Text = "༦"
        Me.LBxL106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL107
        '
        Me.LBxL107.AutoSize = True
        Me.LBxL107.BackColor = System.Drawing.Color.Orange
        Me.LBxL107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL107.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL107.Location = New System.Drawing.Point(308, 652)
        Me.LBxL107.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL107.Name = "LBxL107"
        Me.LBxL107.Size = New System.Drawing.Size(22, 20)
        Me.LBxL107.TabIndex = 238
        Me.LBxL107.Text = "༧"
        Me.LBxL107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL108
        '
        Me.LBxL108.AutoSize = True
        Me.LBxL108.BackColor = System.Drawing.Color.Orange
        Me.LBxL108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL108.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL108.Location = New System.Drawing.Point(331, 652)
        Me.LBxL108.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL108.Name = "LBxL108"
        Me.LBxL108.Size = New System.Drawing.Size(22, 20)
        Me.LBxL108.TabIndex = 237
        Me.LBxL108.Text = "༨"
        Me.LBxL108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL109
        '
        Me.LBxL109.AutoSize = True
        Me.LBxL109.BackColor = System.Drawing.Color.Orange
        Me.LBxL109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL109.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!)
        Me.LBxL109.Location = New System.Drawing.Point(354, 652)
        Me.LBxL109.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL109.Name = "LBxL109"
        Me.LBxL109.Size = New System.Drawing.Size(22, 20)
        Me.LBxL109.TabIndex = 236
        Me.LBxL109.Text = "༩"
        Me.LBxL109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL090
        '
        Me.LBxL090.AutoSize = True
        Me.LBxL090.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL090.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL090.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL090.Location = New System.Drawing.Point(147, 358)
        Me.LBxL090.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL090.Name = "LBxL090"
        Me.LBxL090.Size = New System.Drawing.Size(22, 20)
        Me.LBxL090.TabIndex = 235
        Me.LBxL090.Text = "௦"
        Me.LBxL090.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL091
        '
        Me.LBxL091.AutoSize = True
        Me.LBxL091.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL091.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL091.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL091.Location = New System.Drawing.Point(170, 358)
        Me.LBxL091.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL091.Name = "LBxL091"
        Me.LBxL091.Size = New System.Drawing.Size(22, 20)
        Me.LBxL091.TabIndex = 234
        Me.LBxL091.Text = "௧"
        Me.LBxL091.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL092
        '
        Me.LBxL092.AutoSize = True
        Me.LBxL092.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL092.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL092.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL092.Location = New System.Drawing.Point(193, 358)
        Me.LBxL092.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL092.Name = "LBxL092"
        Me.LBxL092.Size = New System.Drawing.Size(22, 20)
        Me.LBxL092.TabIndex = 233
        Me.LBxL092.Text = "௨"
        Me.LBxL092.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL093
        '
        Me.LBxL093.AutoSize = True
        Me.LBxL093.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL093.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL093.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL093.Location = New System.Drawing.Point(216, 358)
        Me.LBxL093.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL093.Name = "LBxL093"
        Me.LBxL093.Size = New System.Drawing.Size(22, 20)
        Me.LBxL093.TabIndex = 232
        Me.LBxL093.Text = "௩"
        Me.LBxL093.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL094
        '
        Me.LBxL094.AutoSize = True
        Me.LBxL094.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL094.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL094.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL094.Location = New System.Drawing.Point(239, 358)
        Me.LBxL094.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL094.Name = "LBxL094"
        Me.LBxL094.Size = New System.Drawing.Size(22, 20)
        Me.LBxL094.TabIndex = 231
        Me.LBxL094.Text = "௪"
        Me.LBxL094.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL095
        '
        Me.LBxL095.AutoSize = True
        Me.LBxL095.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL095.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL095.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL095.Location = New System.Drawing.Point(262, 358)
        Me.LBxL095.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL095.Name = "LBxL095"
        Me.LBxL095.Size = New System.Drawing.Size(22, 20)
        Me.LBxL095.TabIndex = 230
        Me.LBxL095.Text = "௫"
        Me.LBxL095.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL096
        '
        Me.LBxL096.AutoSize = True
        Me.LBxL096.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL096.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL096.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL096.Location = New System.Drawing.Point(285, 358)
        Me.LBxL096.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL096.Name = "LBxL096"
        Me.LBxL096.Size = New System.Drawing.Size(22, 20)
        Me.LBxL096.TabIndex = 229
        Me.LBxL096.Text = "௬"
        Me.LBxL096.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL097
        '
        Me.LBxL097.AutoSize = True
        Me.LBxL097.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL097.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL097.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL097.Location = New System.Drawing.Point(308, 358)
        Me.LBxL097.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL097.Name = "LBxL097"
        Me.LBxL097.Size = New System.Drawing.Size(22, 20)
        Me.LBxL097.TabIndex = 228
        Me.LBxL097.Text = "௭"
        Me.LBxL097.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL098
        '
        Me.LBxL098.AutoSize = True
        Me.LBxL098.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL098.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL098.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL098.Location = New System.Drawing.Point(331, 358)
        Me.LBxL098.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL098.Name = "LBxL098"
        Me.LBxL098.Size = New System.Drawing.Size(22, 20)
        Me.LBxL098.TabIndex = 227
        Me.LBxL098.Text = "௮"
        Me.LBxL098.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL099
        '
        Me.LBxL099.AutoSize = True
        Me.LBxL099.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL099.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL099.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL099.Location = New System.Drawing.Point(354, 358)
        Me.LBxL099.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL099.Name = "LBxL099"
        Me.LBxL099.Size = New System.Drawing.Size(22, 20)
        Me.LBxL099.TabIndex = 226
        Me.LBxL099.Text = "௯"
        Me.LBxL099.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL080
        '
        Me.LBxL080.AutoSize = True
        Me.LBxL080.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL080.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL080.Location = New System.Drawing.Point(147, 547)
        Me.LBxL080.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL080.Name = "LBxL080"
        Me.LBxL080.Size = New System.Drawing.Size(22, 20)
        Me.LBxL080.TabIndex = 225
        Me.LBxL080.Text = "๐"
        Me.LBxL080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL081
        '
        Me.LBxL081.AutoSize = True
        Me.LBxL081.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL081.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL081.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL081.Location = New System.Drawing.Point(170, 547)
        Me.LBxL081.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL081.Name = "LBxL081"
        Me.LBxL081.Size = New System.Drawing.Size(22, 20)
        Me.LBxL081.TabIndex = 224
        Me.LBxL081.Text = "๑"
        Me.LBxL081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL082
        '
        Me.LBxL082.AutoSize = True
        Me.LBxL082.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL082.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL082.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL082.Location = New System.Drawing.Point(193, 547)
        Me.LBxL082.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL082.Name = "LBxL082"
        Me.LBxL082.Size = New System.Drawing.Size(22, 20)
        Me.LBxL082.TabIndex = 223
        Me.LBxL082.Text = "๒"
        Me.LBxL082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL083
        '
        Me.LBxL083.AutoSize = True
        Me.LBxL083.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL083.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL083.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL083.Location = New System.Drawing.Point(216, 547)
        Me.LBxL083.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL083.Name = "LBxL083"
        Me.LBxL083.Size = New System.Drawing.Size(22, 20)
        Me.LBxL083.TabIndex = 222
        Me.LBxL083.Text = "๓"
        Me.LBxL083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL084
        '
        Me.LBxL084.AutoSize = True
        Me.LBxL084.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL084.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL084.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL084.Location = New System.Drawing.Point(239, 547)
        Me.LBxL084.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL084.Name = "LBxL084"
        Me.LBxL084.Size = New System.Drawing.Size(22, 20)
        Me.LBxL084.TabIndex = 221
        Me.LBxL084.Text = "๔"
        Me.LBxL084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL085
        '
        Me.LBxL085.AutoSize = True
        Me.LBxL085.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL085.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL085.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL085.Location = New System.Drawing.Point(262, 547)
        Me.LBxL085.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL085.Name = "LBxL085"
        Me.LBxL085.Size = New System.Drawing.Size(22, 20)
        Me.LBxL085.TabIndex = 220
        Me.LBxL085.Text = "๕"
        Me.LBxL085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL086
        '
        Me.LBxL086.AutoSize = True
        Me.LBxL086.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL086.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL086.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL086.Location = New System.Drawing.Point(285, 547)
        Me.LBxL086.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL086.Name = "LBxL086"
        Me.LBxL086.Size = New System.Drawing.Size(22, 20)
        Me.LBxL086.TabIndex = 219
        Me.LBxL086.Text = "๖"
        Me.LBxL086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL087
        '
        Me.LBxL087.AutoSize = True
        Me.LBxL087.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL087.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL087.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL087.Location = New System.Drawing.Point(308, 547)
        Me.LBxL087.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL087.Name = "LBxL087"
        Me.LBxL087.Size = New System.Drawing.Size(22, 20)
        Me.LBxL087.TabIndex = 218
        Me.LBxL087.Text = "๗"
        Me.LBxL087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL088
        '
        Me.LBxL088.AutoSize = True
        Me.LBxL088.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL088.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL088.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL088.Location = New System.Drawing.Point(331, 547)
        Me.LBxL088.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL088.Name = "LBxL088"
        Me.LBxL088.Size = New System.Drawing.Size(22, 20)
        Me.LBxL088.TabIndex = 217
        Me.LBxL088.Text = "๘"
        Me.LBxL088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL089
        '
        Me.LBxL089.AutoSize = True
        Me.LBxL089.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL089.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL089.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!)
        Me.LBxL089.Location = New System.Drawing.Point(354, 547)
        Me.LBxL089.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL089.Name = "LBxL089"
        Me.LBxL089.Size = New System.Drawing.Size(22, 20)
        Me.LBxL089.TabIndex = 216
        Me.LBxL089.Text = "๙"
        Me.LBxL089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL280
        '
        Me.LBxL280.AutoSize = True
        Me.LBxL280.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL280.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL280.Location = New System.Drawing.Point(147, 463)
        Me.LBxL280.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL280.Name = "LBxL280"
        Me.LBxL280.Size = New System.Drawing.Size(22, 20)
        Me.LBxL280.TabIndex = 215
        Me.LBxL280.Text = "᧐"
        Me.LBxL280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL281
        '
        Me.LBxL281.AutoSize = True
        Me.LBxL281.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL281.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL281.Location = New System.Drawing.Point(170, 463)
        Me.LBxL281.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL281.Name = "LBxL281"
        Me.LBxL281.Size = New System.Drawing.Size(22, 20)
        Me.LBxL281.TabIndex = 214
        Me.LBxL281.Text = "᧑"
        Me.LBxL281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL282
        '
        Me.LBxL282.AutoSize = True
        Me.LBxL282.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL282.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL282.Location = New System.Drawing.Point(193, 463)
        Me.LBxL282.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL282.Name = "LBxL282"
        Me.LBxL282.Size = New System.Drawing.Size(22, 20)
        Me.LBxL282.TabIndex = 213
        Me.LBxL282.Text = "᧒"
        Me.LBxL282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL283
        '
        Me.LBxL283.AutoSize = True
        Me.LBxL283.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL283.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL283.Location = New System.Drawing.Point(216, 463)
        Me.LBxL283.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL283.Name = "LBxL283"
        Me.LBxL283.Size = New System.Drawing.Size(22, 20)
        Me.LBxL283.TabIndex = 212
        Me.LBxL283.Text = "᧓"
        Me.LBxL283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL284
        '
        Me.LBxL284.AutoSize = True
        Me.LBxL284.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL284.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL284.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL284.Location = New System.Drawing.Point(239, 463)
        Me.LBxL284.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL284.Name = "LBxL284"
        Me.LBxL284.Size = New System.Drawing.Size(22, 20)
        Me.LBxL284.TabIndex = 211
        Me.LBxL284.Text = "᧔"
        Me.LBxL284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL285
        '
        Me.LBxL285.AutoSize = True
        Me.LBxL285.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL285.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL285.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL285.Location = New System.Drawing.Point(262, 463)
        Me.LBxL285.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL285.Name = "LBxL285"
        Me.LBxL285.Size = New System.Drawing.Size(22, 20)
        Me.LBxL285.TabIndex = 210
        Me.LBxL285.Text = "᧕"
        Me.LBxL285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL286
        '
        Me.LBxL286.AutoSize = True
        Me.LBxL286.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL286.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL286.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL286.Location = New System.Drawing.Point(285, 463)
        Me.LBxL286.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL286.Name = "LBxL286"
        Me.LBxL286.Size = New System.Drawing.Size(22, 20)
        Me.LBxL286.TabIndex = 209
        Me.LBxL286.Text = "᧖" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LBxL286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL287
        '
        Me.LBxL287.AutoSize = True
        Me.LBxL287.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL287.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL287.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL287.Location = New System.Drawing.Point(308, 463)
        Me.LBxL287.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL287.Name = "LBxL287"
        Me.LBxL287.Size = New System.Drawing.Size(22, 20)
        Me.LBxL287.TabIndex = 208
        Me.LBxL287.Text = "᧗"
        Me.LBxL287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL288
        '
        Me.LBxL288.AutoSize = True
        Me.LBxL288.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL288.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL288.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL288.Location = New System.Drawing.Point(331, 463)
        Me.LBxL288.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL288.Name = "LBxL288"
        Me.LBxL288.Size = New System.Drawing.Size(22, 20)
        Me.LBxL288.TabIndex = 207
        Me.LBxL288.Text = "᧘"
        Me.LBxL288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL289
        '
        Me.LBxL289.AutoSize = True
        Me.LBxL289.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL289.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL289.Font = New System.Drawing.Font("Noto Sans New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL289.Location = New System.Drawing.Point(354, 463)
        Me.LBxL289.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL289.Name = "LBxL289"
        Me.LBxL289.Size = New System.Drawing.Size(22, 20)
        Me.LBxL289.TabIndex = 206
        Me.LBxL289.Text = "᧙"
        Me.LBxL289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL070
        '
        Me.LBxL070.AutoSize = True
        Me.LBxL070.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL070.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL070.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL070.Location = New System.Drawing.Point(147, 148)
        Me.LBxL070.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL070.Name = "LBxL070"
        Me.LBxL070.Size = New System.Drawing.Size(22, 20)
        Me.LBxL070.TabIndex = 205
        Me.LBxL070.Text = "੦"
        Me.LBxL070.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL071
        '
        Me.LBxL071.AutoSize = True
        Me.LBxL071.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL071.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL071.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL071.Location = New System.Drawing.Point(170, 148)
        Me.LBxL071.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL071.Name = "LBxL071"
        Me.LBxL071.Size = New System.Drawing.Size(22, 20)
        Me.LBxL071.TabIndex = 204
        Me.LBxL071.Text = "੧"
        Me.LBxL071.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL072
        '
        Me.LBxL072.AutoSize = True
        Me.LBxL072.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL072.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL072.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL072.Location = New System.Drawing.Point(193, 148)
        Me.LBxL072.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL072.Name = "LBxL072"
        Me.LBxL072.Size = New System.Drawing.Size(22, 20)
        Me.LBxL072.TabIndex = 203
        Me.LBxL072.Text = "੨"
        Me.LBxL072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL073
        '
        Me.LBxL073.AutoSize = True
        Me.LBxL073.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL073.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL073.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL073.Location = New System.Drawing.Point(216, 148)
        Me.LBxL073.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL073.Name = "LBxL073"
        Me.LBxL073.Size = New System.Drawing.Size(22, 20)
        Me.LBxL073.TabIndex = 202
        Me.LBxL073.Text = "੩"
        Me.LBxL073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL074
        '
        Me.LBxL074.AutoSize = True
        Me.LBxL074.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL074.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL074.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL074.Location = New System.Drawing.Point(239, 148)
        Me.LBxL074.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL074.Name = "LBxL074"
        Me.LBxL074.Size = New System.Drawing.Size(22, 20)
        Me.LBxL074.TabIndex = 201
        Me.LBxL074.Text = "੪"
        Me.LBxL074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL075
        '
        Me.LBxL075.AutoSize = True
        Me.LBxL075.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL075.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL075.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL075.Location = New System.Drawing.Point(262, 148)
        Me.LBxL075.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL075.Name = "LBxL075"
        Me.LBxL075.Size = New System.Drawing.Size(22, 20)
        Me.LBxL075.TabIndex = 200
        Me.LBxL075.Text = "੫"
        Me.LBxL075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL076
        '
        Me.LBxL076.AutoSize = True
        Me.LBxL076.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL076.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL076.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL076.Location = New System.Drawing.Point(285, 148)
        Me.LBxL076.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL076.Name = "LBxL076"
        Me.LBxL076.Size = New System.Drawing.Size(22, 20)
        Me.LBxL076.TabIndex = 199
        Me.LBxL076.Text = "੬"
        Me.LBxL076.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL077
        '
        Me.LBxL077.AutoSize = True
        Me.LBxL077.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL077.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL077.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL077.Location = New System.Drawing.Point(308, 148)
        Me.LBxL077.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL077.Name = "LBxL077"
        Me.LBxL077.Size = New System.Drawing.Size(22, 20)
        Me.LBxL077.TabIndex = 198
        Me.LBxL077.Text = "੭"
        Me.LBxL077.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL078
        '
        Me.LBxL078.AutoSize = True
        Me.LBxL078.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL078.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL078.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL078.Location = New System.Drawing.Point(331, 148)
        Me.LBxL078.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL078.Name = "LBxL078"
        Me.LBxL078.Size = New System.Drawing.Size(22, 20)
        Me.LBxL078.TabIndex = 197
        Me.LBxL078.Text = "੮"
        Me.LBxL078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL079
        '
        Me.LBxL079.AutoSize = True
        Me.LBxL079.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL079.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL079.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL079.Location = New System.Drawing.Point(354, 148)
        Me.LBxL079.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL079.Name = "LBxL079"
        Me.LBxL079.Size = New System.Drawing.Size(22, 20)
        Me.LBxL079.TabIndex = 196
        Me.LBxL079.Text = "੯"
        Me.LBxL079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL060
        '
        Me.LBxL060.AutoSize = True
        Me.LBxL060.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL060.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL060.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL060.Location = New System.Drawing.Point(147, 568)
        Me.LBxL060.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL060.Name = "LBxL060"
        Me.LBxL060.Size = New System.Drawing.Size(22, 20)
        Me.LBxL060.TabIndex = 195
        Me.LBxL060.Text = "០"
        Me.LBxL060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL061
        '
        Me.LBxL061.AutoSize = True
        Me.LBxL061.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL061.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL061.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL061.Location = New System.Drawing.Point(170, 568)
        Me.LBxL061.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL061.Name = "LBxL061"
        Me.LBxL061.Size = New System.Drawing.Size(22, 20)
        Me.LBxL061.TabIndex = 194
        Me.LBxL061.Text = "១"
        Me.LBxL061.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL062
        '
        Me.LBxL062.AutoSize = True
        Me.LBxL062.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL062.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL062.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL062.Location = New System.Drawing.Point(193, 568)
        Me.LBxL062.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL062.Name = "LBxL062"
        Me.LBxL062.Size = New System.Drawing.Size(22, 20)
        Me.LBxL062.TabIndex = 193
        Me.LBxL062.Text = "២"
        Me.LBxL062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL063
        '
        Me.LBxL063.AutoSize = True
        Me.LBxL063.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL063.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL063.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL063.Location = New System.Drawing.Point(216, 568)
        Me.LBxL063.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL063.Name = "LBxL063"
        Me.LBxL063.Size = New System.Drawing.Size(22, 20)
        Me.LBxL063.TabIndex = 192
        Me.LBxL063.Text = "៣"
        Me.LBxL063.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL064
        '
        Me.LBxL064.AutoSize = True
        Me.LBxL064.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL064.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL064.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL064.Location = New System.Drawing.Point(239, 568)
        Me.LBxL064.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL064.Name = "LBxL064"
        Me.LBxL064.Size = New System.Drawing.Size(22, 20)
        Me.LBxL064.TabIndex = 191
        Me.LBxL064.Text = "៤"
        Me.LBxL064.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL065
        '
        Me.LBxL065.AutoSize = True
        Me.LBxL065.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL065.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL065.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL065.Location = New System.Drawing.Point(262, 568)
        Me.LBxL065.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL065.Name = "LBxL065"
        Me.LBxL065.Size = New System.Drawing.Size(22, 20)
        Me.LBxL065.TabIndex = 190
        Me.LBxL065.Text = "៥"
        Me.LBxL065.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL066
        '
        Me.LBxL066.AutoSize = True
        Me.LBxL066.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL066.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL066.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL066.Location = New System.Drawing.Point(285, 568)
        Me.LBxL066.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL066.Name = "LBxL066"
        Me.LBxL066.Size = New System.Drawing.Size(22, 20)
        Me.LBxL066.TabIndex = 189
        Me.LBxL066.Text = "៦"
        Me.LBxL066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL067
        '
        Me.LBxL067.AutoSize = True
        Me.LBxL067.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL067.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL067.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL067.Location = New System.Drawing.Point(308, 568)
        Me.LBxL067.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL067.Name = "LBxL067"
        Me.LBxL067.Size = New System.Drawing.Size(22, 20)
        Me.LBxL067.TabIndex = 188
        Me.LBxL067.Text = "៧"
        Me.LBxL067.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL068
        '
        Me.LBxL068.AutoSize = True
        Me.LBxL068.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL068.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL068.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL068.Location = New System.Drawing.Point(331, 568)
        Me.LBxL068.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL068.Name = "LBxL068"
        Me.LBxL068.Size = New System.Drawing.Size(22, 20)
        Me.LBxL068.TabIndex = 187
        Me.LBxL068.Text = "៨"
        Me.LBxL068.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL069
        '
        Me.LBxL069.AutoSize = True
        Me.LBxL069.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL069.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL069.Font = New System.Drawing.Font("Noto Sans Khmer", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL069.Location = New System.Drawing.Point(354, 568)
        Me.LBxL069.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL069.Name = "LBxL069"
        Me.LBxL069.Size = New System.Drawing.Size(22, 20)
        Me.LBxL069.TabIndex = 186
        Me.LBxL069.Text = "៩"
        Me.LBxL069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL050
        '
        Me.LBxL050.AutoSize = True
        Me.LBxL050.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL050.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL050.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL050.Location = New System.Drawing.Point(147, 169)
        Me.LBxL050.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL050.Name = "LBxL050"
        Me.LBxL050.Size = New System.Drawing.Size(22, 20)
        Me.LBxL050.TabIndex = 185
        Me.LBxL050.Text = "૦"
        Me.LBxL050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL051
        '
        Me.LBxL051.AutoSize = True
        Me.LBxL051.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL051.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL051.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL051.Location = New System.Drawing.Point(170, 169)
        Me.LBxL051.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL051.Name = "LBxL051"
        Me.LBxL051.Size = New System.Drawing.Size(22, 20)
        Me.LBxL051.TabIndex = 184
        Me.LBxL051.Text = "૧"
        Me.LBxL051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL052
        '
        Me.LBxL052.AutoSize = True
        Me.LBxL052.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LBxL052.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL052.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL052.Location = New System.Drawing.Point(193, 169)
    End Sub

End Class
