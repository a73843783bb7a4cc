Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        '
        'LBxx219
        '
        Me.LBxx219.Size = New System.Drawing.Size(22, 20)
        Me.LBxx219.TabIndex = 983
        Me.LBxx219.Text = "𐅃ΙΙΙΙ"
        Me.LBxx219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx218
        '
        Me.LBxx218.AutoSize = True
        Me.LBxx218.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx218.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx218.Location = New System.Drawing.Point(331, 1477)
        Me.LBxx218.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx218.Name = "LBxx218"
        Me.LBxx218.Size = New System.Drawing.Size(22, 20)
        Me.LBxx218.TabIndex = 982
        Me.LBxx218.Text = "𐅃ΙΙΙ"
        Me.LBxx218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx217
        '
        Me.LBxx217.AutoSize = True
        Me.LBxx217.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx217.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx217.Location = New System.Drawing.Point(308, 1477)
        Me.LBxx217.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx217.Name = "LBxx217"
        Me.LBxx217.Size = New System.Drawing.Size(22, 20)
        Me.LBxx217.TabIndex = 981
        Me.LBxx217.Text = "𐅃ΙΙ"
        Me.LBxx217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx216
        '
        Me.LBxx216.AutoSize = True
        Me.LBxx216.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx216.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx216.Location = New System.Drawing.Point(285, 1477)
        Me.LBxx216.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx216.Name = "LBxx216"
        Me.LBxx216.Size = New System.Drawing.Size(22, 20)
        Me.LBxx216.TabIndex = 980
        Me.LBxx216.Text = "𐅃Ι"
        Me.LBxx216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx215
        '
        Me.LBxx215.AutoSize = True
        Me.LBxx215.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx215.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx215.Location = New System.Drawing.Point(262, 1477)
        Me.LBxx215.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx215.Name = "LBxx215"
        Me.LBxx215.Size = New System.Drawing.Size(22, 20)
        Me.LBxx215.TabIndex = 979
        Me.LBxx215.Text = "𐅃"
        Me.LBxx215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx214
        '
        Me.LBxx214.AutoSize = True
        Me.LBxx214.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx214.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx214.Location = New System.Drawing.Point(239, 1477)
        Me.LBxx214.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx214.Name = "LBxx214"
        Me.LBxx214.Size = New System.Drawing.Size(22, 20)
        Me.LBxx214.TabIndex = 978
        Me.LBxx214.Text = "ΙΙΙΙ"
        Me.LBxx214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx213
        '
        Me.LBxx213.AutoSize = True
        Me.LBxx213.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx213.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx213.Location = New System.Drawing.Point(216, 1477)
        Me.LBxx213.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx213.Name = "LBxx213"
        Me.LBxx213.Size = New System.Drawing.Size(22, 20)
        Me.LBxx213.TabIndex = 977
        Me.LBxx213.Text = "ΙΙΙ"
        Me.LBxx213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx212
        '
        Me.LBxx212.AutoSize = True
        Me.LBxx212.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx212.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx212.Location = New System.Drawing.Point(193, 1477)
        Me.LBxx212.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx212.Name = "LBxx212"
        Me.LBxx212.Size = New System.Drawing.Size(22, 20)
        Me.LBxx212.TabIndex = 976
        Me.LBxx212.Text = "ΙΙ"
        Me.LBxx212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx211
        '
        Me.LBxx211.AutoSize = True
        Me.LBxx211.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx211.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx211.Location = New System.Drawing.Point(170, 1477)
        Me.LBxx211.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx211.Name = "LBxx211"
        Me.LBxx211.Size = New System.Drawing.Size(22, 20)
        Me.LBxx211.TabIndex = 975
        Me.LBxx211.Text = "Ι"
        Me.LBxx211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx210
        '
        Me.LBxx210.AutoSize = True
        Me.LBxx210.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx210.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx210.Location = New System.Drawing.Point(147, 1477)
        Me.LBxx210.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx210.Name = "LBxx210"
        Me.LBxx210.Size = New System.Drawing.Size(22, 20)
        Me.LBxx210.TabIndex = 974
        Me.LBxx210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx209
        '
        Me.LBxx209.AutoSize = True
        Me.LBxx209.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx209.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx209.Location = New System.Drawing.Point(354, 1414)
        Me.LBxx209.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx209.Name = "LBxx209"
        Me.LBxx209.Size = New System.Drawing.Size(22, 20)
        Me.LBxx209.TabIndex = 972
        Me.LBxx209.Text = "ⅸ"
        Me.LBxx209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx208
        '
        Me.LBxx208.AutoSize = True
        Me.LBxx208.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx208.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx208.Location = New System.Drawing.Point(331, 1414)
        Me.LBxx208.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx208.Name = "LBxx208"
        Me.LBxx208.Size = New System.Drawing.Size(22, 20)
        Me.LBxx208.TabIndex = 971
        Me.LBxx208.Text = "ⅷ"
        Me.LBxx208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx207
        '
        Me.LBxx207.AutoSize = True
        Me.LBxx207.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx207.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx207.Location = New System.Drawing.Point(308, 1414)
        Me.LBxx207.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx207.Name = "LBxx207"
        Me.LBxx207.Size = New System.Drawing.Size(22, 20)
        Me.LBxx207.TabIndex = 970
        Me.LBxx207.Text = "ⅶ"
        Me.LBxx207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx206
        '
        Me.LBxx206.AutoSize = True
        Me.LBxx206.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx206.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx206.Location = New System.Drawing.Point(285, 1414)
        Me.LBxx206.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx206.Name = "LBxx206"
        Me.LBxx206.Size = New System.Drawing.Size(22, 20)
        Me.LBxx206.TabIndex = 969
        Me.LBxx206.Text = "ⅵ"
        Me.LBxx206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx205
        '
        Me.LBxx205.AutoSize = True
        Me.LBxx205.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx205.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx205.Location = New System.Drawing.Point(262, 1414)
        Me.LBxx205.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx205.Name = "LBxx205"
        Me.LBxx205.Size = New System.Drawing.Size(22, 20)
        Me.LBxx205.TabIndex = 968
        Me.LBxx205.Text = "ⅴ"
        Me.LBxx205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx204
        '
        Me.LBxx204.AutoSize = True
        Me.LBxx204.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx204.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx204.Location = New System.Drawing.Point(239, 1414)
        Me.LBxx204.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx204.Name = "LBxx204"
        Me.LBxx204.Size = New System.Drawing.Size(22, 20)
        Me.LBxx204.TabIndex = 967
        Me.LBxx204.Text = "ⅳ"
        Me.LBxx204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx203
        '
        Me.LBxx203.AutoSize = True
        Me.LBxx203.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx203.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx203.Location = New System.Drawing.Point(216, 1414)
        Me.LBxx203.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx203.Name = "LBxx203"
        Me.LBxx203.Size = New System.Drawing.Size(22, 20)
        Me.LBxx203.TabIndex = 966
        Me.LBxx203.Text = "ⅲ"
        Me.LBxx203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx202
        '
        Me.LBxx202.AutoSize = True
        Me.LBxx202.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx202.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx202.Location = New System.Drawing.Point(193, 1414)
        Me.LBxx202.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx202.Name = "LBxx202"
        Me.LBxx202.Size = New System.Drawing.Size(22, 20)
        Me.LBxx202.TabIndex = 965
        Me.LBxx202.Text = "ⅱ"
        Me.LBxx202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx201
        '
        Me.LBxx201.AutoSize = True
        Me.LBxx201.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx201.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx201.Location = New System.Drawing.Point(170, 1414)
        Me.LBxx201.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx201.Name = "LBxx201"
        Me.LBxx201.Size = New System.Drawing.Size(22, 20)
        Me.LBxx201.TabIndex = 964
        Me.LBxx201.Text = "ⅰ"
        Me.LBxx201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx200
        '
        Me.LBxx200.AutoSize = True
        Me.LBxx200.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx200.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx200.Location = New System.Drawing.Point(147, 1414)
        Me.LBxx200.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx200.Name = "LBxx200"
        Me.LBxx200.Size = New System.Drawing.Size(22, 20)
        Me.LBxx200.TabIndex = 963
        Me.LBxx200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx199
        '
        Me.LBxx199.AutoSize = True
        Me.LBxx199.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx199.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx199.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx199.Location = New System.Drawing.Point(354, 3367)
        Me.LBxx199.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx199.Name = "LBxx199"
        Me.LBxx199.Size = New System.Drawing.Size(22, 20)
        Me.LBxx199.TabIndex = 960
        Me.LBxx199.Text = "⑨"
        Me.LBxx199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx198
        '
        Me.LBxx198.AutoSize = True
        Me.LBxx198.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx198.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx198.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx198.Location = New System.Drawing.Point(331, 3367)
        Me.LBxx198.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx198.Name = "LBxx198"
        Me.LBxx198.Size = New System.Drawing.Size(22, 20)
        Me.LBxx198.TabIndex = 959
        Me.LBxx198.Text = "⑧"
        Me.LBxx198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx197
        '
        Me.LBxx197.AutoSize = True
        Me.LBxx197.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx197.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx197.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx197.Location = New System.Drawing.Point(308, 3367)
        Me.LBxx197.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx197.Name = "LBxx197"
        Me.LBxx197.Size = New System.Drawing.Size(22, 20)
        Me.LBxx197.TabIndex = 958
        Me.LBxx197.Text = "⑦"
        Me.LBxx197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx196
        '
        Me.LBxx196.AutoSize = True
        Me.LBxx196.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx196.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx196.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx196.Location = New System.Drawing.Point(285, 3367)
        Me.LBxx196.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx196.Name = "LBxx196"
        Me.LBxx196.Size = New System.Drawing.Size(22, 20)
        Me.LBxx196.TabIndex = 957
        Me.LBxx196.Text = "⑥"
        Me.LBxx196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx195
        '
        Me.LBxx195.AutoSize = True
        Me.LBxx195.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx195.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx195.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx195.Location = New System.Drawing.Point(262, 3367)
        Me.LBxx195.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx195.Name = "LBxx195"
        Me.LBxx195.Size = New System.Drawing.Size(22, 20)
        Me.LBxx195.TabIndex = 956
        Me.LBxx195.Text = "⑤"
        Me.LBxx195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx194
        '
        Me.LBxx194.AutoSize = True
        Me.LBxx194.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx194.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx194.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx194.Location = New System.Drawing.Point(239, 3367)
        Me.LBxx194.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx194.Name = "LBxx194"
        Me.LBxx194.Size = New System.Drawing.Size(22, 20)
        Me.LBxx194.TabIndex = 955
        Me.LBxx194.Text = "④"
        Me.LBxx194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx193
        '
        Me.LBxx193.AutoSize = True
        Me.LBxx193.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx193.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx193.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx193.Location = New System.Drawing.Point(216, 3367)
        Me.LBxx193.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx193.Name = "LBxx193"
        Me.LBxx193.Size = New System.Drawing.Size(22, 20)
        Me.LBxx193.TabIndex = 954
        Me.LBxx193.Text = "③"
        Me.LBxx193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx192
        '
        Me.LBxx192.AutoSize = True
        Me.LBxx192.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx192.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx192.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx192.Location = New System.Drawing.Point(193, 3367)
        Me.LBxx192.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx192.Name = "LBxx192"
        Me.LBxx192.Size = New System.Drawing.Size(22, 20)
        Me.LBxx192.TabIndex = 953
        Me.LBxx192.Text = "②"
        Me.LBxx192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx191
        '
        Me.LBxx191.AutoSize = True
        Me.LBxx191.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx191.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx191.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx191.Location = New System.Drawing.Point(170, 3367)
        Me.LBxx191.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx191.Name = "LBxx191"
        Me.LBxx191.Size = New System.Drawing.Size(22, 20)
        Me.LBxx191.TabIndex = 952
        Me.LBxx191.Text = "①"
        Me.LBxx191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx190
        '
        Me.LBxx190.AutoSize = True
        Me.LBxx190.BackColor = System.Drawing.Color.MediumOrchid
        Me.LBxx190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx190.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx190.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx190.Location = New System.Drawing.Point(147, 3367)
        Me.LBxx190.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx190.Name = "LBxx190"
        Me.LBxx190.Size = New System.Drawing.Size(22, 20)
        Me.LBxx190.TabIndex = 951
        Me.LBxx190.Text = "⓪"
        Me.LBxx190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx189
        '
        Me.LBxx189.AutoSize = True
        Me.LBxx189.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx189.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx189.Location = New System.Drawing.Point(354, 3010)
        Me.LBxx189.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx189.Name = "LBxx189"
        Me.LBxx189.Size = New System.Drawing.Size(22, 20)
        Me.LBxx189.TabIndex = 950
        Me.LBxx189.Text = "௯"
        Me.LBxx189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx188
        '
        Me.LBxx188.AutoSize = True
        Me.LBxx188.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx188.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx188.Location = New System.Drawing.Point(331, 3010)
        Me.LBxx188.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx188.Name = "LBxx188"
        Me.LBxx188.Size = New System.Drawing.Size(22, 20)
        Me.LBxx188.TabIndex = 949
        Me.LBxx188.Text = "௮"
        Me.LBxx188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx187
        '
        Me.LBxx187.AutoSize = True
        Me.LBxx187.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx187.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx187.Location = New System.Drawing.Point(308, 3010)
        Me.LBxx187.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx187.Name = "LBxx187"
        Me.LBxx187.Size = New System.Drawing.Size(22, 20)
        Me.LBxx187.TabIndex = 948
        Me.LBxx187.Text = "௭"
        Me.LBxx187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx186
        '
        Me.LBxx186.AutoSize = True
        Me.LBxx186.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx186.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx186.Location = New System.Drawing.Point(285, 3010)
        Me.LBxx186.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx186.Name = "LBxx186"
        Me.LBxx186.Size = New System.Drawing.Size(22, 20)
        Me.LBxx186.TabIndex = 947
        Me.LBxx186.Text = "௬"
        Me.LBxx186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx185
        '
        Me.LBxx185.AutoSize = True
        Me.LBxx185.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx185.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx185.Location = New System.Drawing.Point(262, 3010)
        Me.LBxx185.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx185.Name = "LBxx185"
        Me.LBxx185.Size = New System.Drawing.Size(22, 20)
        Me.LBxx185.TabIndex = 946
        Me.LBxx185.Text = "௫"
        Me.LBxx185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx184
        '
        Me.LBxx184.AutoSize = True
        Me.LBxx184.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx184.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx184.Location = New System.Drawing.Point(239, 3010)
        Me.LBxx184.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx184.Name = "LBxx184"
        Me.LBxx184.Size = New System.Drawing.Size(22, 20)
        Me.LBxx184.TabIndex = 945
        Me.LBxx184.Text = "௪"
        Me.LBxx184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx183
        '
        Me.LBxx183.AutoSize = True
        Me.LBxx183.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx183.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx183.Location = New System.Drawing.Point(216, 3010)
        Me.LBxx183.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx183.Name = "LBxx183"
        Me.LBxx183.Size = New System.Drawing.Size(22, 20)
        Me.LBxx183.TabIndex = 944
        Me.LBxx183.Text = "௩"
        Me.LBxx183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx182
        '
        Me.LBxx182.AutoSize = True
        Me.LBxx182.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx182.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx182.Location = New System.Drawing.Point(193, 3010)
        Me.LBxx182.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx182.Name = "LBxx182"
        Me.LBxx182.Size = New System.Drawing.Size(22, 20)
        Me.LBxx182.TabIndex = 943
        Me.LBxx182.Text = "௨"
        Me.LBxx182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx181
        '
        Me.LBxx181.AutoSize = True
        Me.LBxx181.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx181.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx181.Location = New System.Drawing.Point(170, 3010)
        Me.LBxx181.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx181.Name = "LBxx181"
        Me.LBxx181.Size = New System.Drawing.Size(22, 20)
        Me.LBxx181.TabIndex = 942
        Me.LBxx181.Text = "௧"
        Me.LBxx181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx180
        '
        Me.LBxx180.AutoSize = True
        Me.LBxx180.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LBxx180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx180.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LBxx180.Location = New System.Drawing.Point(147, 3010)
        Me.LBxx180.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx180.Name = "LBxx180"
        Me.LBxx180.Size = New System.Drawing.Size(22, 20)
        Me.LBxx180.TabIndex = 941
        Me.LBxx180.Text = "௦"
        Me.LBxx180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx179
        '
        Me.LBxx179.AutoSize = True
        Me.LBxx179.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx179.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx179.Location = New System.Drawing.Point(354, 2800)
        Me.LBxx179.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx179.Name = "LBxx179"
        Me.LBxx179.Size = New System.Drawing.Size(22, 20)
        Me.LBxx179.TabIndex = 940
        Me.LBxx179.Text = "झ"
        Me.LBxx179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx178
        '
        Me.LBxx178.AutoSize = True
        Me.LBxx178.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx178.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx178.Location = New System.Drawing.Point(331, 2800)
        Me.LBxx178.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx178.Name = "LBxx178"
        Me.LBxx178.Size = New System.Drawing.Size(22, 20)
        Me.LBxx178.TabIndex = 939
        Me.LBxx178.Text = "ज"
        Me.LBxx178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx177
        '
        Me.LBxx177.AutoSize = True
        Me.LBxx177.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx177.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx177.Location = New System.Drawing.Point(308, 2800)
        Me.LBxx177.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx177.Name = "LBxx177"
        Me.LBxx177.Size = New System.Drawing.Size(22, 20)
        Me.LBxx177.TabIndex = 938
        Me.LBxx177.Text = "छ"
        Me.LBxx177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx176
        '
        Me.LBxx176.AutoSize = True
        Me.LBxx176.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx176.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx176.Location = New System.Drawing.Point(285, 2800)
        Me.LBxx176.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx176.Name = "LBxx176"
        Me.LBxx176.Size = New System.Drawing.Size(22, 20)
        Me.LBxx176.TabIndex = 937
        Me.LBxx176.Text = "च"
        Me.LBxx176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx175
        '
        Me.LBxx175.AutoSize = True
        Me.LBxx175.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx175.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx175.Location = New System.Drawing.Point(262, 2800)
        Me.LBxx175.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx175.Name = "LBxx175"
        Me.LBxx175.Size = New System.Drawing.Size(22, 20)
        Me.LBxx175.TabIndex = 936
        Me.LBxx175.Text = "ङ"
        Me.LBxx175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx174
        '
        Me.LBxx174.AutoSize = True
        Me.LBxx174.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx174.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx174.Location = New System.Drawing.Point(239, 2800)
        Me.LBxx174.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx174.Name = "LBxx174"
        Me.LBxx174.Size = New System.Drawing.Size(22, 20)
        Me.LBxx174.TabIndex = 935
        Me.LBxx174.Text = "घ"
        Me.LBxx174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx173
        '
        Me.LBxx173.AutoSize = True
        Me.LBxx173.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx173.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx173.Location = New System.Drawing.Point(216, 2800)
        Me.LBxx173.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx173.Name = "LBxx173"
        Me.LBxx173.Size = New System.Drawing.Size(22, 20)
        Me.LBxx173.TabIndex = 934
        Me.LBxx173.Text = "ग"
        Me.LBxx173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx172
        '
        Me.LBxx172.AutoSize = True
        Me.LBxx172.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx172.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx172.Location = New System.Drawing.Point(193, 2800)
        Me.LBxx172.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx172.Name = "LBxx172"
        Me.LBxx172.Size = New System.Drawing.Size(22, 20)
        Me.LBxx172.TabIndex = 933
        Me.LBxx172.Text = "ख"
        Me.LBxx172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx171
        '
        Me.LBxx171.AutoSize = True
        Me.LBxx171.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx171.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx171.Location = New System.Drawing.Point(170, 2800)
        Me.LBxx171.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx171.Name = "LBxx171"
        Me.LBxx171.Size = New System.Drawing.Size(22, 20)
        Me.LBxx171.TabIndex = 932
        Me.LBxx171.Text = "क"
        Me.LBxx171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx170
        '
        Me.LBxx170.AutoSize = True
        Me.LBxx170.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LBxx170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx170.Font = New System.Drawing.Font("Mangal", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx170.Location = New System.Drawing.Point(147, 2800)
        Me.LBxx170.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx170.Name = "LBxx170"
        Me.LBxx170.Size = New System.Drawing.Size(22, 20)
        Me.LBxx170.TabIndex = 931
        Me.LBxx170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx169
        '
        Me.LBxx169.AutoSize = True
        Me.LBxx169.BackColor = System.Drawing.Color.Olive
        Me.LBxx169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx169.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx169.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx169.Location = New System.Drawing.Point(354, 3115)
        Me.LBxx169.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx169.Name = "LBxx169"
        Me.LBxx169.Size = New System.Drawing.Size(22, 20)
        Me.LBxx169.TabIndex = 930
        Me.LBxx169.Text = "𝍱"
        Me.LBxx169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx168
        '
        Me.LBxx168.AutoSize = True
        Me.LBxx168.BackColor = System.Drawing.Color.Olive
        Me.LBxx168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx168.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx168.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx168.Location = New System.Drawing.Point(331, 3115)
        Me.LBxx168.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx168.Name = "LBxx168"
        Me.LBxx168.Size = New System.Drawing.Size(22, 20)
        Me.LBxx168.TabIndex = 929
        Me.LBxx168.Text = "𝍰"
        Me.LBxx168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx167
        '
        Me.LBxx167.AutoSize = True
        Me.LBxx167.BackColor = System.Drawing.Color.Olive
        Me.LBxx167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx167.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx167.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx167.Location = New System.Drawing.Point(308, 3115)
        Me.LBxx167.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx167.Name = "LBxx167"
        Me.LBxx167.Size = New System.Drawing.Size(22, 20)
        Me.LBxx167.TabIndex = 928
        Me.LBxx167.Text = "𝍯"
        Me.LBxx167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx166
        '
        Me.LBxx166.AutoSize = True
        Me.LBxx166.BackColor = System.Drawing.Color.Olive
        Me.LBxx166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx166.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx166.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx166.Location = New System.Drawing.Point(285, 3115)
        Me.LBxx166.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx166.Name = "LBxx166"
        Me.LBxx166.Size = New System.Drawing.Size(22, 20)
        Me.LBxx166.TabIndex = 927
        Me.LBxx166.Text = "𝍮"
        Me.LBxx166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx165
        '
        Me.LBxx165.AutoSize = True
        Me.LBxx165.BackColor = System.Drawing.Color.Olive
        Me.LBxx165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx165.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx165.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx165.Location = New System.Drawing.Point(262, 3115)
        Me.LBxx165.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx165.Name = "LBxx165"
        Me.LBxx165.Size = New System.Drawing.Size(22, 20)
        Me.LBxx165.TabIndex = 926
        Me.LBxx165.Text = "𝍭"
        Me.LBxx165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx164
        '
        Me.LBxx164.AutoSize = True
        Me.LBxx164.BackColor = System.Drawing.Color.Olive
        Me.LBxx164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx164.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx164.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx164.Location = New System.Drawing.Point(239, 3115)
        Me.LBxx164.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx164.Name = "LBxx164"
        Me.LBxx164.Size = New System.Drawing.Size(22, 20)
        Me.LBxx164.TabIndex = 925
        Me.LBxx164.Text = "𝍬"
        Me.LBxx164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx163
        '
        Me.LBxx163.AutoSize = True
        Me.LBxx163.BackColor = System.Drawing.Color.Olive
        Me.LBxx163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx163.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx163.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx163.Location = New System.Drawing.Point(216, 3115)
        Me.LBxx163.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx163.Name = "LBxx163"
        Me.LBxx163.Size = New System.Drawing.Size(22, 20)
        Me.LBxx163.TabIndex = 924
        Me.LBxx163.Text = "𝍫"
        Me.LBxx163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx162
        '
        Me.LBxx162.AutoSize = True
        Me.LBxx162.BackColor = System.Drawing.Color.Olive
        Me.LBxx162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx162.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx162.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx162.Location = New System.Drawing.Point(193, 3115)
        Me.LBxx162.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx162.Name = "LBxx162"
        Me.LBxx162.Size = New System.Drawing.Size(22, 20)
        Me.LBxx162.TabIndex = 923
        Me.LBxx162.Text = "𝍪"
        Me.LBxx162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx161
        '
        Me.LBxx161.AutoSize = True
        Me.LBxx161.BackColor = System.Drawing.Color.Olive
        Me.LBxx161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx161.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx161.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx161.Location = New System.Drawing.Point(170, 3115)
        Me.LBxx161.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx161.Name = "LBxx161"
        Me.LBxx161.Size = New System.Drawing.Size(22, 20)
        Me.LBxx161.TabIndex = 922
        Me.LBxx161.Text = "𝍩"
        Me.LBxx161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx160
        '
        Me.LBxx160.AutoSize = True
        Me.LBxx160.BackColor = System.Drawing.Color.Olive
        Me.LBxx160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx160.Font = New System.Drawing.Font("Symbola", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx160.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBxx160.Location = New System.Drawing.Point(147, 3115)
        Me.LBxx160.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx160.Name = "LBxx160"
        Me.LBxx160.Size = New System.Drawing.Size(22, 20)
        Me.LBxx160.TabIndex = 921
        Me.LBxx160.Text = "〇"
        Me.LBxx160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx159
        '
        Me.LBxx159.AutoSize = True
        Me.LBxx159.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx159.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx159.Location = New System.Drawing.Point(354, 1435)
        Me.LBxx159.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx159.Name = "LBxx159"
        Me.LBxx159.Size = New System.Drawing.Size(22, 20)
        Me.LBxx159.TabIndex = 920
        Me.LBxx159.Text = "𐄏"
        Me.LBxx159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx158
        '
        Me.LBxx158.AutoSize = True
        Me.LBxx158.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx158.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx158.Location = New System.Drawing.Point(331, 1435)
        Me.LBxx158.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx158.Name = "LBxx158"
        Me.LBxx158.Size = New System.Drawing.Size(22, 20)
        Me.LBxx158.TabIndex = 919
        Me.LBxx158.Text = "𐄎"
        Me.LBxx158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx157
        '
        Me.LBxx157.AutoSize = True
        Me.LBxx157.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx157.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx157.Location = New System.Drawing.Point(308, 1435)
        Me.LBxx157.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx157.Name = "LBxx157"
        Me.LBxx157.Size = New System.Drawing.Size(22, 20)
        Me.LBxx157.TabIndex = 918
        Me.LBxx157.Text = "𐄍"
        Me.LBxx157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx156
        '
        Me.LBxx156.AutoSize = True
        Me.LBxx156.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx156.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx156.Location = New System.Drawing.Point(285, 1435)
        Me.LBxx156.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx156.Name = "LBxx156"
        Me.LBxx156.Size = New System.Drawing.Size(22, 20)
        Me.LBxx156.TabIndex = 917
        Me.LBxx156.Text = "𐄌"
        Me.LBxx156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx155
        '
        Me.LBxx155.AutoSize = True
        Me.LBxx155.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx155.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx155.Location = New System.Drawing.Point(262, 1435)
        Me.LBxx155.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx155.Name = "LBxx155"
        Me.LBxx155.Size = New System.Drawing.Size(22, 20)
        Me.LBxx155.TabIndex = 916
        Me.LBxx155.Text = "𐄋"
        Me.LBxx155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx154
        '
        Me.LBxx154.AutoSize = True
        Me.LBxx154.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx154.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx154.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx154.Location = New System.Drawing.Point(239, 1435)
        Me.LBxx154.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx154.Name = "LBxx154"
        Me.LBxx154.Size = New System.Drawing.Size(22, 20)
        Me.LBxx154.TabIndex = 915
        Me.LBxx154.Text = "𐄊"
        Me.LBxx154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx153
        '
        Me.LBxx153.AutoSize = True
        Me.LBxx153.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx153.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx153.Location = New System.Drawing.Point(216, 1435)
        Me.LBxx153.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx153.Name = "LBxx153"
        Me.LBxx153.Size = New System.Drawing.Size(22, 20)
        Me.LBxx153.TabIndex = 914
        Me.LBxx153.Text = "𐄉"
        Me.LBxx153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx152
        '
        Me.LBxx152.AutoSize = True
        Me.LBxx152.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx152.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx152.Font = New System.Drawing.Font("Aegean", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
