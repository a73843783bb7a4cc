Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBheb
        '
        Me.RBheb.Size = New System.Drawing.Size(50, 20)
        Me.RBheb.TabIndex = 21
        Me.RBheb.TabStop = True
        Me.RBheb.UseVisualStyleBackColor = False
        '
        'RBcyr
        '
        Me.RBcyr.AutoSize = True
        Me.RBcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBcyr.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcyr.Location = New System.Drawing.Point(1, 379)
        Me.RBcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcyr.Name = "RBcyr"
        Me.RBcyr.Size = New System.Drawing.Size(50, 20)
        Me.RBcyr.TabIndex = 19
        Me.RBcyr.TabStop = True
        Me.RBcyr.UseVisualStyleBackColor = False
        '
        'RBarm
        '
        Me.RBarm.AutoSize = True
        Me.RBarm.BackColor = System.Drawing.Color.Gainsboro
        Me.RBarm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBarm.Location = New System.Drawing.Point(1, 358)
        Me.RBarm.Margin = New System.Windows.Forms.Padding(0)
        Me.RBarm.Name = "RBarm"
        Me.RBarm.Size = New System.Drawing.Size(50, 20)
        Me.RBarm.TabIndex = 18
        Me.RBarm.TabStop = True
        Me.RBarm.UseVisualStyleBackColor = False
        '
        'RBgrg
        '
        Me.RBgrg.AutoSize = True
        Me.RBgrg.BackColor = System.Drawing.Color.Orange
        Me.RBgrg.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgrg.Location = New System.Drawing.Point(1, 337)
        Me.RBgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgrg.Name = "RBgrg"
        Me.RBgrg.Size = New System.Drawing.Size(50, 20)
        Me.RBgrg.TabIndex = 17
        Me.RBgrg.TabStop = True
        Me.RBgrg.UseVisualStyleBackColor = False
        '
        'RBgth
        '
        Me.RBgth.AutoSize = True
        Me.RBgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RBgth.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgth.Location = New System.Drawing.Point(1, 316)
        Me.RBgth.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgth.Name = "RBgth"
        Me.RBgth.Size = New System.Drawing.Size(50, 20)
        Me.RBgth.TabIndex = 16
        Me.RBgth.TabStop = True
        Me.RBgth.UseVisualStyleBackColor = False
        '
        'RBcpE
        '
        Me.RBcpE.AutoSize = True
        Me.RBcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.RBcpE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcpE.Location = New System.Drawing.Point(1, 547)
        Me.RBcpE.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcpE.Name = "RBcpE"
        Me.RBcpE.Size = New System.Drawing.Size(50, 20)
        Me.RBcpE.TabIndex = 15
        Me.RBcpE.TabStop = True
        Me.RBcpE.UseVisualStyleBackColor = False
        '
        'RBcpt
        '
        Me.RBcpt.AutoSize = True
        Me.RBcpt.BackColor = System.Drawing.Color.Wheat
        Me.RBcpt.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcpt.Location = New System.Drawing.Point(1, 295)
        Me.RBcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcpt.Name = "RBcpt"
        Me.RBcpt.Size = New System.Drawing.Size(50, 20)
        Me.RBcpt.TabIndex = 14
        Me.RBcpt.TabStop = True
        Me.RBcpt.UseVisualStyleBackColor = False
        '
        'RBgrI
        '
        Me.RBgrI.AutoSize = True
        Me.RBgrI.BackColor = System.Drawing.Color.LightCyan
        Me.RBgrI.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgrI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgrI.Location = New System.Drawing.Point(1, 274)
        Me.RBgrI.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgrI.Name = "RBgrI"
        Me.RBgrI.Size = New System.Drawing.Size(50, 20)
        Me.RBgrI.TabIndex = 13
        Me.RBgrI.TabStop = True
        Me.RBgrI.UseVisualStyleBackColor = False
        '
        'RBgrA
        '
        Me.RBgrA.AutoSize = True
        Me.RBgrA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBgrA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgrA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgrA.Location = New System.Drawing.Point(1, 253)
        Me.RBgrA.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgrA.Name = "RBgrA"
        Me.RBgrA.Size = New System.Drawing.Size(50, 20)
        Me.RBgrA.TabIndex = 12
        Me.RBgrA.TabStop = True
        Me.RBgrA.UseVisualStyleBackColor = False
        '
        'RBrom
        '
        Me.RBrom.AutoSize = True
        Me.RBrom.BackColor = System.Drawing.Color.LavenderBlush
        Me.RBrom.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrom.Location = New System.Drawing.Point(1, 211)
        Me.RBrom.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrom.Name = "RBrom"
        Me.RBrom.Size = New System.Drawing.Size(50, 20)
        Me.RBrom.TabIndex = 11
        Me.RBrom.TabStop = True
        Me.RBrom.UseVisualStyleBackColor = False
        '
        'BTNk05
        '
        Me.BTNk05.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNk05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNk05.Location = New System.Drawing.Point(523, 190)
        Me.BTNk05.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNk05.Name = "BTNk05"
        Me.BTNk05.Size = New System.Drawing.Size(50, 20)
        Me.BTNk05.TabIndex = 177
        Me.BTNk05.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNk05, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNk05.UseVisualStyleBackColor = False
        '
        'BTNk04
        '
        Me.BTNk04.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNk04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNk04.Location = New System.Drawing.Point(523, 169)
        Me.BTNk04.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNk04.Name = "BTNk04"
        Me.BTNk04.Size = New System.Drawing.Size(50, 20)
        Me.BTNk04.TabIndex = 176
        Me.BTNk04.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNk04, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNk04.UseVisualStyleBackColor = False
        '
        'BTNk03
        '
        Me.BTNk03.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNk03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNk03.Location = New System.Drawing.Point(523, 148)
        Me.BTNk03.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNk03.Name = "BTNk03"
        Me.BTNk03.Size = New System.Drawing.Size(50, 20)
        Me.BTNk03.TabIndex = 175
        Me.BTNk03.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNk03, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNk03.UseVisualStyleBackColor = False
        '
        'BTNk02
        '
        Me.BTNk02.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNk02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNk02.Location = New System.Drawing.Point(523, 127)
        Me.BTNk02.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNk02.Name = "BTNk02"
        Me.BTNk02.Size = New System.Drawing.Size(50, 20)
        Me.BTNk02.TabIndex = 174
        Me.BTNk02.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNk02, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNk02.UseVisualStyleBackColor = False
        '
        'BTNk01
        '
        Me.BTNk01.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNk01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNk01.Location = New System.Drawing.Point(523, 106)
        Me.BTNk01.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNk01.Name = "BTNk01"
        Me.BTNk01.Size = New System.Drawing.Size(50, 20)
        Me.BTNk01.TabIndex = 173
        Me.BTNk01.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNk01, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNk01.UseVisualStyleBackColor = False
        '
        'BTNx05
        '
        Me.BTNx05.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNx05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNx05.Location = New System.Drawing.Point(523, 85)
        Me.BTNx05.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNx05.Name = "BTNx05"
        Me.BTNx05.Size = New System.Drawing.Size(50, 20)
        Me.BTNx05.TabIndex = 172
        Me.BTNx05.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNx05, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNx05.UseVisualStyleBackColor = False
        '
        'BTNx04
        '
        Me.BTNx04.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNx04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNx04.Location = New System.Drawing.Point(523, 64)
        Me.BTNx04.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNx04.Name = "BTNx04"
        Me.BTNx04.Size = New System.Drawing.Size(50, 20)
        Me.BTNx04.TabIndex = 171
        Me.BTNx04.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNx04, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNx04.UseVisualStyleBackColor = False
        '
        'BTNx03
        '
        Me.BTNx03.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNx03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNx03.Location = New System.Drawing.Point(523, 43)
        Me.BTNx03.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNx03.Name = "BTNx03"
        Me.BTNx03.Size = New System.Drawing.Size(50, 20)
        Me.BTNx03.TabIndex = 170
        Me.BTNx03.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNx03, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNx03.UseVisualStyleBackColor = False
        '
        'BTNx02
        '
        Me.BTNx02.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNx02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNx02.Location = New System.Drawing.Point(523, 22)
        Me.BTNx02.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNx02.Name = "BTNx02"
        Me.BTNx02.Size = New System.Drawing.Size(50, 20)
        Me.BTNx02.TabIndex = 169
        Me.BTNx02.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNx02, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNx02.UseVisualStyleBackColor = False
        '
        'CAgth
        '
        Me.CAgth.AutoSize = True
        Me.CAgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CAgth.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAgth.Location = New System.Drawing.Point(574, 316)
        Me.CAgth.Margin = New System.Windows.Forms.Padding(0)
        Me.CAgth.Name = "CAgth"
        Me.CAgth.Size = New System.Drawing.Size(50, 20)
        Me.CAgth.TabIndex = 160
        Me.CAgth.UseVisualStyleBackColor = False
        '
        'CAcpE
        '
        Me.CAcpE.AutoSize = True
        Me.CAcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.CAcpE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAcpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAcpE.Location = New System.Drawing.Point(574, 547)
        Me.CAcpE.Margin = New System.Windows.Forms.Padding(0)
        Me.CAcpE.Name = "CAcpE"
        Me.CAcpE.Size = New System.Drawing.Size(50, 20)
        Me.CAcpE.TabIndex = 159
        Me.CAcpE.UseVisualStyleBackColor = False
        '
        'CAcpt
        '
        Me.CAcpt.AutoSize = True
        Me.CAcpt.BackColor = System.Drawing.Color.Wheat
        Me.CAcpt.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAcpt.Location = New System.Drawing.Point(574, 295)
        Me.CAcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.CAcpt.Name = "CAcpt"
        Me.CAcpt.Size = New System.Drawing.Size(50, 20)
        Me.CAcpt.TabIndex = 158
        Me.CAcpt.UseVisualStyleBackColor = False
        '
        'CAgrI
        '
        Me.CAgrI.AutoSize = True
        Me.CAgrI.BackColor = System.Drawing.Color.LightCyan
        Me.CAgrI.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAgrI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAgrI.Location = New System.Drawing.Point(574, 274)
        Me.CAgrI.Margin = New System.Windows.Forms.Padding(0)
        Me.CAgrI.Name = "CAgrI"
        Me.CAgrI.Size = New System.Drawing.Size(50, 20)
        Me.CAgrI.TabIndex = 157
        Me.CAgrI.UseVisualStyleBackColor = False
        '
        'CAgrA
        '
        Me.CAgrA.AutoSize = True
        Me.CAgrA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CAgrA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAgrA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAgrA.Location = New System.Drawing.Point(574, 253)
        Me.CAgrA.Margin = New System.Windows.Forms.Padding(0)
        Me.CAgrA.Name = "CAgrA"
        Me.CAgrA.Size = New System.Drawing.Size(50, 20)
        Me.CAgrA.TabIndex = 154
        Me.CAgrA.UseVisualStyleBackColor = False
        '
        'CArom
        '
        Me.CArom.AutoSize = True
        Me.CArom.BackColor = System.Drawing.Color.LavenderBlush
        Me.CArom.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CArom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CArom.Location = New System.Drawing.Point(574, 211)
        Me.CArom.Margin = New System.Windows.Forms.Padding(0)
        Me.CArom.Name = "CArom"
        Me.CArom.Size = New System.Drawing.Size(50, 20)
        Me.CArom.TabIndex = 153
        Me.CArom.UseVisualStyleBackColor = False
        '
        'CAk05
        '
        Me.CAk05.AutoSize = True
        Me.CAk05.BackColor = System.Drawing.Color.Gold
        Me.CAk05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAk05.Checked = True
        Me.CAk05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CAk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAk05.Location = New System.Drawing.Point(574, 190)
        Me.CAk05.Margin = New System.Windows.Forms.Padding(0)
        Me.CAk05.Name = "CAk05"
        Me.CAk05.Size = New System.Drawing.Size(50, 20)
        Me.CAk05.TabIndex = 152
        Me.CAk05.UseVisualStyleBackColor = False
        '
        'CAk04
        '
        Me.CAk04.AutoSize = True
        Me.CAk04.BackColor = System.Drawing.Color.Gold
        Me.CAk04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAk04.Checked = True
        Me.CAk04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CAk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAk04.Location = New System.Drawing.Point(574, 169)
        Me.CAk04.Margin = New System.Windows.Forms.Padding(0)
        Me.CAk04.Name = "CAk04"
        Me.CAk04.Size = New System.Drawing.Size(50, 20)
        Me.CAk04.TabIndex = 151
        Me.CAk04.UseVisualStyleBackColor = False
        '
        'CAk03
        '
        Me.CAk03.AutoSize = True
        Me.CAk03.BackColor = System.Drawing.Color.Gold
        Me.CAk03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAk03.Location = New System.Drawing.Point(574, 148)
        Me.CAk03.Margin = New System.Windows.Forms.Padding(0)
        Me.CAk03.Name = "CAk03"
        Me.CAk03.Size = New System.Drawing.Size(50, 20)
        Me.CAk03.TabIndex = 150
        Me.CAk03.UseVisualStyleBackColor = False
        '
        'CAk02
        '
        Me.CAk02.AutoSize = True
        Me.CAk02.BackColor = System.Drawing.Color.Gold
        Me.CAk02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAk02.Location = New System.Drawing.Point(574, 127)
        Me.CAk02.Margin = New System.Windows.Forms.Padding(0)
        Me.CAk02.Name = "CAk02"
        Me.CAk02.Size = New System.Drawing.Size(50, 20)
        Me.CAk02.TabIndex = 149
        Me.CAk02.UseVisualStyleBackColor = False
        '
        'CAk01
        '
        Me.CAk01.AutoSize = True
        Me.CAk01.BackColor = System.Drawing.Color.Gold
        Me.CAk01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAk01.Location = New System.Drawing.Point(574, 106)
        Me.CAk01.Margin = New System.Windows.Forms.Padding(0)
        Me.CAk01.Name = "CAk01"
        Me.CAk01.Size = New System.Drawing.Size(50, 20)
        Me.CAk01.TabIndex = 148
        Me.CAk01.UseVisualStyleBackColor = False
        '
        'CAx05
        '
        Me.CAx05.AutoSize = True
        Me.CAx05.BackColor = System.Drawing.Color.GreenYellow
        Me.CAx05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAx05.Location = New System.Drawing.Point(574, 85)
        Me.CAx05.Margin = New System.Windows.Forms.Padding(0)
        Me.CAx05.Name = "CAx05"
        Me.CAx05.Size = New System.Drawing.Size(50, 20)
        Me.CAx05.TabIndex = 147
        Me.CAx05.UseVisualStyleBackColor = False
        '
        'CAx04
        '
        Me.CAx04.AutoSize = True
        Me.CAx04.BackColor = System.Drawing.Color.GreenYellow
        Me.CAx04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAx04.Location = New System.Drawing.Point(574, 64)
        Me.CAx04.Margin = New System.Windows.Forms.Padding(0)
        Me.CAx04.Name = "CAx04"
        Me.CAx04.Size = New System.Drawing.Size(50, 20)
        Me.CAx04.TabIndex = 146
        Me.CAx04.UseVisualStyleBackColor = False
        '
        'CAx03
        '
        Me.CAx03.AutoSize = True
        Me.CAx03.BackColor = System.Drawing.Color.GreenYellow
        Me.CAx03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAx03.Location = New System.Drawing.Point(574, 43)
        Me.CAx03.Margin = New System.Windows.Forms.Padding(0)
        Me.CAx03.Name = "CAx03"
        Me.CAx03.Size = New System.Drawing.Size(50, 20)
        Me.CAx03.TabIndex = 145
        Me.CAx03.UseVisualStyleBackColor = False
        '
        'CAx02
        '
        Me.CAx02.AutoSize = True
        Me.CAx02.BackColor = System.Drawing.Color.GreenYellow
        Me.CAx02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAx02.Location = New System.Drawing.Point(574, 22)
        Me.CAx02.Margin = New System.Windows.Forms.Padding(0)
        Me.CAx02.Name = "CAx02"
        Me.CAx02.Size = New System.Drawing.Size(50, 20)
        Me.CAx02.TabIndex = 144
        Me.CAx02.UseVisualStyleBackColor = False
        '
        'CAx01
        '
        Me.CAx01.AutoSize = True
        Me.CAx01.BackColor = System.Drawing.Color.GreenYellow
        Me.CAx01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAx01.Location = New System.Drawing.Point(574, 1)
        Me.CAx01.Margin = New System.Windows.Forms.Padding(0)
        Me.CAx01.Name = "CAx01"
        Me.CAx01.Size = New System.Drawing.Size(50, 20)
        Me.CAx01.TabIndex = 142
        Me.CAx01.UseVisualStyleBackColor = False
        '
        'RBk05
        '
        Me.RBk05.AutoSize = True
        Me.RBk05.BackColor = System.Drawing.Color.Gold
        Me.RBk05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk05.Location = New System.Drawing.Point(1, 190)
        Me.RBk05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk05.Name = "RBk05"
        Me.RBk05.Size = New System.Drawing.Size(50, 20)
        Me.RBk05.TabIndex = 10
        Me.RBk05.TabStop = True
        Me.RBk05.UseVisualStyleBackColor = False
        '
        'RBk04
        '
        Me.RBk04.AutoSize = True
        Me.RBk04.BackColor = System.Drawing.Color.Gold
        Me.RBk04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk04.Location = New System.Drawing.Point(1, 169)
        Me.RBk04.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk04.Name = "RBk04"
        Me.RBk04.Size = New System.Drawing.Size(50, 20)
        Me.RBk04.TabIndex = 9
        Me.RBk04.TabStop = True
        Me.RBk04.UseVisualStyleBackColor = False
        '
        'RBk03
        '
        Me.RBk03.AutoSize = True
        Me.RBk03.BackColor = System.Drawing.Color.Gold
        Me.RBk03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk03.Location = New System.Drawing.Point(1, 148)
        Me.RBk03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk03.Name = "RBk03"
        Me.RBk03.Size = New System.Drawing.Size(50, 20)
        Me.RBk03.TabIndex = 8
        Me.RBk03.TabStop = True
        Me.RBk03.UseVisualStyleBackColor = False
        '
        'RBk02
        '
        Me.RBk02.AutoSize = True
        Me.RBk02.BackColor = System.Drawing.Color.Gold
        Me.RBk02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk02.Location = New System.Drawing.Point(1, 127)
        Me.RBk02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk02.Name = "RBk02"
        Me.RBk02.Size = New System.Drawing.Size(50, 20)
        Me.RBk02.TabIndex = 7
        Me.RBk02.TabStop = True
        Me.RBk02.UseVisualStyleBackColor = False
        '
        'RBk01
        '
        Me.RBk01.AutoSize = True
        Me.RBk01.BackColor = System.Drawing.Color.Gold
        Me.RBk01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk01.Location = New System.Drawing.Point(1, 106)
        Me.RBk01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk01.Name = "RBk01"
        Me.RBk01.Size = New System.Drawing.Size(50, 20)
        Me.RBk01.TabIndex = 6
        Me.RBk01.TabStop = True
        Me.RBk01.UseVisualStyleBackColor = False
        '
        'RBx05
        '
        Me.RBx05.AutoSize = True
        Me.RBx05.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx05.Location = New System.Drawing.Point(1, 85)
        Me.RBx05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx05.Name = "RBx05"
        Me.RBx05.Size = New System.Drawing.Size(50, 20)
        Me.RBx05.TabIndex = 5
        Me.RBx05.TabStop = True
        Me.RBx05.UseVisualStyleBackColor = False
        '
        'RBx04
        '
        Me.RBx04.AutoSize = True
        Me.RBx04.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx04.Location = New System.Drawing.Point(1, 64)
        Me.RBx04.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx04.Name = "RBx04"
        Me.RBx04.Size = New System.Drawing.Size(50, 20)
        Me.RBx04.TabIndex = 4
        Me.RBx04.TabStop = True
        Me.RBx04.UseVisualStyleBackColor = False
        '
        'RBx03
        '
        Me.RBx03.AutoSize = True
        Me.RBx03.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx03.Location = New System.Drawing.Point(1, 43)
        Me.RBx03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx03.Name = "RBx03"
        Me.RBx03.Size = New System.Drawing.Size(50, 20)
        Me.RBx03.TabIndex = 3
        Me.RBx03.TabStop = True
        Me.RBx03.UseVisualStyleBackColor = False
        '
        'RBx02
        '
        Me.RBx02.AutoSize = True
        Me.RBx02.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx02.Location = New System.Drawing.Point(1, 22)
        Me.RBx02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx02.Name = "RBx02"
        Me.RBx02.Size = New System.Drawing.Size(50, 20)
        Me.RBx02.TabIndex = 2
        Me.RBx02.TabStop = True
        Me.RBx02.UseVisualStyleBackColor = False
        '
        'LBx05
        '
        Me.LBx05.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBx05, 3)
        Me.LBx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx05.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBx05.Location = New System.Drawing.Point(189, 85)
        Me.LBx05.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx05.Name = "LBx05"
        Me.LBx05.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBx05.Size = New System.Drawing.Size(285, 20)
        Me.LBx05.TabIndex = 128
        Me.LBx05.Text = "123,456,789.012"
        Me.LBx05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBx04
        '
        Me.LBx04.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBx04, 3)
        Me.LBx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx04.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx04.Location = New System.Drawing.Point(189, 64)
        Me.LBx04.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx04.Name = "LBx04"
        Me.LBx04.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBx04.Size = New System.Drawing.Size(285, 20)
        Me.LBx04.TabIndex = 127
        Me.LBx04.Text = "123,456,789.012"
        Me.LBx04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBx03
        '
        Me.LBx03.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBx03, 3)
        Me.LBx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx03.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBx03.Location = New System.Drawing.Point(189, 43)
        Me.LBx03.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx03.Name = "LBx03"
        Me.LBx03.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBx03.Size = New System.Drawing.Size(285, 20)
        Me.LBx03.TabIndex = 126
        Me.LBx03.Text = "123,456,789.012"
        Me.LBx03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBx02
        '
        Me.LBx02.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBx02, 3)
        Me.LBx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx02.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBx02.Location = New System.Drawing.Point(189, 22)
        Me.LBx02.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx02.Name = "LBx02"
        Me.LBx02.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBx02.Size = New System.Drawing.Size(285, 20)
        Me.LBx02.TabIndex = 125
        Me.LBx02.Text = "123,456,789.012"
        Me.LBx02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBx05
        '
        Me.CBx05.AutoSize = True
        Me.CBx05.BackColor = System.Drawing.Color.GreenYellow
        Me.CBx05.Checked = True
        Me.CBx05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBx05, 2)
        Me.CBx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBx05.Location = New System.Drawing.Point(52, 85)
        Me.CBx05.Margin = New System.Windows.Forms.Padding(0)
        Me.CBx05.Name = "CBx05"
        Me.CBx05.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBx05.Size = New System.Drawing.Size(136, 20)
        Me.CBx05.TabIndex = 124
        Me.CBx05.Text = "数字・５　"
        Me.CBx05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBx05, resources.GetString("CBx05.ToolTip"))
        Me.CBx05.UseVisualStyleBackColor = False
        '
        'CBx04
        '
        Me.CBx04.AutoSize = True
        Me.CBx04.BackColor = System.Drawing.Color.GreenYellow
        Me.CBx04.Checked = True
        Me.CBx04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBx04, 2)
        Me.CBx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBx04.Location = New System.Drawing.Point(52, 64)
        Me.CBx04.Margin = New System.Windows.Forms.Padding(0)
        Me.CBx04.Name = "CBx04"
        Me.CBx04.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBx04.Size = New System.Drawing.Size(136, 20)
        Me.CBx04.TabIndex = 123
        Me.CBx04.Text = "数字・４　"
        Me.CBx04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBx04, resources.GetString("CBx04.ToolTip"))
        Me.CBx04.UseVisualStyleBackColor = False
        '
        'CBx03
        '
        Me.CBx03.AutoSize = True
        Me.CBx03.BackColor = System.Drawing.Color.GreenYellow
        Me.CBx03.Checked = True
        Me.CBx03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBx03, 2)
        Me.CBx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBx03.Location = New System.Drawing.Point(52, 43)
        Me.CBx03.Margin = New System.Windows.Forms.Padding(0)
        Me.CBx03.Name = "CBx03"
        Me.CBx03.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBx03.Size = New System.Drawing.Size(136, 20)
        Me.CBx03.TabIndex = 122
        Me.CBx03.Text = "数字・３　"
        Me.CBx03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBx03, resources.GetString("CBx03.ToolTip"))
        Me.CBx03.UseVisualStyleBackColor = False
        '
        'CBx02
        '
        Me.CBx02.AutoSize = True
        Me.CBx02.BackColor = System.Drawing.Color.GreenYellow
        Me.CBx02.Checked = True
        Me.CBx02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBx02, 2)
        Me.CBx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBx02.Location = New System.Drawing.Point(52, 22)
        Me.CBx02.Margin = New System.Windows.Forms.Padding(0)
        Me.CBx02.Name = "CBx02"
        Me.CBx02.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBx02.Size = New System.Drawing.Size(136, 20)
        Me.CBx02.TabIndex = 121
        Me.CBx02.Text = "数字・２　"
        Me.CBx02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBx02, resources.GetString("CBx02.ToolTip"))
        Me.CBx02.UseVisualStyleBackColor = False
        '
        'LBx01
        '
        Me.LBx01.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBx01, 3)
        Me.LBx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx01.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBx01.Location = New System.Drawing.Point(189, 1)
        Me.LBx01.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx01.Name = "LBx01"
        Me.LBx01.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBx01.Size = New System.Drawing.Size(285, 20)
        Me.LBx01.TabIndex = 120
        Me.LBx01.Text = "123,456,789.012"
        Me.LBx01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBx01
        '
        Me.CBx01.AutoSize = True
        Me.CBx01.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBx01, 2)
        Me.CBx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBx01.Location = New System.Drawing.Point(52, 1)
        Me.CBx01.Margin = New System.Windows.Forms.Padding(0)
        Me.CBx01.Name = "CBx01"
        Me.CBx01.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBx01.Size = New System.Drawing.Size(136, 20)
        Me.CBx01.TabIndex = 119
        Me.CBx01.Text = "数字・１　"
        Me.CBx01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBx01, resources.GetString("CBx01.ToolTip"))
        Me.CBx01.UseVisualStyleBackColor = False
        '
        'CBrom
        '
        Me.CBrom.AutoSize = True
        Me.CBrom.BackColor = System.Drawing.Color.LavenderBlush
        Me.CBrom.Checked = True
        Me.CBrom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBrom, 3)
        Me.CBrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBrom.Location = New System.Drawing.Point(52, 211)
        Me.CBrom.Margin = New System.Windows.Forms.Padding(0)
        Me.CBrom.Name = "CBrom"
        Me.CBrom.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBrom.Size = New System.Drawing.Size(172, 20)
        Me.CBrom.TabIndex = 3
        Me.CBrom.Text = "ローマ数字"
        Me.ToolTip2.SetToolTip(Me.CBrom, "Roman numerals")
        Me.CBrom.UseVisualStyleBackColor = False
        '
        'LBrom
        '
        Me.LBrom.BackColor = System.Drawing.Color.LavenderBlush
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBrom, 2)
        Me.LBrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBrom.Font = New System.Drawing.Font("Doulos SIL", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBrom.Location = New System.Drawing.Point(225, 211)
        Me.LBrom.Margin = New System.Windows.Forms.Padding(0)
        Me.LBrom.Name = "LBrom"
        Me.LBrom.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBrom.Size = New System.Drawing.Size(249, 20)
        Me.LBrom.TabIndex = 62
        Me.LBrom.Text = "[1,987]→MCMLXXXVII"
        Me.LBrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBk01
        '
        Me.CBk01.AutoSize = True
        Me.CBk01.BackColor = System.Drawing.Color.Gold
        Me.CBk01.Checked = True
        Me.CBk01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBk01, 2)
        Me.CBk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBk01.Location = New System.Drawing.Point(52, 106)
        Me.CBk01.Margin = New System.Windows.Forms.Padding(0)
        Me.CBk01.Name = "CBk01"
        Me.CBk01.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBk01.Size = New System.Drawing.Size(136, 20)
        Me.CBk01.TabIndex = 45
        Me.CBk01.Text = "漢字文化圏・１"
        Me.CBk01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBk01, "Sinosphere-1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ( CJKV Ideographic numerations or Sūzhōu mǎ )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Japanese (modern, trad.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chi" & _
        "nese (Traditional, Simplified)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Korean (Hangul Syllables)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Vietnamese (Chữ Hán, Chữ N" & _
        "ôm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sūzhōu mǎ")
        Me.CBk01.UseVisualStyleBackColor = False
        '
        'LBk01
        '
        Me.LBk01.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBk01, 3)
        Me.LBk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk01.Location = New System.Drawing.Point(189, 106)
        Me.LBk01.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk01.Name = "LBk01"
        Me.LBk01.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBk01.Size = New System.Drawing.Size(285, 20)
        Me.LBk01.TabIndex = 50
        Me.LBk01.Text = "一二三四五六七八九・〇一二"
        Me.LBk01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBk02
        '
        Me.CBk02.AutoSize = True
        Me.CBk02.BackColor = System.Drawing.Color.Gold
        Me.CBk02.Checked = True
        Me.CBk02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBk02, 2)
        Me.CBk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBk02.Location = New System.Drawing.Point(52, 127)
        Me.CBk02.Margin = New System.Windows.Forms.Padding(0)
        Me.CBk02.Name = "CBk02"
        Me.CBk02.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBk02.Size = New System.Drawing.Size(136, 20)
        Me.CBk02.TabIndex = 2
        Me.CBk02.Text = "漢字文化圏・２"
        Me.CBk02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBk02, "Sinosphere-2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ( CJKV Ideographic numerations or Sūzhōu mǎ )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Japanese (modern, trad.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chi" & _
        "nese (Traditional, Simplified)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Korean (Hangul Syllables)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Vietnamese (Chữ Hán, Chữ N" & _
        "ôm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sūzhōu mǎ")
        Me.CBk02.UseVisualStyleBackColor = False
        '
        'LBk02
        '
        Me.LBk02.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBk02, 3)
        Me.LBk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk02.Location = New System.Drawing.Point(189, 127)
        Me.LBk02.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk02.Name = "LBk02"
        Me.LBk02.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBk02.Size = New System.Drawing.Size(285, 20)
        Me.LBk02.TabIndex = 51
        Me.LBk02.Text = "一二三、四五六、七八九・〇一二"
        Me.LBk02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBk03
        '
        Me.LBk03.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBk03, 3)
        Me.LBk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk03.Location = New System.Drawing.Point(189, 148)
        Me.LBk03.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk03.Name = "LBk03"
        Me.LBk03.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBk03.Size = New System.Drawing.Size(285, 20)
        Me.LBk03.TabIndex = 52
        Me.LBk03.Text = "一億二三四五万六七八九・〇一二"
        Me.LBk03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBk04
        '
        Me.LBk04.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBk04, 3)
        Me.LBk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk04.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk04.Location = New System.Drawing.Point(189, 169)
        Me.LBk04.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk04.Name = "LBk04"
        Me.LBk04.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.LBk04.Size = New System.Drawing.Size(285, 20)
        Me.LBk04.TabIndex = 53
        Me.LBk04.Text = "一億二千三百四十五万六千七百八十九・〇一二"
        Me.LBk04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBk04
        '
        Me.CBk04.AutoSize = True
        Me.CBk04.BackColor = System.Drawing.Color.Gold
        Me.CBk04.Checked = True
        Me.CBk04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBk04, 2)
        Me.CBk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBk04.Location = New System.Drawing.Point(52, 169)
        Me.CBk04.Margin = New System.Windows.Forms.Padding(0)
        Me.CBk04.Name = "CBk04"
        Me.CBk04.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBk04.Size = New System.Drawing.Size(136, 20)
        Me.CBk04.TabIndex = 46
        Me.CBk04.Text = "漢字文化圏・４"
        Me.CBk04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBk04, "Sinosphere-4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ( CJKV Ideographic numerations or Sūzhōu mǎ )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Japanese (modern, trad.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chi" & _
        "nese (Traditional, Simplified)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Korean (Hangul Syllables)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Vietnamese (Chữ Hán, Chữ N" & _
        "ôm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sūzhōu mǎ")
        Me.CBk04.UseVisualStyleBackColor = False
        '
        'CBk03
        '
        Me.CBk03.AutoSize = True
        Me.CBk03.BackColor = System.Drawing.Color.Gold
        Me.CBk03.Checked = True
        Me.CBk03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBk03, 2)
        Me.CBk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBk03.Location = New System.Drawing.Point(52, 148)
        Me.CBk03.Margin = New System.Windows.Forms.Padding(0)
        Me.CBk03.Name = "CBk03"
        Me.CBk03.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBk03.Size = New System.Drawing.Size(136, 20)
        Me.CBk03.TabIndex = 45
        Me.CBk03.Text = "漢字文化圏・３"
        Me.CBk03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBk03, "Sinosphere-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ( CJKV Ideographic numerations or Sūzhōu mǎ )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Japanese (modern, trad.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chi" & _
        "nese (Traditional, Simplified)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Korean (Hangul Syllables)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Vietnamese (Chữ Hán, Chữ N" & _
        "ôm)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sūzhōu mǎ")
        Me.CBk03.UseVisualStyleBackColor = False
        '
        'CBk05
        '
        Me.CBk05.AutoSize = True
        Me.CBk05.BackColor = System.Drawing.Color.Gold
        Me.CBk05.Checked = True
        Me.CBk05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBk05, 2)
        Me.CBk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBk05.Location = New System.Drawing.Point(52, 190)
        Me.CBk05.Margin = New System.Windows.Forms.Padding(0)
        Me.CBk05.Name = "CBk05"
        Me.CBk05.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBk05.Size = New System.Drawing.Size(136, 20)
    End Sub

End Class
