Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart45()
        '
        'LBxL136
        '
        Me.LBxL136.Location = New System.Drawing.Point(282, 64)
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
        Me.LBxL137.Location = New System.Drawing.Point(305, 64)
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
        Me.LBxL138.Location = New System.Drawing.Point(328, 64)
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
        Me.LBxL139.Location = New System.Drawing.Point(351, 64)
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
        Me.LBxL300.Location = New System.Drawing.Point(144, 442)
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
        Me.LBxL301.Location = New System.Drawing.Point(167, 442)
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
        Me.LBxL302.Location = New System.Drawing.Point(190, 442)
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
        Me.LBxL303.Location = New System.Drawing.Point(213, 442)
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
        Me.LBxL304.Location = New System.Drawing.Point(236, 442)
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
        Me.LBxL305.Location = New System.Drawing.Point(259, 442)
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
        Me.LBxL306.Location = New System.Drawing.Point(282, 442)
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
        Me.LBxL307.Location = New System.Drawing.Point(305, 442)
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
        Me.LBxL308.Location = New System.Drawing.Point(328, 442)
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
        Me.LBxL309.Location = New System.Drawing.Point(351, 442)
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
        Me.LBxL290.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL290.Location = New System.Drawing.Point(144, 736)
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
        Me.LBxL291.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL291.Location = New System.Drawing.Point(167, 736)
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
        Me.LBxL292.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL292.Location = New System.Drawing.Point(190, 736)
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
        Me.LBxL293.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL293.Location = New System.Drawing.Point(213, 736)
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
        Me.LBxL294.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL294.Location = New System.Drawing.Point(236, 736)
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
        Me.LBxL295.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL295.Location = New System.Drawing.Point(259, 736)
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
        Me.LBxL296.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL296.Location = New System.Drawing.Point(282, 736)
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
        Me.LBxL297.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL297.Location = New System.Drawing.Point(305, 736)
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
        Me.LBxL298.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL298.Location = New System.Drawing.Point(328, 736)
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
        Me.LBxL299.Font = New System.Drawing.Font("Noto Sans Balinese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL299.Location = New System.Drawing.Point(351, 736)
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
        Me.LBxL120.Location = New System.Drawing.Point(144, 316)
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
        Me.LBxL121.Location = New System.Drawing.Point(167, 316)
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
        Me.LBxL122.Location = New System.Drawing.Point(190, 316)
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
        Me.LBxL123.Location = New System.Drawing.Point(213, 316)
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
        Me.LBxL124.Location = New System.Drawing.Point(236, 316)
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
        Me.LBxL125.Location = New System.Drawing.Point(259, 316)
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
        Me.LBxL126.Location = New System.Drawing.Point(282, 316)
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
        Me.LBxL127.Location = New System.Drawing.Point(305, 316)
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
        Me.LBxL128.Location = New System.Drawing.Point(328, 316)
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
        Me.LBxL129.Location = New System.Drawing.Point(351, 316)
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
        Me.LBxL110.Location = New System.Drawing.Point(144, 127)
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
        Me.LBxL111.Location = New System.Drawing.Point(167, 127)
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
        Me.LBxL112.Location = New System.Drawing.Point(190, 127)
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
        Me.LBxL113.Location = New System.Drawing.Point(213, 127)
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
        Me.LBxL114.Location = New System.Drawing.Point(236, 127)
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
        Me.LBxL115.Location = New System.Drawing.Point(259, 127)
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
        Me.LBxL116.Location = New System.Drawing.Point(282, 127)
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
        Me.LBxL117.Location = New System.Drawing.Point(305, 127)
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
        Me.LBxL118.Location = New System.Drawing.Point(328, 127)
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
        Me.LBxL119.Location = New System.Drawing.Point(351, 127)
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
        Me.LBxL100.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL100.Location = New System.Drawing.Point(144, 652)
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
        Me.LBxL101.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL101.Location = New System.Drawing.Point(167, 652)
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
        Me.LBxL102.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL102.Location = New System.Drawing.Point(190, 652)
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
        Me.LBxL103.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL103.Location = New System.Drawing.Point(213, 652)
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
        Me.LBxL104.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL104.Location = New System.Drawing.Point(236, 652)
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
        Me.LBxL105.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL105.Location = New System.Drawing.Point(259, 652)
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
        Me.LBxL106.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL106.Location = New System.Drawing.Point(282, 652)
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
        Me.LBxL107.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL107.Location = New System.Drawing.Point(305, 652)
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
        Me.LBxL108.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL108.Location = New System.Drawing.Point(328, 652)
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
        Me.LBxL109.Font = New System.Drawing.Font("Noto Sans Tibetan", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL109.Location = New System.Drawing.Point(351, 652)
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
        Me.LBxL090.Location = New System.Drawing.Point(144, 358)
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
        Me.LBxL091.Location = New System.Drawing.Point(167, 358)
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
        Me.LBxL092.Location = New System.Drawing.Point(190, 358)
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
        Me.LBxL093.Location = New System.Drawing.Point(213, 358)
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
        Me.LBxL094.Location = New System.Drawing.Point(236, 358)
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
        Me.LBxL095.Location = New System.Drawing.Point(259, 358)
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
        Me.LBxL096.Location = New System.Drawing.Point(282, 358)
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
        Me.LBxL097.Location = New System.Drawing.Point(305, 358)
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
        Me.LBxL098.Location = New System.Drawing.Point(328, 358)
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
        Me.LBxL099.Location = New System.Drawing.Point(351, 358)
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
        Me.LBxL080.Font = New System.Drawing.Font("Noto Sans Thai", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL080.Location = New System.Drawing.Point(144, 547)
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
    End Sub
End Class
