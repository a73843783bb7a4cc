Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'LBxx353
        '
        Me.LBxx353.BackColor = System.Drawing.Color.Olive
        Me.LBxx353.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx353.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx353.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx353.Location = New System.Drawing.Point(216, 3136)
        Me.LBxx353.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx353.Name = "LBxx353"
        Me.LBxx353.Size = New System.Drawing.Size(22, 20)
        Me.LBxx353.TabIndex = 1131
        Me.LBxx353.Text = "𝍢"
        Me.LBxx353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx352
        '
        Me.LBxx352.AutoSize = True
        Me.LBxx352.BackColor = System.Drawing.Color.Olive
        Me.LBxx352.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx352.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx352.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx352.Location = New System.Drawing.Point(193, 3136)
        Me.LBxx352.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx352.Name = "LBxx352"
        Me.LBxx352.Size = New System.Drawing.Size(22, 20)
        Me.LBxx352.TabIndex = 1130
        Me.LBxx352.Text = "𝍡"
        Me.LBxx352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx351
        '
        Me.LBxx351.AutoSize = True
        Me.LBxx351.BackColor = System.Drawing.Color.Olive
        Me.LBxx351.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx351.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx351.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx351.Location = New System.Drawing.Point(170, 3136)
        Me.LBxx351.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx351.Name = "LBxx351"
        Me.LBxx351.Size = New System.Drawing.Size(22, 20)
        Me.LBxx351.TabIndex = 1129
        Me.LBxx351.Text = "𝍠"
        Me.LBxx351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx350
        '
        Me.LBxx350.AutoSize = True
        Me.LBxx350.BackColor = System.Drawing.Color.Olive
        Me.LBxx350.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx350.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx350.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx350.Location = New System.Drawing.Point(147, 3136)
        Me.LBxx350.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx350.Name = "LBxx350"
        Me.LBxx350.Size = New System.Drawing.Size(22, 20)
        Me.LBxx350.TabIndex = 1128
        Me.LBxx350.Text = "〇"
        Me.LBxx350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx349
        '
        Me.LBxx349.AutoSize = True
        Me.LBxx349.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx349.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx349.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx349.Location = New System.Drawing.Point(354, 2254)
        Me.LBxx349.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx349.Name = "LBxx349"
        Me.LBxx349.Size = New System.Drawing.Size(22, 20)
        Me.LBxx349.TabIndex = 1126
        Me.LBxx349.Text = "𒐇"
        Me.LBxx349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx348
        '
        Me.LBxx348.AutoSize = True
        Me.LBxx348.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx348.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx348.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx348.Location = New System.Drawing.Point(331, 2254)
        Me.LBxx348.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx348.Name = "LBxx348"
        Me.LBxx348.Size = New System.Drawing.Size(22, 20)
        Me.LBxx348.TabIndex = 1125
        Me.LBxx348.Text = "𒐆"
        Me.LBxx348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx347
        '
        Me.LBxx347.AutoSize = True
        Me.LBxx347.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx347.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx347.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx347.Location = New System.Drawing.Point(308, 2254)
        Me.LBxx347.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx347.Name = "LBxx347"
        Me.LBxx347.Size = New System.Drawing.Size(22, 20)
        Me.LBxx347.TabIndex = 1124
        Me.LBxx347.Text = "𒐅"
        Me.LBxx347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx346
        '
        Me.LBxx346.AutoSize = True
        Me.LBxx346.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx346.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx346.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx346.Location = New System.Drawing.Point(285, 2254)
        Me.LBxx346.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx346.Name = "LBxx346"
        Me.LBxx346.Size = New System.Drawing.Size(22, 20)
        Me.LBxx346.TabIndex = 1123
        Me.LBxx346.Text = "𒐄"
        Me.LBxx346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx345
        '
        Me.LBxx345.AutoSize = True
        Me.LBxx345.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx345.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx345.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx345.Location = New System.Drawing.Point(262, 2254)
        Me.LBxx345.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx345.Name = "LBxx345"
        Me.LBxx345.Size = New System.Drawing.Size(22, 20)
        Me.LBxx345.TabIndex = 1122
        Me.LBxx345.Text = "𒐃"
        Me.LBxx345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx344
        '
        Me.LBxx344.AutoSize = True
        Me.LBxx344.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx344.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx344.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx344.Location = New System.Drawing.Point(239, 2254)
        Me.LBxx344.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx344.Name = "LBxx344"
        Me.LBxx344.Size = New System.Drawing.Size(22, 20)
        Me.LBxx344.TabIndex = 1121
        Me.LBxx344.Text = "𒐂"
        Me.LBxx344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx343
        '
        Me.LBxx343.AutoSize = True
        Me.LBxx343.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx343.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx343.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx343.Location = New System.Drawing.Point(216, 2254)
        Me.LBxx343.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx343.Name = "LBxx343"
        Me.LBxx343.Size = New System.Drawing.Size(22, 20)
        Me.LBxx343.TabIndex = 1120
        Me.LBxx343.Text = "𒐁"
        Me.LBxx343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx342
        '
        Me.LBxx342.AutoSize = True
        Me.LBxx342.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx342.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx342.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx342.Location = New System.Drawing.Point(193, 2254)
        Me.LBxx342.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx342.Name = "LBxx342"
        Me.LBxx342.Size = New System.Drawing.Size(22, 20)
        Me.LBxx342.TabIndex = 1119
        Me.LBxx342.Text = "𒐀"
        Me.LBxx342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx341
        '
        Me.LBxx341.AutoSize = True
        Me.LBxx341.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx341.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx341.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx341.Location = New System.Drawing.Point(170, 2254)
        Me.LBxx341.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx341.Name = "LBxx341"
        Me.LBxx341.Size = New System.Drawing.Size(22, 20)
        Me.LBxx341.TabIndex = 1118
        Me.LBxx341.Text = "𒀸"
        Me.LBxx341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx339
        '
        Me.LBxx339.AutoSize = True
        Me.LBxx339.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx339.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx339.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx339.Location = New System.Drawing.Point(354, 2233)
        Me.LBxx339.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx339.Name = "LBxx339"
        Me.LBxx339.Size = New System.Drawing.Size(22, 20)
        Me.LBxx339.TabIndex = 1117
        Me.LBxx339.Text = "𒑆"
        Me.LBxx339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx338
        '
        Me.LBxx338.AutoSize = True
        Me.LBxx338.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx338.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx338.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx338.Location = New System.Drawing.Point(331, 2233)
        Me.LBxx338.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx338.Name = "LBxx338"
        Me.LBxx338.Size = New System.Drawing.Size(22, 20)
        Me.LBxx338.TabIndex = 1116
        Me.LBxx338.Text = "𒑄"
        Me.LBxx338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx337
        '
        Me.LBxx337.AutoSize = True
        Me.LBxx337.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx337.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx337.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx337.Location = New System.Drawing.Point(308, 2233)
        Me.LBxx337.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx337.Name = "LBxx337"
        Me.LBxx337.Size = New System.Drawing.Size(22, 20)
        Me.LBxx337.TabIndex = 1115
        Me.LBxx337.Text = "𒑂"
        Me.LBxx337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx336
        '
        Me.LBxx336.AutoSize = True
        Me.LBxx336.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx336.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx336.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx336.Location = New System.Drawing.Point(285, 2233)
        Me.LBxx336.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx336.Name = "LBxx336"
        Me.LBxx336.Size = New System.Drawing.Size(22, 20)
        Me.LBxx336.TabIndex = 1114
        Me.LBxx336.Text = "𒐋"
        Me.LBxx336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx335
        '
        Me.LBxx335.AutoSize = True
        Me.LBxx335.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx335.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx335.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx335.Location = New System.Drawing.Point(262, 2233)
        Me.LBxx335.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx335.Name = "LBxx335"
        Me.LBxx335.Size = New System.Drawing.Size(22, 20)
        Me.LBxx335.TabIndex = 1113
        Me.LBxx335.Text = "𒐊"
        Me.LBxx335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx334
        '
        Me.LBxx334.AutoSize = True
        Me.LBxx334.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx334.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx334.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx334.Location = New System.Drawing.Point(239, 2233)
        Me.LBxx334.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx334.Name = "LBxx334"
        Me.LBxx334.Size = New System.Drawing.Size(22, 20)
        Me.LBxx334.TabIndex = 1112
        Me.LBxx334.Text = "𒐼"
        Me.LBxx334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx333
        '
        Me.LBxx333.AutoSize = True
        Me.LBxx333.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx333.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx333.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx333.Location = New System.Drawing.Point(216, 2233)
        Me.LBxx333.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx333.Name = "LBxx333"
        Me.LBxx333.Size = New System.Drawing.Size(22, 20)
        Me.LBxx333.TabIndex = 1111
        Me.LBxx333.Text = "𒐈"
        Me.LBxx333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx332
        '
        Me.LBxx332.AutoSize = True
        Me.LBxx332.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx332.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx332.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx332.Location = New System.Drawing.Point(193, 2233)
        Me.LBxx332.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx332.Name = "LBxx332"
        Me.LBxx332.Size = New System.Drawing.Size(22, 20)
        Me.LBxx332.TabIndex = 1110
        Me.LBxx332.Text = "𒈫"
        Me.LBxx332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx331
        '
        Me.LBxx331.AutoSize = True
        Me.LBxx331.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx331.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx331.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx331.Location = New System.Drawing.Point(170, 2233)
        Me.LBxx331.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx331.Name = "LBxx331"
        Me.LBxx331.Size = New System.Drawing.Size(22, 20)
        Me.LBxx331.TabIndex = 1109
        Me.LBxx331.Text = "𒁹"
        Me.LBxx331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx329
        '
        Me.LBxx329.AutoSize = True
        Me.LBxx329.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx329.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx329.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx329.Location = New System.Drawing.Point(354, 2212)
        Me.LBxx329.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx329.Name = "LBxx329"
        Me.LBxx329.Size = New System.Drawing.Size(22, 20)
        Me.LBxx329.TabIndex = 1108
        Me.LBxx329.Text = "𒐎"
        Me.LBxx329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx328
        '
        Me.LBxx328.AutoSize = True
        Me.LBxx328.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx328.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx328.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx328.Location = New System.Drawing.Point(331, 2212)
        Me.LBxx328.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx328.Name = "LBxx328"
        Me.LBxx328.Size = New System.Drawing.Size(22, 20)
        Me.LBxx328.TabIndex = 1107
        Me.LBxx328.Text = "𒐍"
        Me.LBxx328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx327
        '
        Me.LBxx327.AutoSize = True
        Me.LBxx327.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx327.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx327.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx327.Location = New System.Drawing.Point(308, 2212)
        Me.LBxx327.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx327.Name = "LBxx327"
        Me.LBxx327.Size = New System.Drawing.Size(22, 20)
        Me.LBxx327.TabIndex = 1106
        Me.LBxx327.Text = "𒑃"
        Me.LBxx327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx326
        '
        Me.LBxx326.AutoSize = True
        Me.LBxx326.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx326.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx326.Location = New System.Drawing.Point(285, 2212)
        Me.LBxx326.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx326.Name = "LBxx326"
        Me.LBxx326.Size = New System.Drawing.Size(22, 20)
        Me.LBxx326.TabIndex = 1105
        Me.LBxx326.Text = "𒐋"
        Me.LBxx326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx325
        '
        Me.LBxx325.AutoSize = True
        Me.LBxx325.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx325.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx325.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx325.Location = New System.Drawing.Point(262, 2212)
        Me.LBxx325.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx325.Name = "LBxx325"
        Me.LBxx325.Size = New System.Drawing.Size(22, 20)
        Me.LBxx325.TabIndex = 1104
        Me.LBxx325.Text = "𒐊"
        Me.LBxx325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx324
        '
        Me.LBxx324.AutoSize = True
        Me.LBxx324.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx324.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx324.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx324.Location = New System.Drawing.Point(239, 2212)
        Me.LBxx324.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx324.Name = "LBxx324"
        Me.LBxx324.Size = New System.Drawing.Size(22, 20)
        Me.LBxx324.TabIndex = 1103
        Me.LBxx324.Text = "𒐉"
        Me.LBxx324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx323
        '
        Me.LBxx323.AutoSize = True
        Me.LBxx323.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx323.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx323.Location = New System.Drawing.Point(216, 2212)
        Me.LBxx323.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx323.Name = "LBxx323"
        Me.LBxx323.Size = New System.Drawing.Size(22, 20)
        Me.LBxx323.TabIndex = 1102
        Me.LBxx323.Text = "𒐈"
        Me.LBxx323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx322
        '
        Me.LBxx322.AutoSize = True
        Me.LBxx322.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx322.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx322.Location = New System.Drawing.Point(193, 2212)
        Me.LBxx322.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx322.Name = "LBxx322"
        Me.LBxx322.Size = New System.Drawing.Size(22, 20)
        Me.LBxx322.TabIndex = 1101
        Me.LBxx322.Text = "𒈫" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LBxx322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx321
        '
        Me.LBxx321.AutoSize = True
        Me.LBxx321.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx321.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx321.Location = New System.Drawing.Point(170, 2212)
        Me.LBxx321.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx321.Name = "LBxx321"
        Me.LBxx321.Size = New System.Drawing.Size(22, 20)
        Me.LBxx321.TabIndex = 1100
        Me.LBxx321.Text = "𒁹"
        Me.LBxx321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx340
        '
        Me.LBxx340.AutoSize = True
        Me.LBxx340.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx340.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx340.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx340.Location = New System.Drawing.Point(147, 2254)
        Me.LBxx340.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx340.Name = "LBxx340"
        Me.LBxx340.Size = New System.Drawing.Size(22, 20)
        Me.LBxx340.TabIndex = 1099
        Me.LBxx340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx330
        '
        Me.LBxx330.AutoSize = True
        Me.LBxx330.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx330.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx330.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx330.Location = New System.Drawing.Point(147, 2233)
        Me.LBxx330.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx330.Name = "LBxx330"
        Me.LBxx330.Size = New System.Drawing.Size(22, 20)
        Me.LBxx330.TabIndex = 1098
        Me.LBxx330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx320
        '
        Me.LBxx320.AutoSize = True
        Me.LBxx320.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx320.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx320.Font = New System.Drawing.Font("Akkadian", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx320.Location = New System.Drawing.Point(147, 2212)
        Me.LBxx320.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx320.Name = "LBxx320"
        Me.LBxx320.Size = New System.Drawing.Size(22, 20)
        Me.LBxx320.TabIndex = 1097
        Me.LBxx320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx319
        '
        Me.LBxx319.AutoSize = True
        Me.LBxx319.BackColor = System.Drawing.Color.Gold
        Me.LBxx319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx319.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx319.Location = New System.Drawing.Point(354, 1939)
        Me.LBxx319.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx319.Name = "LBxx319"
        Me.LBxx319.Size = New System.Drawing.Size(22, 20)
        Me.LBxx319.TabIndex = 1093
        Me.LBxx319.Text = "𓃑"
        Me.LBxx319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx318
        '
        Me.LBxx318.AutoSize = True
        Me.LBxx318.BackColor = System.Drawing.Color.Gold
        Me.LBxx318.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx318.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx318.Location = New System.Drawing.Point(331, 1939)
        Me.LBxx318.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx318.Name = "LBxx318"
        Me.LBxx318.Size = New System.Drawing.Size(22, 20)
        Me.LBxx318.TabIndex = 1092
        Me.LBxx318.Text = "𓃐"
        Me.LBxx318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx317
        '
        Me.LBxx317.AutoSize = True
        Me.LBxx317.BackColor = System.Drawing.Color.Gold
        Me.LBxx317.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx317.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx317.Location = New System.Drawing.Point(308, 1939)
        Me.LBxx317.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx317.Name = "LBxx317"
        Me.LBxx317.Size = New System.Drawing.Size(22, 20)
        Me.LBxx317.TabIndex = 1091
        Me.LBxx317.Text = "𓃏"
        Me.LBxx317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx316
        '
        Me.LBxx316.AutoSize = True
        Me.LBxx316.BackColor = System.Drawing.Color.Gold
        Me.LBxx316.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx316.Font = New System.Drawing.Font("Aegyptus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx316.Location = New System.Drawing.Point(285, 1939)
        Me.LBxx316.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx316.Name = "LBxx316"
        Me.LBxx316.Size = New System.Drawing.Size(22, 20)
        Me.LBxx316.TabIndex = 1090
        Me.LBxx316.Text = "𓃎"
        Me.LBxx316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx315
        '
        Me.LBxx315.AutoSize = True
        Me.LBxx315.BackColor = System.Drawing.Color.Gold
        Me.LBxx315.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx315.Font = New System.Drawing.Font("Aegyptus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx315.Location = New System.Drawing.Point(262, 1939)
        Me.LBxx315.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx315.Name = "LBxx315"
        Me.LBxx315.Size = New System.Drawing.Size(22, 20)
        Me.LBxx315.TabIndex = 1089
        Me.LBxx315.Text = "𓃍"
        Me.LBxx315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx314
        '
        Me.LBxx314.AutoSize = True
        Me.LBxx314.BackColor = System.Drawing.Color.Gold
        Me.LBxx314.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx314.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx314.Location = New System.Drawing.Point(239, 1939)
        Me.LBxx314.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx314.Name = "LBxx314"
        Me.LBxx314.Size = New System.Drawing.Size(22, 20)
        Me.LBxx314.TabIndex = 1088
        Me.LBxx314.Text = "𓃌"
        Me.LBxx314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx313
        '
        Me.LBxx313.AutoSize = True
        Me.LBxx313.BackColor = System.Drawing.Color.Gold
        Me.LBxx313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx313.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx313.Location = New System.Drawing.Point(216, 1939)
        Me.LBxx313.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx313.Name = "LBxx313"
        Me.LBxx313.Size = New System.Drawing.Size(22, 20)
        Me.LBxx313.TabIndex = 1087
        Me.LBxx313.Text = "𓃋"
        Me.LBxx313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx312
        '
        Me.LBxx312.AutoSize = True
        Me.LBxx312.BackColor = System.Drawing.Color.Gold
        Me.LBxx312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx312.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx312.Location = New System.Drawing.Point(193, 1939)
        Me.LBxx312.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx312.Name = "LBxx312"
        Me.LBxx312.Size = New System.Drawing.Size(22, 20)
        Me.LBxx312.TabIndex = 1086
        Me.LBxx312.Text = "𓃊"
        Me.LBxx312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx311
        '
        Me.LBxx311.AutoSize = True
        Me.LBxx311.BackColor = System.Drawing.Color.Gold
        Me.LBxx311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx311.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx311.Location = New System.Drawing.Point(170, 1939)
        Me.LBxx311.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx311.Name = "LBxx311"
        Me.LBxx311.Size = New System.Drawing.Size(22, 20)
        Me.LBxx311.TabIndex = 1085
        Me.LBxx311.Text = "𓃉"
        Me.LBxx311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx310
        '
        Me.LBxx310.AutoSize = True
        Me.LBxx310.BackColor = System.Drawing.Color.Gold
        Me.LBxx310.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx310.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx310.Location = New System.Drawing.Point(147, 1939)
        Me.LBxx310.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx310.Name = "LBxx310"
        Me.LBxx310.Size = New System.Drawing.Size(22, 20)
        Me.LBxx310.TabIndex = 1084
        Me.LBxx310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx309
        '
        Me.LBxx309.AutoSize = True
        Me.LBxx309.BackColor = System.Drawing.Color.Gold
        Me.LBxx309.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx309.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx309.Location = New System.Drawing.Point(354, 1918)
        Me.LBxx309.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx309.Name = "LBxx309"
        Me.LBxx309.Size = New System.Drawing.Size(22, 20)
        Me.LBxx309.TabIndex = 1083
        Me.LBxx309.Text = "𓐌"
        Me.LBxx309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx308
        '
        Me.LBxx308.AutoSize = True
        Me.LBxx308.BackColor = System.Drawing.Color.Gold
        Me.LBxx308.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx308.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx308.Location = New System.Drawing.Point(331, 1918)
        Me.LBxx308.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx308.Name = "LBxx308"
        Me.LBxx308.Size = New System.Drawing.Size(22, 20)
        Me.LBxx308.TabIndex = 1082
        Me.LBxx308.Text = "𓐋"
        Me.LBxx308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx307
        '
        Me.LBxx307.AutoSize = True
        Me.LBxx307.BackColor = System.Drawing.Color.Gold
        Me.LBxx307.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx307.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx307.Location = New System.Drawing.Point(308, 1918)
        Me.LBxx307.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx307.Name = "LBxx307"
        Me.LBxx307.Size = New System.Drawing.Size(22, 20)
        Me.LBxx307.TabIndex = 1081
        Me.LBxx307.Text = "𓐊"
        Me.LBxx307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx306
        '
        Me.LBxx306.AutoSize = True
        Me.LBxx306.BackColor = System.Drawing.Color.Gold
        Me.LBxx306.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx306.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx306.Location = New System.Drawing.Point(285, 1918)
        Me.LBxx306.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx306.Name = "LBxx306"
        Me.LBxx306.Size = New System.Drawing.Size(22, 20)
        Me.LBxx306.TabIndex = 1080
        Me.LBxx306.Text = "𓐉"
        Me.LBxx306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx305
        '
        Me.LBxx305.AutoSize = True
        Me.LBxx305.BackColor = System.Drawing.Color.Gold
        Me.LBxx305.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx305.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx305.Location = New System.Drawing.Point(262, 1918)
        Me.LBxx305.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx305.Name = "LBxx305"
        Me.LBxx305.Size = New System.Drawing.Size(22, 20)
        Me.LBxx305.TabIndex = 1079
        Me.LBxx305.Text = "𓐈"
        Me.LBxx305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx304
        '
        Me.LBxx304.AutoSize = True
        Me.LBxx304.BackColor = System.Drawing.Color.Gold
        Me.LBxx304.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx304.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx304.Location = New System.Drawing.Point(239, 1918)
        Me.LBxx304.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx304.Name = "LBxx304"
        Me.LBxx304.Size = New System.Drawing.Size(22, 20)
        Me.LBxx304.TabIndex = 1078
        Me.LBxx304.Text = "𓐇"
        Me.LBxx304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx303
        '
        Me.LBxx303.AutoSize = True
        Me.LBxx303.BackColor = System.Drawing.Color.Gold
        Me.LBxx303.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx303.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx303.Location = New System.Drawing.Point(216, 1918)
        Me.LBxx303.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx303.Name = "LBxx303"
        Me.LBxx303.Size = New System.Drawing.Size(22, 20)
        Me.LBxx303.TabIndex = 1077
        Me.LBxx303.Text = "𓐆"
        Me.LBxx303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx302
        '
        Me.LBxx302.AutoSize = True
        Me.LBxx302.BackColor = System.Drawing.Color.Gold
        Me.LBxx302.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx302.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx302.Location = New System.Drawing.Point(193, 1918)
        Me.LBxx302.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx302.Name = "LBxx302"
        Me.LBxx302.Size = New System.Drawing.Size(22, 20)
        Me.LBxx302.TabIndex = 1076
        Me.LBxx302.Text = "𓐅"
        Me.LBxx302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx301
        '
        Me.LBxx301.AutoSize = True
        Me.LBxx301.BackColor = System.Drawing.Color.Gold
        Me.LBxx301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx301.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx301.Location = New System.Drawing.Point(170, 1918)
        Me.LBxx301.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx301.Name = "LBxx301"
        Me.LBxx301.Size = New System.Drawing.Size(22, 20)
        Me.LBxx301.TabIndex = 1075
        Me.LBxx301.Text = "𓐄"
        Me.LBxx301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx300
        '
        Me.LBxx300.AutoSize = True
        Me.LBxx300.BackColor = System.Drawing.Color.Gold
        Me.LBxx300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx300.Font = New System.Drawing.Font("Aegyptus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx300.Location = New System.Drawing.Point(147, 1918)
        Me.LBxx300.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx300.Name = "LBxx300"
        Me.LBxx300.Size = New System.Drawing.Size(22, 20)
        Me.LBxx300.TabIndex = 1074
        Me.LBxx300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx299
        '
        Me.LBxx299.AutoSize = True
        Me.LBxx299.BackColor = System.Drawing.Color.Khaki
        Me.LBxx299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx299.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx299.Location = New System.Drawing.Point(354, 1855)
        Me.LBxx299.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx299.Name = "LBxx299"
        Me.LBxx299.Size = New System.Drawing.Size(22, 20)
        Me.LBxx299.TabIndex = 1071
        Me.LBxx299.Text = "ط"
        Me.LBxx299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx298
        '
        Me.LBxx298.AutoSize = True
        Me.LBxx298.BackColor = System.Drawing.Color.Khaki
        Me.LBxx298.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx298.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx298.Location = New System.Drawing.Point(331, 1855)
        Me.LBxx298.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx298.Name = "LBxx298"
        Me.LBxx298.Size = New System.Drawing.Size(22, 20)
        Me.LBxx298.TabIndex = 1070
        Me.LBxx298.Text = "ح"
        Me.LBxx298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx297
        '
        Me.LBxx297.AutoSize = True
        Me.LBxx297.BackColor = System.Drawing.Color.Khaki
        Me.LBxx297.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx297.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx297.Location = New System.Drawing.Point(308, 1855)
        Me.LBxx297.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx297.Name = "LBxx297"
        Me.LBxx297.Size = New System.Drawing.Size(22, 20)
        Me.LBxx297.TabIndex = 1069
        Me.LBxx297.Text = "ژ"
        Me.LBxx297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx296
        '
        Me.LBxx296.AutoSize = True
        Me.LBxx296.BackColor = System.Drawing.Color.Khaki
        Me.LBxx296.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx296.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx296.Location = New System.Drawing.Point(285, 1855)
        Me.LBxx296.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx296.Name = "LBxx296"
        Me.LBxx296.Size = New System.Drawing.Size(22, 20)
        Me.LBxx296.TabIndex = 1068
        Me.LBxx296.Text = "و"
        Me.LBxx296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx295
        '
        Me.LBxx295.AutoSize = True
        Me.LBxx295.BackColor = System.Drawing.Color.Khaki
        Me.LBxx295.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx295.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx295.Location = New System.Drawing.Point(262, 1855)
        Me.LBxx295.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx295.Name = "LBxx295"
        Me.LBxx295.Size = New System.Drawing.Size(22, 20)
        Me.LBxx295.TabIndex = 1067
        Me.LBxx295.Text = "ﻫ"
        Me.LBxx295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx294
        '
        Me.LBxx294.AutoSize = True
        Me.LBxx294.BackColor = System.Drawing.Color.Khaki
        Me.LBxx294.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx294.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx294.Location = New System.Drawing.Point(239, 1855)
        Me.LBxx294.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx294.Name = "LBxx294"
        Me.LBxx294.Size = New System.Drawing.Size(22, 20)
        Me.LBxx294.TabIndex = 1066
        Me.LBxx294.Text = "د"
        Me.LBxx294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx293
        '
        Me.LBxx293.AutoSize = True
        Me.LBxx293.BackColor = System.Drawing.Color.Khaki
        Me.LBxx293.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx293.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx293.Location = New System.Drawing.Point(216, 1855)
        Me.LBxx293.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx293.Name = "LBxx293"
        Me.LBxx293.Size = New System.Drawing.Size(22, 20)
        Me.LBxx293.TabIndex = 1065
        Me.LBxx293.Text = "چ"
        Me.LBxx293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx292
        '
        Me.LBxx292.AutoSize = True
        Me.LBxx292.BackColor = System.Drawing.Color.Khaki
        Me.LBxx292.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx292.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx292.Location = New System.Drawing.Point(193, 1855)
        Me.LBxx292.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx292.Name = "LBxx292"
        Me.LBxx292.Size = New System.Drawing.Size(22, 20)
        Me.LBxx292.TabIndex = 1064
        Me.LBxx292.Text = "پ"
        Me.LBxx292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx291
        '
        Me.LBxx291.AutoSize = True
        Me.LBxx291.BackColor = System.Drawing.Color.Khaki
        Me.LBxx291.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx291.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx291.Location = New System.Drawing.Point(170, 1855)
        Me.LBxx291.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx291.Name = "LBxx291"
        Me.LBxx291.Size = New System.Drawing.Size(22, 20)
        Me.LBxx291.TabIndex = 1063
        Me.LBxx291.Text = "ا"
        Me.LBxx291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx290
        '
        Me.LBxx290.AutoSize = True
        Me.LBxx290.BackColor = System.Drawing.Color.Khaki
        Me.LBxx290.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx290.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx290.Location = New System.Drawing.Point(147, 1855)
        Me.LBxx290.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx290.Name = "LBxx290"
        Me.LBxx290.Size = New System.Drawing.Size(22, 20)
        Me.LBxx290.TabIndex = 1062
        Me.LBxx290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx289
        '
        Me.LBxx289.AutoSize = True
        Me.LBxx289.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx289.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx289.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx289.Location = New System.Drawing.Point(354, 1729)
        Me.LBxx289.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx289.Name = "LBxx289"
        Me.LBxx289.Size = New System.Drawing.Size(22, 20)
        Me.LBxx289.TabIndex = 1060
        Me.LBxx289.Text = "ѳ"
        Me.LBxx289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx288
        '
        Me.LBxx288.AutoSize = True
        Me.LBxx288.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx288.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx288.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx288.Location = New System.Drawing.Point(331, 1729)
        Me.LBxx288.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx288.Name = "LBxx288"
        Me.LBxx288.Size = New System.Drawing.Size(22, 20)
        Me.LBxx288.TabIndex = 1059
        Me.LBxx288.Text = "и"
        Me.LBxx288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx287
        '
        Me.LBxx287.AutoSize = True
        Me.LBxx287.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx287.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx287.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx287.Location = New System.Drawing.Point(308, 1729)
        Me.LBxx287.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx287.Name = "LBxx287"
        Me.LBxx287.Size = New System.Drawing.Size(22, 20)
        Me.LBxx287.TabIndex = 1058
        Me.LBxx287.Text = "з"
        Me.LBxx287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx286
        '
        Me.LBxx286.AutoSize = True
        Me.LBxx286.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx286.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx286.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx286.Location = New System.Drawing.Point(285, 1729)
        Me.LBxx286.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
