Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        '
        'LBxL268
        '
        Me.LBxL268.Location = New System.Drawing.Point(331, 1156)
        Me.LBxL268.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL268.Name = "LBxL268"
        Me.LBxL268.Size = New System.Drawing.Size(22, 20)
        Me.LBxL268.TabIndex = 473
        Me.LBxL268.Text = "𠔭"
        Me.LBxL268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL267
        '
        Me.LBxL267.AutoSize = True
        Me.LBxL267.BackColor = System.Drawing.Color.Gold
        Me.LBxL267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL267.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL267.Location = New System.Drawing.Point(308, 1156)
        Me.LBxL267.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL267.Name = "LBxL267"
        Me.LBxL267.Size = New System.Drawing.Size(22, 20)
        Me.LBxL267.TabIndex = 472
        Me.LBxL267.Text = "𦉱"
        Me.LBxL267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL266
        '
        Me.LBxL266.AutoSize = True
        Me.LBxL266.BackColor = System.Drawing.Color.Gold
        Me.LBxL266.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL266.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL266.Location = New System.Drawing.Point(285, 1156)
        Me.LBxL266.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL266.Name = "LBxL266"
        Me.LBxL266.Size = New System.Drawing.Size(22, 20)
        Me.LBxL266.TabIndex = 471
        Me.LBxL266.Text = "𦒹"
        Me.LBxL266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL265
        '
        Me.LBxL265.AutoSize = True
        Me.LBxL265.BackColor = System.Drawing.Color.Gold
        Me.LBxL265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL265.Location = New System.Drawing.Point(262, 1156)
        Me.LBxL265.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL265.Name = "LBxL265"
        Me.LBxL265.Size = New System.Drawing.Size(22, 20)
        Me.LBxL265.TabIndex = 470
        Me.LBxL265.Text = "𠄼"
        Me.LBxL265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL264
        '
        Me.LBxL264.AutoSize = True
        Me.LBxL264.BackColor = System.Drawing.Color.Gold
        Me.LBxL264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL264.Location = New System.Drawing.Point(239, 1156)
        Me.LBxL264.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL264.Name = "LBxL264"
        Me.LBxL264.Size = New System.Drawing.Size(22, 20)
        Me.LBxL264.TabIndex = 469
        Me.LBxL264.Text = "𦊚"
        Me.LBxL264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL263
        '
        Me.LBxL263.AutoSize = True
        Me.LBxL263.BackColor = System.Drawing.Color.Gold
        Me.LBxL263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL263.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL263.Location = New System.Drawing.Point(216, 1156)
        Me.LBxL263.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL263.Name = "LBxL263"
        Me.LBxL263.Size = New System.Drawing.Size(22, 20)
        Me.LBxL263.TabIndex = 468
        Me.LBxL263.Text = "𠀧"
        Me.LBxL263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL262
        '
        Me.LBxL262.AutoSize = True
        Me.LBxL262.BackColor = System.Drawing.Color.Gold
        Me.LBxL262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL262.Location = New System.Drawing.Point(193, 1156)
        Me.LBxL262.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL262.Name = "LBxL262"
        Me.LBxL262.Size = New System.Drawing.Size(22, 20)
        Me.LBxL262.TabIndex = 467
        Me.LBxL262.Text = "𠄩"
        Me.LBxL262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL261
        '
        Me.LBxL261.AutoSize = True
        Me.LBxL261.BackColor = System.Drawing.Color.Gold
        Me.LBxL261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL261.Location = New System.Drawing.Point(170, 1156)
        Me.LBxL261.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL261.Name = "LBxL261"
        Me.LBxL261.Size = New System.Drawing.Size(22, 20)
        Me.LBxL261.TabIndex = 466
        Me.LBxL261.Text = "𠬠"
        Me.LBxL261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL260
        '
        Me.LBxL260.AutoSize = True
        Me.LBxL260.BackColor = System.Drawing.Color.Gold
        Me.LBxL260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL260.Location = New System.Drawing.Point(147, 1156)
        Me.LBxL260.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL260.Name = "LBxL260"
        Me.LBxL260.Size = New System.Drawing.Size(22, 20)
        Me.LBxL260.TabIndex = 465
        Me.LBxL260.Text = "𥘶"
        Me.LBxL260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL259
        '
        Me.LBxL259.AutoSize = True
        Me.LBxL259.BackColor = System.Drawing.Color.Gold
        Me.LBxL259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL259.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL259.Location = New System.Drawing.Point(354, 1135)
        Me.LBxL259.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL259.Name = "LBxL259"
        Me.LBxL259.Size = New System.Drawing.Size(22, 20)
        Me.LBxL259.TabIndex = 463
        Me.LBxL259.Text = "구"
        Me.LBxL259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL258
        '
        Me.LBxL258.AutoSize = True
        Me.LBxL258.BackColor = System.Drawing.Color.Gold
        Me.LBxL258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL258.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL258.Location = New System.Drawing.Point(331, 1135)
        Me.LBxL258.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL258.Name = "LBxL258"
        Me.LBxL258.Size = New System.Drawing.Size(22, 20)
        Me.LBxL258.TabIndex = 462
        Me.LBxL258.Text = "팔"
        Me.LBxL258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL257
        '
        Me.LBxL257.AutoSize = True
        Me.LBxL257.BackColor = System.Drawing.Color.Gold
        Me.LBxL257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL257.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL257.Location = New System.Drawing.Point(308, 1135)
        Me.LBxL257.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL257.Name = "LBxL257"
        Me.LBxL257.Size = New System.Drawing.Size(22, 20)
        Me.LBxL257.TabIndex = 461
        Me.LBxL257.Text = "칠"
        Me.LBxL257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL256
        '
        Me.LBxL256.AutoSize = True
        Me.LBxL256.BackColor = System.Drawing.Color.Gold
        Me.LBxL256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL256.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL256.Location = New System.Drawing.Point(285, 1135)
        Me.LBxL256.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL256.Name = "LBxL256"
        Me.LBxL256.Size = New System.Drawing.Size(22, 20)
        Me.LBxL256.TabIndex = 460
        Me.LBxL256.Text = "육"
        Me.LBxL256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL255
        '
        Me.LBxL255.AutoSize = True
        Me.LBxL255.BackColor = System.Drawing.Color.Gold
        Me.LBxL255.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL255.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL255.Location = New System.Drawing.Point(262, 1135)
        Me.LBxL255.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL255.Name = "LBxL255"
        Me.LBxL255.Size = New System.Drawing.Size(22, 20)
        Me.LBxL255.TabIndex = 459
        Me.LBxL255.Text = "오"
        Me.LBxL255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL254
        '
        Me.LBxL254.AutoSize = True
        Me.LBxL254.BackColor = System.Drawing.Color.Gold
        Me.LBxL254.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL254.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL254.Location = New System.Drawing.Point(239, 1135)
        Me.LBxL254.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL254.Name = "LBxL254"
        Me.LBxL254.Size = New System.Drawing.Size(22, 20)
        Me.LBxL254.TabIndex = 458
        Me.LBxL254.Text = "사"
        Me.LBxL254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL253
        '
        Me.LBxL253.AutoSize = True
        Me.LBxL253.BackColor = System.Drawing.Color.Gold
        Me.LBxL253.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL253.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL253.Location = New System.Drawing.Point(216, 1135)
        Me.LBxL253.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL253.Name = "LBxL253"
        Me.LBxL253.Size = New System.Drawing.Size(22, 20)
        Me.LBxL253.TabIndex = 457
        Me.LBxL253.Text = "삼"
        Me.LBxL253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL252
        '
        Me.LBxL252.AutoSize = True
        Me.LBxL252.BackColor = System.Drawing.Color.Gold
        Me.LBxL252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL252.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL252.Location = New System.Drawing.Point(193, 1135)
        Me.LBxL252.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL252.Name = "LBxL252"
        Me.LBxL252.Size = New System.Drawing.Size(22, 20)
        Me.LBxL252.TabIndex = 456
        Me.LBxL252.Text = "이"
        Me.LBxL252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL251
        '
        Me.LBxL251.AutoSize = True
        Me.LBxL251.BackColor = System.Drawing.Color.Gold
        Me.LBxL251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL251.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL251.Location = New System.Drawing.Point(170, 1135)
        Me.LBxL251.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL251.Name = "LBxL251"
        Me.LBxL251.Size = New System.Drawing.Size(22, 20)
        Me.LBxL251.TabIndex = 455
        Me.LBxL251.Text = "일"
        Me.LBxL251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL250
        '
        Me.LBxL250.AutoSize = True
        Me.LBxL250.BackColor = System.Drawing.Color.Gold
        Me.LBxL250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL250.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL250.Location = New System.Drawing.Point(147, 1135)
        Me.LBxL250.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL250.Name = "LBxL250"
        Me.LBxL250.Size = New System.Drawing.Size(22, 20)
        Me.LBxL250.TabIndex = 454
        Me.LBxL250.Text = "영"
        Me.LBxL250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL190
        '
        Me.LBxL190.AutoSize = True
        Me.LBxL190.BackColor = System.Drawing.Color.Gold
        Me.LBxL190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL190.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL190.Location = New System.Drawing.Point(147, 1009)
        Me.LBxL190.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL190.Name = "LBxL190"
        Me.LBxL190.Size = New System.Drawing.Size(22, 20)
        Me.LBxL190.TabIndex = 391
        Me.LBxL190.Text = "〇"
        Me.LBxL190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL191
        '
        Me.LBxL191.AutoSize = True
        Me.LBxL191.BackColor = System.Drawing.Color.Gold
        Me.LBxL191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL191.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL191.Location = New System.Drawing.Point(170, 1009)
        Me.LBxL191.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL191.Name = "LBxL191"
        Me.LBxL191.Size = New System.Drawing.Size(22, 20)
        Me.LBxL191.TabIndex = 390
        Me.LBxL191.Text = "一"
        Me.LBxL191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL192
        '
        Me.LBxL192.AutoSize = True
        Me.LBxL192.BackColor = System.Drawing.Color.Gold
        Me.LBxL192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL192.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL192.Location = New System.Drawing.Point(193, 1009)
        Me.LBxL192.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL192.Name = "LBxL192"
        Me.LBxL192.Size = New System.Drawing.Size(22, 20)
        Me.LBxL192.TabIndex = 389
        Me.LBxL192.Text = "二"
        Me.LBxL192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL193
        '
        Me.LBxL193.AutoSize = True
        Me.LBxL193.BackColor = System.Drawing.Color.Gold
        Me.LBxL193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL193.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL193.Location = New System.Drawing.Point(216, 1009)
        Me.LBxL193.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL193.Name = "LBxL193"
        Me.LBxL193.Size = New System.Drawing.Size(22, 20)
        Me.LBxL193.TabIndex = 388
        Me.LBxL193.Text = "三"
        Me.LBxL193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL194
        '
        Me.LBxL194.AutoSize = True
        Me.LBxL194.BackColor = System.Drawing.Color.Gold
        Me.LBxL194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL194.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL194.Location = New System.Drawing.Point(239, 1009)
        Me.LBxL194.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL194.Name = "LBxL194"
        Me.LBxL194.Size = New System.Drawing.Size(22, 20)
        Me.LBxL194.TabIndex = 387
        Me.LBxL194.Text = "四"
        Me.LBxL194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL180
        '
        Me.LBxL180.AutoSize = True
        Me.LBxL180.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL180.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL180.Location = New System.Drawing.Point(147, 799)
        Me.LBxL180.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL180.Name = "LBxL180"
        Me.LBxL180.Size = New System.Drawing.Size(22, 20)
        Me.LBxL180.TabIndex = 375
        Me.LBxL180.Text = "߀"
        Me.LBxL180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL181
        '
        Me.LBxL181.AutoSize = True
        Me.LBxL181.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL181.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL181.Location = New System.Drawing.Point(170, 799)
        Me.LBxL181.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL181.Name = "LBxL181"
        Me.LBxL181.Size = New System.Drawing.Size(22, 20)
        Me.LBxL181.TabIndex = 374
        Me.LBxL181.Text = "߁"
        Me.LBxL181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL182
        '
        Me.LBxL182.AutoSize = True
        Me.LBxL182.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL182.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL182.Location = New System.Drawing.Point(193, 799)
        Me.LBxL182.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL182.Name = "LBxL182"
        Me.LBxL182.Size = New System.Drawing.Size(22, 20)
        Me.LBxL182.TabIndex = 373
        Me.LBxL182.Text = "߂"
        Me.LBxL182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL183
        '
        Me.LBxL183.AutoSize = True
        Me.LBxL183.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL183.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL183.Location = New System.Drawing.Point(216, 799)
        Me.LBxL183.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL183.Name = "LBxL183"
        Me.LBxL183.Size = New System.Drawing.Size(22, 20)
        Me.LBxL183.TabIndex = 372
        Me.LBxL183.Text = "߃"
        Me.LBxL183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL184
        '
        Me.LBxL184.AutoSize = True
        Me.LBxL184.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL184.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL184.Location = New System.Drawing.Point(239, 799)
        Me.LBxL184.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL184.Name = "LBxL184"
        Me.LBxL184.Size = New System.Drawing.Size(22, 20)
        Me.LBxL184.TabIndex = 371
        Me.LBxL184.Text = "߄"
        Me.LBxL184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL185
        '
        Me.LBxL185.AutoSize = True
        Me.LBxL185.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL185.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL185.Location = New System.Drawing.Point(262, 799)
        Me.LBxL185.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL185.Name = "LBxL185"
        Me.LBxL185.Size = New System.Drawing.Size(22, 20)
        Me.LBxL185.TabIndex = 370
        Me.LBxL185.Text = "߅"
        Me.LBxL185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL186
        '
        Me.LBxL186.AutoSize = True
        Me.LBxL186.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL186.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL186.Location = New System.Drawing.Point(285, 799)
        Me.LBxL186.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL186.Name = "LBxL186"
        Me.LBxL186.Size = New System.Drawing.Size(22, 20)
        Me.LBxL186.TabIndex = 369
        Me.LBxL186.Text = "߆"
        Me.LBxL186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL187
        '
        Me.LBxL187.AutoSize = True
        Me.LBxL187.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL187.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL187.Location = New System.Drawing.Point(308, 799)
        Me.LBxL187.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL187.Name = "LBxL187"
        Me.LBxL187.Size = New System.Drawing.Size(22, 20)
        Me.LBxL187.TabIndex = 368
        Me.LBxL187.Text = "߇"
        Me.LBxL187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL188
        '
        Me.LBxL188.AutoSize = True
        Me.LBxL188.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL188.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL188.Location = New System.Drawing.Point(331, 799)
        Me.LBxL188.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL188.Name = "LBxL188"
        Me.LBxL188.Size = New System.Drawing.Size(22, 20)
        Me.LBxL188.TabIndex = 367
        Me.LBxL188.Text = "߈"
        Me.LBxL188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL189
        '
        Me.LBxL189.AutoSize = True
        Me.LBxL189.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL189.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL189.Location = New System.Drawing.Point(354, 799)
        Me.LBxL189.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL189.Name = "LBxL189"
        Me.LBxL189.Size = New System.Drawing.Size(22, 20)
        Me.LBxL189.TabIndex = 366
        Me.LBxL189.Text = "߉"
        Me.LBxL189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL270
        '
        Me.LBxL270.AutoSize = True
        Me.LBxL270.BackColor = System.Drawing.Color.Peru
        Me.LBxL270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL270.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL270.Location = New System.Drawing.Point(147, 757)
        Me.LBxL270.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL270.Name = "LBxL270"
        Me.LBxL270.Size = New System.Drawing.Size(22, 20)
        Me.LBxL270.TabIndex = 365
        Me.LBxL270.Text = "𐒠"
        Me.LBxL270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL271
        '
        Me.LBxL271.AutoSize = True
        Me.LBxL271.BackColor = System.Drawing.Color.Peru
        Me.LBxL271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL271.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL271.Location = New System.Drawing.Point(170, 757)
        Me.LBxL271.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL271.Name = "LBxL271"
        Me.LBxL271.Size = New System.Drawing.Size(22, 20)
        Me.LBxL271.TabIndex = 364
        Me.LBxL271.Text = "𐒡"
        Me.LBxL271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL272
        '
        Me.LBxL272.AutoSize = True
        Me.LBxL272.BackColor = System.Drawing.Color.Peru
        Me.LBxL272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL272.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL272.Location = New System.Drawing.Point(193, 757)
        Me.LBxL272.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL272.Name = "LBxL272"
        Me.LBxL272.Size = New System.Drawing.Size(22, 20)
        Me.LBxL272.TabIndex = 363
        Me.LBxL272.Text = "𐒢"
        Me.LBxL272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL273
        '
        Me.LBxL273.AutoSize = True
        Me.LBxL273.BackColor = System.Drawing.Color.Peru
        Me.LBxL273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL273.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL273.Location = New System.Drawing.Point(216, 757)
        Me.LBxL273.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL273.Name = "LBxL273"
        Me.LBxL273.Size = New System.Drawing.Size(22, 20)
        Me.LBxL273.TabIndex = 362
        Me.LBxL273.Text = "𐒣"
        Me.LBxL273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL274
        '
        Me.LBxL274.AutoSize = True
        Me.LBxL274.BackColor = System.Drawing.Color.Peru
        Me.LBxL274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL274.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL274.Location = New System.Drawing.Point(239, 757)
        Me.LBxL274.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL274.Name = "LBxL274"
        Me.LBxL274.Size = New System.Drawing.Size(22, 20)
        Me.LBxL274.TabIndex = 361
        Me.LBxL274.Text = "𐒤"
        Me.LBxL274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL275
        '
        Me.LBxL275.AutoSize = True
        Me.LBxL275.BackColor = System.Drawing.Color.Peru
        Me.LBxL275.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL275.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL275.Location = New System.Drawing.Point(262, 757)
        Me.LBxL275.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL275.Name = "LBxL275"
        Me.LBxL275.Size = New System.Drawing.Size(22, 20)
        Me.LBxL275.TabIndex = 360
        Me.LBxL275.Text = "𐒥"
        Me.LBxL275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL276
        '
        Me.LBxL276.AutoSize = True
        Me.LBxL276.BackColor = System.Drawing.Color.Peru
        Me.LBxL276.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL276.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL276.Location = New System.Drawing.Point(285, 757)
        Me.LBxL276.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL276.Name = "LBxL276"
        Me.LBxL276.Size = New System.Drawing.Size(22, 20)
        Me.LBxL276.TabIndex = 359
        Me.LBxL276.Text = "𐒦"
        Me.LBxL276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL277
        '
        Me.LBxL277.AutoSize = True
        Me.LBxL277.BackColor = System.Drawing.Color.Peru
        Me.LBxL277.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL277.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL277.Location = New System.Drawing.Point(308, 757)
        Me.LBxL277.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL277.Name = "LBxL277"
        Me.LBxL277.Size = New System.Drawing.Size(22, 20)
        Me.LBxL277.TabIndex = 358
        Me.LBxL277.Text = "𐒧"
        Me.LBxL277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL278
        '
        Me.LBxL278.AutoSize = True
        Me.LBxL278.BackColor = System.Drawing.Color.Peru
        Me.LBxL278.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL278.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL278.Location = New System.Drawing.Point(331, 757)
        Me.LBxL278.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL278.Name = "LBxL278"
        Me.LBxL278.Size = New System.Drawing.Size(22, 20)
        Me.LBxL278.TabIndex = 357
        Me.LBxL278.Text = "𐒨"
        Me.LBxL278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL279
        '
        Me.LBxL279.AutoSize = True
        Me.LBxL279.BackColor = System.Drawing.Color.Peru
        Me.LBxL279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL279.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!)
        Me.LBxL279.Location = New System.Drawing.Point(354, 757)
        Me.LBxL279.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL279.Name = "LBxL279"
        Me.LBxL279.Size = New System.Drawing.Size(22, 20)
        Me.LBxL279.TabIndex = 356
        Me.LBxL279.Text = "𐒩"
        Me.LBxL279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL310
        '
        Me.LBxL310.AutoSize = True
        Me.LBxL310.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL310.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL310.Location = New System.Drawing.Point(147, 610)
        Me.LBxL310.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL310.Name = "LBxL310"
        Me.LBxL310.Size = New System.Drawing.Size(22, 20)
        Me.LBxL310.TabIndex = 355
        Me.LBxL310.Text = "᥆"
        Me.LBxL310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL311
        '
        Me.LBxL311.AutoSize = True
        Me.LBxL311.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL311.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL311.Location = New System.Drawing.Point(170, 610)
        Me.LBxL311.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL311.Name = "LBxL311"
        Me.LBxL311.Size = New System.Drawing.Size(22, 20)
        Me.LBxL311.TabIndex = 354
        Me.LBxL311.Text = "᥇"
        Me.LBxL311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL312
        '
        Me.LBxL312.AutoSize = True
        Me.LBxL312.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL312.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL312.Location = New System.Drawing.Point(193, 610)
        Me.LBxL312.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL312.Name = "LBxL312"
        Me.LBxL312.Size = New System.Drawing.Size(22, 20)
        Me.LBxL312.TabIndex = 353
        Me.LBxL312.Text = "᥈"
        Me.LBxL312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL313
        '
        Me.LBxL313.AutoSize = True
        Me.LBxL313.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL313.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL313.Location = New System.Drawing.Point(216, 610)
        Me.LBxL313.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL313.Name = "LBxL313"
        Me.LBxL313.Size = New System.Drawing.Size(22, 20)
        Me.LBxL313.TabIndex = 352
        Me.LBxL313.Text = "᥉"
        Me.LBxL313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL314
        '
        Me.LBxL314.AutoSize = True
        Me.LBxL314.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL314.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL314.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL314.Location = New System.Drawing.Point(239, 610)
        Me.LBxL314.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL314.Name = "LBxL314"
        Me.LBxL314.Size = New System.Drawing.Size(22, 20)
        Me.LBxL314.TabIndex = 351
        Me.LBxL314.Text = "᥊"
        Me.LBxL314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL315
        '
        Me.LBxL315.AutoSize = True
        Me.LBxL315.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL315.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL315.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL315.Location = New System.Drawing.Point(262, 610)
        Me.LBxL315.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL315.Name = "LBxL315"
        Me.LBxL315.Size = New System.Drawing.Size(22, 20)
        Me.LBxL315.TabIndex = 350
        Me.LBxL315.Text = "᥋"
        Me.LBxL315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL316
        '
        Me.LBxL316.AutoSize = True
        Me.LBxL316.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL316.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL316.Location = New System.Drawing.Point(285, 610)
        Me.LBxL316.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL316.Name = "LBxL316"
        Me.LBxL316.Size = New System.Drawing.Size(22, 20)
        Me.LBxL316.TabIndex = 349
        Me.LBxL316.Text = "᥌"
        Me.LBxL316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL317
        '
        Me.LBxL317.AutoSize = True
        Me.LBxL317.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL317.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL317.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL317.Location = New System.Drawing.Point(308, 610)
        Me.LBxL317.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL317.Name = "LBxL317"
        Me.LBxL317.Size = New System.Drawing.Size(22, 20)
        Me.LBxL317.TabIndex = 348
        Me.LBxL317.Text = "᥍"
        Me.LBxL317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL318
        '
        Me.LBxL318.AutoSize = True
        Me.LBxL318.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL318.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL318.Location = New System.Drawing.Point(331, 610)
        Me.LBxL318.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL318.Name = "LBxL318"
        Me.LBxL318.Size = New System.Drawing.Size(22, 20)
        Me.LBxL318.TabIndex = 347
        Me.LBxL318.Text = "᥎"
        Me.LBxL318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL319
        '
        Me.LBxL319.AutoSize = True
        Me.LBxL319.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxL319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL319.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!)
        Me.LBxL319.Location = New System.Drawing.Point(354, 610)
        Me.LBxL319.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL319.Name = "LBxL319"
        Me.LBxL319.Size = New System.Drawing.Size(22, 20)
        Me.LBxL319.TabIndex = 346
        Me.LBxL319.Text = "᥏"
        Me.LBxL319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL170
        '
        Me.LBxL170.AutoSize = True
        Me.LBxL170.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL170.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL170.Location = New System.Drawing.Point(147, 526)
        Me.LBxL170.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL170.Name = "LBxL170"
        Me.LBxL170.Size = New System.Drawing.Size(22, 20)
        Me.LBxL170.TabIndex = 345
        Me.LBxL170.Text = "໐"
        Me.LBxL170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL171
        '
        Me.LBxL171.AutoSize = True
        Me.LBxL171.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL171.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL171.Location = New System.Drawing.Point(170, 526)
        Me.LBxL171.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL171.Name = "LBxL171"
        Me.LBxL171.Size = New System.Drawing.Size(22, 20)
        Me.LBxL171.TabIndex = 344
        Me.LBxL171.Text = "໑"
        Me.LBxL171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL172
        '
        Me.LBxL172.AutoSize = True
        Me.LBxL172.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL172.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL172.Location = New System.Drawing.Point(193, 526)
        Me.LBxL172.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL172.Name = "LBxL172"
        Me.LBxL172.Size = New System.Drawing.Size(22, 20)
        Me.LBxL172.TabIndex = 343
        Me.LBxL172.Text = "໒"
        Me.LBxL172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL173
        '
        Me.LBxL173.AutoSize = True
        Me.LBxL173.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL173.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL173.Location = New System.Drawing.Point(216, 526)
        Me.LBxL173.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL173.Name = "LBxL173"
        Me.LBxL173.Size = New System.Drawing.Size(22, 20)
        Me.LBxL173.TabIndex = 342
        Me.LBxL173.Text = "໓"
        Me.LBxL173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL174
        '
        Me.LBxL174.AutoSize = True
        Me.LBxL174.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL174.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL174.Location = New System.Drawing.Point(239, 526)
        Me.LBxL174.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL174.Name = "LBxL174"
        Me.LBxL174.Size = New System.Drawing.Size(22, 20)
        Me.LBxL174.TabIndex = 341
        Me.LBxL174.Text = "໔"
        Me.LBxL174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL175
        '
        Me.LBxL175.AutoSize = True
        Me.LBxL175.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL175.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL175.Location = New System.Drawing.Point(262, 526)
        Me.LBxL175.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL175.Name = "LBxL175"
        Me.LBxL175.Size = New System.Drawing.Size(22, 20)
        Me.LBxL175.TabIndex = 340
        Me.LBxL175.Text = "໕"
        Me.LBxL175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL176
        '
        Me.LBxL176.AutoSize = True
        Me.LBxL176.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL176.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL176.Location = New System.Drawing.Point(285, 526)
        Me.LBxL176.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL176.Name = "LBxL176"
        Me.LBxL176.Size = New System.Drawing.Size(22, 20)
        Me.LBxL176.TabIndex = 339
        Me.LBxL176.Text = "໖"
        Me.LBxL176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL177
        '
        Me.LBxL177.AutoSize = True
        Me.LBxL177.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL177.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL177.Location = New System.Drawing.Point(308, 526)
        Me.LBxL177.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL177.Name = "LBxL177"
        Me.LBxL177.Size = New System.Drawing.Size(22, 20)
        Me.LBxL177.TabIndex = 338
        Me.LBxL177.Text = "໗"
        Me.LBxL177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL178
        '
        Me.LBxL178.AutoSize = True
        Me.LBxL178.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL178.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL178.Location = New System.Drawing.Point(331, 526)
        Me.LBxL178.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL178.Name = "LBxL178"
        Me.LBxL178.Size = New System.Drawing.Size(22, 20)
        Me.LBxL178.TabIndex = 337
        Me.LBxL178.Text = "໘"
        Me.LBxL178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL179
        '
        Me.LBxL179.AutoSize = True
        Me.LBxL179.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL179.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!)
        Me.LBxL179.Location = New System.Drawing.Point(354, 526)
        Me.LBxL179.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL179.Name = "LBxL179"
        Me.LBxL179.Size = New System.Drawing.Size(22, 20)
        Me.LBxL179.TabIndex = 336
        Me.LBxL179.Text = "໙"
        Me.LBxL179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL160
        '
        Me.LBxL160.AutoSize = True
        Me.LBxL160.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL160.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL160.Location = New System.Drawing.Point(147, 673)
        Me.LBxL160.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL160.Name = "LBxL160"
        Me.LBxL160.Size = New System.Drawing.Size(22, 20)
        Me.LBxL160.TabIndex = 335
        Me.LBxL160.Text = "᠐"
        Me.LBxL160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL161
        '
        Me.LBxL161.AutoSize = True
        Me.LBxL161.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL161.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL161.Location = New System.Drawing.Point(170, 673)
        Me.LBxL161.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL161.Name = "LBxL161"
        Me.LBxL161.Size = New System.Drawing.Size(22, 20)
        Me.LBxL161.TabIndex = 334
        Me.LBxL161.Text = "᠑"
        Me.LBxL161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL162
        '
        Me.LBxL162.AutoSize = True
        Me.LBxL162.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL162.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL162.Location = New System.Drawing.Point(193, 673)
        Me.LBxL162.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL162.Name = "LBxL162"
        Me.LBxL162.Size = New System.Drawing.Size(22, 20)
        Me.LBxL162.TabIndex = 333
        Me.LBxL162.Text = "᠒"
        Me.LBxL162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL163
        '
        Me.LBxL163.AutoSize = True
        Me.LBxL163.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL163.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL163.Location = New System.Drawing.Point(216, 673)
        Me.LBxL163.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL163.Name = "LBxL163"
        Me.LBxL163.Size = New System.Drawing.Size(22, 20)
        Me.LBxL163.TabIndex = 332
        Me.LBxL163.Text = "᠓"
        Me.LBxL163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL164
        '
        Me.LBxL164.AutoSize = True
        Me.LBxL164.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL164.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL164.Location = New System.Drawing.Point(239, 673)
        Me.LBxL164.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL164.Name = "LBxL164"
        Me.LBxL164.Size = New System.Drawing.Size(22, 20)
        Me.LBxL164.TabIndex = 331
        Me.LBxL164.Text = "᠔"
        Me.LBxL164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL165
        '
        Me.LBxL165.AutoSize = True
        Me.LBxL165.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL165.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL165.Location = New System.Drawing.Point(262, 673)
        Me.LBxL165.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL165.Name = "LBxL165"
        Me.LBxL165.Size = New System.Drawing.Size(22, 20)
        Me.LBxL165.TabIndex = 330
        Me.LBxL165.Text = "᠕"
        Me.LBxL165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL166
        '
        Me.LBxL166.AutoSize = True
        Me.LBxL166.BackColor = System.Drawing.Color.SkyBlue
        Me.LBxL166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL166.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!)
        Me.LBxL166.Location = New System.Drawing.Point(285, 673)
        Me.LBxL166.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL166.Name = "LBxL166"

    End Sub

End Class
