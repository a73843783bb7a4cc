Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'LBxx416
        '
        Me.LBxx416.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx416.Name = "LBxx416"
        Me.LBxx416.Size = New System.Drawing.Size(22, 20)
        Me.LBxx416.TabIndex = 1200
        Me.LBxx416.Text = "f"
        Me.LBxx416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx415
        '
        Me.LBxx415.AutoSize = True
        Me.LBxx415.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx415.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx415.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx415.Location = New System.Drawing.Point(262, 3472)
        Me.LBxx415.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx415.Name = "LBxx415"
        Me.LBxx415.Size = New System.Drawing.Size(22, 20)
        Me.LBxx415.TabIndex = 1199
        Me.LBxx415.Text = "e"
        Me.LBxx415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx414
        '
        Me.LBxx414.AutoSize = True
        Me.LBxx414.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx414.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx414.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx414.Location = New System.Drawing.Point(239, 3472)
        Me.LBxx414.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx414.Name = "LBxx414"
        Me.LBxx414.Size = New System.Drawing.Size(22, 20)
        Me.LBxx414.TabIndex = 1198
        Me.LBxx414.Text = "d"
        Me.LBxx414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx413
        '
        Me.LBxx413.AutoSize = True
        Me.LBxx413.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx413.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx413.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx413.Location = New System.Drawing.Point(216, 3472)
        Me.LBxx413.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx413.Name = "LBxx413"
        Me.LBxx413.Size = New System.Drawing.Size(22, 20)
        Me.LBxx413.TabIndex = 1197
        Me.LBxx413.Text = "c"
        Me.LBxx413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx412
        '
        Me.LBxx412.AutoSize = True
        Me.LBxx412.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx412.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx412.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx412.Location = New System.Drawing.Point(193, 3472)
        Me.LBxx412.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx412.Name = "LBxx412"
        Me.LBxx412.Size = New System.Drawing.Size(22, 20)
        Me.LBxx412.TabIndex = 1196
        Me.LBxx412.Text = "b"
        Me.LBxx412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx411
        '
        Me.LBxx411.AutoSize = True
        Me.LBxx411.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx411.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx411.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx411.Location = New System.Drawing.Point(170, 3472)
        Me.LBxx411.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx411.Name = "LBxx411"
        Me.LBxx411.Size = New System.Drawing.Size(22, 20)
        Me.LBxx411.TabIndex = 1195
        Me.LBxx411.Text = "a"
        Me.LBxx411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx410
        '
        Me.LBxx410.AutoSize = True
        Me.LBxx410.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx410.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx410.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx410.Location = New System.Drawing.Point(147, 3472)
        Me.LBxx410.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx410.Name = "LBxx410"
        Me.LBxx410.Size = New System.Drawing.Size(22, 20)
        Me.LBxx410.TabIndex = 1194
        Me.LBxx410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx409
        '
        Me.LBxx409.AutoSize = True
        Me.LBxx409.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx409.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx409.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx409.Location = New System.Drawing.Point(354, 3451)
        Me.LBxx409.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx409.Name = "LBxx409"
        Me.LBxx409.Size = New System.Drawing.Size(22, 20)
        Me.LBxx409.TabIndex = 1192
        Me.LBxx409.Text = "I"
        Me.LBxx409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx408
        '
        Me.LBxx408.AutoSize = True
        Me.LBxx408.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx408.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx408.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx408.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx408.Location = New System.Drawing.Point(331, 3451)
        Me.LBxx408.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx408.Name = "LBxx408"
        Me.LBxx408.Size = New System.Drawing.Size(22, 20)
        Me.LBxx408.TabIndex = 1191
        Me.LBxx408.Text = "H"
        Me.LBxx408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx407
        '
        Me.LBxx407.AutoSize = True
        Me.LBxx407.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx407.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx407.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx407.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx407.Location = New System.Drawing.Point(308, 3451)
        Me.LBxx407.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx407.Name = "LBxx407"
        Me.LBxx407.Size = New System.Drawing.Size(22, 20)
        Me.LBxx407.TabIndex = 1190
        Me.LBxx407.Text = "G"
        Me.LBxx407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx406
        '
        Me.LBxx406.AutoSize = True
        Me.LBxx406.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx406.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx406.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx406.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx406.Location = New System.Drawing.Point(285, 3451)
        Me.LBxx406.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx406.Name = "LBxx406"
        Me.LBxx406.Size = New System.Drawing.Size(22, 20)
        Me.LBxx406.TabIndex = 1189
        Me.LBxx406.Text = "F"
        Me.LBxx406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx405
        '
        Me.LBxx405.AutoSize = True
        Me.LBxx405.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx405.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx405.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx405.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx405.Location = New System.Drawing.Point(262, 3451)
        Me.LBxx405.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx405.Name = "LBxx405"
        Me.LBxx405.Size = New System.Drawing.Size(22, 20)
        Me.LBxx405.TabIndex = 1188
        Me.LBxx405.Text = "E"
        Me.LBxx405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx404
        '
        Me.LBxx404.AutoSize = True
        Me.LBxx404.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx404.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx404.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx404.Location = New System.Drawing.Point(239, 3451)
        Me.LBxx404.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx404.Name = "LBxx404"
        Me.LBxx404.Size = New System.Drawing.Size(22, 20)
        Me.LBxx404.TabIndex = 1187
        Me.LBxx404.Text = "D"
        Me.LBxx404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx403
        '
        Me.LBxx403.AutoSize = True
        Me.LBxx403.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx403.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx403.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx403.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx403.Location = New System.Drawing.Point(216, 3451)
        Me.LBxx403.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx403.Name = "LBxx403"
        Me.LBxx403.Size = New System.Drawing.Size(22, 20)
        Me.LBxx403.TabIndex = 1186
        Me.LBxx403.Text = "C"
        Me.LBxx403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx402
        '
        Me.LBxx402.AutoSize = True
        Me.LBxx402.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx402.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx402.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx402.Location = New System.Drawing.Point(193, 3451)
        Me.LBxx402.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx402.Name = "LBxx402"
        Me.LBxx402.Size = New System.Drawing.Size(22, 20)
        Me.LBxx402.TabIndex = 1185
        Me.LBxx402.Text = "B"
        Me.LBxx402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx401
        '
        Me.LBxx401.AutoSize = True
        Me.LBxx401.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx401.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx401.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx401.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx401.Location = New System.Drawing.Point(170, 3451)
        Me.LBxx401.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx401.Name = "LBxx401"
        Me.LBxx401.Size = New System.Drawing.Size(22, 20)
        Me.LBxx401.TabIndex = 1184
        Me.LBxx401.Text = "A"
        Me.LBxx401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx400
        '
        Me.LBxx400.AutoSize = True
        Me.LBxx400.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx400.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx400.Location = New System.Drawing.Point(147, 3451)
        Me.LBxx400.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx400.Name = "LBxx400"
        Me.LBxx400.Size = New System.Drawing.Size(22, 20)
        Me.LBxx400.TabIndex = 1183
        Me.LBxx400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx399
        '
        Me.LBxx399.AutoSize = True
        Me.LBxx399.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx399.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx399.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx399.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx399.Location = New System.Drawing.Point(354, 3430)
        Me.LBxx399.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx399.Name = "LBxx399"
        Me.LBxx399.Size = New System.Drawing.Size(22, 20)
        Me.LBxx399.TabIndex = 1181
        Me.LBxx399.Tag = ""
        Me.LBxx399.Text = "ù"
        Me.LBxx399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx398
        '
        Me.LBxx398.AutoSize = True
        Me.LBxx398.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx398.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx398.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx398.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx398.Location = New System.Drawing.Point(331, 3430)
        Me.LBxx398.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx398.Name = "LBxx398"
        Me.LBxx398.Size = New System.Drawing.Size(22, 20)
        Me.LBxx398.TabIndex = 1180
        Me.LBxx398.Tag = ""
        Me.LBxx398.Text = "ø"
        Me.LBxx398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx397
        '
        Me.LBxx397.AutoSize = True
        Me.LBxx397.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx397.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx397.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx397.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx397.Location = New System.Drawing.Point(308, 3430)
        Me.LBxx397.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx397.Name = "LBxx397"
        Me.LBxx397.Size = New System.Drawing.Size(22, 20)
        Me.LBxx397.TabIndex = 1179
        Me.LBxx397.Tag = ""
        Me.LBxx397.Text = "÷"
        Me.LBxx397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx396
        '
        Me.LBxx396.AutoSize = True
        Me.LBxx396.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx396.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx396.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx396.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx396.Location = New System.Drawing.Point(285, 3430)
        Me.LBxx396.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx396.Name = "LBxx396"
        Me.LBxx396.Size = New System.Drawing.Size(22, 20)
        Me.LBxx396.TabIndex = 1178
        Me.LBxx396.Tag = ""
        Me.LBxx396.Text = "ö"
        Me.LBxx396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx395
        '
        Me.LBxx395.AutoSize = True
        Me.LBxx395.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx395.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx395.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx395.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx395.Location = New System.Drawing.Point(262, 3430)
        Me.LBxx395.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx395.Name = "LBxx395"
        Me.LBxx395.Size = New System.Drawing.Size(22, 20)
        Me.LBxx395.TabIndex = 1177
        Me.LBxx395.Tag = ""
        Me.LBxx395.Text = "õ"
        Me.LBxx395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx394
        '
        Me.LBxx394.AutoSize = True
        Me.LBxx394.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx394.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx394.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx394.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx394.Location = New System.Drawing.Point(239, 3430)
        Me.LBxx394.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx394.Name = "LBxx394"
        Me.LBxx394.Size = New System.Drawing.Size(22, 20)
        Me.LBxx394.TabIndex = 1176
        Me.LBxx394.Tag = ""
        Me.LBxx394.Text = "ô"
        Me.LBxx394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx393
        '
        Me.LBxx393.AutoSize = True
        Me.LBxx393.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx393.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx393.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx393.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx393.Location = New System.Drawing.Point(216, 3430)
        Me.LBxx393.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx393.Name = "LBxx393"
        Me.LBxx393.Size = New System.Drawing.Size(22, 20)
        Me.LBxx393.TabIndex = 1175
        Me.LBxx393.Tag = ""
        Me.LBxx393.Text = "ó"
        Me.LBxx393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx392
        '
        Me.LBxx392.AutoSize = True
        Me.LBxx392.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx392.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx392.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx392.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx392.Location = New System.Drawing.Point(193, 3430)
        Me.LBxx392.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx392.Name = "LBxx392"
        Me.LBxx392.Size = New System.Drawing.Size(22, 20)
        Me.LBxx392.TabIndex = 1174
        Me.LBxx392.Tag = ""
        Me.LBxx392.Text = "ò"
        Me.LBxx392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx391
        '
        Me.LBxx391.AutoSize = True
        Me.LBxx391.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx391.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx391.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx391.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx391.Location = New System.Drawing.Point(170, 3430)
        Me.LBxx391.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx391.Name = "LBxx391"
        Me.LBxx391.Size = New System.Drawing.Size(22, 20)
        Me.LBxx391.TabIndex = 1173
        Me.LBxx391.Tag = ""
        Me.LBxx391.Text = "ñ"
        Me.LBxx391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx390
        '
        Me.LBxx390.AutoSize = True
        Me.LBxx390.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx390.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx390.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx390.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx390.Location = New System.Drawing.Point(147, 3430)
        Me.LBxx390.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx390.Name = "LBxx390"
        Me.LBxx390.Size = New System.Drawing.Size(22, 20)
        Me.LBxx390.TabIndex = 1172
        Me.LBxx390.Tag = ""
        Me.LBxx390.Text = "ð"
        Me.LBxx390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx389
        '
        Me.LBxx389.AutoSize = True
        Me.LBxx389.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx389.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx389.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx389.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx389.Location = New System.Drawing.Point(354, 3409)
        Me.LBxx389.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx389.Name = "LBxx389"
        Me.LBxx389.Size = New System.Drawing.Size(22, 20)
        Me.LBxx389.TabIndex = 1170
        Me.LBxx389.Text = "こ"
        Me.LBxx389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx388
        '
        Me.LBxx388.AutoSize = True
        Me.LBxx388.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx388.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx388.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx388.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx388.Location = New System.Drawing.Point(331, 3409)
        Me.LBxx388.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx388.Name = "LBxx388"
        Me.LBxx388.Size = New System.Drawing.Size(22, 20)
        Me.LBxx388.TabIndex = 1169
        Me.LBxx388.Text = "や"
        Me.LBxx388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx387
        '
        Me.LBxx387.AutoSize = True
        Me.LBxx387.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx387.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx387.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx387.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx387.Location = New System.Drawing.Point(308, 3409)
        Me.LBxx387.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx387.Name = "LBxx387"
        Me.LBxx387.Size = New System.Drawing.Size(22, 20)
        Me.LBxx387.TabIndex = 1168
        Me.LBxx387.Text = "な"
        Me.LBxx387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx386
        '
        Me.LBxx386.AutoSize = True
        Me.LBxx386.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx386.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx386.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx386.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx386.Location = New System.Drawing.Point(285, 3409)
        Me.LBxx386.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx386.Name = "LBxx386"
        Me.LBxx386.Size = New System.Drawing.Size(22, 20)
        Me.LBxx386.TabIndex = 1167
        Me.LBxx386.Text = "む"
        Me.LBxx386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx385
        '
        Me.LBxx385.AutoSize = True
        Me.LBxx385.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx385.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx385.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx385.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx385.Location = New System.Drawing.Point(262, 3409)
        Me.LBxx385.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx385.Name = "LBxx385"
        Me.LBxx385.Size = New System.Drawing.Size(22, 20)
        Me.LBxx385.TabIndex = 1166
        Me.LBxx385.Text = "い"
        Me.LBxx385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx384
        '
        Me.LBxx384.AutoSize = True
        Me.LBxx384.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx384.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx384.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx384.Location = New System.Drawing.Point(239, 3409)
        Me.LBxx384.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx384.Name = "LBxx384"
        Me.LBxx384.Size = New System.Drawing.Size(22, 20)
        Me.LBxx384.TabIndex = 1165
        Me.LBxx384.Text = "よ"
        Me.LBxx384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx383
        '
        Me.LBxx383.AutoSize = True
        Me.LBxx383.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx383.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx383.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx383.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx383.Location = New System.Drawing.Point(216, 3409)
        Me.LBxx383.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx383.Name = "LBxx383"
        Me.LBxx383.Size = New System.Drawing.Size(22, 20)
        Me.LBxx383.TabIndex = 1164
        Me.LBxx383.Text = "み"
        Me.LBxx383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx382
        '
        Me.LBxx382.AutoSize = True
        Me.LBxx382.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx382.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx382.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx382.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx382.Location = New System.Drawing.Point(193, 3409)
        Me.LBxx382.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx382.Name = "LBxx382"
        Me.LBxx382.Size = New System.Drawing.Size(22, 20)
        Me.LBxx382.TabIndex = 1163
        Me.LBxx382.Text = "ふ"
        Me.LBxx382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx381
        '
        Me.LBxx381.AutoSize = True
        Me.LBxx381.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx381.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx381.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx381.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx381.Location = New System.Drawing.Point(170, 3409)
        Me.LBxx381.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx381.Name = "LBxx381"
        Me.LBxx381.Size = New System.Drawing.Size(22, 20)
        Me.LBxx381.TabIndex = 1162
        Me.LBxx381.Text = "ひ"
        Me.LBxx381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx380
        '
        Me.LBxx380.AutoSize = True
        Me.LBxx380.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx380.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx380.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx380.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx380.Location = New System.Drawing.Point(147, 3409)
        Me.LBxx380.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx380.Name = "LBxx380"
        Me.LBxx380.Size = New System.Drawing.Size(22, 20)
        Me.LBxx380.TabIndex = 1161
        Me.LBxx380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx379
        '
        Me.LBxx379.AutoSize = True
        Me.LBxx379.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx379.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx379.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx379.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx379.Location = New System.Drawing.Point(354, 3388)
        Me.LBxx379.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx379.Name = "LBxx379"
        Me.LBxx379.Size = New System.Drawing.Size(22, 20)
        Me.LBxx379.TabIndex = 1159
        Me.LBxx379.Text = "❾"
        Me.LBxx379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx378
        '
        Me.LBxx378.AutoSize = True
        Me.LBxx378.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx378.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx378.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx378.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx378.Location = New System.Drawing.Point(331, 3388)
        Me.LBxx378.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx378.Name = "LBxx378"
        Me.LBxx378.Size = New System.Drawing.Size(22, 20)
        Me.LBxx378.TabIndex = 1158
        Me.LBxx378.Text = "❽"
        Me.LBxx378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx377
        '
        Me.LBxx377.AutoSize = True
        Me.LBxx377.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx377.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx377.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx377.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx377.Location = New System.Drawing.Point(308, 3388)
        Me.LBxx377.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx377.Name = "LBxx377"
        Me.LBxx377.Size = New System.Drawing.Size(22, 20)
        Me.LBxx377.TabIndex = 1157
        Me.LBxx377.Text = "❼"
        Me.LBxx377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx376
        '
        Me.LBxx376.AutoSize = True
        Me.LBxx376.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx376.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx376.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx376.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx376.Location = New System.Drawing.Point(285, 3388)
        Me.LBxx376.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx376.Name = "LBxx376"
        Me.LBxx376.Size = New System.Drawing.Size(22, 20)
        Me.LBxx376.TabIndex = 1156
        Me.LBxx376.Text = "❻"
        Me.LBxx376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx375
        '
        Me.LBxx375.AutoSize = True
        Me.LBxx375.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx375.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx375.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx375.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx375.Location = New System.Drawing.Point(262, 3388)
        Me.LBxx375.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx375.Name = "LBxx375"
        Me.LBxx375.Size = New System.Drawing.Size(22, 20)
        Me.LBxx375.TabIndex = 1155
        Me.LBxx375.Text = "❺"
        Me.LBxx375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx374
        '
        Me.LBxx374.AutoSize = True
        Me.LBxx374.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx374.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx374.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx374.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx374.Location = New System.Drawing.Point(239, 3388)
        Me.LBxx374.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx374.Name = "LBxx374"
        Me.LBxx374.Size = New System.Drawing.Size(22, 20)
        Me.LBxx374.TabIndex = 1154
        Me.LBxx374.Text = "❹"
        Me.LBxx374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx373
        '
        Me.LBxx373.AutoSize = True
        Me.LBxx373.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx373.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx373.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx373.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx373.Location = New System.Drawing.Point(216, 3388)
        Me.LBxx373.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx373.Name = "LBxx373"
        Me.LBxx373.Size = New System.Drawing.Size(22, 20)
        Me.LBxx373.TabIndex = 1153
        Me.LBxx373.Text = "❸"
        Me.LBxx373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx372
        '
        Me.LBxx372.AutoSize = True
        Me.LBxx372.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx372.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx372.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx372.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx372.Location = New System.Drawing.Point(193, 3388)
        Me.LBxx372.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx372.Name = "LBxx372"
        Me.LBxx372.Size = New System.Drawing.Size(22, 20)
        Me.LBxx372.TabIndex = 1152
        Me.LBxx372.Text = "❷"
        Me.LBxx372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx371
        '
        Me.LBxx371.AutoSize = True
        Me.LBxx371.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx371.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx371.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx371.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx371.Location = New System.Drawing.Point(170, 3388)
        Me.LBxx371.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx371.Name = "LBxx371"
        Me.LBxx371.Size = New System.Drawing.Size(22, 20)
        Me.LBxx371.TabIndex = 1151
        Me.LBxx371.Text = "❶"
        Me.LBxx371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx370
        '
        Me.LBxx370.AutoSize = True
        Me.LBxx370.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx370.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx370.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx370.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx370.Location = New System.Drawing.Point(147, 3388)
        Me.LBxx370.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx370.Name = "LBxx370"
        Me.LBxx370.Size = New System.Drawing.Size(22, 20)
        Me.LBxx370.TabIndex = 1150
        Me.LBxx370.Text = "⓿"
        Me.LBxx370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx369
        '
        Me.LBxx369.AutoSize = True
        Me.LBxx369.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx369.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx369.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx369.Location = New System.Drawing.Point(354, 3031)
        Me.LBxx369.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx369.Name = "LBxx369"
        Me.LBxx369.Size = New System.Drawing.Size(22, 20)
        Me.LBxx369.TabIndex = 1148
        Me.LBxx369.Text = "൯"
        Me.LBxx369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx368
        '
        Me.LBxx368.AutoSize = True
        Me.LBxx368.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx368.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx368.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx368.Location = New System.Drawing.Point(331, 3031)
        Me.LBxx368.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx368.Name = "LBxx368"
        Me.LBxx368.Size = New System.Drawing.Size(22, 20)
        Me.LBxx368.TabIndex = 1147
        Me.LBxx368.Text = "൮"
        Me.LBxx368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx367
        '
        Me.LBxx367.AutoSize = True
        Me.LBxx367.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx367.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx367.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx367.Location = New System.Drawing.Point(308, 3031)
        Me.LBxx367.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx367.Name = "LBxx367"
        Me.LBxx367.Size = New System.Drawing.Size(22, 20)
        Me.LBxx367.TabIndex = 1146
        Me.LBxx367.Text = "൭"
        Me.LBxx367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx366
        '
        Me.LBxx366.AutoSize = True
        Me.LBxx366.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx366.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx366.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx366.Location = New System.Drawing.Point(285, 3031)
        Me.LBxx366.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx366.Name = "LBxx366"
        Me.LBxx366.Size = New System.Drawing.Size(22, 20)
        Me.LBxx366.TabIndex = 1145
        Me.LBxx366.Text = "൬"
        Me.LBxx366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx365
        '
        Me.LBxx365.AutoSize = True
        Me.LBxx365.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx365.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx365.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx365.Location = New System.Drawing.Point(262, 3031)
        Me.LBxx365.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx365.Name = "LBxx365"
        Me.LBxx365.Size = New System.Drawing.Size(22, 20)
        Me.LBxx365.TabIndex = 1144
        Me.LBxx365.Text = "൫"
        Me.LBxx365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx364
        '
        Me.LBxx364.AutoSize = True
        Me.LBxx364.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx364.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx364.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx364.Location = New System.Drawing.Point(239, 3031)
        Me.LBxx364.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx364.Name = "LBxx364"
        Me.LBxx364.Size = New System.Drawing.Size(22, 20)
        Me.LBxx364.TabIndex = 1143
        Me.LBxx364.Text = "൪"
        Me.LBxx364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx363
        '
        Me.LBxx363.AutoSize = True
        Me.LBxx363.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx363.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx363.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx363.Location = New System.Drawing.Point(216, 3031)
        Me.LBxx363.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx363.Name = "LBxx363"
        Me.LBxx363.Size = New System.Drawing.Size(22, 20)
        Me.LBxx363.TabIndex = 1142
        Me.LBxx363.Text = "൩"
        Me.LBxx363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx362
        '
        Me.LBxx362.AutoSize = True
        Me.LBxx362.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx362.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx362.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx362.Location = New System.Drawing.Point(193, 3031)
        Me.LBxx362.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx362.Name = "LBxx362"
        Me.LBxx362.Size = New System.Drawing.Size(22, 20)
        Me.LBxx362.TabIndex = 1141
        Me.LBxx362.Text = "൨"
        Me.LBxx362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx361
        '
        Me.LBxx361.AutoSize = True
        Me.LBxx361.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx361.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx361.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx361.Location = New System.Drawing.Point(170, 3031)
        Me.LBxx361.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx361.Name = "LBxx361"
        Me.LBxx361.Size = New System.Drawing.Size(22, 20)
        Me.LBxx361.TabIndex = 1140
        Me.LBxx361.Text = "൧"
        Me.LBxx361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx360
        '
        Me.LBxx360.AutoSize = True
        Me.LBxx360.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx360.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx360.Location = New System.Drawing.Point(147, 3031)
        Me.LBxx360.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx360.Name = "LBxx360"
        Me.LBxx360.Size = New System.Drawing.Size(22, 20)
        Me.LBxx360.TabIndex = 1139
        Me.LBxx360.Text = "൦"
        Me.LBxx360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx359
        '
        Me.LBxx359.AutoSize = True
        Me.LBxx359.BackColor = System.Drawing.Color.Olive
        Me.LBxx359.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx359.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx359.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx359.Location = New System.Drawing.Point(354, 3136)
        Me.LBxx359.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx359.Name = "LBxx359"
        Me.LBxx359.Size = New System.Drawing.Size(22, 20)
        Me.LBxx359.TabIndex = 1137
        Me.LBxx359.Text = "𝍨"
        Me.LBxx359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx358
        '
        Me.LBxx358.AutoSize = True
        Me.LBxx358.BackColor = System.Drawing.Color.Olive
        Me.LBxx358.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx358.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx358.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx358.Location = New System.Drawing.Point(331, 3136)
        Me.LBxx358.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx358.Name = "LBxx358"
        Me.LBxx358.Size = New System.Drawing.Size(22, 20)
        Me.LBxx358.TabIndex = 1136
        Me.LBxx358.Text = "𝍧"
        Me.LBxx358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx357
        '
        Me.LBxx357.AutoSize = True
        Me.LBxx357.BackColor = System.Drawing.Color.Olive
        Me.LBxx357.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx357.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx357.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx357.Location = New System.Drawing.Point(308, 3136)
        Me.LBxx357.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx357.Name = "LBxx357"
        Me.LBxx357.Size = New System.Drawing.Size(22, 20)
        Me.LBxx357.TabIndex = 1135
        Me.LBxx357.Text = "𝍦"
        Me.LBxx357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx356
        '
        Me.LBxx356.AutoSize = True
        Me.LBxx356.BackColor = System.Drawing.Color.Olive
        Me.LBxx356.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx356.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx356.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx356.Location = New System.Drawing.Point(285, 3136)
        Me.LBxx356.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx356.Name = "LBxx356"
        Me.LBxx356.Size = New System.Drawing.Size(22, 20)
        Me.LBxx356.TabIndex = 1134
        Me.LBxx356.Text = "𝍥"
        Me.LBxx356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx355
        '
        Me.LBxx355.AutoSize = True
        Me.LBxx355.BackColor = System.Drawing.Color.Olive
        Me.LBxx355.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx355.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx355.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx355.Location = New System.Drawing.Point(262, 3136)
        Me.LBxx355.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx355.Name = "LBxx355"
        Me.LBxx355.Size = New System.Drawing.Size(22, 20)
        Me.LBxx355.TabIndex = 1133
        Me.LBxx355.Text = "𝍤"
        Me.LBxx355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx354
        '
        Me.LBxx354.AutoSize = True
        Me.LBxx354.BackColor = System.Drawing.Color.Olive
        Me.LBxx354.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx354.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx354.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx354.Location = New System.Drawing.Point(239, 3136)
        Me.LBxx354.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx354.Name = "LBxx354"
        Me.LBxx354.Size = New System.Drawing.Size(22, 20)
        Me.LBxx354.TabIndex = 1132
        Me.LBxx354.Text = "𝍣"
        Me.LBxx354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx353
        '
        Me.LBxx353.AutoSize = True
    End Sub

End Class
