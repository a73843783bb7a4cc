Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart44()
        '
        'LBxL271
        '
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
        Me.LBxL272.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL272.Location = New System.Drawing.Point(190, 757)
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
        Me.LBxL273.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL273.Location = New System.Drawing.Point(213, 757)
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
        Me.LBxL274.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL274.Location = New System.Drawing.Point(236, 757)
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
        Me.LBxL275.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL275.Location = New System.Drawing.Point(259, 757)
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
        Me.LBxL276.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL276.Location = New System.Drawing.Point(282, 757)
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
        Me.LBxL277.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL277.Location = New System.Drawing.Point(305, 757)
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
        Me.LBxL278.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL278.Location = New System.Drawing.Point(328, 757)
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
        Me.LBxL279.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL279.Location = New System.Drawing.Point(351, 757)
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
        Me.LBxL310.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL310.Location = New System.Drawing.Point(144, 610)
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
        Me.LBxL311.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL311.Location = New System.Drawing.Point(167, 610)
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
        Me.LBxL312.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL312.Location = New System.Drawing.Point(190, 610)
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
        Me.LBxL313.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL313.Location = New System.Drawing.Point(213, 610)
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
        Me.LBxL314.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL314.Location = New System.Drawing.Point(236, 610)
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
        Me.LBxL315.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL315.Location = New System.Drawing.Point(259, 610)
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
        Me.LBxL316.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL316.Location = New System.Drawing.Point(282, 610)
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
        Me.LBxL317.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL317.Location = New System.Drawing.Point(305, 610)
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
        Me.LBxL318.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL318.Location = New System.Drawing.Point(328, 610)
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
        Me.LBxL319.Font = New System.Drawing.Font("Noto Sans Limbu", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL319.Location = New System.Drawing.Point(351, 610)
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
        Me.LBxL170.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL170.Location = New System.Drawing.Point(144, 526)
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
        Me.LBxL171.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL171.Location = New System.Drawing.Point(167, 526)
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
        Me.LBxL172.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL172.Location = New System.Drawing.Point(190, 526)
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
        Me.LBxL173.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL173.Location = New System.Drawing.Point(213, 526)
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
        Me.LBxL174.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL174.Location = New System.Drawing.Point(236, 526)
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
        Me.LBxL175.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL175.Location = New System.Drawing.Point(259, 526)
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
        Me.LBxL176.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL176.Location = New System.Drawing.Point(282, 526)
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
        Me.LBxL177.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL177.Location = New System.Drawing.Point(305, 526)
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
        Me.LBxL178.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL178.Location = New System.Drawing.Point(328, 526)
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
        Me.LBxL179.Font = New System.Drawing.Font("Noto Sans Lao", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL179.Location = New System.Drawing.Point(351, 526)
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
        Me.LBxL160.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL160.Location = New System.Drawing.Point(144, 673)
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
        Me.LBxL161.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL161.Location = New System.Drawing.Point(167, 673)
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
        Me.LBxL162.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL162.Location = New System.Drawing.Point(190, 673)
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
        Me.LBxL163.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL163.Location = New System.Drawing.Point(213, 673)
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
        Me.LBxL164.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL164.Location = New System.Drawing.Point(236, 673)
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
        Me.LBxL165.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL165.Location = New System.Drawing.Point(259, 673)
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
        Me.LBxL166.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL166.Location = New System.Drawing.Point(282, 673)
        Me.LBxL166.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL166.Name = "LBxL166"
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
        Me.LBxL167.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL167.Location = New System.Drawing.Point(305, 673)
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
        Me.LBxL168.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL168.Location = New System.Drawing.Point(328, 673)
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
        Me.LBxL169.Font = New System.Drawing.Font("Noto Sans Mongolian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL169.Location = New System.Drawing.Point(351, 673)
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
        Me.LBxL150.Location = New System.Drawing.Point(144, 379)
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
        Me.LBxL151.Location = New System.Drawing.Point(167, 379)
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
        Me.LBxL152.Location = New System.Drawing.Point(190, 379)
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
        Me.LBxL153.Location = New System.Drawing.Point(213, 379)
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
        Me.LBxL154.Location = New System.Drawing.Point(236, 379)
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
        Me.LBxL155.Location = New System.Drawing.Point(259, 379)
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
        Me.LBxL156.Location = New System.Drawing.Point(282, 379)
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
        Me.LBxL157.Location = New System.Drawing.Point(305, 379)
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
        Me.LBxL158.Location = New System.Drawing.Point(328, 379)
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
        Me.LBxL159.Location = New System.Drawing.Point(351, 379)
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
        Me.LBxL140.Location = New System.Drawing.Point(144, 253)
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
        Me.LBxL141.Location = New System.Drawing.Point(167, 253)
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
        Me.LBxL142.Location = New System.Drawing.Point(190, 253)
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
        Me.LBxL143.Location = New System.Drawing.Point(213, 253)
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
        Me.LBxL144.Location = New System.Drawing.Point(236, 253)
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
        Me.LBxL145.Location = New System.Drawing.Point(259, 253)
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
        Me.LBxL146.Location = New System.Drawing.Point(282, 253)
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
        Me.LBxL147.Location = New System.Drawing.Point(305, 253)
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
        Me.LBxL148.Location = New System.Drawing.Point(328, 253)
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
        Me.LBxL149.Location = New System.Drawing.Point(351, 253)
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
        Me.LBxL130.Location = New System.Drawing.Point(144, 64)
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
        Me.LBxL131.Location = New System.Drawing.Point(167, 64)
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
        Me.LBxL132.Location = New System.Drawing.Point(190, 64)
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
        Me.LBxL133.Location = New System.Drawing.Point(213, 64)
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
        Me.LBxL134.Location = New System.Drawing.Point(236, 64)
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
        Me.LBxL135.Location = New System.Drawing.Point(259, 64)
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
    End Sub

End Class
