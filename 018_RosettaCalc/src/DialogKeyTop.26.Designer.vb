Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Me.LBxL166.Size = New System.Drawing.Size(22, 20)
        Me.LBxL166.TabIndex = 329
        Me.LBxL166.Text = "᠖"
        Me.LBxL166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL167
        '
        Me.LBxL167.AutoSize = True
        Me.LBxL167.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL167.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL167.Location = New System.Drawing.Point(308, 673)
        Me.LBxL167.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL167.Name = "LBxL167"
        Me.LBxL167.Size = New System.Drawing.Size(22, 20)
        Me.LBxL167.TabIndex = 328
        Me.LBxL167.Text = "᠗"
        Me.LBxL167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL168
        '
        Me.LBxL168.AutoSize = True
        Me.LBxL168.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL168.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL168.Location = New System.Drawing.Point(331, 673)
        Me.LBxL168.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL168.Name = "LBxL168"
        Me.LBxL168.Size = New System.Drawing.Size(22, 20)
        Me.LBxL168.TabIndex = 327
        Me.LBxL168.Text = "᠘"
        Me.LBxL168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL169
        '
        Me.LBxL169.AutoSize = True
        Me.LBxL169.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL169.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL169.Location = New System.Drawing.Point(354, 673)
        Me.LBxL169.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL169.Name = "LBxL169"
        Me.LBxL169.Size = New System.Drawing.Size(22, 20)
        Me.LBxL169.TabIndex = 326
        Me.LBxL169.Text = "᠙"
        Me.LBxL169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL150
        '
        Me.LBxL150.AutoSize = True
        Me.LBxL150.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL150.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL150.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL150.Location = New System.Drawing.Point(147, 379)
        Me.LBxL150.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL150.Name = "LBxL150"
        Me.LBxL150.Size = New System.Drawing.Size(22, 20)
        Me.LBxL150.TabIndex = 325
        Me.LBxL150.Text = "൦"
        Me.LBxL150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL151
        '
        Me.LBxL151.AutoSize = True
        Me.LBxL151.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL151.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL151.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL151.Location = New System.Drawing.Point(170, 379)
        Me.LBxL151.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL151.Name = "LBxL151"
        Me.LBxL151.Size = New System.Drawing.Size(22, 20)
        Me.LBxL151.TabIndex = 324
        Me.LBxL151.Text = "൧"
        Me.LBxL151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL152
        '
        Me.LBxL152.AutoSize = True
        Me.LBxL152.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL152.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL152.Location = New System.Drawing.Point(193, 379)
        Me.LBxL152.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL152.Name = "LBxL152"
        Me.LBxL152.Size = New System.Drawing.Size(22, 20)
        Me.LBxL152.TabIndex = 323
        Me.LBxL152.Text = "൨"
        Me.LBxL152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL153
        '
        Me.LBxL153.AutoSize = True
        Me.LBxL153.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL153.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL153.Location = New System.Drawing.Point(216, 379)
        Me.LBxL153.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL153.Name = "LBxL153"
        Me.LBxL153.Size = New System.Drawing.Size(22, 20)
        Me.LBxL153.TabIndex = 322
        Me.LBxL153.Text = "൩"
        Me.LBxL153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL154
        '
        Me.LBxL154.AutoSize = True
        Me.LBxL154.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL154.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL154.Location = New System.Drawing.Point(239, 379)
        Me.LBxL154.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL154.Name = "LBxL154"
        Me.LBxL154.Size = New System.Drawing.Size(22, 20)
        Me.LBxL154.TabIndex = 321
        Me.LBxL154.Text = "൪"
        Me.LBxL154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL155
        '
        Me.LBxL155.AutoSize = True
        Me.LBxL155.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL155.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL155.Location = New System.Drawing.Point(262, 379)
        Me.LBxL155.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL155.Name = "LBxL155"
        Me.LBxL155.Size = New System.Drawing.Size(22, 20)
        Me.LBxL155.TabIndex = 320
        Me.LBxL155.Text = "൫"
        Me.LBxL155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL156
        '
        Me.LBxL156.AutoSize = True
        Me.LBxL156.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL156.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL156.Location = New System.Drawing.Point(285, 379)
        Me.LBxL156.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL156.Name = "LBxL156"
        Me.LBxL156.Size = New System.Drawing.Size(22, 20)
        Me.LBxL156.TabIndex = 319
        Me.LBxL156.Text = "൬"
        Me.LBxL156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL157
        '
        Me.LBxL157.AutoSize = True
        Me.LBxL157.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL157.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL157.Location = New System.Drawing.Point(308, 379)
        Me.LBxL157.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL157.Name = "LBxL157"
        Me.LBxL157.Size = New System.Drawing.Size(22, 20)
        Me.LBxL157.TabIndex = 318
        Me.LBxL157.Text = "൭"
        Me.LBxL157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL158
        '
        Me.LBxL158.AutoSize = True
        Me.LBxL158.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL158.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL158.Location = New System.Drawing.Point(331, 379)
        Me.LBxL158.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL158.Name = "LBxL158"
        Me.LBxL158.Size = New System.Drawing.Size(22, 20)
        Me.LBxL158.TabIndex = 317
        Me.LBxL158.Text = "൮"
        Me.LBxL158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL159
        '
        Me.LBxL159.AutoSize = True
        Me.LBxL159.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL159.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL159.Location = New System.Drawing.Point(354, 379)
        Me.LBxL159.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL159.Name = "LBxL159"
        Me.LBxL159.Size = New System.Drawing.Size(22, 20)
        Me.LBxL159.TabIndex = 316
        Me.LBxL159.Text = "൯"
        Me.LBxL159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL140
        '
        Me.LBxL140.AutoSize = True
        Me.LBxL140.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL140.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL140.Location = New System.Drawing.Point(147, 253)
        Me.LBxL140.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL140.Name = "LBxL140"
        Me.LBxL140.Size = New System.Drawing.Size(22, 20)
        Me.LBxL140.TabIndex = 305
        Me.LBxL140.Text = "০"
        Me.LBxL140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL141
        '
        Me.LBxL141.AutoSize = True
        Me.LBxL141.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL141.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL141.Location = New System.Drawing.Point(170, 253)
        Me.LBxL141.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL141.Name = "LBxL141"
        Me.LBxL141.Size = New System.Drawing.Size(22, 20)
        Me.LBxL141.TabIndex = 304
        Me.LBxL141.Text = "১"
        Me.LBxL141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL142
        '
        Me.LBxL142.AutoSize = True
        Me.LBxL142.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL142.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL142.Location = New System.Drawing.Point(193, 253)
        Me.LBxL142.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL142.Name = "LBxL142"
        Me.LBxL142.Size = New System.Drawing.Size(22, 20)
        Me.LBxL142.TabIndex = 303
        Me.LBxL142.Text = "২"
        Me.LBxL142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL143
        '
        Me.LBxL143.AutoSize = True
        Me.LBxL143.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL143.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL143.Location = New System.Drawing.Point(216, 253)
        Me.LBxL143.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL143.Name = "LBxL143"
        Me.LBxL143.Size = New System.Drawing.Size(22, 20)
        Me.LBxL143.TabIndex = 302
        Me.LBxL143.Text = "৩"
        Me.LBxL143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL144
        '
        Me.LBxL144.AutoSize = True
        Me.LBxL144.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL144.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL144.Location = New System.Drawing.Point(239, 253)
        Me.LBxL144.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL144.Name = "LBxL144"
        Me.LBxL144.Size = New System.Drawing.Size(22, 20)
        Me.LBxL144.TabIndex = 301
        Me.LBxL144.Text = "৪"
        Me.LBxL144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL145
        '
        Me.LBxL145.AutoSize = True
        Me.LBxL145.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL145.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL145.Location = New System.Drawing.Point(262, 253)
        Me.LBxL145.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL145.Name = "LBxL145"
        Me.LBxL145.Size = New System.Drawing.Size(22, 20)
        Me.LBxL145.TabIndex = 300
        Me.LBxL145.Text = "৫"
        Me.LBxL145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL146
        '
        Me.LBxL146.AutoSize = True
        Me.LBxL146.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL146.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL146.Location = New System.Drawing.Point(285, 253)
        Me.LBxL146.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL146.Name = "LBxL146"
        Me.LBxL146.Size = New System.Drawing.Size(22, 20)
        Me.LBxL146.TabIndex = 299
        Me.LBxL146.Text = "৬"
        Me.LBxL146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL147
        '
        Me.LBxL147.AutoSize = True
        Me.LBxL147.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL147.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL147.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL147.Location = New System.Drawing.Point(308, 253)
        Me.LBxL147.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL147.Name = "LBxL147"
        Me.LBxL147.Size = New System.Drawing.Size(22, 20)
        Me.LBxL147.TabIndex = 298
        Me.LBxL147.Text = "৭"
        Me.LBxL147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL148
        '
        Me.LBxL148.AutoSize = True
        Me.LBxL148.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL148.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL148.Location = New System.Drawing.Point(331, 253)
        Me.LBxL148.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL148.Name = "LBxL148"
        Me.LBxL148.Size = New System.Drawing.Size(22, 20)
        Me.LBxL148.TabIndex = 297
        Me.LBxL148.Text = "৮"
        Me.LBxL148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL149
        '
        Me.LBxL149.AutoSize = True
        Me.LBxL149.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL149.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL149.Location = New System.Drawing.Point(354, 253)
        Me.LBxL149.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL149.Name = "LBxL149"
        Me.LBxL149.Size = New System.Drawing.Size(22, 20)
        Me.LBxL149.TabIndex = 296
        Me.LBxL149.Text = "৯"
        Me.LBxL149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL130
        '
        Me.LBxL130.AutoSize = True
        Me.LBxL130.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL130.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL130.Location = New System.Drawing.Point(147, 64)
        Me.LBxL130.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL130.Name = "LBxL130"
        Me.LBxL130.Size = New System.Drawing.Size(22, 20)
        Me.LBxL130.TabIndex = 295
        Me.LBxL130.Text = "𑁦"
        Me.LBxL130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL131
        '
        Me.LBxL131.AutoSize = True
        Me.LBxL131.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL131.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL131.Location = New System.Drawing.Point(170, 64)
        Me.LBxL131.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL131.Name = "LBxL131"
        Me.LBxL131.Size = New System.Drawing.Size(22, 20)
        Me.LBxL131.TabIndex = 294
        Me.LBxL131.Text = "𑁧"
        Me.LBxL131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL132
        '
        Me.LBxL132.AutoSize = True
        Me.LBxL132.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL132.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL132.Location = New System.Drawing.Point(193, 64)
        Me.LBxL132.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL132.Name = "LBxL132"
        Me.LBxL132.Size = New System.Drawing.Size(22, 20)
        Me.LBxL132.TabIndex = 293
        Me.LBxL132.Text = "𑁨"
        Me.LBxL132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL133
        '
        Me.LBxL133.AutoSize = True
        Me.LBxL133.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL133.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL133.Location = New System.Drawing.Point(216, 64)
        Me.LBxL133.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL133.Name = "LBxL133"
        Me.LBxL133.Size = New System.Drawing.Size(22, 20)
        Me.LBxL133.TabIndex = 292
        Me.LBxL133.Text = "𑁩"
        Me.LBxL133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL134
        '
        Me.LBxL134.AutoSize = True
        Me.LBxL134.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL134.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL134.Location = New System.Drawing.Point(239, 64)
        Me.LBxL134.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL134.Name = "LBxL134"
        Me.LBxL134.Size = New System.Drawing.Size(22, 20)
        Me.LBxL134.TabIndex = 291
        Me.LBxL134.Text = "𑁪"
        Me.LBxL134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL135
        '
        Me.LBxL135.AutoSize = True
        Me.LBxL135.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL135.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL135.Location = New System.Drawing.Point(262, 64)
        Me.LBxL135.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL135.Name = "LBxL135"
        Me.LBxL135.Size = New System.Drawing.Size(22, 20)
        Me.LBxL135.TabIndex = 290
        Me.LBxL135.Text = "𑁫"
        Me.LBxL135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL136
        '
        Me.LBxL136.AutoSize = True
        Me.LBxL136.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL136.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL136.Location = New System.Drawing.Point(285, 64)
        Me.LBxL136.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL136.Name = "LBxL136"
        Me.LBxL136.Size = New System.Drawing.Size(22, 20)
        Me.LBxL136.TabIndex = 289
        Me.LBxL136.Text = "𑁬"
        Me.LBxL136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL137
        '
        Me.LBxL137.AutoSize = True
        Me.LBxL137.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL137.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL137.Location = New System.Drawing.Point(308, 64)
        Me.LBxL137.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL137.Name = "LBxL137"
        Me.LBxL137.Size = New System.Drawing.Size(22, 20)
        Me.LBxL137.TabIndex = 288
        Me.LBxL137.Text = "𑁭"
        Me.LBxL137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL138
        '
        Me.LBxL138.AutoSize = True
        Me.LBxL138.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL138.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL138.Location = New System.Drawing.Point(331, 64)
        Me.LBxL138.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL138.Name = "LBxL138"
        Me.LBxL138.Size = New System.Drawing.Size(22, 20)
        Me.LBxL138.TabIndex = 287
        Me.LBxL138.Text = "𑁮"
        Me.LBxL138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL139
        '
        Me.LBxL139.AutoSize = True
        Me.LBxL139.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL139.Font = New System.Drawing.Font("Noto Sans Brahmi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL139.Location = New System.Drawing.Point(354, 64)
        Me.LBxL139.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL139.Name = "LBxL139"
        Me.LBxL139.Size = New System.Drawing.Size(22, 20)
        Me.LBxL139.TabIndex = 286
        Me.LBxL139.Text = "𑁯"
        Me.LBxL139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL300
        '
        Me.LBxL300.AutoSize = True
        Me.LBxL300.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL300.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL300.Location = New System.Drawing.Point(147, 442)
        Me.LBxL300.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL300.Name = "LBxL300"
        Me.LBxL300.Size = New System.Drawing.Size(22, 20)
        Me.LBxL300.TabIndex = 285
        Me.LBxL300.Text = "၀"
        Me.LBxL300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL301
        '
        Me.LBxL301.AutoSize = True
        Me.LBxL301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL301.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL301.Location = New System.Drawing.Point(170, 442)
        Me.LBxL301.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL301.Name = "LBxL301"
        Me.LBxL301.Size = New System.Drawing.Size(22, 20)
        Me.LBxL301.TabIndex = 284
        Me.LBxL301.Text = "၁"
        Me.LBxL301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL302
        '
        Me.LBxL302.AutoSize = True
        Me.LBxL302.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL302.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL302.Location = New System.Drawing.Point(193, 442)
        Me.LBxL302.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL302.Name = "LBxL302"
        Me.LBxL302.Size = New System.Drawing.Size(22, 20)
        Me.LBxL302.TabIndex = 283
        Me.LBxL302.Text = "၂"
        Me.LBxL302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL303
        '
        Me.LBxL303.AutoSize = True
        Me.LBxL303.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL303.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL303.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL303.Location = New System.Drawing.Point(216, 442)
        Me.LBxL303.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL303.Name = "LBxL303"
        Me.LBxL303.Size = New System.Drawing.Size(22, 20)
        Me.LBxL303.TabIndex = 282
        Me.LBxL303.Text = "၃"
        Me.LBxL303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL304
        '
        Me.LBxL304.AutoSize = True
        Me.LBxL304.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL304.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL304.Location = New System.Drawing.Point(239, 442)
        Me.LBxL304.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL304.Name = "LBxL304"
        Me.LBxL304.Size = New System.Drawing.Size(22, 20)
        Me.LBxL304.TabIndex = 281
        Me.LBxL304.Text = "၄"
        Me.LBxL304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL305
        '
        Me.LBxL305.AutoSize = True
        Me.LBxL305.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL305.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL305.Location = New System.Drawing.Point(262, 442)
        Me.LBxL305.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL305.Name = "LBxL305"
        Me.LBxL305.Size = New System.Drawing.Size(22, 20)
        Me.LBxL305.TabIndex = 280
        Me.LBxL305.Text = "၅"
        Me.LBxL305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL306
        '
        Me.LBxL306.AutoSize = True
        Me.LBxL306.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL306.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL306.Location = New System.Drawing.Point(285, 442)
        Me.LBxL306.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL306.Name = "LBxL306"
        Me.LBxL306.Size = New System.Drawing.Size(22, 20)
        Me.LBxL306.TabIndex = 279
        Me.LBxL306.Text = "၆"
        Me.LBxL306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL307
        '
        Me.LBxL307.AutoSize = True
        Me.LBxL307.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL307.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL307.Location = New System.Drawing.Point(308, 442)
        Me.LBxL307.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL307.Name = "LBxL307"
        Me.LBxL307.Size = New System.Drawing.Size(22, 20)
        Me.LBxL307.TabIndex = 278
        Me.LBxL307.Text = "၇"
        Me.LBxL307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL308
        '
        Me.LBxL308.AutoSize = True
        Me.LBxL308.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL308.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL308.Location = New System.Drawing.Point(331, 442)
        Me.LBxL308.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL308.Name = "LBxL308"
        Me.LBxL308.Size = New System.Drawing.Size(22, 20)
        Me.LBxL308.TabIndex = 277
        Me.LBxL308.Text = "၈"
        Me.LBxL308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL309
        '
        Me.LBxL309.AutoSize = True
        Me.LBxL309.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.LBxL309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL309.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL309.Location = New System.Drawing.Point(354, 442)
        Me.LBxL309.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL309.Name = "LBxL309"
        Me.LBxL309.Size = New System.Drawing.Size(22, 20)
        Me.LBxL309.TabIndex = 276
        Me.LBxL309.Text = "၉"
        Me.LBxL309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL290
        '
        Me.LBxL290.AutoSize = True
        Me.LBxL290.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL290.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL290.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL290.Location = New System.Drawing.Point(147, 736)
        Me.LBxL290.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL290.Name = "LBxL290"
        Me.LBxL290.Size = New System.Drawing.Size(22, 20)
        Me.LBxL290.TabIndex = 275
        Me.LBxL290.Text = "᭐"
        Me.LBxL290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL291
        '
        Me.LBxL291.AutoSize = True
        Me.LBxL291.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL291.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL291.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL291.Location = New System.Drawing.Point(170, 736)
        Me.LBxL291.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL291.Name = "LBxL291"
        Me.LBxL291.Size = New System.Drawing.Size(22, 20)
        Me.LBxL291.TabIndex = 274
        Me.LBxL291.Text = "᭑"
        Me.LBxL291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL292
        '
        Me.LBxL292.AutoSize = True
        Me.LBxL292.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL292.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL292.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL292.Location = New System.Drawing.Point(193, 736)
        Me.LBxL292.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL292.Name = "LBxL292"
        Me.LBxL292.Size = New System.Drawing.Size(22, 20)
        Me.LBxL292.TabIndex = 273
        Me.LBxL292.Text = "᭒"
        Me.LBxL292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL293
        '
        Me.LBxL293.AutoSize = True
        Me.LBxL293.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL293.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL293.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL293.Location = New System.Drawing.Point(216, 736)
        Me.LBxL293.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL293.Name = "LBxL293"
        Me.LBxL293.Size = New System.Drawing.Size(22, 20)
        Me.LBxL293.TabIndex = 272
        Me.LBxL293.Text = "᭓"
        Me.LBxL293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL294
        '
        Me.LBxL294.AutoSize = True
        Me.LBxL294.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL294.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL294.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL294.Location = New System.Drawing.Point(239, 736)
        Me.LBxL294.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL294.Name = "LBxL294"
        Me.LBxL294.Size = New System.Drawing.Size(22, 20)
        Me.LBxL294.TabIndex = 271
        Me.LBxL294.Text = "᭔"
        Me.LBxL294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL295
        '
        Me.LBxL295.AutoSize = True
        Me.LBxL295.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL295.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL295.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL295.Location = New System.Drawing.Point(262, 736)
        Me.LBxL295.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL295.Name = "LBxL295"
        Me.LBxL295.Size = New System.Drawing.Size(22, 20)
        Me.LBxL295.TabIndex = 270
        Me.LBxL295.Text = "᭕"
        Me.LBxL295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL296
        '
        Me.LBxL296.AutoSize = True
        Me.LBxL296.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL296.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL296.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL296.Location = New System.Drawing.Point(285, 736)
        Me.LBxL296.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL296.Name = "LBxL296"
        Me.LBxL296.Size = New System.Drawing.Size(22, 20)
        Me.LBxL296.TabIndex = 269
        Me.LBxL296.Text = "᭖"
        Me.LBxL296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL297
        '
        Me.LBxL297.AutoSize = True
        Me.LBxL297.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL297.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL297.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL297.Location = New System.Drawing.Point(308, 736)
        Me.LBxL297.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL297.Name = "LBxL297"
        Me.LBxL297.Size = New System.Drawing.Size(22, 20)
        Me.LBxL297.TabIndex = 268
        Me.LBxL297.Text = "᭗"
        Me.LBxL297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL298
        '
        Me.LBxL298.AutoSize = True
        Me.LBxL298.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL298.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL298.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL298.Location = New System.Drawing.Point(331, 736)
        Me.LBxL298.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL298.Name = "LBxL298"
        Me.LBxL298.Size = New System.Drawing.Size(22, 20)
        Me.LBxL298.TabIndex = 267
        Me.LBxL298.Text = "᭘"
        Me.LBxL298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL299
        '
        Me.LBxL299.AutoSize = True
        Me.LBxL299.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL299.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!)
        Me.LBxL299.Location = New System.Drawing.Point(354, 736)
        Me.LBxL299.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL299.Name = "LBxL299"
        Me.LBxL299.Size = New System.Drawing.Size(22, 20)
        Me.LBxL299.TabIndex = 266
        Me.LBxL299.Text = "᭙"
        Me.LBxL299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL120
        '
        Me.LBxL120.AutoSize = True
        Me.LBxL120.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL120.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL120.Location = New System.Drawing.Point(147, 316)
        Me.LBxL120.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL120.Name = "LBxL120"
        Me.LBxL120.Size = New System.Drawing.Size(22, 20)
        Me.LBxL120.TabIndex = 265
        Me.LBxL120.Text = "౦"
        Me.LBxL120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL121
        '
        Me.LBxL121.AutoSize = True
        Me.LBxL121.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL121.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL121.Location = New System.Drawing.Point(170, 316)
        Me.LBxL121.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL121.Name = "LBxL121"
        Me.LBxL121.Size = New System.Drawing.Size(22, 20)
        Me.LBxL121.TabIndex = 264
        Me.LBxL121.Text = "౧"
        Me.LBxL121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL122
        '
        Me.LBxL122.AutoSize = True
        Me.LBxL122.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL122.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL122.Location = New System.Drawing.Point(193, 316)
        Me.LBxL122.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL122.Name = "LBxL122"
        Me.LBxL122.Size = New System.Drawing.Size(22, 20)
        Me.LBxL122.TabIndex = 263
        Me.LBxL122.Text = "౨"
        Me.LBxL122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL123
        '
        Me.LBxL123.AutoSize = True
        Me.LBxL123.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL123.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL123.Location = New System.Drawing.Point(216, 316)
        Me.LBxL123.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL123.Name = "LBxL123"
        Me.LBxL123.Size = New System.Drawing.Size(22, 20)
        Me.LBxL123.TabIndex = 262
        Me.LBxL123.Text = "౩"
        Me.LBxL123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL124
        '
        Me.LBxL124.AutoSize = True
        Me.LBxL124.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL124.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL124.Location = New System.Drawing.Point(239, 316)
        Me.LBxL124.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL124.Name = "LBxL124"
        Me.LBxL124.Size = New System.Drawing.Size(22, 20)
        Me.LBxL124.TabIndex = 261
        Me.LBxL124.Text = "౪"
        Me.LBxL124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL125
        '
        Me.LBxL125.AutoSize = True
        Me.LBxL125.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL125.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL125.Location = New System.Drawing.Point(262, 316)
        Me.LBxL125.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL125.Name = "LBxL125"
        Me.LBxL125.Size = New System.Drawing.Size(22, 20)
        Me.LBxL125.TabIndex = 260
        Me.LBxL125.Text = "౫"
        Me.LBxL125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL126
        '
        Me.LBxL126.AutoSize = True
        Me.LBxL126.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL126.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL126.Location = New System.Drawing.Point(285, 316)
        Me.LBxL126.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL126.Name = "LBxL126"
        Me.LBxL126.Size = New System.Drawing.Size(22, 20)
        Me.LBxL126.TabIndex = 259
        Me.LBxL126.Text = "౬"
        Me.LBxL126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL127
        '
        Me.LBxL127.AutoSize = True
        Me.LBxL127.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL127.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL127.Location = New System.Drawing.Point(308, 316)
        Me.LBxL127.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL127.Name = "LBxL127"
        Me.LBxL127.Size = New System.Drawing.Size(22, 20)
        Me.LBxL127.TabIndex = 258
        Me.LBxL127.Text = "౭"
        Me.LBxL127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL128
        '
        Me.LBxL128.AutoSize = True
        Me.LBxL128.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL128.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL128.Location = New System.Drawing.Point(331, 316)
        Me.LBxL128.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL128.Name = "LBxL128"
        Me.LBxL128.Size = New System.Drawing.Size(22, 20)
        Me.LBxL128.TabIndex = 257
        Me.LBxL128.Text = "౮"
        Me.LBxL128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL129
        '
        Me.LBxL129.AutoSize = True
        Me.LBxL129.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LBxL129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL129.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL129.Location = New System.Drawing.Point(354, 316)
        Me.LBxL129.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL129.Name = "LBxL129"
        Me.LBxL129.Size = New System.Drawing.Size(22, 20)
        Me.LBxL129.TabIndex = 256
        Me.LBxL129.Text = "౯"
        Me.LBxL129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL110
        '
        Me.LBxL110.AutoSize = True
        Me.LBxL110.BackColor = System.Drawing.Color.Yellow
        Me.LBxL110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL110.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL110.Location = New System.Drawing.Point(147, 127)
        Me.LBxL110.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL110.Name = "LBxL110"
        Me.LBxL110.Size = New System.Drawing.Size(22, 20)
        Me.LBxL110.TabIndex = 255
        Me.LBxL110.Text = "०"
        Me.LBxL110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL111
        '
        Me.LBxL111.AutoSize = True
        Me.LBxL111.BackColor = System.Drawing.Color.Yellow
        Me.LBxL111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL111.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL111.Location = New System.Drawing.Point(170, 127)
        Me.LBxL111.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL111.Name = "LBxL111"
        Me.LBxL111.Size = New System.Drawing.Size(22, 20)
        Me.LBxL111.TabIndex = 254
        Me.LBxL111.Text = "१"
        Me.LBxL111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL112
        '
        Me.LBxL112.AutoSize = True
        Me.LBxL112.BackColor = System.Drawing.Color.Yellow
        Me.LBxL112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL112.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL112.Location = New System.Drawing.Point(193, 127)
        Me.LBxL112.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL112.Name = "LBxL112"
        Me.LBxL112.Size = New System.Drawing.Size(22, 20)
        Me.LBxL112.TabIndex = 253
        Me.LBxL112.Text = "२"
        Me.LBxL112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL113
        '
        Me.LBxL113.AutoSize = True
        Me.LBxL113.BackColor = System.Drawing.Color.Yellow
        Me.LBxL113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL113.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL113.Location = New System.Drawing.Point(216, 127)
        Me.LBxL113.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL113.Name = "LBxL113"
        Me.LBxL113.Size = New System.Drawing.Size(22, 20)
        Me.LBxL113.TabIndex = 252
        Me.LBxL113.Text = "३"
        Me.LBxL113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL114
        '
        Me.LBxL114.AutoSize = True
        Me.LBxL114.BackColor = System.Drawing.Color.Yellow
        Me.LBxL114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL114.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
