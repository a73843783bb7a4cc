Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart33()
        '
        'LBxL210
        '
        Me.LBxL210.Name = "LBxL210"
        Me.LBxL210.Size = New System.Drawing.Size(22, 20)
        Me.LBxL210.TabIndex = 411
        Me.LBxL210.Text = "零"
        Me.LBxL210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL211
        '
        Me.LBxL211.AutoSize = True
        Me.LBxL211.BackColor = System.Drawing.Color.Gold
        Me.LBxL211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL211.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL211.Location = New System.Drawing.Point(170, 1051)
        Me.LBxL211.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL211.Name = "LBxL211"
        Me.LBxL211.Size = New System.Drawing.Size(22, 20)
        Me.LBxL211.TabIndex = 410
        Me.LBxL211.Text = "壹"
        Me.LBxL211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL215
        '
        Me.LBxL215.AutoSize = True
        Me.LBxL215.BackColor = System.Drawing.Color.Gold
        Me.LBxL215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL215.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL215.Location = New System.Drawing.Point(262, 1051)
        Me.LBxL215.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL215.Name = "LBxL215"
        Me.LBxL215.Size = New System.Drawing.Size(22, 20)
        Me.LBxL215.TabIndex = 406
        Me.LBxL215.Text = "伍"
        Me.LBxL215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL212
        '
        Me.LBxL212.AutoSize = True
        Me.LBxL212.BackColor = System.Drawing.Color.Gold
        Me.LBxL212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL212.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL212.Location = New System.Drawing.Point(193, 1051)
        Me.LBxL212.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL212.Name = "LBxL212"
        Me.LBxL212.Size = New System.Drawing.Size(22, 20)
        Me.LBxL212.TabIndex = 409
        Me.LBxL212.Text = "貳"
        Me.LBxL212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL213
        '
        Me.LBxL213.AutoSize = True
        Me.LBxL213.BackColor = System.Drawing.Color.Gold
        Me.LBxL213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL213.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL213.Location = New System.Drawing.Point(216, 1051)
        Me.LBxL213.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL213.Name = "LBxL213"
        Me.LBxL213.Size = New System.Drawing.Size(22, 20)
        Me.LBxL213.TabIndex = 408
        Me.LBxL213.Text = "叄"
        Me.LBxL213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL214
        '
        Me.LBxL214.AutoSize = True
        Me.LBxL214.BackColor = System.Drawing.Color.Gold
        Me.LBxL214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL214.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL214.Location = New System.Drawing.Point(239, 1051)
        Me.LBxL214.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL214.Name = "LBxL214"
        Me.LBxL214.Size = New System.Drawing.Size(22, 20)
        Me.LBxL214.TabIndex = 407
        Me.LBxL214.Text = "肆"
        Me.LBxL214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL229
        '
        Me.LBxL229.AutoSize = True
        Me.LBxL229.BackColor = System.Drawing.Color.Gold
        Me.LBxL229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL229.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL229.Location = New System.Drawing.Point(354, 1072)
        Me.LBxL229.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL229.Name = "LBxL229"
        Me.LBxL229.Size = New System.Drawing.Size(22, 20)
        Me.LBxL229.TabIndex = 412
        Me.LBxL229.Text = "玖"
        Me.LBxL229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL228
        '
        Me.LBxL228.AutoSize = True
        Me.LBxL228.BackColor = System.Drawing.Color.Gold
        Me.LBxL228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL228.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL228.Location = New System.Drawing.Point(331, 1072)
        Me.LBxL228.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL228.Name = "LBxL228"
        Me.LBxL228.Size = New System.Drawing.Size(22, 20)
        Me.LBxL228.TabIndex = 413
        Me.LBxL228.Text = "捌"
        Me.LBxL228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL227
        '
        Me.LBxL227.AutoSize = True
        Me.LBxL227.BackColor = System.Drawing.Color.Gold
        Me.LBxL227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL227.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL227.Location = New System.Drawing.Point(308, 1072)
        Me.LBxL227.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL227.Name = "LBxL227"
        Me.LBxL227.Size = New System.Drawing.Size(22, 20)
        Me.LBxL227.TabIndex = 414
        Me.LBxL227.Text = "柒"
        Me.LBxL227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL226
        '
        Me.LBxL226.AutoSize = True
        Me.LBxL226.BackColor = System.Drawing.Color.Gold
        Me.LBxL226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL226.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL226.Location = New System.Drawing.Point(285, 1072)
        Me.LBxL226.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL226.Name = "LBxL226"
        Me.LBxL226.Size = New System.Drawing.Size(22, 20)
        Me.LBxL226.TabIndex = 415
        Me.LBxL226.Text = "陆"
        Me.LBxL226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL225
        '
        Me.LBxL225.AutoSize = True
        Me.LBxL225.BackColor = System.Drawing.Color.Gold
        Me.LBxL225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL225.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL225.Location = New System.Drawing.Point(262, 1072)
        Me.LBxL225.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL225.Name = "LBxL225"
        Me.LBxL225.Size = New System.Drawing.Size(22, 20)
        Me.LBxL225.TabIndex = 416
        Me.LBxL225.Text = "伍"
        Me.LBxL225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL224
        '
        Me.LBxL224.AutoSize = True
        Me.LBxL224.BackColor = System.Drawing.Color.Gold
        Me.LBxL224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL224.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL224.Location = New System.Drawing.Point(239, 1072)
        Me.LBxL224.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL224.Name = "LBxL224"
        Me.LBxL224.Size = New System.Drawing.Size(22, 20)
        Me.LBxL224.TabIndex = 417
        Me.LBxL224.Text = "肆"
        Me.LBxL224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL223
        '
        Me.LBxL223.AutoSize = True
        Me.LBxL223.BackColor = System.Drawing.Color.Gold
        Me.LBxL223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL223.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL223.Location = New System.Drawing.Point(216, 1072)
        Me.LBxL223.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL223.Name = "LBxL223"
        Me.LBxL223.Size = New System.Drawing.Size(22, 20)
        Me.LBxL223.TabIndex = 418
        Me.LBxL223.Text = "叁"
        Me.LBxL223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL222
        '
        Me.LBxL222.AutoSize = True
        Me.LBxL222.BackColor = System.Drawing.Color.Gold
        Me.LBxL222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL222.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL222.Location = New System.Drawing.Point(193, 1072)
        Me.LBxL222.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL222.Name = "LBxL222"
        Me.LBxL222.Size = New System.Drawing.Size(22, 20)
        Me.LBxL222.TabIndex = 419
        Me.LBxL222.Text = "贰"
        Me.LBxL222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL221
        '
        Me.LBxL221.AutoSize = True
        Me.LBxL221.BackColor = System.Drawing.Color.Gold
        Me.LBxL221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL221.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL221.Location = New System.Drawing.Point(170, 1072)
        Me.LBxL221.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL221.Name = "LBxL221"
        Me.LBxL221.Size = New System.Drawing.Size(22, 20)
        Me.LBxL221.TabIndex = 420
        Me.LBxL221.Text = "壹"
        Me.LBxL221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL220
        '
        Me.LBxL220.AutoSize = True
        Me.LBxL220.BackColor = System.Drawing.Color.Gold
        Me.LBxL220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL220.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL220.Location = New System.Drawing.Point(147, 1072)
        Me.LBxL220.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL220.Name = "LBxL220"
        Me.LBxL220.Size = New System.Drawing.Size(22, 20)
        Me.LBxL220.TabIndex = 421
        Me.LBxL220.Text = "零"
        Me.LBxL220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL230
        '
        Me.LBxL230.AutoSize = True
        Me.LBxL230.BackColor = System.Drawing.Color.Gold
        Me.LBxL230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL230.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL230.Location = New System.Drawing.Point(147, 1093)
        Me.LBxL230.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL230.Name = "LBxL230"
        Me.LBxL230.Size = New System.Drawing.Size(22, 20)
        Me.LBxL230.TabIndex = 431
        Me.LBxL230.Text = "〇"
        Me.LBxL230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL231
        '
        Me.LBxL231.AutoSize = True
        Me.LBxL231.BackColor = System.Drawing.Color.Gold
        Me.LBxL231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL231.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL231.Location = New System.Drawing.Point(170, 1093)
        Me.LBxL231.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL231.Name = "LBxL231"
        Me.LBxL231.Size = New System.Drawing.Size(22, 20)
        Me.LBxL231.TabIndex = 430
        Me.LBxL231.Text = "〡"
        Me.LBxL231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL232
        '
        Me.LBxL232.AutoSize = True
        Me.LBxL232.BackColor = System.Drawing.Color.Gold
        Me.LBxL232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL232.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL232.Location = New System.Drawing.Point(193, 1093)
        Me.LBxL232.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL232.Name = "LBxL232"
        Me.LBxL232.Size = New System.Drawing.Size(22, 20)
        Me.LBxL232.TabIndex = 429
        Me.LBxL232.Text = "〢"
        Me.LBxL232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL233
        '
        Me.LBxL233.AutoSize = True
        Me.LBxL233.BackColor = System.Drawing.Color.Gold
        Me.LBxL233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL233.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL233.Location = New System.Drawing.Point(216, 1093)
        Me.LBxL233.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL233.Name = "LBxL233"
        Me.LBxL233.Size = New System.Drawing.Size(22, 20)
        Me.LBxL233.TabIndex = 428
        Me.LBxL233.Text = "〣"
        Me.LBxL233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL234
        '
        Me.LBxL234.AutoSize = True
        Me.LBxL234.BackColor = System.Drawing.Color.Gold
        Me.LBxL234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL234.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL234.Location = New System.Drawing.Point(239, 1093)
        Me.LBxL234.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL234.Name = "LBxL234"
        Me.LBxL234.Size = New System.Drawing.Size(22, 20)
        Me.LBxL234.TabIndex = 427
        Me.LBxL234.Text = "〤"
        Me.LBxL234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL235
        '
        Me.LBxL235.AutoSize = True
        Me.LBxL235.BackColor = System.Drawing.Color.Gold
        Me.LBxL235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL235.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL235.Location = New System.Drawing.Point(262, 1093)
        Me.LBxL235.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL235.Name = "LBxL235"
        Me.LBxL235.Size = New System.Drawing.Size(22, 20)
        Me.LBxL235.TabIndex = 426
        Me.LBxL235.Text = "〥"
        Me.LBxL235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL236
        '
        Me.LBxL236.AutoSize = True
        Me.LBxL236.BackColor = System.Drawing.Color.Gold
        Me.LBxL236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL236.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL236.Location = New System.Drawing.Point(285, 1093)
        Me.LBxL236.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL236.Name = "LBxL236"
        Me.LBxL236.Size = New System.Drawing.Size(22, 20)
        Me.LBxL236.TabIndex = 425
        Me.LBxL236.Text = "〦"
        Me.LBxL236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL237
        '
        Me.LBxL237.AutoSize = True
        Me.LBxL237.BackColor = System.Drawing.Color.Gold
        Me.LBxL237.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL237.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL237.Location = New System.Drawing.Point(308, 1093)
        Me.LBxL237.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL237.Name = "LBxL237"
        Me.LBxL237.Size = New System.Drawing.Size(22, 20)
        Me.LBxL237.TabIndex = 424
        Me.LBxL237.Text = "〧"
        Me.LBxL237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL238
        '
        Me.LBxL238.AutoSize = True
        Me.LBxL238.BackColor = System.Drawing.Color.Gold
        Me.LBxL238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL238.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL238.Location = New System.Drawing.Point(331, 1093)
        Me.LBxL238.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL238.Name = "LBxL238"
        Me.LBxL238.Size = New System.Drawing.Size(22, 20)
        Me.LBxL238.TabIndex = 423
        Me.LBxL238.Text = "〨"
        Me.LBxL238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL239
        '
        Me.LBxL239.AutoSize = True
        Me.LBxL239.BackColor = System.Drawing.Color.Gold
        Me.LBxL239.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL239.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL239.Location = New System.Drawing.Point(354, 1093)
        Me.LBxL239.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL239.Name = "LBxL239"
        Me.LBxL239.Size = New System.Drawing.Size(22, 20)
        Me.LBxL239.TabIndex = 422
        Me.LBxL239.Text = "〩"
        Me.LBxL239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL240
        '
        Me.LBxL240.AutoSize = True
        Me.LBxL240.BackColor = System.Drawing.Color.Gold
        Me.LBxL240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL240.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL240.Location = New System.Drawing.Point(147, 1114)
        Me.LBxL240.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL240.Name = "LBxL240"
        Me.LBxL240.Size = New System.Drawing.Size(22, 20)
        Me.LBxL240.TabIndex = 441
        Me.LBxL240.Text = "〇"
        Me.LBxL240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL241
        '
        Me.LBxL241.AutoSize = True
        Me.LBxL241.BackColor = System.Drawing.Color.Gold
        Me.LBxL241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL241.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL241.Location = New System.Drawing.Point(170, 1114)
        Me.LBxL241.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL241.Name = "LBxL241"
        Me.LBxL241.Size = New System.Drawing.Size(22, 20)
        Me.LBxL241.TabIndex = 440
        Me.LBxL241.Text = "一"
        Me.LBxL241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL242
        '
        Me.LBxL242.AutoSize = True
        Me.LBxL242.BackColor = System.Drawing.Color.Gold
        Me.LBxL242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL242.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL242.Location = New System.Drawing.Point(193, 1114)
        Me.LBxL242.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL242.Name = "LBxL242"
        Me.LBxL242.Size = New System.Drawing.Size(22, 20)
        Me.LBxL242.TabIndex = 439
        Me.LBxL242.Text = "二"
        Me.LBxL242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL244
        '
        Me.LBxL244.AutoSize = True
        Me.LBxL244.BackColor = System.Drawing.Color.Gold
        Me.LBxL244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL244.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL244.Location = New System.Drawing.Point(239, 1114)
        Me.LBxL244.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL244.Name = "LBxL244"
        Me.LBxL244.Size = New System.Drawing.Size(22, 20)
        Me.LBxL244.TabIndex = 437
        Me.LBxL244.Text = "〤"
        Me.LBxL244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL243
        '
        Me.LBxL243.AutoSize = True
        Me.LBxL243.BackColor = System.Drawing.Color.Gold
        Me.LBxL243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL243.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL243.Location = New System.Drawing.Point(216, 1114)
        Me.LBxL243.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL243.Name = "LBxL243"
        Me.LBxL243.Size = New System.Drawing.Size(22, 20)
        Me.LBxL243.TabIndex = 438
        Me.LBxL243.Text = "三"
        Me.LBxL243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL245
        '
        Me.LBxL245.AutoSize = True
        Me.LBxL245.BackColor = System.Drawing.Color.Gold
        Me.LBxL245.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL245.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL245.Location = New System.Drawing.Point(262, 1114)
        Me.LBxL245.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL245.Name = "LBxL245"
        Me.LBxL245.Size = New System.Drawing.Size(22, 20)
        Me.LBxL245.TabIndex = 436
        Me.LBxL245.Text = "〥"
        Me.LBxL245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL246
        '
        Me.LBxL246.AutoSize = True
        Me.LBxL246.BackColor = System.Drawing.Color.Gold
        Me.LBxL246.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL246.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL246.Location = New System.Drawing.Point(285, 1114)
        Me.LBxL246.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL246.Name = "LBxL246"
        Me.LBxL246.Size = New System.Drawing.Size(22, 20)
        Me.LBxL246.TabIndex = 435
        Me.LBxL246.Text = "〦"
        Me.LBxL246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL249
        '
        Me.LBxL249.AutoSize = True
        Me.LBxL249.BackColor = System.Drawing.Color.Gold
        Me.LBxL249.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL249.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL249.Location = New System.Drawing.Point(354, 1114)
        Me.LBxL249.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL249.Name = "LBxL249"
        Me.LBxL249.Size = New System.Drawing.Size(22, 20)
        Me.LBxL249.TabIndex = 432
        Me.LBxL249.Text = "〩"
        Me.LBxL249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL248
        '
        Me.LBxL248.AutoSize = True
        Me.LBxL248.BackColor = System.Drawing.Color.Gold
        Me.LBxL248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL248.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL248.Location = New System.Drawing.Point(331, 1114)
        Me.LBxL248.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL248.Name = "LBxL248"
        Me.LBxL248.Size = New System.Drawing.Size(22, 20)
        Me.LBxL248.TabIndex = 433
        Me.LBxL248.Text = "〨"
        Me.LBxL248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL247
        '
        Me.LBxL247.AutoSize = True
        Me.LBxL247.BackColor = System.Drawing.Color.Gold
        Me.LBxL247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL247.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL247.Location = New System.Drawing.Point(308, 1114)
        Me.LBxL247.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL247.Name = "LBxL247"
        Me.LBxL247.Size = New System.Drawing.Size(22, 20)
        Me.LBxL247.TabIndex = 434
        Me.LBxL247.Text = "〧"
        Me.LBxL247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL029
        '
        Me.LBxL029.AutoSize = True
        Me.LBxL029.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL029.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL029.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL029.Location = New System.Drawing.Point(354, 43)
        Me.LBxL029.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL029.Name = "LBxL029"
        Me.LBxL029.Size = New System.Drawing.Size(22, 20)
        Me.LBxL029.TabIndex = 442
        Me.LBxL029.Text = "۹"
        Me.LBxL029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL028
        '
        Me.LBxL028.AutoSize = True
        Me.LBxL028.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL028.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL028.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL028.Location = New System.Drawing.Point(331, 43)
        Me.LBxL028.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL028.Name = "LBxL028"
        Me.LBxL028.Size = New System.Drawing.Size(22, 20)
        Me.LBxL028.TabIndex = 443
        Me.LBxL028.Text = "۸"
        Me.LBxL028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL027
        '
        Me.LBxL027.AutoSize = True
        Me.LBxL027.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL027.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL027.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL027.Location = New System.Drawing.Point(308, 43)
        Me.LBxL027.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL027.Name = "LBxL027"
        Me.LBxL027.Size = New System.Drawing.Size(22, 20)
        Me.LBxL027.TabIndex = 444
        Me.LBxL027.Text = "۷"
        Me.LBxL027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL026
        '
        Me.LBxL026.AutoSize = True
        Me.LBxL026.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL026.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL026.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL026.Location = New System.Drawing.Point(285, 43)
        Me.LBxL026.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL026.Name = "LBxL026"
        Me.LBxL026.Size = New System.Drawing.Size(22, 20)
        Me.LBxL026.TabIndex = 445
        Me.LBxL026.Text = "۶"
        Me.LBxL026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL025
        '
        Me.LBxL025.AutoSize = True
        Me.LBxL025.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL025.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL025.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL025.Location = New System.Drawing.Point(262, 43)
        Me.LBxL025.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL025.Name = "LBxL025"
        Me.LBxL025.Size = New System.Drawing.Size(22, 20)
        Me.LBxL025.TabIndex = 446
        Me.LBxL025.Text = "۵"
        Me.LBxL025.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL024
        '
        Me.LBxL024.AutoSize = True
        Me.LBxL024.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL024.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL024.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL024.Location = New System.Drawing.Point(239, 43)
        Me.LBxL024.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL024.Name = "LBxL024"
        Me.LBxL024.Size = New System.Drawing.Size(22, 20)
        Me.LBxL024.TabIndex = 447
        Me.LBxL024.Text = "۴"
        Me.LBxL024.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL023
        '
        Me.LBxL023.AutoSize = True
        Me.LBxL023.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL023.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL023.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL023.Location = New System.Drawing.Point(216, 43)
        Me.LBxL023.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL023.Name = "LBxL023"
        Me.LBxL023.Size = New System.Drawing.Size(22, 20)
        Me.LBxL023.TabIndex = 448
        Me.LBxL023.Text = "۳"
        Me.LBxL023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL022
        '
        Me.LBxL022.AutoSize = True
        Me.LBxL022.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL022.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL022.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL022.Location = New System.Drawing.Point(193, 43)
        Me.LBxL022.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL022.Name = "LBxL022"
        Me.LBxL022.Size = New System.Drawing.Size(22, 20)
        Me.LBxL022.TabIndex = 449
        Me.LBxL022.Text = "۲"
        Me.LBxL022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL021
        '
        Me.LBxL021.AutoSize = True
        Me.LBxL021.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL021.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL021.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL021.Location = New System.Drawing.Point(170, 43)
        Me.LBxL021.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL021.Name = "LBxL021"
        Me.LBxL021.Size = New System.Drawing.Size(22, 20)
        Me.LBxL021.TabIndex = 450
        Me.LBxL021.Text = "۱"
        Me.LBxL021.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL020
        '
        Me.LBxL020.AutoSize = True
        Me.LBxL020.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxL020.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL020.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL020.Location = New System.Drawing.Point(147, 43)
        Me.LBxL020.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL020.Name = "LBxL020"
        Me.LBxL020.Size = New System.Drawing.Size(22, 20)
        Me.LBxL020.TabIndex = 451
        Me.LBxL020.Text = "۰"
        Me.LBxL020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL320
        '
        Me.LBxL320.AutoSize = True
        Me.LBxL320.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL320.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL320.Location = New System.Drawing.Point(147, 904)
        Me.LBxL320.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL320.Name = "LBxL320"
        Me.LBxL320.Size = New System.Drawing.Size(22, 20)
        Me.LBxL320.TabIndex = 480
        Me.LBxL320.Text = "𝟎"
        Me.LBxL320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL321
        '
        Me.LBxL321.AutoSize = True
        Me.LBxL321.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL321.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL321.Location = New System.Drawing.Point(170, 904)
        Me.LBxL321.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL321.Name = "LBxL321"
        Me.LBxL321.Size = New System.Drawing.Size(22, 20)
        Me.LBxL321.TabIndex = 481
        Me.LBxL321.Text = "𝟏"
        Me.LBxL321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL322
        '
        Me.LBxL322.AutoSize = True
        Me.LBxL322.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL322.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL322.Location = New System.Drawing.Point(193, 904)
        Me.LBxL322.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL322.Name = "LBxL322"
        Me.LBxL322.Size = New System.Drawing.Size(22, 20)
        Me.LBxL322.TabIndex = 482
        Me.LBxL322.Text = "𝟐"
        Me.LBxL322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL323
        '
        Me.LBxL323.AutoSize = True
        Me.LBxL323.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL323.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL323.Location = New System.Drawing.Point(216, 904)
        Me.LBxL323.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL323.Name = "LBxL323"
        Me.LBxL323.Size = New System.Drawing.Size(22, 20)
        Me.LBxL323.TabIndex = 483
        Me.LBxL323.Text = "𝟑"
        Me.LBxL323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL324
        '
        Me.LBxL324.AutoSize = True
        Me.LBxL324.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL324.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL324.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL324.Location = New System.Drawing.Point(239, 904)
        Me.LBxL324.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL324.Name = "LBxL324"
        Me.LBxL324.Size = New System.Drawing.Size(22, 20)
        Me.LBxL324.TabIndex = 484
        Me.LBxL324.Text = "𝟒"
        Me.LBxL324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL325
        '
        Me.LBxL325.AutoSize = True
        Me.LBxL325.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL325.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL325.Location = New System.Drawing.Point(262, 904)
        Me.LBxL325.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL325.Name = "LBxL325"
        Me.LBxL325.Size = New System.Drawing.Size(22, 20)
        Me.LBxL325.TabIndex = 485
        Me.LBxL325.Text = "𝟓"
        Me.LBxL325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL326
        '
        Me.LBxL326.AutoSize = True
        Me.LBxL326.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL326.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL326.Location = New System.Drawing.Point(285, 904)
        Me.LBxL326.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL326.Name = "LBxL326"
        Me.LBxL326.Size = New System.Drawing.Size(22, 20)
        Me.LBxL326.TabIndex = 486
        Me.LBxL326.Text = "𝟔"
        Me.LBxL326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL327
        '
        Me.LBxL327.AutoSize = True
        Me.LBxL327.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL327.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL327.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL327.Location = New System.Drawing.Point(308, 904)
        Me.LBxL327.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL327.Name = "LBxL327"
        Me.LBxL327.Size = New System.Drawing.Size(22, 20)
        Me.LBxL327.TabIndex = 487
        Me.LBxL327.Text = "𝟕"
        Me.LBxL327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL328
        '
        Me.LBxL328.AutoSize = True
        Me.LBxL328.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL328.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL328.Location = New System.Drawing.Point(331, 904)
        Me.LBxL328.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL328.Name = "LBxL328"
        Me.LBxL328.Size = New System.Drawing.Size(22, 20)
        Me.LBxL328.TabIndex = 488
        Me.LBxL328.Text = "𝟖"
        Me.LBxL328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL329
        '
        Me.LBxL329.AutoSize = True
        Me.LBxL329.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL329.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL329.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL329.Location = New System.Drawing.Point(354, 904)
        Me.LBxL329.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL329.Name = "LBxL329"
        Me.LBxL329.Size = New System.Drawing.Size(22, 20)
        Me.LBxL329.TabIndex = 489
        Me.LBxL329.Text = "𝟗"
        Me.LBxL329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL330
        '
        Me.LBxL330.AutoSize = True
        Me.LBxL330.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL330.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL330.Location = New System.Drawing.Point(147, 925)
        Me.LBxL330.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL330.Name = "LBxL330"
        Me.LBxL330.Size = New System.Drawing.Size(22, 20)
        Me.LBxL330.TabIndex = 490
        Me.LBxL330.Text = "𝟘"
        Me.LBxL330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL331
        '
        Me.LBxL331.AutoSize = True
        Me.LBxL331.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL331.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL331.Location = New System.Drawing.Point(170, 925)
        Me.LBxL331.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL331.Name = "LBxL331"
        Me.LBxL331.Size = New System.Drawing.Size(22, 20)
        Me.LBxL331.TabIndex = 491
        Me.LBxL331.Text = "𝟙"
        Me.LBxL331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL332
        '
        Me.LBxL332.AutoSize = True
        Me.LBxL332.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL332.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL332.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL332.Location = New System.Drawing.Point(193, 925)
        Me.LBxL332.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL332.Name = "LBxL332"
        Me.LBxL332.Size = New System.Drawing.Size(22, 20)
        Me.LBxL332.TabIndex = 492
        Me.LBxL332.Text = "𝟚"
        Me.LBxL332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL333
        '
        Me.LBxL333.AutoSize = True
        Me.LBxL333.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL333.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL333.Location = New System.Drawing.Point(216, 925)
        Me.LBxL333.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL333.Name = "LBxL333"
        Me.LBxL333.Size = New System.Drawing.Size(22, 20)
        Me.LBxL333.TabIndex = 493
        Me.LBxL333.Text = "𝟛"
        Me.LBxL333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL334
        '
        Me.LBxL334.AutoSize = True
        Me.LBxL334.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL334.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL334.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL334.Location = New System.Drawing.Point(239, 925)
        Me.LBxL334.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL334.Name = "LBxL334"
        Me.LBxL334.Size = New System.Drawing.Size(22, 20)
        Me.LBxL334.TabIndex = 494
        Me.LBxL334.Text = "𝟜"
        Me.LBxL334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL335
        '
        Me.LBxL335.AutoSize = True
        Me.LBxL335.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL335.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL335.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL335.Location = New System.Drawing.Point(262, 925)
        Me.LBxL335.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL335.Name = "LBxL335"
        Me.LBxL335.Size = New System.Drawing.Size(22, 20)
        Me.LBxL335.TabIndex = 495
        Me.LBxL335.Text = "𝟝"
        Me.LBxL335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL336
        '
        Me.LBxL336.AutoSize = True
        Me.LBxL336.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL336.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL336.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL336.Location = New System.Drawing.Point(285, 925)
        Me.LBxL336.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL336.Name = "LBxL336"
        Me.LBxL336.Size = New System.Drawing.Size(22, 20)
        Me.LBxL336.TabIndex = 496
        Me.LBxL336.Text = "𝟞"
        Me.LBxL336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL337
        '
        Me.LBxL337.AutoSize = True
        Me.LBxL337.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL337.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL337.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL337.Location = New System.Drawing.Point(308, 925)
        Me.LBxL337.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL337.Name = "LBxL337"
        Me.LBxL337.Size = New System.Drawing.Size(22, 20)
        Me.LBxL337.TabIndex = 497
        Me.LBxL337.Text = "𝟟"
        Me.LBxL337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL338
        '
        Me.LBxL338.AutoSize = True
        Me.LBxL338.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL338.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL338.Location = New System.Drawing.Point(331, 925)
        Me.LBxL338.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL338.Name = "LBxL338"
        Me.LBxL338.Size = New System.Drawing.Size(22, 20)
        Me.LBxL338.TabIndex = 498
        Me.LBxL338.Text = "𝟠"
        Me.LBxL338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL339
        '
        Me.LBxL339.AutoSize = True
        Me.LBxL339.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL339.Font = New System.Drawing.Font("Symbola", 13.0!)
        Me.LBxL339.Location = New System.Drawing.Point(354, 925)
        Me.LBxL339.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL339.Name = "LBxL339"
        Me.LBxL339.Size = New System.Drawing.Size(22, 20)
        Me.LBxL339.TabIndex = 499
        Me.LBxL339.Text = "𝟡"
        Me.LBxL339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL340
        '
        Me.LBxL340.AutoSize = True
        Me.LBxL340.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL340.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL340.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL340.Location = New System.Drawing.Point(147, 946)
        Me.LBxL340.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL340.Name = "LBxL340"
        Me.LBxL340.Size = New System.Drawing.Size(22, 20)
        Me.LBxL340.TabIndex = 500
        Me.LBxL340.Text = "𝟢"
        Me.LBxL340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL341
        '
        Me.LBxL341.AutoSize = True
        Me.LBxL341.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL341.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL341.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL341.Location = New System.Drawing.Point(170, 946)
        Me.LBxL341.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL341.Name = "LBxL341"
        Me.LBxL341.Size = New System.Drawing.Size(22, 20)
        Me.LBxL341.TabIndex = 501
        Me.LBxL341.Text = "𝟣"
        Me.LBxL341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL342
        '
        Me.LBxL342.AutoSize = True
        Me.LBxL342.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL342.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL342.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL342.Location = New System.Drawing.Point(193, 946)
        Me.LBxL342.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL342.Name = "LBxL342"
        Me.LBxL342.Size = New System.Drawing.Size(22, 20)
        Me.LBxL342.TabIndex = 502
        Me.LBxL342.Text = "𝟤"
        Me.LBxL342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL343
        '
        Me.LBxL343.AutoSize = True
    End Sub

End Class
