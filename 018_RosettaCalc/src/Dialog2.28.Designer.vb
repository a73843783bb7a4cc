Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        CBmk0.Margin = New System.Windows.Forms.Padding(0)
        CBmk0.Name = "CBmk0"
        CBmk0.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBmk0.Size = New System.Drawing.Size(172, 20)
        CBmk0.TabIndex = 501
        CBmk0.Text = "マッピング　（１桁入力）"
        ToolTip2.SetToolTip(Me.CBmk0, "one-digit mapping")
        CBmk0.UseVisualStyleBackColor = False
        '
        'BTNdra
        '
        BTNdra.BackColor = System.Drawing.Color.CornflowerBlue
        BTNdra.Dock = System.Windows.Forms.DockStyle.Fill
        BTNdra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BTNdra.Location = New System.Drawing.Point(523, 736)
        BTNdra.Margin = New System.Windows.Forms.Padding(0)
        BTNdra.Name = "BTNdra"
        BTNdra.Size = New System.Drawing.Size(50, 20)
        BTNdra.TabIndex = 500
        BTNdra.Text = "設定"
        ToolTip2.SetToolTip(Me.BTNdra, "クリックすると、この項目の設定ページに飛びます。")
        BTNdra.UseVisualStyleBackColor = False
        '
        'LBdra
        '
        LBdra.BackColor = System.Drawing.Color.LightSteelBlue
        TableLayoutPanel23.SetColumnSpan(LBdra, 2)
        LBdra.Dock = System.Windows.Forms.DockStyle.Fill
        LBdra.Font = New System.Drawing.Font("Code2000", 9.0!, System.Drawing.FontStyle.Italic)
        LBdra.Location = New System.Drawing.Point(225, 736)
        LBdra.Margin = New System.Windows.Forms.Padding(0)
        LBdra.Name = "LBdra"
        LBdra.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        LBdra.Size = New System.Drawing.Size(249, 20)
        LBdra.TabIndex = 499
        LBdra.Text = "[1,987]→௲௯௱௮௰௭"
        LBdra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBdra
        '
        CBdra.AutoSize = True
        CBdra.BackColor = System.Drawing.Color.LightSteelBlue
        CBdra.Checked = True
        CBdra.CheckState = System.Windows.Forms.CheckState.Checked
        TableLayoutPanel23.SetColumnSpan(CBdra, 3)
        CBdra.Dock = System.Windows.Forms.DockStyle.Fill
        CBdra.Location = New System.Drawing.Point(52, 736)
        CBdra.Margin = New System.Windows.Forms.Padding(0)
        CBdra.Name = "CBdra"
        CBdra.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBdra.Size = New System.Drawing.Size(172, 20)
        CBdra.TabIndex = 498
        CBdra.Text = "ドラヴィダ系数字"
        ToolTip2.SetToolTip(Me.CBdra, "Dravidians : numerals of Dravidian styles of South India" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Tamil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Malayalam")
        CBdra.UseVisualStyleBackColor = False
        '
        'BFn020
        '
        BFn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        BFn020.Dock = System.Windows.Forms.DockStyle.Fill
        BFn020.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFn020.Location = New System.Drawing.Point(475, 1114)
        BFn020.Margin = New System.Windows.Forms.Padding(0)
        BFn020.Name = "BFn020"
        BFn020.Size = New System.Drawing.Size(47, 20)
        BFn020.TabIndex = 494
        BFn020.Text = "フォント"
        BFn020.UseVisualStyleBackColor = False
        '
        'BFnN5
        '
        BFnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BFnN5.Dock = System.Windows.Forms.DockStyle.Fill
        BFnN5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFnN5.ForeColor = System.Drawing.SystemColors.ControlText
        BFnN5.Location = New System.Drawing.Point(475, 1093)
        BFnN5.Margin = New System.Windows.Forms.Padding(0)
        BFnN5.Name = "BFnN5"
        BFnN5.Size = New System.Drawing.Size(47, 20)
        BFnN5.TabIndex = 493
        BFnN5.Text = "フォント"
        BFnN5.UseVisualStyleBackColor = False
        '
        'BFnN4
        '
        BFnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BFnN4.Dock = System.Windows.Forms.DockStyle.Fill
        BFnN4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFnN4.ForeColor = System.Drawing.SystemColors.ControlText
        BFnN4.Location = New System.Drawing.Point(475, 1072)
        BFnN4.Margin = New System.Windows.Forms.Padding(0)
        BFnN4.Name = "BFnN4"
        BFnN4.Size = New System.Drawing.Size(47, 20)
        BFnN4.TabIndex = 492
        BFnN4.Text = "フォント"
        BFnN4.UseVisualStyleBackColor = False
        '
        'BFnN3
        '
        BFnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BFnN3.Dock = System.Windows.Forms.DockStyle.Fill
        BFnN3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFnN3.ForeColor = System.Drawing.SystemColors.ControlText
        BFnN3.Location = New System.Drawing.Point(475, 1051)
        BFnN3.Margin = New System.Windows.Forms.Padding(0)
        BFnN3.Name = "BFnN3"
        BFnN3.Size = New System.Drawing.Size(47, 20)
        BFnN3.TabIndex = 491
        BFnN3.Text = "フォント"
        BFnN3.UseVisualStyleBackColor = False
        '
        'BFnN2
        '
        BFnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BFnN2.Dock = System.Windows.Forms.DockStyle.Fill
        BFnN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFnN2.ForeColor = System.Drawing.SystemColors.ControlText
        BFnN2.Location = New System.Drawing.Point(475, 1030)
        BFnN2.Margin = New System.Windows.Forms.Padding(0)
        BFnN2.Name = "BFnN2"
        BFnN2.Size = New System.Drawing.Size(47, 20)
        BFnN2.TabIndex = 490
        BFnN2.Text = "フォント"
        BFnN2.UseVisualStyleBackColor = False
        '
        'BFnN1
        '
        BFnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BFnN1.Dock = System.Windows.Forms.DockStyle.Fill
        BFnN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFnN1.ForeColor = System.Drawing.SystemColors.ControlText
        BFnN1.Location = New System.Drawing.Point(475, 1009)
        BFnN1.Margin = New System.Windows.Forms.Padding(0)
        BFnN1.Name = "BFnN1"
        BFnN1.Size = New System.Drawing.Size(47, 20)
        BFnN1.TabIndex = 489
        BFnN1.Text = "フォント"
        BFnN1.UseVisualStyleBackColor = False
        '
        'BFmk3
        '
        BFmk3.BackColor = System.Drawing.Color.MediumOrchid
        BFmk3.Dock = System.Windows.Forms.DockStyle.Fill
        BFmk3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFmk3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BFmk3.Location = New System.Drawing.Point(475, 988)
        BFmk3.Margin = New System.Windows.Forms.Padding(0)
        BFmk3.Name = "BFmk3"
        BFmk3.Size = New System.Drawing.Size(47, 20)
        BFmk3.TabIndex = 488
        BFmk3.Text = "フォント"
        BFmk3.UseVisualStyleBackColor = False
        '
        'BFmk2
        '
        BFmk2.BackColor = System.Drawing.Color.MediumOrchid
        BFmk2.Dock = System.Windows.Forms.DockStyle.Fill
        BFmk2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFmk2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BFmk2.Location = New System.Drawing.Point(475, 967)
        BFmk2.Margin = New System.Windows.Forms.Padding(0)
        BFmk2.Name = "BFmk2"
        BFmk2.Size = New System.Drawing.Size(47, 20)
        BFmk2.TabIndex = 487
        BFmk2.Text = "フォント"
        BFmk2.UseVisualStyleBackColor = False
        '
        'BFmk1
        '
        BFmk1.BackColor = System.Drawing.Color.MediumOrchid
        BFmk1.Dock = System.Windows.Forms.DockStyle.Fill
        BFmk1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFmk1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BFmk1.Location = New System.Drawing.Point(475, 946)
        BFmk1.Margin = New System.Windows.Forms.Padding(0)
        BFmk1.Name = "BFmk1"
        BFmk1.Size = New System.Drawing.Size(47, 20)
        BFmk1.TabIndex = 486
        BFmk1.Text = "フォント"
        BFmk1.UseVisualStyleBackColor = False
        '
        'BFmk0
        '
        BFmk0.BackColor = System.Drawing.Color.MediumOrchid
        BFmk0.Dock = System.Windows.Forms.DockStyle.Fill
        BFmk0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFmk0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BFmk0.Location = New System.Drawing.Point(475, 925)
        BFmk0.Margin = New System.Windows.Forms.Padding(0)
        BFmk0.Name = "BFmk0"
        BFmk0.Size = New System.Drawing.Size(47, 20)
        BFmk0.TabIndex = 485
        BFmk0.Text = "フォント"
        BFmk0.UseVisualStyleBackColor = False
        '
        'BFdra
        '
        BFdra.BackColor = System.Drawing.Color.LightSteelBlue
        BFdra.Dock = System.Windows.Forms.DockStyle.Fill
        BFdra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFdra.Location = New System.Drawing.Point(475, 736)
        BFdra.Margin = New System.Windows.Forms.Padding(0)
        BFdra.Name = "BFdra"
        BFdra.Size = New System.Drawing.Size(47, 20)
        BFdra.TabIndex = 484
        BFdra.Text = "フォント"
        BFdra.UseVisualStyleBackColor = False
        '
        'BFary
        '
        BFary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        BFary.Dock = System.Windows.Forms.DockStyle.Fill
        BFary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFary.Location = New System.Drawing.Point(475, 694)
        BFary.Margin = New System.Windows.Forms.Padding(0)
        BFary.Name = "BFary"
        BFary.Size = New System.Drawing.Size(47, 20)
        BFary.TabIndex = 483
        BFary.Text = "フォント"
        BFary.UseVisualStyleBackColor = False
        '
        'BFbrh
        '
        BFbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        BFbrh.Dock = System.Windows.Forms.DockStyle.Fill
        BFbrh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFbrh.Location = New System.Drawing.Point(475, 673)
        BFbrh.Margin = New System.Windows.Forms.Padding(0)
        BFbrh.Name = "BFbrh"
        BFbrh.Size = New System.Drawing.Size(47, 20)
        BFbrh.TabIndex = 482
        BFbrh.Text = "フォント"
        BFbrh.UseVisualStyleBackColor = False
        '
        'BFrum
        '
        BFrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        BFrum.Dock = System.Windows.Forms.DockStyle.Fill
        BFrum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFrum.Location = New System.Drawing.Point(475, 568)
        BFrum.Margin = New System.Windows.Forms.Padding(0)
        BFrum.Name = "BFrum"
        BFrum.Size = New System.Drawing.Size(47, 20)
        BFrum.TabIndex = 479
        BFrum.Text = "フォント"
        BFrum.UseVisualStyleBackColor = False
        '
        'BFmay
        '
        BFmay.BackColor = System.Drawing.Color.GreenYellow
        BFmay.Dock = System.Windows.Forms.DockStyle.Fill
        BFmay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFmay.Location = New System.Drawing.Point(475, 841)
        BFmay.Margin = New System.Windows.Forms.Padding(0)
        BFmay.Name = "BFmay"
        BFmay.Size = New System.Drawing.Size(47, 20)
        BFmay.TabIndex = 478
        BFmay.Text = "フォント"
        BFmay.UseVisualStyleBackColor = False
        '
        'BFetr
        '
        BFetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        BFetr.Dock = System.Windows.Forms.DockStyle.Fill
        BFetr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFetr.Location = New System.Drawing.Point(475, 862)
        BFetr.Margin = New System.Windows.Forms.Padding(0)
        BFetr.Name = "BFetr"
        BFetr.Size = New System.Drawing.Size(47, 20)
        BFetr.TabIndex = 477
        BFetr.Text = "フォント"
        BFetr.UseVisualStyleBackColor = False
        '
        'BFegy
        '
        BFegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        BFegy.Dock = System.Windows.Forms.DockStyle.Fill
        BFegy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFegy.Location = New System.Drawing.Point(475, 526)
        BFegy.Margin = New System.Windows.Forms.Padding(0)
        BFegy.Name = "BFegy"
        BFegy.Size = New System.Drawing.Size(47, 20)
        BFegy.TabIndex = 476
        BFegy.Text = "フォント"
        BFegy.UseVisualStyleBackColor = False
        '
        'BFcun
        '
        BFcun.BackColor = System.Drawing.Color.PaleGoldenrod
        BFcun.Dock = System.Windows.Forms.DockStyle.Fill
        BFcun.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFcun.Location = New System.Drawing.Point(475, 589)
        BFcun.Margin = New System.Windows.Forms.Padding(0)
        BFcun.Name = "BFcun"
        BFcun.Size = New System.Drawing.Size(47, 20)
        BFcun.TabIndex = 474
        BFcun.Text = "フォント"
        BFcun.UseVisualStyleBackColor = False
        '
        'BFhie
        '
        BFhie.BackColor = System.Drawing.Color.Gold
        BFhie.Dock = System.Windows.Forms.DockStyle.Fill
        BFhie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFhie.Location = New System.Drawing.Point(475, 505)
        BFhie.Margin = New System.Windows.Forms.Padding(0)
        BFhie.Name = "BFhie"
        BFhie.Size = New System.Drawing.Size(47, 20)
        BFhie.TabIndex = 473
        BFhie.Text = "フォント"
        BFhie.UseVisualStyleBackColor = False
        '
        'BFbri
        '
        BFbri.BackColor = System.Drawing.Color.RoyalBlue
        BFbri.Dock = System.Windows.Forms.DockStyle.Fill
        BFbri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BFbri.Location = New System.Drawing.Point(475, 484)
        BFbri.Margin = New System.Windows.Forms.Padding(0)
        BFbri.Name = "BFbri"
        BFbri.Size = New System.Drawing.Size(47, 20)
        BFbri.TabIndex = 472
        BFbri.Text = "フォント"
        BFbri.UseVisualStyleBackColor = False
        '
        'BFabj
        '
        BFabj.BackColor = System.Drawing.Color.Khaki
        BFabj.Dock = System.Windows.Forms.DockStyle.Fill
        BFabj.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFabj.Location = New System.Drawing.Point(475, 463)
        BFabj.Margin = New System.Windows.Forms.Padding(0)
        BFabj.Name = "BFabj"
        BFabj.Size = New System.Drawing.Size(47, 20)
        BFabj.TabIndex = 471
        BFabj.Text = "フォント"
        BFabj.UseVisualStyleBackColor = False
        '
        'BFheb
        '
        BFheb.BackColor = System.Drawing.Color.YellowGreen
        BFheb.Dock = System.Windows.Forms.DockStyle.Fill
        BFheb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFheb.Location = New System.Drawing.Point(475, 442)
        BFheb.Margin = New System.Windows.Forms.Padding(0)
        BFheb.Name = "BFheb"
        BFheb.Size = New System.Drawing.Size(47, 20)
        BFheb.TabIndex = 470
        BFheb.Text = "フォント"
        BFheb.UseVisualStyleBackColor = False
        '
        'BFcyr
        '
        BFcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        BFcyr.Dock = System.Windows.Forms.DockStyle.Fill
        BFcyr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFcyr.Location = New System.Drawing.Point(475, 379)
        BFcyr.Margin = New System.Windows.Forms.Padding(0)
        BFcyr.Name = "BFcyr"
        BFcyr.Size = New System.Drawing.Size(47, 20)
        BFcyr.TabIndex = 468
        BFcyr.Text = "フォント"
        BFcyr.UseVisualStyleBackColor = False
        '
        'BFarm
        '
        BFarm.BackColor = System.Drawing.Color.Gainsboro
        BFarm.Dock = System.Windows.Forms.DockStyle.Fill
        BFarm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFarm.Location = New System.Drawing.Point(475, 358)
        BFarm.Margin = New System.Windows.Forms.Padding(0)
        BFarm.Name = "BFarm"
        BFarm.Size = New System.Drawing.Size(47, 20)
        BFarm.TabIndex = 467
        BFarm.Text = "フォント"
        BFarm.UseVisualStyleBackColor = False
        '
        'BFgrg
        '
        BFgrg.BackColor = System.Drawing.Color.Orange
        BFgrg.Dock = System.Windows.Forms.DockStyle.Fill
        BFgrg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFgrg.Location = New System.Drawing.Point(475, 337)
        BFgrg.Margin = New System.Windows.Forms.Padding(0)
        BFgrg.Name = "BFgrg"
        BFgrg.Size = New System.Drawing.Size(47, 20)
        BFgrg.TabIndex = 466
        BFgrg.Text = "フォント"
        BFgrg.UseVisualStyleBackColor = False
        '
        'BFgth
        '
        BFgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        BFgth.Dock = System.Windows.Forms.DockStyle.Fill
        BFgth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFgth.Location = New System.Drawing.Point(475, 316)
        BFgth.Margin = New System.Windows.Forms.Padding(0)
        BFgth.Name = "BFgth"
        BFgth.Size = New System.Drawing.Size(47, 20)
        BFgth.TabIndex = 465
        BFgth.Text = "フォント"
        BFgth.UseVisualStyleBackColor = False
        '
        'BFcpE
        '
        BFcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        BFcpE.Dock = System.Windows.Forms.DockStyle.Fill
        BFcpE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFcpE.Location = New System.Drawing.Point(475, 547)
        BFcpE.Margin = New System.Windows.Forms.Padding(0)
        BFcpE.Name = "BFcpE"
        BFcpE.Size = New System.Drawing.Size(47, 20)
        BFcpE.TabIndex = 464
        BFcpE.Text = "フォント"
        BFcpE.UseVisualStyleBackColor = False
        '
        'BFcpt
        '
        BFcpt.BackColor = System.Drawing.Color.Wheat
        BFcpt.Dock = System.Windows.Forms.DockStyle.Fill
        BFcpt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFcpt.Location = New System.Drawing.Point(475, 295)
        BFcpt.Margin = New System.Windows.Forms.Padding(0)
        BFcpt.Name = "BFcpt"
        BFcpt.Size = New System.Drawing.Size(47, 20)
        BFcpt.TabIndex = 463
        BFcpt.Text = "フォント"
        BFcpt.UseVisualStyleBackColor = False
        '
        'BFgrI
        '
        BFgrI.BackColor = System.Drawing.Color.LightCyan
        BFgrI.Dock = System.Windows.Forms.DockStyle.Fill
        BFgrI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFgrI.Location = New System.Drawing.Point(475, 274)
        BFgrI.Margin = New System.Windows.Forms.Padding(0)
        BFgrI.Name = "BFgrI"
        BFgrI.Size = New System.Drawing.Size(47, 20)
        BFgrI.TabIndex = 462
        BFgrI.Text = "フォント"
        BFgrI.UseVisualStyleBackColor = False
        '
        'BFgrA
        '
        BFgrA.BackColor = System.Drawing.Color.PaleTurquoise
        BFgrA.Dock = System.Windows.Forms.DockStyle.Fill
        BFgrA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFgrA.Location = New System.Drawing.Point(475, 253)
        BFgrA.Margin = New System.Windows.Forms.Padding(0)
        BFgrA.Name = "BFgrA"
        BFgrA.Size = New System.Drawing.Size(47, 20)
        BFgrA.TabIndex = 461
        BFgrA.Text = "フォント"
        BFgrA.UseVisualStyleBackColor = False
        '
        'BFrom
        '
        BFrom.BackColor = System.Drawing.Color.LavenderBlush
        BFrom.Dock = System.Windows.Forms.DockStyle.Fill
        BFrom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFrom.Location = New System.Drawing.Point(475, 211)
        BFrom.Margin = New System.Windows.Forms.Padding(0)
        BFrom.Name = "BFrom"
        BFrom.Size = New System.Drawing.Size(47, 20)
        BFrom.TabIndex = 460
        BFrom.Text = "フォント"
        BFrom.UseVisualStyleBackColor = False
        '
        'BFk05
        '
        BFk05.BackColor = System.Drawing.Color.Gold
        BFk05.Dock = System.Windows.Forms.DockStyle.Fill
        BFk05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFk05.Location = New System.Drawing.Point(475, 190)
        BFk05.Margin = New System.Windows.Forms.Padding(0)
        BFk05.Name = "BFk05"
        BFk05.Size = New System.Drawing.Size(47, 20)
        BFk05.TabIndex = 459
        BFk05.Tag = ""
        BFk05.Text = "フォント"
        BFk05.UseVisualStyleBackColor = False
        '
        'BFk04
        '
        BFk04.BackColor = System.Drawing.Color.Gold
        BFk04.Dock = System.Windows.Forms.DockStyle.Fill
        BFk04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFk04.Location = New System.Drawing.Point(475, 169)
        BFk04.Margin = New System.Windows.Forms.Padding(0)
        BFk04.Name = "BFk04"
        BFk04.Size = New System.Drawing.Size(47, 20)
        BFk04.TabIndex = 458
        BFk04.Tag = ""
        BFk04.Text = "フォント"
        BFk04.UseVisualStyleBackColor = False
        '
        'BFk03
        '
        BFk03.BackColor = System.Drawing.Color.Gold
        BFk03.Dock = System.Windows.Forms.DockStyle.Fill
        BFk03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFk03.Location = New System.Drawing.Point(475, 148)
        BFk03.Margin = New System.Windows.Forms.Padding(0)
        BFk03.Name = "BFk03"
        BFk03.Size = New System.Drawing.Size(47, 20)
        BFk03.TabIndex = 457
        BFk03.Tag = ""
        BFk03.Text = "フォント"
        BFk03.UseVisualStyleBackColor = False
        '
        'BFk02
        '
        BFk02.BackColor = System.Drawing.Color.Gold
        BFk02.Dock = System.Windows.Forms.DockStyle.Fill
        BFk02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFk02.Location = New System.Drawing.Point(475, 127)
        BFk02.Margin = New System.Windows.Forms.Padding(0)
        BFk02.Name = "BFk02"
        BFk02.Size = New System.Drawing.Size(47, 20)
        BFk02.TabIndex = 456
        BFk02.Tag = ""
        BFk02.Text = "フォント"
        BFk02.UseVisualStyleBackColor = False
        '
        'BFk01
        '
        BFk01.BackColor = System.Drawing.Color.Gold
        BFk01.Dock = System.Windows.Forms.DockStyle.Fill
        BFk01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFk01.Location = New System.Drawing.Point(475, 106)
        BFk01.Margin = New System.Windows.Forms.Padding(0)
        BFk01.Name = "BFk01"
        BFk01.Size = New System.Drawing.Size(47, 20)
        BFk01.TabIndex = 455
        BFk01.Tag = ""
        BFk01.Text = "フォント"
        BFk01.UseVisualStyleBackColor = False
        '
        'BFx05
        '
        BFx05.BackColor = System.Drawing.Color.GreenYellow
        BFx05.Dock = System.Windows.Forms.DockStyle.Fill
        BFx05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFx05.Location = New System.Drawing.Point(475, 85)
        BFx05.Margin = New System.Windows.Forms.Padding(0)
        BFx05.Name = "BFx05"
        BFx05.Size = New System.Drawing.Size(47, 20)
        BFx05.TabIndex = 454
        BFx05.Tag = ""
        BFx05.Text = "フォント"
        BFx05.UseVisualStyleBackColor = False
        '
        'BFx04
        '
        BFx04.BackColor = System.Drawing.Color.GreenYellow
        BFx04.Dock = System.Windows.Forms.DockStyle.Fill
        BFx04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFx04.Location = New System.Drawing.Point(475, 64)
        BFx04.Margin = New System.Windows.Forms.Padding(0)
        BFx04.Name = "BFx04"
        BFx04.Size = New System.Drawing.Size(47, 20)
        BFx04.TabIndex = 453
        BFx04.Tag = ""
        BFx04.Text = "フォント"
        BFx04.UseVisualStyleBackColor = False
        '
        'BFx03
        '
        BFx03.BackColor = System.Drawing.Color.GreenYellow
        BFx03.Dock = System.Windows.Forms.DockStyle.Fill
        BFx03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFx03.Location = New System.Drawing.Point(475, 43)
        BFx03.Margin = New System.Windows.Forms.Padding(0)
        BFx03.Name = "BFx03"
        BFx03.Size = New System.Drawing.Size(47, 20)
        BFx03.TabIndex = 452
        BFx03.Tag = ""
        BFx03.Text = "フォント"
        BFx03.UseVisualStyleBackColor = False
        '
        'BFx02
        '
        BFx02.BackColor = System.Drawing.Color.GreenYellow
        BFx02.Dock = System.Windows.Forms.DockStyle.Fill
        BFx02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BFx02.Location = New System.Drawing.Point(475, 22)
        BFx02.Margin = New System.Windows.Forms.Padding(0)
        BFx02.Name = "BFx02"
        BFx02.Size = New System.Drawing.Size(47, 20)
        BFx02.TabIndex = 451
        BFx02.Tag = ""
        BFx02.Text = "フォント"
        BFx02.UseVisualStyleBackColor = False
        '
        'BAn020
        '
        BAn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        BAn020.Dock = System.Windows.Forms.DockStyle.Fill
        BAn020.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BAn020.Location = New System.Drawing.Point(625, 1114)
        BAn020.Margin = New System.Windows.Forms.Padding(0)
        BAn020.Name = "BAn020"
        BAn020.Size = New System.Drawing.Size(46, 20)
        BAn020.TabIndex = 449
        BAn020.Text = "設定"
        ToolTip2.SetToolTip(Me.BAn020, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        BAn020.UseVisualStyleBackColor = False
        '
        'CAn020
        '
        CAn020.AutoSize = True
        CAn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        CAn020.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        CAn020.Dock = System.Windows.Forms.DockStyle.Fill
        CAn020.Location = New System.Drawing.Point(574, 1114)
        CAn020.Margin = New System.Windows.Forms.Padding(0)
        CAn020.Name = "CAn020"
        CAn020.Size = New System.Drawing.Size(50, 20)
        CAn020.TabIndex = 448
        CAn020.UseVisualStyleBackColor = False
        '
        'CBXmk3
        '
        TableLayoutPanel23.SetColumnSpan(CBXmk3, 2)
        CBXmk3.Dock = System.Windows.Forms.DockStyle.Fill
        CBXmk3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        CBXmk3.DropDownWidth = 198
        CBXmk3.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CBXmk3.FormattingEnabled = True
        CBXmk3.IntegralHeight = False
        CBXmk3.Items.AddRange(New Object() {"ひらがな", "カタカナ", "半角ｶﾀｶﾅ", "点字用注釈（ひらがな）", "点字用注釈（カタカナ）", "点字", "自分用・１", "自分用・２"})
        CBXmk3.Location = New System.Drawing.Point(225, 988)
        CBXmk3.Margin = New System.Windows.Forms.Padding(0)
        CBXmk3.MaxDropDownItems = 10
        CBXmk3.Name = "CBXmk3"
        CBXmk3.Size = New System.Drawing.Size(249, 22)
        CBXmk3.TabIndex = 447
        '
        'CBmk3
        '
        CBmk3.AutoSize = True
        CBmk3.BackColor = System.Drawing.Color.MediumOrchid
        CBmk3.Checked = True
        CBmk3.CheckState = System.Windows.Forms.CheckState.Checked
        TableLayoutPanel23.SetColumnSpan(CBmk3, 3)
        CBmk3.Dock = System.Windows.Forms.DockStyle.Fill
        CBmk3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        CBmk3.Location = New System.Drawing.Point(52, 988)
        CBmk3.Margin = New System.Windows.Forms.Padding(0)
        CBmk3.Name = "CBmk3"
        CBmk3.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBmk3.Size = New System.Drawing.Size(172, 20)
        CBmk3.TabIndex = 446
        CBmk3.Text = "マッピング　（３桁入力）・２"
        ToolTip2.SetToolTip(Me.CBmk3, "three-digits mapping (pt.2)")
        CBmk3.UseVisualStyleBackColor = False
        '
        'RBn020
        '
        RBn020.AutoSize = True
        RBn020.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        RBn020.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RBn020.Dock = System.Windows.Forms.DockStyle.Fill
        RBn020.Location = New System.Drawing.Point(1, 1114)
        RBn020.Margin = New System.Windows.Forms.Padding(0)
        RBn020.Name = "RBn020"
        RBn020.Size = New System.Drawing.Size(50, 20)
        RBn020.TabIndex = 45
        RBn020.TabStop = True
        RBn020.UseVisualStyleBackColor = False
        '
        'BAnN5
        '
        BAnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BAnN5.Dock = System.Windows.Forms.DockStyle.Fill
        BAnN5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BAnN5.ForeColor = System.Drawing.SystemColors.ControlText
        BAnN5.Location = New System.Drawing.Point(625, 1093)
        BAnN5.Margin = New System.Windows.Forms.Padding(0)
        BAnN5.Name = "BAnN5"
        BAnN5.Size = New System.Drawing.Size(46, 20)
        BAnN5.TabIndex = 444
        BAnN5.Text = "設定"
        ToolTip2.SetToolTip(Me.BAnN5, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        BAnN5.UseVisualStyleBackColor = False
        '
        'BAnN4
        '
        BAnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BAnN4.Dock = System.Windows.Forms.DockStyle.Fill
        BAnN4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BAnN4.ForeColor = System.Drawing.SystemColors.ControlText
        BAnN4.Location = New System.Drawing.Point(625, 1072)
        BAnN4.Margin = New System.Windows.Forms.Padding(0)
        BAnN4.Name = "BAnN4"
        BAnN4.Size = New System.Drawing.Size(46, 20)
        BAnN4.TabIndex = 443
        BAnN4.Text = "設定"
        ToolTip2.SetToolTip(Me.BAnN4, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        BAnN4.UseVisualStyleBackColor = False
        '
        'BAnN3
        '
        BAnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        BAnN3.Dock = System.Windows.Forms.DockStyle.Fill
        BAnN3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BAnN3.ForeColor = System.Drawing.SystemColors.ControlText
        BAnN3.Location = New System.Drawing.Point(625, 1051)
        BAnN3.Margin = New System.Windows.Forms.Padding(0)
        BAnN3.Name = "BAnN3"
        BAnN3.Size = New System.Drawing.Size(46, 20)
        BAnN3.TabIndex = 442
        BAnN3.Text = "設定"
        ToolTip2.SetToolTip(Me.BAnN3, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        BAnN3.UseVisualStyleBackColor = False
        '
        'CAnN5
        '
        CAnN5.AutoSize = True
        CAnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        CAnN5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        CAnN5.Dock = System.Windows.Forms.DockStyle.Fill
        CAnN5.ForeColor = System.Drawing.SystemColors.ControlText
        CAnN5.Location = New System.Drawing.Point(574, 1093)
        CAnN5.Margin = New System.Windows.Forms.Padding(0)
        CAnN5.Name = "CAnN5"
        CAnN5.Size = New System.Drawing.Size(50, 20)
        CAnN5.TabIndex = 441
        CAnN5.UseVisualStyleBackColor = False
        '
        'CAnN4
        '
        CAnN4.AutoSize = True
        CAnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        CAnN4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        CAnN4.Dock = System.Windows.Forms.DockStyle.Fill
        CAnN4.ForeColor = System.Drawing.SystemColors.ControlText
        CAnN4.Location = New System.Drawing.Point(574, 1072)
        CAnN4.Margin = New System.Windows.Forms.Padding(0)
        CAnN4.Name = "CAnN4"
        CAnN4.Size = New System.Drawing.Size(50, 20)
        CAnN4.TabIndex = 440
        CAnN4.UseVisualStyleBackColor = False
        '
        'CAnN3
        '
        CAnN3.AutoSize = True
        CAnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        CAnN3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        CAnN3.Dock = System.Windows.Forms.DockStyle.Fill
        CAnN3.ForeColor = System.Drawing.SystemColors.ControlText
        CAnN3.Location = New System.Drawing.Point(574, 1051)
        CAnN3.Margin = New System.Windows.Forms.Padding(0)
        CAnN3.Name = "CAnN3"
        CAnN3.Size = New System.Drawing.Size(50, 20)
        CAnN3.TabIndex = 439
        CAnN3.UseVisualStyleBackColor = False
        '
        'RBnN5
        '
        RBnN5.AutoSize = True
        RBnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        RBnN5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RBnN5.Dock = System.Windows.Forms.DockStyle.Fill
        RBnN5.ForeColor = System.Drawing.SystemColors.ControlText
        RBnN5.Location = New System.Drawing.Point(1, 1093)
        RBnN5.Margin = New System.Windows.Forms.Padding(0)
        RBnN5.Name = "RBnN5"
        RBnN5.Size = New System.Drawing.Size(50, 20)
        RBnN5.TabIndex = 44
        RBnN5.TabStop = True
        RBnN5.UseVisualStyleBackColor = False
        '
        'RBnN4
        '
        RBnN4.AutoSize = True
        RBnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        RBnN4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RBnN4.Dock = System.Windows.Forms.DockStyle.Fill
        RBnN4.ForeColor = System.Drawing.SystemColors.ControlText
        RBnN4.Location = New System.Drawing.Point(1, 1072)
        RBnN4.Margin = New System.Windows.Forms.Padding(0)
        RBnN4.Name = "RBnN4"
        RBnN4.Size = New System.Drawing.Size(50, 20)
        RBnN4.TabIndex = 43
        RBnN4.TabStop = True
        RBnN4.UseVisualStyleBackColor = False
        '
        'RBnN3
        '
        RBnN3.AutoSize = True
        RBnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        RBnN3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RBnN3.Dock = System.Windows.Forms.DockStyle.Fill
        RBnN3.ForeColor = System.Drawing.SystemColors.ControlText
        RBnN3.Location = New System.Drawing.Point(1, 1051)
        RBnN3.Margin = New System.Windows.Forms.Padding(0)
        RBnN3.Name = "RBnN3"
        RBnN3.Size = New System.Drawing.Size(50, 20)
        RBnN3.TabIndex = 42
        RBnN3.TabStop = True
        RBnN3.UseVisualStyleBackColor = False
        '
        'BTNcun
        '
        BTNcun.BackColor = System.Drawing.Color.Khaki
        BTNcun.Dock = System.Windows.Forms.DockStyle.Fill
        BTNcun.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BTNcun.Location = New System.Drawing.Point(523, 589)
        BTNcun.Margin = New System.Windows.Forms.Padding(0)
        BTNcun.Name = "BTNcun"
        BTNcun.Size = New System.Drawing.Size(50, 20)
        BTNcun.TabIndex = 435
        BTNcun.Text = "設定"
        ToolTip2.SetToolTip(Me.BTNcun, "クリックすると、この項目の設定ページに飛びます。")
        BTNcun.UseVisualStyleBackColor = False
        '
        'BTNhie
        '
        BTNhie.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer))
        BTNhie.Dock = System.Windows.Forms.DockStyle.Fill
        BTNhie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BTNhie.Location = New System.Drawing.Point(523, 505)
        BTNhie.Margin = New System.Windows.Forms.Padding(0)
        BTNhie.Name = "BTNhie"
        BTNhie.Size = New System.Drawing.Size(50, 20)
        BTNhie.TabIndex = 434
        BTNhie.Text = "設定"
        ToolTip2.SetToolTip(Me.BTNhie, "クリックすると、この項目の設定ページに飛びます。")
        BTNhie.UseVisualStyleBackColor = False
        '
        'BTNbri
        '
        BTNbri.BackColor = System.Drawing.Color.Blue
        BTNbri.Dock = System.Windows.Forms.DockStyle.Fill
        BTNbri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        BTNbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        BTNbri.Location = New System.Drawing.Point(523, 484)
        BTNbri.Margin = New System.Windows.Forms.Padding(0)
        BTNbri.Name = "BTNbri"
        BTNbri.Size = New System.Drawing.Size(50, 20)
        BTNbri.TabIndex = 433
        BTNbri.Text = "設定"
        ToolTip2.SetToolTip(Me.BTNbri, "クリックすると、この項目の設定ページに飛びます。")
        BTNbri.UseVisualStyleBackColor = False
        '
        'LBcun
        '
        LBcun.BackColor = System.Drawing.Color.PaleGoldenrod
        TableLayoutPanel23.SetColumnSpan(LBcun, 2)
        LBcun.Dock = System.Windows.Forms.DockStyle.Fill
        LBcun.Font = New System.Drawing.Font("Akkadian", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBcun.Location = New System.Drawing.Point(225, 589)
        LBcun.Margin = New System.Windows.Forms.Padding(0)
        LBcun.Name = "LBcun"
        LBcun.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        LBcun.Size = New System.Drawing.Size(249, 20)
        LBcun.TabIndex = 432
        LBcun.Tag = "Cuneiform"
        LBcun.Text = "[1,987]→𒌍𒐈𒑃"
        LBcun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBhie
        '
        LBhie.BackColor = System.Drawing.Color.Gold
        TableLayoutPanel23.SetColumnSpan(LBhie, 2)
        LBhie.Dock = System.Windows.Forms.DockStyle.Fill
        LBhie.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBhie.Location = New System.Drawing.Point(225, 505)
        LBhie.Margin = New System.Windows.Forms.Padding(0)
        LBhie.Name = "LBhie"
        LBhie.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        LBhie.Size = New System.Drawing.Size(249, 20)
        LBhie.TabIndex = 431
        LBhie.Text = ""
        LBhie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBbri
        '
        LBbri.BackColor = System.Drawing.Color.RoyalBlue
        TableLayoutPanel23.SetColumnSpan(LBbri, 2)
        LBbri.Dock = System.Windows.Forms.DockStyle.Fill
        LBbri.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        LBbri.Location = New System.Drawing.Point(225, 484)
        LBbri.Margin = New System.Windows.Forms.Padding(0)
        LBbri.Name = "LBbri"
        LBbri.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        LBbri.Size = New System.Drawing.Size(249, 20)
        LBbri.TabIndex = 430
        LBbri.Text = "[1,987]→⠼⠁⠊⠓⠛"
        LBbri.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBcun
        '
        CBcun.AutoSize = True
        CBcun.BackColor = System.Drawing.Color.PaleGoldenrod
        CBcun.Checked = True
        CBcun.CheckState = System.Windows.Forms.CheckState.Checked
        TableLayoutPanel23.SetColumnSpan(CBcun, 3)
        CBcun.Dock = System.Windows.Forms.DockStyle.Fill
        CBcun.Location = New System.Drawing.Point(52, 589)
        CBcun.Margin = New System.Windows.Forms.Padding(0)
        CBcun.Name = "CBcun"
        CBcun.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBcun.Size = New System.Drawing.Size(172, 20)
        CBcun.TabIndex = 429
        CBcun.Text = "楔形数字"
        ToolTip2.SetToolTip(Me.CBcun, "Cuneiform numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Comprehensive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sumero-Akkadian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Elamite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Hi" & _
        "ttite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Neo-Assyrian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• metrological GAN2 (System G)")
        CBcun.UseVisualStyleBackColor = False
        '
        'CBhie
        '
        CBhie.AutoSize = True
        CBhie.BackColor = System.Drawing.Color.Gold
        CBhie.Checked = True
        CBhie.CheckState = System.Windows.Forms.CheckState.Checked
        TableLayoutPanel23.SetColumnSpan(CBhie, 3)
        CBhie.Dock = System.Windows.Forms.DockStyle.Fill
        CBhie.Location = New System.Drawing.Point(52, 505)
        CBhie.Margin = New System.Windows.Forms.Padding(0)
        CBhie.Name = "CBhie"
        CBhie.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBhie.Size = New System.Drawing.Size(172, 20)
        CBhie.TabIndex = 428
        CBhie.Text = "エジプト・ヒエログリフ数字"
        ToolTip2.SetToolTip(Me.CBhie, "Egyptian Hieroglyphs numerals")
        CBhie.UseVisualStyleBackColor = False
        '
        'CBbri
        '
        CBbri.AutoSize = True
        CBbri.BackColor = System.Drawing.Color.RoyalBlue
        CBbri.Checked = True
        CBbri.CheckState = System.Windows.Forms.CheckState.Checked
        TableLayoutPanel23.SetColumnSpan(CBbri, 3)
        CBbri.Dock = System.Windows.Forms.DockStyle.Fill
        CBbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        CBbri.Location = New System.Drawing.Point(52, 484)
        CBbri.Margin = New System.Windows.Forms.Padding(0)
        CBbri.Name = "CBbri"
        CBbri.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        CBbri.Size = New System.Drawing.Size(172, 20)
        CBbri.TabIndex = 427
        CBbri.Text = "点字数字"
        ToolTip2.SetToolTip(Me.CBbri, "Braille numerals")
        CBbri.UseVisualStyleBackColor = False
        '
        'CBXmk2
        '
        TableLayoutPanel23.SetColumnSpan(CBXmk2, 2)
        CBXmk2.Dock = System.Windows.Forms.DockStyle.Fill
        CBXmk2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        CBXmk2.DropDownWidth = 198
        CBXmk2.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CBXmk2.FormattingEnabled = True
        CBXmk2.IntegralHeight = False
        CBXmk2.Items.AddRange(New Object() {"ひらがな", "カタカナ", "半角ｶﾀｶﾅ", "点字用注釈（ひらがな）", "点字用注釈（カタカナ）", "点字", "自分用・１", "自分用・２"})
        CBXmk2.Location = New System.Drawing.Point(225, 967)
        CBXmk2.Margin = New System.Windows.Forms.Padding(0)
        CBXmk2.MaxDropDownItems = 10
        CBXmk2.Name = "CBXmk2"
        CBXmk2.Size = New System.Drawing.Size(249, 22)
        CBXmk2.TabIndex = 426
        '
        'CBmk2
        '
        CBmk2.AutoSize = True
        CBmk2.BackColor = System.Drawing.Color.MediumOrchid
        CBmk2.Checked = True
        CBmk2.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

End Class
