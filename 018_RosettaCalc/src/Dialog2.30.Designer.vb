Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'BAarm
        '
        Me.BAarm.UseVisualStyleBackColor = False
        '
        'BAgrg
        '
        Me.BAgrg.BackColor = System.Drawing.Color.Orange
        Me.BAgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAgrg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAgrg.Location = New System.Drawing.Point(625, 337)
        Me.BAgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.BAgrg.Name = "BAgrg"
        Me.BAgrg.Size = New System.Drawing.Size(46, 20)
        Me.BAgrg.TabIndex = 295
        Me.BAgrg.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAgrg, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAgrg.UseVisualStyleBackColor = False
        '
        'BAgth
        '
        Me.BAgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BAgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAgth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAgth.Location = New System.Drawing.Point(625, 316)
        Me.BAgth.Margin = New System.Windows.Forms.Padding(0)
        Me.BAgth.Name = "BAgth"
        Me.BAgth.Size = New System.Drawing.Size(46, 20)
        Me.BAgth.TabIndex = 294
        Me.BAgth.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAgth, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAgth.UseVisualStyleBackColor = False
        '
        'BAcpE
        '
        Me.BAcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.BAcpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAcpE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAcpE.Location = New System.Drawing.Point(625, 547)
        Me.BAcpE.Margin = New System.Windows.Forms.Padding(0)
        Me.BAcpE.Name = "BAcpE"
        Me.BAcpE.Size = New System.Drawing.Size(46, 20)
        Me.BAcpE.TabIndex = 293
        Me.BAcpE.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAcpE, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAcpE.UseVisualStyleBackColor = False
        '
        'BAcpt
        '
        Me.BAcpt.BackColor = System.Drawing.Color.Wheat
        Me.BAcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAcpt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAcpt.Location = New System.Drawing.Point(625, 295)
        Me.BAcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.BAcpt.Name = "BAcpt"
        Me.BAcpt.Size = New System.Drawing.Size(46, 20)
        Me.BAcpt.TabIndex = 292
        Me.BAcpt.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAcpt, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAcpt.UseVisualStyleBackColor = False
        '
        'BAgrI
        '
        Me.BAgrI.BackColor = System.Drawing.Color.LightCyan
        Me.BAgrI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAgrI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAgrI.Location = New System.Drawing.Point(625, 274)
        Me.BAgrI.Margin = New System.Windows.Forms.Padding(0)
        Me.BAgrI.Name = "BAgrI"
        Me.BAgrI.Size = New System.Drawing.Size(46, 20)
        Me.BAgrI.TabIndex = 291
        Me.BAgrI.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAgrI, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAgrI.UseVisualStyleBackColor = False
        '
        'BAgrA
        '
        Me.BAgrA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.BAgrA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAgrA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAgrA.Location = New System.Drawing.Point(625, 253)
        Me.BAgrA.Margin = New System.Windows.Forms.Padding(0)
        Me.BAgrA.Name = "BAgrA"
        Me.BAgrA.Size = New System.Drawing.Size(46, 20)
        Me.BAgrA.TabIndex = 290
        Me.BAgrA.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAgrA, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAgrA.UseVisualStyleBackColor = False
        '
        'BArom
        '
        Me.BArom.BackColor = System.Drawing.Color.LavenderBlush
        Me.BArom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BArom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BArom.Location = New System.Drawing.Point(625, 211)
        Me.BArom.Margin = New System.Windows.Forms.Padding(0)
        Me.BArom.Name = "BArom"
        Me.BArom.Size = New System.Drawing.Size(46, 20)
        Me.BArom.TabIndex = 289
        Me.BArom.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BArom, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BArom.UseVisualStyleBackColor = False
        '
        'BAk05
        '
        Me.BAk05.BackColor = System.Drawing.Color.Gold
        Me.BAk05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAk05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAk05.Location = New System.Drawing.Point(625, 190)
        Me.BAk05.Margin = New System.Windows.Forms.Padding(0)
        Me.BAk05.Name = "BAk05"
        Me.BAk05.Size = New System.Drawing.Size(46, 20)
        Me.BAk05.TabIndex = 288
        Me.BAk05.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAk05, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAk05.UseVisualStyleBackColor = False
        '
        'BAk04
        '
        Me.BAk04.BackColor = System.Drawing.Color.Gold
        Me.BAk04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAk04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAk04.Location = New System.Drawing.Point(625, 169)
        Me.BAk04.Margin = New System.Windows.Forms.Padding(0)
        Me.BAk04.Name = "BAk04"
        Me.BAk04.Size = New System.Drawing.Size(46, 20)
        Me.BAk04.TabIndex = 287
        Me.BAk04.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAk04, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAk04.UseVisualStyleBackColor = False
        '
        'BAk03
        '
        Me.BAk03.BackColor = System.Drawing.Color.Gold
        Me.BAk03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAk03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAk03.Location = New System.Drawing.Point(625, 148)
        Me.BAk03.Margin = New System.Windows.Forms.Padding(0)
        Me.BAk03.Name = "BAk03"
        Me.BAk03.Size = New System.Drawing.Size(46, 20)
        Me.BAk03.TabIndex = 286
        Me.BAk03.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAk03, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAk03.UseVisualStyleBackColor = False
        '
        'BAk02
        '
        Me.BAk02.BackColor = System.Drawing.Color.Gold
        Me.BAk02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAk02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAk02.Location = New System.Drawing.Point(625, 127)
        Me.BAk02.Margin = New System.Windows.Forms.Padding(0)
        Me.BAk02.Name = "BAk02"
        Me.BAk02.Size = New System.Drawing.Size(46, 20)
        Me.BAk02.TabIndex = 285
        Me.BAk02.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAk02, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAk02.UseVisualStyleBackColor = False
        '
        'BAk01
        '
        Me.BAk01.BackColor = System.Drawing.Color.Gold
        Me.BAk01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAk01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAk01.Location = New System.Drawing.Point(625, 106)
        Me.BAk01.Margin = New System.Windows.Forms.Padding(0)
        Me.BAk01.Name = "BAk01"
        Me.BAk01.Size = New System.Drawing.Size(46, 20)
        Me.BAk01.TabIndex = 284
        Me.BAk01.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAk01, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAk01.UseVisualStyleBackColor = False
        '
        'BAx05
        '
        Me.BAx05.BackColor = System.Drawing.Color.GreenYellow
        Me.BAx05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAx05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAx05.Location = New System.Drawing.Point(625, 85)
        Me.BAx05.Margin = New System.Windows.Forms.Padding(0)
        Me.BAx05.Name = "BAx05"
        Me.BAx05.Size = New System.Drawing.Size(46, 20)
        Me.BAx05.TabIndex = 283
        Me.BAx05.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAx05, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAx05.UseVisualStyleBackColor = False
        '
        'BAx04
        '
        Me.BAx04.BackColor = System.Drawing.Color.GreenYellow
        Me.BAx04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAx04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAx04.Location = New System.Drawing.Point(625, 64)
        Me.BAx04.Margin = New System.Windows.Forms.Padding(0)
        Me.BAx04.Name = "BAx04"
        Me.BAx04.Size = New System.Drawing.Size(46, 20)
        Me.BAx04.TabIndex = 282
        Me.BAx04.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAx04, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAx04.UseVisualStyleBackColor = False
        '
        'BAx03
        '
        Me.BAx03.BackColor = System.Drawing.Color.GreenYellow
        Me.BAx03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAx03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAx03.Location = New System.Drawing.Point(625, 43)
        Me.BAx03.Margin = New System.Windows.Forms.Padding(0)
        Me.BAx03.Name = "BAx03"
        Me.BAx03.Size = New System.Drawing.Size(46, 20)
        Me.BAx03.TabIndex = 281
        Me.BAx03.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAx03, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAx03.UseVisualStyleBackColor = False
        '
        'BAx02
        '
        Me.BAx02.BackColor = System.Drawing.Color.GreenYellow
        Me.BAx02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAx02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAx02.Location = New System.Drawing.Point(625, 22)
        Me.BAx02.Margin = New System.Windows.Forms.Padding(0)
        Me.BAx02.Name = "BAx02"
        Me.BAx02.Size = New System.Drawing.Size(46, 20)
        Me.BAx02.TabIndex = 280
        Me.BAx02.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAx02, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAx02.UseVisualStyleBackColor = False
        '
        'BAx01
        '
        Me.BAx01.BackColor = System.Drawing.Color.GreenYellow
        Me.BAx01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAx01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAx01.Location = New System.Drawing.Point(625, 1)
        Me.BAx01.Margin = New System.Windows.Forms.Padding(0)
        Me.BAx01.Name = "BAx01"
        Me.BAx01.Size = New System.Drawing.Size(46, 20)
        Me.BAx01.TabIndex = 279
        Me.BAx01.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAx01, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAx01.UseVisualStyleBackColor = False
        '
        'CAbrh
        '
        Me.CAbrh.AutoSize = True
        Me.CAbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.CAbrh.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAbrh.Location = New System.Drawing.Point(574, 673)
        Me.CAbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.CAbrh.Name = "CAbrh"
        Me.CAbrh.Size = New System.Drawing.Size(50, 20)
        Me.CAbrh.TabIndex = 278
        Me.CAbrh.UseVisualStyleBackColor = False
        '
        'CArum
        '
        Me.CArum.AutoSize = True
        Me.CArum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.CArum.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CArum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CArum.Location = New System.Drawing.Point(574, 568)
        Me.CArum.Margin = New System.Windows.Forms.Padding(0)
        Me.CArum.Name = "CArum"
        Me.CArum.Size = New System.Drawing.Size(50, 20)
        Me.CArum.TabIndex = 276
        Me.CArum.UseVisualStyleBackColor = False
        '
        'LBn160
        '
        Me.LBn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBn160, 4)
        Me.LBn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBn160.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBn160.Location = New System.Drawing.Point(143, 1177)
        Me.LBn160.Margin = New System.Windows.Forms.Padding(0)
        Me.LBn160.Name = "LBn160"
        Me.LBn160.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBn160.Size = New System.Drawing.Size(331, 20)
        Me.LBn160.TabIndex = 275
        Me.LBn160.Tag = ""
        Me.LBn160.Text = "[92.84375]→ 5C.D8"
        Me.LBn160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBn080
        '
        Me.LBn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBn080, 4)
        Me.LBn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBn080.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBn080.Location = New System.Drawing.Point(143, 1135)
        Me.LBn080.Margin = New System.Windows.Forms.Padding(0)
        Me.LBn080.Name = "LBn080"
        Me.LBn080.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBn080.Size = New System.Drawing.Size(331, 20)
        Me.LBn080.TabIndex = 274
        Me.LBn080.Tag = ""
        Me.LBn080.Text = "[92.84375]→ 134.66"
        Me.LBn080.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBn160
        '
        Me.CBn160.AutoSize = True
        Me.CBn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CBn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBn160.Location = New System.Drawing.Point(52, 1177)
        Me.CBn160.Margin = New System.Windows.Forms.Padding(0)
        Me.CBn160.Name = "CBn160"
        Me.CBn160.Padding = New System.Windows.Forms.Padding(15, 0, 7, 0)
        Me.CBn160.Size = New System.Drawing.Size(90, 20)
        Me.CBn160.TabIndex = 273
        Me.CBn160.Text = "１６進数"
        Me.CBn160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.CBn160, "Hexadecimal number")
        Me.CBn160.UseVisualStyleBackColor = False
        '
        'CBn080
        '
        Me.CBn080.AutoSize = True
        Me.CBn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CBn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBn080.Location = New System.Drawing.Point(52, 1135)
        Me.CBn080.Margin = New System.Windows.Forms.Padding(0)
        Me.CBn080.Name = "CBn080"
        Me.CBn080.Padding = New System.Windows.Forms.Padding(15, 0, 7, 0)
        Me.CBn080.Size = New System.Drawing.Size(90, 20)
        Me.CBn080.TabIndex = 272
        Me.CBn080.Text = "８進数"
        Me.CBn080.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.CBn080, "Octal number")
        Me.CBn080.UseVisualStyleBackColor = False
        '
        'RBbrh
        '
        Me.RBbrh.AutoSize = True
        Me.RBbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBbrh.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbrh.Location = New System.Drawing.Point(1, 673)
        Me.RBbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbrh.Name = "RBbrh"
        Me.RBbrh.Size = New System.Drawing.Size(50, 20)
        Me.RBbrh.TabIndex = 33
        Me.RBbrh.TabStop = True
        Me.RBbrh.UseVisualStyleBackColor = False
        '
        'LBn020
        '
        Me.LBn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBn020, 4)
        Me.LBn020.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBn020.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBn020.Location = New System.Drawing.Point(143, 1114)
        Me.LBn020.Margin = New System.Windows.Forms.Padding(0)
        Me.LBn020.Name = "LBn020"
        Me.LBn020.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBn020.Size = New System.Drawing.Size(331, 20)
        Me.LBn020.TabIndex = 269
        Me.LBn020.Tag = ""
        Me.LBn020.Text = "[92.84375]→ 1011100.11011"
        Me.LBn020.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBn020
        '
        Me.CBn020.AutoSize = True
        Me.CBn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CBn020.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBn020.Location = New System.Drawing.Point(52, 1114)
        Me.CBn020.Margin = New System.Windows.Forms.Padding(0)
        Me.CBn020.Name = "CBn020"
        Me.CBn020.Padding = New System.Windows.Forms.Padding(15, 0, 7, 0)
        Me.CBn020.Size = New System.Drawing.Size(90, 20)
        Me.CBn020.TabIndex = 268
        Me.CBn020.Text = "２進数"
        Me.CBn020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.CBn020, "Binary number")
        Me.CBn020.UseVisualStyleBackColor = False
        '
        'RBrum
        '
        Me.RBrum.AutoSize = True
        Me.RBrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBrum.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBrum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrum.Location = New System.Drawing.Point(1, 568)
        Me.RBrum.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrum.Name = "RBrum"
        Me.RBrum.Size = New System.Drawing.Size(50, 20)
        Me.RBrum.TabIndex = 30
        Me.RBrum.TabStop = True
        Me.RBrum.UseVisualStyleBackColor = False
        '
        'CAcun
        '
        Me.CAcun.AutoSize = True
        Me.CAcun.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CAcun.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAcun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAcun.Location = New System.Drawing.Point(574, 589)
        Me.CAcun.Margin = New System.Windows.Forms.Padding(0)
        Me.CAcun.Name = "CAcun"
        Me.CAcun.Size = New System.Drawing.Size(50, 20)
        Me.CAcun.TabIndex = 264
        Me.CAcun.UseVisualStyleBackColor = False
        '
        'RBcun
        '
        Me.RBcun.AutoSize = True
        Me.RBcun.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBcun.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBcun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcun.Location = New System.Drawing.Point(1, 589)
        Me.RBcun.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcun.Name = "RBcun"
        Me.RBcun.Size = New System.Drawing.Size(50, 20)
        Me.RBcun.TabIndex = 25
        Me.RBcun.TabStop = True
        Me.RBcun.UseVisualStyleBackColor = False
        '
        'CAhie
        '
        Me.CAhie.AutoSize = True
        Me.CAhie.BackColor = System.Drawing.Color.Gold
        Me.CAhie.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAhie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAhie.Location = New System.Drawing.Point(574, 505)
        Me.CAhie.Margin = New System.Windows.Forms.Padding(0)
        Me.CAhie.Name = "CAhie"
        Me.CAhie.Size = New System.Drawing.Size(50, 20)
        Me.CAhie.TabIndex = 257
        Me.CAhie.UseVisualStyleBackColor = False
        '
        'RBhie
        '
        Me.RBhie.AutoSize = True
        Me.RBhie.BackColor = System.Drawing.Color.Gold
        Me.RBhie.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBhie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhie.Location = New System.Drawing.Point(1, 505)
        Me.RBhie.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhie.Name = "RBhie"
        Me.RBhie.Size = New System.Drawing.Size(50, 20)
        Me.RBhie.TabIndex = 24
        Me.RBhie.TabStop = True
        Me.RBhie.UseVisualStyleBackColor = False
        '
        'CAbri
        '
        Me.CAbri.AutoSize = True
        Me.CAbri.BackColor = System.Drawing.Color.RoyalBlue
        Me.CAbri.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAbri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CAbri.Location = New System.Drawing.Point(574, 484)
        Me.CAbri.Margin = New System.Windows.Forms.Padding(0)
        Me.CAbri.Name = "CAbri"
        Me.CAbri.Size = New System.Drawing.Size(50, 20)
        Me.CAbri.TabIndex = 253
        Me.CAbri.UseVisualStyleBackColor = False
        '
        'BTNary
        '
        Me.BTNary.BackColor = System.Drawing.Color.Yellow
        Me.BTNary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNary.Location = New System.Drawing.Point(523, 694)
        Me.BTNary.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNary.Name = "BTNary"
        Me.BTNary.Size = New System.Drawing.Size(50, 20)
        Me.BTNary.TabIndex = 252
        Me.BTNary.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNary, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNary.UseVisualStyleBackColor = False
        '
        'LBary
        '
        Me.LBary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBary, 2)
        Me.LBary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBary.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBary.Location = New System.Drawing.Point(225, 694)
        Me.LBary.Margin = New System.Windows.Forms.Padding(0)
        Me.LBary.Name = "LBary"
        Me.LBary.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBary.Size = New System.Drawing.Size(249, 20)
        Me.LBary.TabIndex = 251
        Me.LBary.Text = "[1,987]→धिष्छ"
        Me.LBary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBary
        '
        Me.CBary.AutoSize = True
        Me.CBary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBary.Checked = True
        Me.CBary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBary, 3)
        Me.CBary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBary.Location = New System.Drawing.Point(52, 694)
        Me.CBary.Margin = New System.Windows.Forms.Padding(0)
        Me.CBary.Name = "CBary"
        Me.CBary.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBary.Size = New System.Drawing.Size(172, 20)
        Me.CBary.TabIndex = 250
        Me.CBary.Text = "アリヤバータ数字"
        Me.ToolTip2.SetToolTip(Me.CBary, "Āryabhaṭa numeration")
        Me.CBary.UseVisualStyleBackColor = False
        '
        'RBbri
        '
        Me.RBbri.AutoSize = True
        Me.RBbri.BackColor = System.Drawing.Color.RoyalBlue
        Me.RBbri.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBbri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBbri.Location = New System.Drawing.Point(1, 484)
        Me.RBbri.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbri.Name = "RBbri"
        Me.RBbri.Size = New System.Drawing.Size(50, 20)
        Me.RBbri.TabIndex = 23
        Me.RBbri.TabStop = True
        Me.RBbri.UseVisualStyleBackColor = False
        '
        'CAetr
        '
        Me.CAetr.AutoSize = True
        Me.CAetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CAetr.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAetr.Location = New System.Drawing.Point(574, 862)
        Me.CAetr.Margin = New System.Windows.Forms.Padding(0)
        Me.CAetr.Name = "CAetr"
        Me.CAetr.Size = New System.Drawing.Size(50, 20)
        Me.CAetr.TabIndex = 246
        Me.CAetr.UseVisualStyleBackColor = False
        '
        'RBetr
        '
        Me.RBetr.AutoSize = True
        Me.RBetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBetr.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBetr.Location = New System.Drawing.Point(1, 862)
        Me.RBetr.Margin = New System.Windows.Forms.Padding(0)
        Me.RBetr.Name = "RBetr"
        Me.RBetr.Size = New System.Drawing.Size(50, 20)
        Me.RBetr.TabIndex = 28
        Me.RBetr.TabStop = True
        Me.RBetr.UseVisualStyleBackColor = False
        '
        'CAabj
        '
        Me.CAabj.AutoSize = True
        Me.CAabj.BackColor = System.Drawing.Color.Khaki
        Me.CAabj.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAabj.Location = New System.Drawing.Point(574, 463)
        Me.CAabj.Margin = New System.Windows.Forms.Padding(0)
        Me.CAabj.Name = "CAabj"
        Me.CAabj.Size = New System.Drawing.Size(50, 20)
        Me.CAabj.TabIndex = 242
        Me.CAabj.UseVisualStyleBackColor = False
        '
        'BTNgrg
        '
        Me.BTNgrg.BackColor = System.Drawing.Color.DarkOrange
        Me.BTNgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNgrg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNgrg.Location = New System.Drawing.Point(523, 337)
        Me.BTNgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNgrg.Name = "BTNgrg"
        Me.BTNgrg.Size = New System.Drawing.Size(50, 20)
        Me.BTNgrg.TabIndex = 241
        Me.BTNgrg.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNgrg, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNgrg.UseVisualStyleBackColor = False
        '
        'LBgrg
        '
        Me.LBgrg.BackColor = System.Drawing.Color.Orange
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgrg, 2)
        Me.LBgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgrg.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgrg.Location = New System.Drawing.Point(225, 337)
        Me.LBgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgrg.Name = "LBgrg"
        Me.LBgrg.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgrg.Size = New System.Drawing.Size(249, 20)
        Me.LBgrg.TabIndex = 240
        Me.LBgrg.Text = "[1,987]→ჩშპზ"
        Me.LBgrg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBgrg
        '
        Me.CBgrg.AutoSize = True
        Me.CBgrg.BackColor = System.Drawing.Color.Orange
        Me.CBgrg.Checked = True
        Me.CBgrg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgrg, 3)
        Me.CBgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgrg.Location = New System.Drawing.Point(52, 337)
        Me.CBgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgrg.Name = "CBgrg"
        Me.CBgrg.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgrg.Size = New System.Drawing.Size(172, 20)
        Me.CBgrg.TabIndex = 239
        Me.CBgrg.Text = "グルジア数字（現ジョージア）"
        Me.ToolTip2.SetToolTip(Me.CBgrg, "Georgian numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Mrgvlovani (Asomtavruli)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Nuskhuri" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Mkhedruli (modern)")
        Me.CBgrg.UseVisualStyleBackColor = False
        '
        'RBabj
        '
        Me.RBabj.AutoSize = True
        Me.RBabj.BackColor = System.Drawing.Color.Khaki
        Me.RBabj.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBabj.Location = New System.Drawing.Point(1, 463)
        Me.RBabj.Margin = New System.Windows.Forms.Padding(0)
        Me.RBabj.Name = "RBabj"
        Me.RBabj.Size = New System.Drawing.Size(50, 20)
        Me.RBabj.TabIndex = 22
        Me.RBabj.TabStop = True
        Me.RBabj.UseVisualStyleBackColor = False
        '
        'BTNarm
        '
        Me.BTNarm.BackColor = System.Drawing.Color.LightGray
        Me.BTNarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNarm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNarm.Location = New System.Drawing.Point(523, 358)
        Me.BTNarm.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNarm.Name = "BTNarm"
        Me.BTNarm.Size = New System.Drawing.Size(50, 20)
        Me.BTNarm.TabIndex = 237
        Me.BTNarm.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNarm, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNarm.UseVisualStyleBackColor = False
        '
        'CAegy
        '
        Me.CAegy.AutoSize = True
        Me.CAegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.CAegy.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAegy.Location = New System.Drawing.Point(574, 526)
        Me.CAegy.Margin = New System.Windows.Forms.Padding(0)
        Me.CAegy.Name = "CAegy"
        Me.CAegy.Size = New System.Drawing.Size(50, 20)
        Me.CAegy.TabIndex = 236
        Me.CAegy.UseVisualStyleBackColor = False
        '
        'LBarm
        '
        Me.LBarm.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBarm, 2)
        Me.LBarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBarm.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBarm.Location = New System.Drawing.Point(225, 358)
        Me.LBarm.Margin = New System.Windows.Forms.Padding(0)
        Me.LBarm.Name = "LBarm"
        Me.LBarm.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBarm.Size = New System.Drawing.Size(249, 20)
        Me.LBarm.TabIndex = 235
        Me.LBarm.Text = "[1,987]→ՌՋՁԷ"
        Me.LBarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBegy
        '
        Me.RBegy.AutoSize = True
        Me.RBegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBegy.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBegy.Location = New System.Drawing.Point(1, 526)
        Me.RBegy.Margin = New System.Windows.Forms.Padding(0)
        Me.RBegy.Name = "RBegy"
        Me.RBegy.Size = New System.Drawing.Size(50, 20)
        Me.RBegy.TabIndex = 27
        Me.RBegy.TabStop = True
        Me.RBegy.UseVisualStyleBackColor = False
        '
        'CBarm
        '
        Me.CBarm.AutoSize = True
        Me.CBarm.BackColor = System.Drawing.Color.Gainsboro
        Me.CBarm.Checked = True
        Me.CBarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBarm, 3)
        Me.CBarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBarm.Location = New System.Drawing.Point(52, 358)
        Me.CBarm.Margin = New System.Windows.Forms.Padding(0)
        Me.CBarm.Name = "CBarm"
        Me.CBarm.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBarm.Size = New System.Drawing.Size(172, 20)
        Me.CBarm.TabIndex = 233
        Me.CBarm.Text = "アルメニア数字"
        Me.ToolTip2.SetToolTip(Me.CBarm, "Armenian numerals")
        Me.CBarm.UseVisualStyleBackColor = False
        '
        'BTNabj
        '
        Me.BTNabj.BackColor = System.Drawing.Color.DarkKhaki
        Me.BTNabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNabj.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNabj.Location = New System.Drawing.Point(523, 463)
        Me.BTNabj.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNabj.Name = "BTNabj"
        Me.BTNabj.Size = New System.Drawing.Size(50, 20)
        Me.BTNabj.TabIndex = 232
        Me.BTNabj.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNabj, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNabj.UseVisualStyleBackColor = False
        '
        'BTNheb
        '
        Me.BTNheb.BackColor = System.Drawing.Color.LimeGreen
        Me.BTNheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNheb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNheb.Location = New System.Drawing.Point(523, 442)
        Me.BTNheb.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNheb.Name = "BTNheb"
        Me.BTNheb.Size = New System.Drawing.Size(50, 20)
        Me.BTNheb.TabIndex = 231
        Me.BTNheb.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNheb, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNheb.UseVisualStyleBackColor = False
        '
        'BTNgre
        '
        Me.BTNgre.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BTNgre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNgre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNgre.Location = New System.Drawing.Point(523, 253)
        Me.BTNgre.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNgre.Name = "BTNgre"
        Me.TableLayoutPanel23.SetRowSpan(Me.BTNgre, 2)
        Me.BTNgre.Size = New System.Drawing.Size(50, 41)
        Me.BTNgre.TabIndex = 230
        Me.BTNgre.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNgre, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNgre.UseVisualStyleBackColor = False
        '
        'BTNrom
        '
        Me.BTNrom.BackColor = System.Drawing.Color.Violet
        Me.BTNrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNrom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNrom.Location = New System.Drawing.Point(523, 211)
        Me.BTNrom.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNrom.Name = "BTNrom"
        Me.BTNrom.Size = New System.Drawing.Size(50, 20)
        Me.BTNrom.TabIndex = 229
        Me.BTNrom.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNrom, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNrom.UseVisualStyleBackColor = False
        '
        'CAheb
        '
        Me.CAheb.AutoSize = True
        Me.CAheb.BackColor = System.Drawing.Color.YellowGreen
        Me.CAheb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAheb.Location = New System.Drawing.Point(574, 442)
        Me.CAheb.Margin = New System.Windows.Forms.Padding(0)
        Me.CAheb.Name = "CAheb"
        Me.CAheb.Size = New System.Drawing.Size(50, 20)
        Me.CAheb.TabIndex = 216
        Me.CAheb.UseVisualStyleBackColor = False
        '
        'CAcyr
        '
        Me.CAcyr.AutoSize = True
        Me.CAcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CAcyr.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAcyr.Location = New System.Drawing.Point(574, 379)
        Me.CAcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.CAcyr.Name = "CAcyr"
        Me.CAcyr.Size = New System.Drawing.Size(50, 20)
        Me.CAcyr.TabIndex = 214
        Me.CAcyr.UseVisualStyleBackColor = False
        '
        'CAarm
        '
        Me.CAarm.AutoSize = True
        Me.CAarm.BackColor = System.Drawing.Color.Gainsboro
        Me.CAarm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAarm.Location = New System.Drawing.Point(574, 358)
        Me.CAarm.Margin = New System.Windows.Forms.Padding(0)
        Me.CAarm.Name = "CAarm"
        Me.CAarm.Size = New System.Drawing.Size(50, 20)
        Me.CAarm.TabIndex = 213
        Me.CAarm.UseVisualStyleBackColor = False
        '
        'CAgrg
        '
        Me.CAgrg.AutoSize = True
        Me.CAgrg.BackColor = System.Drawing.Color.Orange
        Me.CAgrg.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAgrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAgrg.Location = New System.Drawing.Point(574, 337)
        Me.CAgrg.Margin = New System.Windows.Forms.Padding(0)
        Me.CAgrg.Name = "CAgrg"
        Me.CAgrg.Size = New System.Drawing.Size(50, 20)
        Me.CAgrg.TabIndex = 212
        Me.CAgrg.UseVisualStyleBackColor = False
        '
        'LBabj
        '
        Me.LBabj.BackColor = System.Drawing.Color.Khaki
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBabj, 2)
        Me.LBabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBabj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBabj.Location = New System.Drawing.Point(225, 463)
        Me.LBabj.Margin = New System.Windows.Forms.Padding(0)
        Me.LBabj.Name = "LBabj"
        Me.LBabj.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBabj.Size = New System.Drawing.Size(249, 20)
        Me.LBabj.TabIndex = 210
        Me.LBabj.Text = "[1,987]→غظفز"
        Me.LBabj.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBheb
        '
        Me.LBheb.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBheb, 2)
        Me.LBheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBheb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBheb.Location = New System.Drawing.Point(225, 442)
        Me.LBheb.Margin = New System.Windows.Forms.Padding(0)
        Me.LBheb.Name = "LBheb"
        Me.LBheb.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBheb.Size = New System.Drawing.Size(249, 20)
        Me.LBheb.TabIndex = 209
        Me.LBheb.Text = "[1,987]→תתרתתקפ״ז"
        Me.LBheb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBgrI
        '
        Me.LBgrI.BackColor = System.Drawing.Color.LightCyan
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgrI, 2)
        Me.LBgrI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgrI.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgrI.Location = New System.Drawing.Point(225, 274)
        Me.LBgrI.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgrI.Name = "LBgrI"
        Me.LBgrI.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgrI.Size = New System.Drawing.Size(249, 20)
        Me.LBgrI.TabIndex = 208
        Me.LBgrI.Text = "[1,987]→͵αϡπζ"
        Me.LBgrI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBgrA
        '
        Me.LBgrA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgrA, 2)
        Me.LBgrA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgrA.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgrA.Location = New System.Drawing.Point(225, 253)
        Me.LBgrA.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgrA.Name = "LBgrA"
        Me.LBgrA.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgrA.Size = New System.Drawing.Size(249, 20)
        Me.LBgrA.TabIndex = 206
        Me.LBgrA.Text = "[1,987]→Χ𐅅ΗΗΗΗ𐅄ΔΔΔΠΙΙ"
        Me.LBgrA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBabj
        '
        Me.CBabj.AutoSize = True
        Me.CBabj.BackColor = System.Drawing.Color.Khaki
        Me.CBabj.Checked = True
        Me.CBabj.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBabj, 3)
        Me.CBabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBabj.Location = New System.Drawing.Point(52, 463)
        Me.CBabj.Margin = New System.Windows.Forms.Padding(0)
        Me.CBabj.Name = "CBabj"
        Me.CBabj.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBabj.Size = New System.Drawing.Size(172, 20)
        Me.CBabj.TabIndex = 204
        Me.CBabj.Text = "アブジャド数字"
        Me.ToolTip2.SetToolTip(Me.CBabj, "Abjad numerals")
        Me.CBabj.UseVisualStyleBackColor = False
        '
        'CBheb
        '
        Me.CBheb.AutoSize = True
        Me.CBheb.BackColor = System.Drawing.Color.YellowGreen
        Me.CBheb.Checked = True
        Me.CBheb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBheb, 3)
        Me.CBheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBheb.Location = New System.Drawing.Point(52, 442)
        Me.CBheb.Margin = New System.Windows.Forms.Padding(0)
        Me.CBheb.Name = "CBheb"
        Me.CBheb.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBheb.Size = New System.Drawing.Size(172, 20)
        Me.CBheb.TabIndex = 203
        Me.CBheb.Text = "ヘブライ数字"
        Me.ToolTip2.SetToolTip(Me.CBheb, "Hebrew numerals")
        Me.CBheb.UseVisualStyleBackColor = False
        '
        'CBgrI
        '
        Me.CBgrI.AutoSize = True
        Me.CBgrI.BackColor = System.Drawing.Color.LightCyan
        Me.CBgrI.Checked = True
        Me.CBgrI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgrI, 3)
        Me.CBgrI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgrI.Location = New System.Drawing.Point(52, 274)
        Me.CBgrI.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgrI.Name = "CBgrI"
        Me.CBgrI.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgrI.Size = New System.Drawing.Size(172, 20)
        Me.CBgrI.TabIndex = 201
        Me.CBgrI.Text = "ギリシア数字・イオニア式"
        Me.ToolTip2.SetToolTip(Me.CBgrI, "Greek numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Ionian, Milesian, Alexandrian, alphabetic numerals)")
        Me.CBgrI.UseVisualStyleBackColor = False
        '
        'CBgrA
        '
        Me.CBgrA.AutoSize = True
        Me.CBgrA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CBgrA.Checked = True
        Me.CBgrA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgrA, 3)
        Me.CBgrA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgrA.Location = New System.Drawing.Point(52, 253)
        Me.CBgrA.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgrA.Name = "CBgrA"
        Me.CBgrA.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgrA.Size = New System.Drawing.Size(172, 20)
        Me.CBgrA.TabIndex = 200
        Me.CBgrA.Text = "ギリシア数字・アッティカ式"
        Me.ToolTip2.SetToolTip(Me.CBgrA, "Attic numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (ancient Greeks, Herodianic, acrophonic numerals)")
        Me.CBgrA.UseVisualStyleBackColor = False
        '
        'RBheb
        '
        Me.RBheb.AutoSize = True
        Me.RBheb.BackColor = System.Drawing.Color.YellowGreen
        Me.RBheb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBheb.Location = New System.Drawing.Point(1, 442)
        Me.RBheb.Margin = New System.Windows.Forms.Padding(0)
        Me.RBheb.Name = "RBheb"
    End Sub

End Class
