Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'LBxx614
        '
        Me.LBxx614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx613
        '
        Me.LBxx613.AutoSize = True
        Me.LBxx613.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx613.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx613.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx613.Location = New System.Drawing.Point(216, 3220)
        Me.LBxx613.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx613.Name = "LBxx613"
        Me.LBxx613.Size = New System.Drawing.Size(22, 20)
        Me.LBxx613.TabIndex = 1427
        Me.LBxx613.Text = ChrW(&HDB9A) & ChrW(&HDC00)
        Me.LBxx613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx612
        '
        Me.LBxx612.AutoSize = True
        Me.LBxx612.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx612.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx612.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx612.Location = New System.Drawing.Point(193, 3220)
        Me.LBxx612.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx612.Name = "LBxx612"
        Me.LBxx612.Size = New System.Drawing.Size(22, 20)
        Me.LBxx612.TabIndex = 1426
        Me.LBxx612.Text = ChrW(&HDB99) & ChrW(&HDFFF)
        Me.LBxx612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx611
        '
        Me.LBxx611.AutoSize = True
        Me.LBxx611.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx611.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx611.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx611.Location = New System.Drawing.Point(170, 3220)
        Me.LBxx611.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx611.Name = "LBxx611"
        Me.LBxx611.Size = New System.Drawing.Size(22, 20)
        Me.LBxx611.TabIndex = 1425
        Me.LBxx611.Text = ChrW(&HDB99) & ChrW(&HDFFE)
        Me.LBxx611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx610
        '
        Me.LBxx610.AutoSize = True
        Me.LBxx610.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx610.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx610.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx610.Location = New System.Drawing.Point(147, 3220)
        Me.LBxx610.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx610.Name = "LBxx610"
        Me.LBxx610.Size = New System.Drawing.Size(22, 20)
        Me.LBxx610.TabIndex = 1424
        Me.LBxx610.Text = ChrW(&HDB99) & ChrW(&HDFF8)
        Me.LBxx610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx609
        '
        Me.LBxx609.AutoSize = True
        Me.LBxx609.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx609.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx609.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx609.Location = New System.Drawing.Point(354, 3199)
        Me.LBxx609.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx609.Name = "LBxx609"
        Me.LBxx609.Size = New System.Drawing.Size(22, 20)
        Me.LBxx609.TabIndex = 1423
        Me.LBxx609.Text = ChrW(&HDB9A) & ChrW(&HDC08)
        Me.LBxx609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx608
        '
        Me.LBxx608.AutoSize = True
        Me.LBxx608.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx608.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx608.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx608.Location = New System.Drawing.Point(331, 3199)
        Me.LBxx608.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx608.Name = "LBxx608"
        Me.LBxx608.Size = New System.Drawing.Size(22, 20)
        Me.LBxx608.TabIndex = 1422
        Me.LBxx608.Text = ChrW(&HDB9A) & ChrW(&HDC06)
        Me.LBxx608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx607
        '
        Me.LBxx607.AutoSize = True
        Me.LBxx607.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx607.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx607.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx607.Location = New System.Drawing.Point(308, 3199)
        Me.LBxx607.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx607.Name = "LBxx607"
        Me.LBxx607.Size = New System.Drawing.Size(22, 20)
        Me.LBxx607.TabIndex = 1421
        Me.LBxx607.Text = ChrW(&HDB9A) & ChrW(&HDC05)
        Me.LBxx607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx606
        '
        Me.LBxx606.AutoSize = True
        Me.LBxx606.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx606.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx606.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx606.Location = New System.Drawing.Point(285, 3199)
        Me.LBxx606.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx606.Name = "LBxx606"
        Me.LBxx606.Size = New System.Drawing.Size(22, 20)
        Me.LBxx606.TabIndex = 1420
        Me.LBxx606.Text = ChrW(&HDB9A) & ChrW(&HDC04)
        Me.LBxx606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx605
        '
        Me.LBxx605.AutoSize = True
        Me.LBxx605.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx605.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx605.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx605.Location = New System.Drawing.Point(262, 3199)
        Me.LBxx605.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx605.Name = "LBxx605"
        Me.LBxx605.Size = New System.Drawing.Size(22, 20)
        Me.LBxx605.TabIndex = 1419
        Me.LBxx605.Text = ChrW(&HDB9A) & ChrW(&HDC02)
        Me.LBxx605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx604
        '
        Me.LBxx604.AutoSize = True
        Me.LBxx604.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx604.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx604.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx604.Location = New System.Drawing.Point(239, 3199)
        Me.LBxx604.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx604.Name = "LBxx604"
        Me.LBxx604.Size = New System.Drawing.Size(22, 20)
        Me.LBxx604.TabIndex = 1418
        Me.LBxx604.Text = ChrW(&HDB9A) & ChrW(&HDC01)
        Me.LBxx604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx603
        '
        Me.LBxx603.AutoSize = True
        Me.LBxx603.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx603.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx603.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx603.Location = New System.Drawing.Point(216, 3199)
        Me.LBxx603.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx603.Name = "LBxx603"
        Me.LBxx603.Size = New System.Drawing.Size(22, 20)
        Me.LBxx603.TabIndex = 1417
        Me.LBxx603.Text = ChrW(&HDB9A) & ChrW(&HDC00)
        Me.LBxx603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx602
        '
        Me.LBxx602.AutoSize = True
        Me.LBxx602.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx602.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx602.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx602.Location = New System.Drawing.Point(193, 3199)
        Me.LBxx602.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx602.Name = "LBxx602"
        Me.LBxx602.Size = New System.Drawing.Size(22, 20)
        Me.LBxx602.TabIndex = 1416
        Me.LBxx602.Text = ChrW(&HDB99) & ChrW(&HDFFF)
        Me.LBxx602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx601
        '
        Me.LBxx601.AutoSize = True
        Me.LBxx601.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx601.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx601.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx601.Location = New System.Drawing.Point(170, 3199)
        Me.LBxx601.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx601.Name = "LBxx601"
        Me.LBxx601.Size = New System.Drawing.Size(22, 20)
        Me.LBxx601.TabIndex = 1415
        Me.LBxx601.Text = ChrW(&HDB99) & ChrW(&HDFFE)
        Me.LBxx601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx600
        '
        Me.LBxx600.AutoSize = True
        Me.LBxx600.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx600.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx600.Location = New System.Drawing.Point(147, 3199)
        Me.LBxx600.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx600.Name = "LBxx600"
        Me.LBxx600.Size = New System.Drawing.Size(22, 20)
        Me.LBxx600.TabIndex = 1414
        Me.LBxx600.Text = ChrW(&HDB99) & ChrW(&HDFF9)
        Me.LBxx600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx599
        '
        Me.LBxx599.AutoSize = True
        Me.LBxx599.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx599.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx599.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx599.Location = New System.Drawing.Point(354, 3178)
        Me.LBxx599.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx599.Name = "LBxx599"
        Me.LBxx599.Size = New System.Drawing.Size(22, 20)
        Me.LBxx599.TabIndex = 1413
        Me.LBxx599.Text = ChrW(&HDB9A) & ChrW(&HDC2A)
        Me.LBxx599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx598
        '
        Me.LBxx598.AutoSize = True
        Me.LBxx598.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx598.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx598.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx598.Location = New System.Drawing.Point(331, 3178)
        Me.LBxx598.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx598.Name = "LBxx598"
        Me.LBxx598.Size = New System.Drawing.Size(22, 20)
        Me.LBxx598.TabIndex = 1412
        Me.LBxx598.Text = ChrW(&HDB9A) & ChrW(&HDC29)
        Me.LBxx598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx597
        '
        Me.LBxx597.AutoSize = True
        Me.LBxx597.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx597.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx597.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx597.Location = New System.Drawing.Point(308, 3178)
        Me.LBxx597.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx597.Name = "LBxx597"
        Me.LBxx597.Size = New System.Drawing.Size(22, 20)
        Me.LBxx597.TabIndex = 1411
        Me.LBxx597.Text = ChrW(&HDB9A) & ChrW(&HDC28)
        Me.LBxx597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx596
        '
        Me.LBxx596.AutoSize = True
        Me.LBxx596.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx596.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx596.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx596.Location = New System.Drawing.Point(285, 3178)
        Me.LBxx596.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx596.Name = "LBxx596"
        Me.LBxx596.Size = New System.Drawing.Size(22, 20)
        Me.LBxx596.TabIndex = 1410
        Me.LBxx596.Text = ChrW(&HDB9A) & ChrW(&HDC27)
        Me.LBxx596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx595
        '
        Me.LBxx595.AutoSize = True
        Me.LBxx595.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx595.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx595.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx595.Location = New System.Drawing.Point(262, 3178)
        Me.LBxx595.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx595.Name = "LBxx595"
        Me.LBxx595.Size = New System.Drawing.Size(22, 20)
        Me.LBxx595.TabIndex = 1409
        Me.LBxx595.Text = ChrW(&HDB9A) & ChrW(&HDC26)
        Me.LBxx595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx594
        '
        Me.LBxx594.AutoSize = True
        Me.LBxx594.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx594.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx594.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx594.Location = New System.Drawing.Point(239, 3178)
        Me.LBxx594.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx594.Name = "LBxx594"
        Me.LBxx594.Size = New System.Drawing.Size(22, 20)
        Me.LBxx594.TabIndex = 1408
        Me.LBxx594.Text = ChrW(&HDB9A) & ChrW(&HDC25)
        Me.LBxx594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx593
        '
        Me.LBxx593.AutoSize = True
        Me.LBxx593.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx593.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx593.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx593.Location = New System.Drawing.Point(216, 3178)
        Me.LBxx593.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx593.Name = "LBxx593"
        Me.LBxx593.Size = New System.Drawing.Size(22, 20)
        Me.LBxx593.TabIndex = 1407
        Me.LBxx593.Text = ChrW(&HDB9A) & ChrW(&HDC24)
        Me.LBxx593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx592
        '
        Me.LBxx592.AutoSize = True
        Me.LBxx592.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx592.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx592.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx592.Location = New System.Drawing.Point(193, 3178)
        Me.LBxx592.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx592.Name = "LBxx592"
        Me.LBxx592.Size = New System.Drawing.Size(22, 20)
        Me.LBxx592.TabIndex = 1406
        Me.LBxx592.Text = ChrW(&HDB9A) & ChrW(&HDC23)
        Me.LBxx592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx591
        '
        Me.LBxx591.AutoSize = True
        Me.LBxx591.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx591.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx591.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx591.Location = New System.Drawing.Point(170, 3178)
        Me.LBxx591.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx591.Name = "LBxx591"
        Me.LBxx591.Size = New System.Drawing.Size(22, 20)
        Me.LBxx591.TabIndex = 1405
        Me.LBxx591.Text = ChrW(&HDB9A) & ChrW(&HDC22)
        Me.LBxx591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx590
        '
        Me.LBxx590.AutoSize = True
        Me.LBxx590.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx590.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx590.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx590.Location = New System.Drawing.Point(147, 3178)
        Me.LBxx590.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx590.Name = "LBxx590"
        Me.LBxx590.Size = New System.Drawing.Size(22, 20)
        Me.LBxx590.TabIndex = 1404
        Me.LBxx590.Text = ChrW(&HDB99) & ChrW(&HDFF7)
        Me.LBxx590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx589
        '
        Me.LBxx589.AutoSize = True
        Me.LBxx589.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx589.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx589.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx589.Location = New System.Drawing.Point(354, 3157)
        Me.LBxx589.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx589.Name = "LBxx589"
        Me.LBxx589.Size = New System.Drawing.Size(22, 20)
        Me.LBxx589.TabIndex = 1403
        Me.LBxx589.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC3D)
        Me.LBxx589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx588
        '
        Me.LBxx588.AutoSize = True
        Me.LBxx588.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx588.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx588.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx588.Location = New System.Drawing.Point(331, 3157)
        Me.LBxx588.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx588.Name = "LBxx588"
        Me.LBxx588.Size = New System.Drawing.Size(22, 20)
        Me.LBxx588.TabIndex = 1402
        Me.LBxx588.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC3C)
        Me.LBxx588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx587
        '
        Me.LBxx587.AutoSize = True
        Me.LBxx587.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx587.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx587.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx587.Location = New System.Drawing.Point(308, 3157)
        Me.LBxx587.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx587.Name = "LBxx587"
        Me.LBxx587.Size = New System.Drawing.Size(22, 20)
        Me.LBxx587.TabIndex = 1401
        Me.LBxx587.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC3B)
        Me.LBxx587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx586
        '
        Me.LBxx586.AutoSize = True
        Me.LBxx586.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx586.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx586.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx586.Location = New System.Drawing.Point(285, 3157)
        Me.LBxx586.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx586.Name = "LBxx586"
        Me.LBxx586.Size = New System.Drawing.Size(22, 20)
        Me.LBxx586.TabIndex = 1400
        Me.LBxx586.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC3A)
        Me.LBxx586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx585
        '
        Me.LBxx585.AutoSize = True
        Me.LBxx585.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx585.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx585.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx585.Location = New System.Drawing.Point(262, 3157)
        Me.LBxx585.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx585.Name = "LBxx585"
        Me.LBxx585.Size = New System.Drawing.Size(22, 20)
        Me.LBxx585.TabIndex = 1399
        Me.LBxx585.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC39)
        Me.LBxx585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx584
        '
        Me.LBxx584.AutoSize = True
        Me.LBxx584.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx584.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx584.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx584.Location = New System.Drawing.Point(239, 3157)
        Me.LBxx584.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx584.Name = "LBxx584"
        Me.LBxx584.Size = New System.Drawing.Size(22, 20)
        Me.LBxx584.TabIndex = 1398
        Me.LBxx584.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC38)
        Me.LBxx584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx583
        '
        Me.LBxx583.AutoSize = True
        Me.LBxx583.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx583.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx583.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx583.Location = New System.Drawing.Point(216, 3157)
        Me.LBxx583.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx583.Name = "LBxx583"
        Me.LBxx583.Size = New System.Drawing.Size(22, 20)
        Me.LBxx583.TabIndex = 1397
        Me.LBxx583.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC37)
        Me.LBxx583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx582
        '
        Me.LBxx582.AutoSize = True
        Me.LBxx582.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx582.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx582.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx582.Location = New System.Drawing.Point(193, 3157)
        Me.LBxx582.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx582.Name = "LBxx582"
        Me.LBxx582.Size = New System.Drawing.Size(22, 20)
        Me.LBxx582.TabIndex = 1396
        Me.LBxx582.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC36)
        Me.LBxx582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx581
        '
        Me.LBxx581.AutoSize = True
        Me.LBxx581.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx581.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx581.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx581.Location = New System.Drawing.Point(170, 3157)
        Me.LBxx581.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx581.Name = "LBxx581"
        Me.LBxx581.Size = New System.Drawing.Size(22, 20)
        Me.LBxx581.TabIndex = 1395
        Me.LBxx581.Text = ChrW(&H3000) & ChrW(&HDB9A) & ChrW(&HDC35)
        Me.LBxx581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx580
        '
        Me.LBxx580.AutoSize = True
        Me.LBxx580.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx580.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx580.Font = New System.Drawing.Font("Maya", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx580.Location = New System.Drawing.Point(147, 3157)
        Me.LBxx580.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx580.Name = "LBxx580"
        Me.LBxx580.Size = New System.Drawing.Size(22, 20)
        Me.LBxx580.TabIndex = 1394
        Me.LBxx580.Text = ChrW(&H3000) & ChrW(&HDB99) & ChrW(&HDFFC)
        Me.LBxx580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx579
        '
        Me.LBxx579.AutoSize = True
        Me.LBxx579.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx579.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx579.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx579.Location = New System.Drawing.Point(354, 3346)
        Me.LBxx579.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx579.Name = "LBxx579"
        Me.LBxx579.Size = New System.Drawing.Size(22, 20)
        Me.LBxx579.TabIndex = 1393
        Me.LBxx579.Text = ChrW(&HE2C3)
        Me.LBxx579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx578
        '
        Me.LBxx578.AutoSize = True
        Me.LBxx578.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx578.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx578.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx578.Location = New System.Drawing.Point(331, 3346)
        Me.LBxx578.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx578.Name = "LBxx578"
        Me.LBxx578.Size = New System.Drawing.Size(22, 20)
        Me.LBxx578.TabIndex = 1392
        Me.LBxx578.Text = ChrW(&HE2C2)
        Me.LBxx578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx577
        '
        Me.LBxx577.AutoSize = True
        Me.LBxx577.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx577.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx577.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx577.Location = New System.Drawing.Point(308, 3346)
        Me.LBxx577.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx577.Name = "LBxx577"
        Me.LBxx577.Size = New System.Drawing.Size(22, 20)
        Me.LBxx577.TabIndex = 1391
        Me.LBxx577.Text = ChrW(&HE2C1)
        Me.LBxx577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx576
        '
        Me.LBxx576.AutoSize = True
        Me.LBxx576.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx576.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx576.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx576.Location = New System.Drawing.Point(285, 3346)
        Me.LBxx576.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx576.Name = "LBxx576"
        Me.LBxx576.Size = New System.Drawing.Size(22, 20)
        Me.LBxx576.TabIndex = 1390
        Me.LBxx576.Text = ChrW(&HE2C0)
        Me.LBxx576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx575
        '
        Me.LBxx575.AutoSize = True
        Me.LBxx575.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx575.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx575.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx575.Location = New System.Drawing.Point(262, 3346)
        Me.LBxx575.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx575.Name = "LBxx575"
        Me.LBxx575.Size = New System.Drawing.Size(22, 20)
        Me.LBxx575.TabIndex = 1389
        Me.LBxx575.Text = ChrW(&HE2B4)
        Me.LBxx575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx574
        '
        Me.LBxx574.AutoSize = True
        Me.LBxx574.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx574.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx574.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx574.Location = New System.Drawing.Point(239, 3346)
        Me.LBxx574.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx574.Name = "LBxx574"
        Me.LBxx574.Size = New System.Drawing.Size(22, 20)
        Me.LBxx574.TabIndex = 1388
        Me.LBxx574.Text = ChrW(&HE2B3)
        Me.LBxx574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx573
        '
        Me.LBxx573.AutoSize = True
        Me.LBxx573.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx573.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx573.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx573.Location = New System.Drawing.Point(216, 3346)
        Me.LBxx573.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx573.Name = "LBxx573"
        Me.LBxx573.Size = New System.Drawing.Size(22, 20)
        Me.LBxx573.TabIndex = 1387
        Me.LBxx573.Text = ChrW(&HE2B2)
        Me.LBxx573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx572
        '
        Me.LBxx572.AutoSize = True
        Me.LBxx572.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx572.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx572.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx572.Location = New System.Drawing.Point(193, 3346)
        Me.LBxx572.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx572.Name = "LBxx572"
        Me.LBxx572.Size = New System.Drawing.Size(22, 20)
        Me.LBxx572.TabIndex = 1386
        Me.LBxx572.Text = ChrW(&HE2B1)
        Me.LBxx572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx571
        '
        Me.LBxx571.AutoSize = True
        Me.LBxx571.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx571.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx571.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx571.Location = New System.Drawing.Point(170, 3346)
        Me.LBxx571.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx571.Name = "LBxx571"
        Me.LBxx571.Size = New System.Drawing.Size(22, 20)
        Me.LBxx571.TabIndex = 1385
        Me.LBxx571.Text = ChrW(&HE2B0)
        Me.LBxx571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx570
        '
        Me.LBxx570.AutoSize = True
        Me.LBxx570.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx570.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx570.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx570.Location = New System.Drawing.Point(147, 3346)
        Me.LBxx570.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx570.Name = "LBxx570"
        Me.LBxx570.Size = New System.Drawing.Size(22, 20)
        Me.LBxx570.TabIndex = 1384
        Me.LBxx570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx569
        '
        Me.LBxx569.AutoSize = True
        Me.LBxx569.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx569.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx569.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx569.Location = New System.Drawing.Point(354, 3325)
        Me.LBxx569.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx569.Name = "LBxx569"
        Me.LBxx569.Size = New System.Drawing.Size(22, 20)
        Me.LBxx569.TabIndex = 1383
        Me.LBxx569.Text = ChrW(&HE293) & ChrW(&HE294)
        Me.LBxx569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx568
        '
        Me.LBxx568.AutoSize = True
        Me.LBxx568.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx568.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx568.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx568.Location = New System.Drawing.Point(331, 3325)
        Me.LBxx568.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx568.Name = "LBxx568"
        Me.LBxx568.Size = New System.Drawing.Size(22, 20)
        Me.LBxx568.TabIndex = 1382
        Me.LBxx568.Text = ChrW(&HE292) & ChrW(&HE294)
        Me.LBxx568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx567
        '
        Me.LBxx567.AutoSize = True
        Me.LBxx567.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx567.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx567.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx567.Location = New System.Drawing.Point(308, 3325)
        Me.LBxx567.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx567.Name = "LBxx567"
        Me.LBxx567.Size = New System.Drawing.Size(22, 20)
        Me.LBxx567.TabIndex = 1381
        Me.LBxx567.Text = ChrW(&HE291) & ChrW(&HE294)
        Me.LBxx567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx566
        '
        Me.LBxx566.AutoSize = True
        Me.LBxx566.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx566.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx566.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx566.Location = New System.Drawing.Point(285, 3325)
        Me.LBxx566.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx566.Name = "LBxx566"
        Me.LBxx566.Size = New System.Drawing.Size(22, 20)
        Me.LBxx566.TabIndex = 1380
        Me.LBxx566.Text = ChrW(&HE290) & ChrW(&HE294)
        Me.LBxx566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx565
        '
        Me.LBxx565.AutoSize = True
        Me.LBxx565.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx565.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx565.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx565.Location = New System.Drawing.Point(262, 3325)
        Me.LBxx565.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx565.Name = "LBxx565"
        Me.LBxx565.Size = New System.Drawing.Size(22, 20)
        Me.LBxx565.TabIndex = 1379
        Me.LBxx565.Text = ChrW(&HE294)
        Me.LBxx565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx564
        '
        Me.LBxx564.AutoSize = True
        Me.LBxx564.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx564.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx564.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx564.Location = New System.Drawing.Point(239, 3325)
        Me.LBxx564.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx564.Name = "LBxx564"
        Me.LBxx564.Size = New System.Drawing.Size(22, 20)
        Me.LBxx564.TabIndex = 1378
        Me.LBxx564.Text = ChrW(&HE293)
        Me.LBxx564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx563
        '
        Me.LBxx563.AutoSize = True
        Me.LBxx563.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx563.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx563.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx563.Location = New System.Drawing.Point(216, 3325)
        Me.LBxx563.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx563.Name = "LBxx563"
        Me.LBxx563.Size = New System.Drawing.Size(22, 20)
        Me.LBxx563.TabIndex = 1377
        Me.LBxx563.Text = ChrW(&HE292)
        Me.LBxx563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx562
        '
        Me.LBxx562.AutoSize = True
        Me.LBxx562.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx562.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx562.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx562.Location = New System.Drawing.Point(193, 3325)
        Me.LBxx562.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx562.Name = "LBxx562"
        Me.LBxx562.Size = New System.Drawing.Size(22, 20)
        Me.LBxx562.TabIndex = 1376
        Me.LBxx562.Text = ChrW(&HE291)
        Me.LBxx562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx561
        '
        Me.LBxx561.AutoSize = True
        Me.LBxx561.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx561.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx561.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx561.Location = New System.Drawing.Point(170, 3325)
        Me.LBxx561.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx561.Name = "LBxx561"
        Me.LBxx561.Size = New System.Drawing.Size(22, 20)
        Me.LBxx561.TabIndex = 1375
        Me.LBxx561.Text = ChrW(&HE290)
        Me.LBxx561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx560
        '
        Me.LBxx560.AutoSize = True
        Me.LBxx560.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx560.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx560.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx560.Location = New System.Drawing.Point(147, 3325)
        Me.LBxx560.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx560.Name = "LBxx560"
        Me.LBxx560.Size = New System.Drawing.Size(22, 20)
        Me.LBxx560.TabIndex = 1374
        Me.LBxx560.Text = ChrW(&HE2A0)
        Me.LBxx560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx558
        '
        Me.LBxx558.AutoSize = True
        Me.LBxx558.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx558.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx558.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx558.Location = New System.Drawing.Point(331, 3304)
        Me.LBxx558.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx558.Name = "LBxx558"
        Me.LBxx558.Size = New System.Drawing.Size(22, 20)
        Me.LBxx558.TabIndex = 1373
        Me.LBxx558.Text = ChrW(&HE282) & ChrW(&HE284)
        Me.LBxx558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx557
        '
        Me.LBxx557.AutoSize = True
        Me.LBxx557.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx557.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx557.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx557.Location = New System.Drawing.Point(308, 3304)
        Me.LBxx557.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx557.Name = "LBxx557"
        Me.LBxx557.Size = New System.Drawing.Size(22, 20)
        Me.LBxx557.TabIndex = 1372
        Me.LBxx557.Text = ChrW(&HE281) & ChrW(&HE284)
        Me.LBxx557.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx556
        '
        Me.LBxx556.AutoSize = True
        Me.LBxx556.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx556.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx556.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx556.Location = New System.Drawing.Point(285, 3304)
        Me.LBxx556.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx556.Name = "LBxx556"
        Me.LBxx556.Size = New System.Drawing.Size(22, 20)
        Me.LBxx556.TabIndex = 1371
        Me.LBxx556.Text = ChrW(&HE280) & ChrW(&HE284)
        Me.LBxx556.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx555
        '
        Me.LBxx555.AutoSize = True
        Me.LBxx555.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx555.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx555.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx555.Location = New System.Drawing.Point(262, 3304)
        Me.LBxx555.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx555.Name = "LBxx555"
        Me.LBxx555.Size = New System.Drawing.Size(22, 20)
        Me.LBxx555.TabIndex = 1370
        Me.LBxx555.Text = ChrW(&HE284)
        Me.LBxx555.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx554
        '
        Me.LBxx554.AutoSize = True
        Me.LBxx554.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx554.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx554.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx554.Location = New System.Drawing.Point(239, 3304)
        Me.LBxx554.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx554.Name = "LBxx554"
        Me.LBxx554.Size = New System.Drawing.Size(22, 20)
        Me.LBxx554.TabIndex = 1369
        Me.LBxx554.Text = ChrW(&HE283)
        Me.LBxx554.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx553
        '
        Me.LBxx553.AutoSize = True
        Me.LBxx553.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx553.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx553.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx553.Location = New System.Drawing.Point(216, 3304)
        Me.LBxx553.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx553.Name = "LBxx553"
        Me.LBxx553.Size = New System.Drawing.Size(22, 20)
        Me.LBxx553.TabIndex = 1368
        Me.LBxx553.Text = ChrW(&HE282)
        Me.LBxx553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx552
        '
        Me.LBxx552.AutoSize = True
        Me.LBxx552.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx552.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx552.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx552.Location = New System.Drawing.Point(193, 3304)
        Me.LBxx552.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx552.Name = "LBxx552"
        Me.LBxx552.Size = New System.Drawing.Size(22, 20)
        Me.LBxx552.TabIndex = 1367
        Me.LBxx552.Text = ChrW(&HE281)
        Me.LBxx552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx551
        '
        Me.LBxx551.AutoSize = True
        Me.LBxx551.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx551.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx551.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx551.Location = New System.Drawing.Point(170, 3304)
        Me.LBxx551.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx551.Name = "LBxx551"
        Me.LBxx551.Size = New System.Drawing.Size(22, 20)
        Me.LBxx551.TabIndex = 1366
        Me.LBxx551.Text = ChrW(&HE280)
        Me.LBxx551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx559
        '
        Me.LBxx559.AutoSize = True
        Me.LBxx559.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx559.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx559.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx559.Location = New System.Drawing.Point(354, 3304)
        Me.LBxx559.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx559.Name = "LBxx559"
        Me.LBxx559.Size = New System.Drawing.Size(22, 20)
        Me.LBxx559.TabIndex = 1365
        Me.LBxx559.Text = ChrW(&HE283) & ChrW(&HE284)
        Me.LBxx559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx550
        '
        Me.LBxx550.AutoSize = True
        Me.LBxx550.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx550.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx550.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx550.Location = New System.Drawing.Point(147, 3304)
        Me.LBxx550.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx550.Name = "LBxx550"
        Me.LBxx550.Size = New System.Drawing.Size(22, 20)
        Me.LBxx550.TabIndex = 1364
        Me.LBxx550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx549
        '
        Me.LBxx549.AutoSize = True
        Me.LBxx549.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx549.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx549.Font = New System.Drawing.Font("DejaVu Sans", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx549.Location = New System.Drawing.Point(354, 3283)
        Me.LBxx549.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx549.Name = "LBxx549"
        Me.LBxx549.Size = New System.Drawing.Size(22, 20)
        Me.LBxx549.TabIndex = 1363
        Me.LBxx549.Text = "𐌠𐌠𐌠𐌠𐌡"
        Me.LBxx549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx548
        '
        Me.LBxx548.AutoSize = True
        Me.LBxx548.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx548.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx548.Font = New System.Drawing.Font("DejaVu Sans", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx548.Location = New System.Drawing.Point(331, 3283)
        Me.LBxx548.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx548.Name = "LBxx548"
        Me.LBxx548.Size = New System.Drawing.Size(22, 20)
        Me.LBxx548.TabIndex = 1362
        Me.LBxx548.Text = "𐌠𐌠𐌠𐌡"
        Me.LBxx548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx547
        '
        Me.LBxx547.AutoSize = True
        Me.LBxx547.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx547.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx547.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
