Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        '
        'LBxL519
        '
        LBxL519.Margin = New System.Windows.Forms.Padding(0)
        LBxL519.Name = "LBxL519"
        LBxL519.Size = New System.Drawing.Size(22, 20)
        LBxL519.TabIndex = 706
        LBxL519.Text = "𑇙"
        LBxL519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL518
        '
        LBxL518.AutoSize = True
        LBxL518.BackColor = System.Drawing.Color.Gainsboro
        LBxL518.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL518.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL518.Location = New System.Drawing.Point(328, 85)
        LBxL518.Margin = New System.Windows.Forms.Padding(0)
        LBxL518.Name = "LBxL518"
        LBxL518.Size = New System.Drawing.Size(22, 20)
        LBxL518.TabIndex = 705
        LBxL518.Text = "𑇘"
        LBxL518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL517
        '
        LBxL517.AutoSize = True
        LBxL517.BackColor = System.Drawing.Color.Gainsboro
        LBxL517.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL517.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL517.Location = New System.Drawing.Point(305, 85)
        LBxL517.Margin = New System.Windows.Forms.Padding(0)
        LBxL517.Name = "LBxL517"
        LBxL517.Size = New System.Drawing.Size(22, 20)
        LBxL517.TabIndex = 704
        LBxL517.Text = "𑇗"
        LBxL517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL516
        '
        LBxL516.AutoSize = True
        LBxL516.BackColor = System.Drawing.Color.Gainsboro
        LBxL516.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL516.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL516.Location = New System.Drawing.Point(282, 85)
        LBxL516.Margin = New System.Windows.Forms.Padding(0)
        LBxL516.Name = "LBxL516"
        LBxL516.Size = New System.Drawing.Size(22, 20)
        LBxL516.TabIndex = 703
        LBxL516.Text = "𑇖"
        LBxL516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL515
        '
        LBxL515.AutoSize = True
        LBxL515.BackColor = System.Drawing.Color.Gainsboro
        LBxL515.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL515.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL515.Location = New System.Drawing.Point(259, 85)
        LBxL515.Margin = New System.Windows.Forms.Padding(0)
        LBxL515.Name = "LBxL515"
        LBxL515.Size = New System.Drawing.Size(22, 20)
        LBxL515.TabIndex = 702
        LBxL515.Text = "𑇕"
        LBxL515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL514
        '
        LBxL514.AutoSize = True
        LBxL514.BackColor = System.Drawing.Color.Gainsboro
        LBxL514.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL514.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL514.Location = New System.Drawing.Point(236, 85)
        LBxL514.Margin = New System.Windows.Forms.Padding(0)
        LBxL514.Name = "LBxL514"
        LBxL514.Size = New System.Drawing.Size(22, 20)
        LBxL514.TabIndex = 701
        LBxL514.Text = "𑇔"
        LBxL514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL513
        '
        LBxL513.AutoSize = True
        LBxL513.BackColor = System.Drawing.Color.Gainsboro
        LBxL513.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL513.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL513.Location = New System.Drawing.Point(213, 85)
        LBxL513.Margin = New System.Windows.Forms.Padding(0)
        LBxL513.Name = "LBxL513"
        LBxL513.Size = New System.Drawing.Size(22, 20)
        LBxL513.TabIndex = 700
        LBxL513.Text = "𑇓"
        LBxL513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL512
        '
        LBxL512.AutoSize = True
        LBxL512.BackColor = System.Drawing.Color.Gainsboro
        LBxL512.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL512.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL512.Location = New System.Drawing.Point(190, 85)
        LBxL512.Margin = New System.Windows.Forms.Padding(0)
        LBxL512.Name = "LBxL512"
        LBxL512.Size = New System.Drawing.Size(22, 20)
        LBxL512.TabIndex = 699
        LBxL512.Text = "𑇒"
        LBxL512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL511
        '
        LBxL511.AutoSize = True
        LBxL511.BackColor = System.Drawing.Color.Gainsboro
        LBxL511.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL511.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL511.Location = New System.Drawing.Point(167, 85)
        LBxL511.Margin = New System.Windows.Forms.Padding(0)
        LBxL511.Name = "LBxL511"
        LBxL511.Size = New System.Drawing.Size(22, 20)
        LBxL511.TabIndex = 698
        LBxL511.Text = "𑇑"
        LBxL511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL510
        '
        LBxL510.AutoSize = True
        LBxL510.BackColor = System.Drawing.Color.Gainsboro
        LBxL510.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL510.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL510.Location = New System.Drawing.Point(144, 85)
        LBxL510.Margin = New System.Windows.Forms.Padding(0)
        LBxL510.Name = "LBxL510"
        LBxL510.Size = New System.Drawing.Size(22, 20)
        LBxL510.TabIndex = 697
        LBxL510.Text = "𑇐"
        LBxL510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL539
        '
        LBxL539.AutoSize = True
        LBxL539.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL539.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL539.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL539.Location = New System.Drawing.Point(351, 274)
        LBxL539.Margin = New System.Windows.Forms.Padding(0)
        LBxL539.Name = "LBxL539"
        LBxL539.Size = New System.Drawing.Size(22, 20)
        LBxL539.TabIndex = 696
        LBxL539.Text = "𑄿"
        LBxL539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL538
        '
        LBxL538.AutoSize = True
        LBxL538.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL538.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL538.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL538.Location = New System.Drawing.Point(328, 274)
        LBxL538.Margin = New System.Windows.Forms.Padding(0)
        LBxL538.Name = "LBxL538"
        LBxL538.Size = New System.Drawing.Size(22, 20)
        LBxL538.TabIndex = 695
        LBxL538.Text = "𑄾"
        LBxL538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL537
        '
        LBxL537.AutoSize = True
        LBxL537.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL537.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL537.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL537.Location = New System.Drawing.Point(305, 274)
        LBxL537.Margin = New System.Windows.Forms.Padding(0)
        LBxL537.Name = "LBxL537"
        LBxL537.Size = New System.Drawing.Size(22, 20)
        LBxL537.TabIndex = 694
        LBxL537.Text = "𑄽"
        LBxL537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL536
        '
        LBxL536.AutoSize = True
        LBxL536.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL536.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL536.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL536.Location = New System.Drawing.Point(282, 274)
        LBxL536.Margin = New System.Windows.Forms.Padding(0)
        LBxL536.Name = "LBxL536"
        LBxL536.Size = New System.Drawing.Size(22, 20)
        LBxL536.TabIndex = 693
        LBxL536.Text = "𑄼"
        LBxL536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL535
        '
        LBxL535.AutoSize = True
        LBxL535.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL535.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL535.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL535.Location = New System.Drawing.Point(259, 274)
        LBxL535.Margin = New System.Windows.Forms.Padding(0)
        LBxL535.Name = "LBxL535"
        LBxL535.Size = New System.Drawing.Size(22, 20)
        LBxL535.TabIndex = 692
        LBxL535.Text = "𑄻"
        LBxL535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL534
        '
        LBxL534.AutoSize = True
        LBxL534.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL534.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL534.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL534.Location = New System.Drawing.Point(236, 274)
        LBxL534.Margin = New System.Windows.Forms.Padding(0)
        LBxL534.Name = "LBxL534"
        LBxL534.Size = New System.Drawing.Size(22, 20)
        LBxL534.TabIndex = 691
        LBxL534.Text = "𑄺"
        LBxL534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL533
        '
        LBxL533.AutoSize = True
        LBxL533.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL533.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL533.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL533.Location = New System.Drawing.Point(213, 274)
        LBxL533.Margin = New System.Windows.Forms.Padding(0)
        LBxL533.Name = "LBxL533"
        LBxL533.Size = New System.Drawing.Size(22, 20)
        LBxL533.TabIndex = 690
        LBxL533.Text = "𑄹"
        LBxL533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL532
        '
        LBxL532.AutoSize = True
        LBxL532.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL532.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL532.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL532.Location = New System.Drawing.Point(190, 274)
        LBxL532.Margin = New System.Windows.Forms.Padding(0)
        LBxL532.Name = "LBxL532"
        LBxL532.Size = New System.Drawing.Size(22, 20)
        LBxL532.TabIndex = 689
        LBxL532.Text = "𑄸"
        LBxL532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL531
        '
        LBxL531.AutoSize = True
        LBxL531.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL531.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL531.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL531.Location = New System.Drawing.Point(167, 274)
        LBxL531.Margin = New System.Windows.Forms.Padding(0)
        LBxL531.Name = "LBxL531"
        LBxL531.Size = New System.Drawing.Size(22, 20)
        LBxL531.TabIndex = 688
        LBxL531.Text = "𑄷"
        LBxL531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL530
        '
        LBxL530.AutoSize = True
        LBxL530.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL530.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL530.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        LBxL530.Location = New System.Drawing.Point(144, 274)
        LBxL530.Margin = New System.Windows.Forms.Padding(0)
        LBxL530.Name = "LBxL530"
        LBxL530.Size = New System.Drawing.Size(22, 20)
        LBxL530.TabIndex = 687
        LBxL530.Text = "𑄶"
        LBxL530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL509
        '
        LBxL509.AutoSize = True
        LBxL509.BackColor = System.Drawing.Color.Silver
        LBxL509.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL509.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL509.Location = New System.Drawing.Point(351, 1177)
        LBxL509.Margin = New System.Windows.Forms.Padding(0)
        LBxL509.Name = "LBxL509"
        LBxL509.Size = New System.Drawing.Size(22, 20)
        LBxL509.TabIndex = 686
        LBxL509.Text = "𑃹"
        LBxL509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL508
        '
        LBxL508.AutoSize = True
        LBxL508.BackColor = System.Drawing.Color.Silver
        LBxL508.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL508.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL508.Location = New System.Drawing.Point(328, 1177)
        LBxL508.Margin = New System.Windows.Forms.Padding(0)
        LBxL508.Name = "LBxL508"
        LBxL508.Size = New System.Drawing.Size(22, 20)
        LBxL508.TabIndex = 685
        LBxL508.Text = "𑃸"
        LBxL508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL507
        '
        LBxL507.AutoSize = True
        LBxL507.BackColor = System.Drawing.Color.Silver
        LBxL507.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL507.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL507.Location = New System.Drawing.Point(305, 1177)
        LBxL507.Margin = New System.Windows.Forms.Padding(0)
        LBxL507.Name = "LBxL507"
        LBxL507.Size = New System.Drawing.Size(22, 20)
        LBxL507.TabIndex = 684
        LBxL507.Text = "𑃷"
        LBxL507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL506
        '
        LBxL506.AutoSize = True
        LBxL506.BackColor = System.Drawing.Color.Silver
        LBxL506.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL506.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL506.Location = New System.Drawing.Point(282, 1177)
        LBxL506.Margin = New System.Windows.Forms.Padding(0)
        LBxL506.Name = "LBxL506"
        LBxL506.Size = New System.Drawing.Size(22, 20)
        LBxL506.TabIndex = 683
        LBxL506.Text = "𑃶"
        LBxL506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL505
        '
        LBxL505.AutoSize = True
        LBxL505.BackColor = System.Drawing.Color.Silver
        LBxL505.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL505.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL505.Location = New System.Drawing.Point(259, 1177)
        LBxL505.Margin = New System.Windows.Forms.Padding(0)
        LBxL505.Name = "LBxL505"
        LBxL505.Size = New System.Drawing.Size(22, 20)
        LBxL505.TabIndex = 682
        LBxL505.Text = "𑃵"
        LBxL505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL504
        '
        LBxL504.AutoSize = True
        LBxL504.BackColor = System.Drawing.Color.Silver
        LBxL504.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL504.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL504.Location = New System.Drawing.Point(236, 1177)
        LBxL504.Margin = New System.Windows.Forms.Padding(0)
        LBxL504.Name = "LBxL504"
        LBxL504.Size = New System.Drawing.Size(22, 20)
        LBxL504.TabIndex = 681
        LBxL504.Text = "𑃴"
        LBxL504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL503
        '
        LBxL503.AutoSize = True
        LBxL503.BackColor = System.Drawing.Color.Silver
        LBxL503.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL503.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL503.Location = New System.Drawing.Point(213, 1177)
        LBxL503.Margin = New System.Windows.Forms.Padding(0)
        LBxL503.Name = "LBxL503"
        LBxL503.Size = New System.Drawing.Size(22, 20)
        LBxL503.TabIndex = 680
        LBxL503.Text = "𑃳"
        LBxL503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL502
        '
        LBxL502.AutoSize = True
        LBxL502.BackColor = System.Drawing.Color.Silver
        LBxL502.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL502.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL502.Location = New System.Drawing.Point(190, 1177)
        LBxL502.Margin = New System.Windows.Forms.Padding(0)
        LBxL502.Name = "LBxL502"
        LBxL502.Size = New System.Drawing.Size(22, 20)
        LBxL502.TabIndex = 679
        LBxL502.Text = "𑃲"
        LBxL502.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL501
        '
        LBxL501.AutoSize = True
        LBxL501.BackColor = System.Drawing.Color.Silver
        LBxL501.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL501.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL501.Location = New System.Drawing.Point(167, 1177)
        LBxL501.Margin = New System.Windows.Forms.Padding(0)
        LBxL501.Name = "LBxL501"
        LBxL501.Size = New System.Drawing.Size(22, 20)
        LBxL501.TabIndex = 678
        LBxL501.Text = "𑃱"
        LBxL501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL500
        '
        LBxL500.AutoSize = True
        LBxL500.BackColor = System.Drawing.Color.Silver
        LBxL500.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL500.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL500.Location = New System.Drawing.Point(144, 1177)
        LBxL500.Margin = New System.Windows.Forms.Padding(0)
        LBxL500.Name = "LBxL500"
        LBxL500.Size = New System.Drawing.Size(22, 20)
        LBxL500.TabIndex = 677
        LBxL500.Text = "𑃰"
        LBxL500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL479
        '
        LBxL479.AutoSize = True
        LBxL479.BackColor = System.Drawing.Color.Chocolate
        LBxL479.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL479.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL479.Location = New System.Drawing.Point(351, 820)
        LBxL479.Margin = New System.Windows.Forms.Padding(0)
        LBxL479.Name = "LBxL479"
        LBxL479.Size = New System.Drawing.Size(22, 20)
        LBxL479.TabIndex = 672
        LBxL479.Text = "꘩"
        LBxL479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL478
        '
        LBxL478.AutoSize = True
        LBxL478.BackColor = System.Drawing.Color.Chocolate
        LBxL478.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL478.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL478.Location = New System.Drawing.Point(328, 820)
        LBxL478.Margin = New System.Windows.Forms.Padding(0)
        LBxL478.Name = "LBxL478"
        LBxL478.Size = New System.Drawing.Size(22, 20)
        LBxL478.TabIndex = 671
        LBxL478.Text = "꘨"
        LBxL478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL477
        '
        LBxL477.AutoSize = True
        LBxL477.BackColor = System.Drawing.Color.Chocolate
        LBxL477.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL477.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL477.Location = New System.Drawing.Point(305, 820)
        LBxL477.Margin = New System.Windows.Forms.Padding(0)
        LBxL477.Name = "LBxL477"
        LBxL477.Size = New System.Drawing.Size(22, 20)
        LBxL477.TabIndex = 670
        LBxL477.Text = "꘧"
        LBxL477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL476
        '
        LBxL476.AutoSize = True
        LBxL476.BackColor = System.Drawing.Color.Chocolate
        LBxL476.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL476.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL476.Location = New System.Drawing.Point(282, 820)
        LBxL476.Margin = New System.Windows.Forms.Padding(0)
        LBxL476.Name = "LBxL476"
        LBxL476.Size = New System.Drawing.Size(22, 20)
        LBxL476.TabIndex = 669
        LBxL476.Text = "꘦"
        LBxL476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL475
        '
        LBxL475.AutoSize = True
        LBxL475.BackColor = System.Drawing.Color.Chocolate
        LBxL475.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL475.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL475.Location = New System.Drawing.Point(259, 820)
        LBxL475.Margin = New System.Windows.Forms.Padding(0)
        LBxL475.Name = "LBxL475"
        LBxL475.Size = New System.Drawing.Size(22, 20)
        LBxL475.TabIndex = 668
        LBxL475.Text = "꘥"
        LBxL475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL474
        '
        LBxL474.AutoSize = True
        LBxL474.BackColor = System.Drawing.Color.Chocolate
        LBxL474.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL474.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL474.Location = New System.Drawing.Point(236, 820)
        LBxL474.Margin = New System.Windows.Forms.Padding(0)
        LBxL474.Name = "LBxL474"
        LBxL474.Size = New System.Drawing.Size(22, 20)
        LBxL474.TabIndex = 667
        LBxL474.Text = "꘤"
        LBxL474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL473
        '
        LBxL473.AutoSize = True
        LBxL473.BackColor = System.Drawing.Color.Chocolate
        LBxL473.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL473.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL473.Location = New System.Drawing.Point(213, 820)
        LBxL473.Margin = New System.Windows.Forms.Padding(0)
        LBxL473.Name = "LBxL473"
        LBxL473.Size = New System.Drawing.Size(22, 20)
        LBxL473.TabIndex = 666
        LBxL473.Text = "꘣"
        LBxL473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL472
        '
        LBxL472.AutoSize = True
        LBxL472.BackColor = System.Drawing.Color.Chocolate
        LBxL472.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL472.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL472.Location = New System.Drawing.Point(190, 820)
        LBxL472.Margin = New System.Windows.Forms.Padding(0)
        LBxL472.Name = "LBxL472"
        LBxL472.Size = New System.Drawing.Size(22, 20)
        LBxL472.TabIndex = 665
        LBxL472.Text = "꘢"
        LBxL472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL471
        '
        LBxL471.AutoSize = True
        LBxL471.BackColor = System.Drawing.Color.Chocolate
        LBxL471.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL471.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL471.Location = New System.Drawing.Point(167, 820)
        LBxL471.Margin = New System.Windows.Forms.Padding(0)
        LBxL471.Name = "LBxL471"
        LBxL471.Size = New System.Drawing.Size(22, 20)
        LBxL471.TabIndex = 664
        LBxL471.Text = "꘡"
        LBxL471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL470
        '
        LBxL470.AutoSize = True
        LBxL470.BackColor = System.Drawing.Color.Chocolate
        LBxL470.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL470.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL470.Location = New System.Drawing.Point(144, 820)
        LBxL470.Margin = New System.Windows.Forms.Padding(0)
        LBxL470.Name = "LBxL470"
        LBxL470.Size = New System.Drawing.Size(22, 20)
        LBxL470.TabIndex = 663
        LBxL470.Text = "꘠"
        LBxL470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL499
        '
        LBxL499.AutoSize = True
        LBxL499.BackColor = System.Drawing.Color.PeachPuff
        LBxL499.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL499.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL499.Location = New System.Drawing.Point(351, 694)
        LBxL499.Margin = New System.Windows.Forms.Padding(0)
        LBxL499.Name = "LBxL499"
        LBxL499.Size = New System.Drawing.Size(22, 20)
        LBxL499.TabIndex = 661
        LBxL499.Text = "᮹"
        LBxL499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL498
        '
        LBxL498.AutoSize = True
        LBxL498.BackColor = System.Drawing.Color.PeachPuff
        LBxL498.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL498.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL498.Location = New System.Drawing.Point(328, 694)
        LBxL498.Margin = New System.Windows.Forms.Padding(0)
        LBxL498.Name = "LBxL498"
        LBxL498.Size = New System.Drawing.Size(22, 20)
        LBxL498.TabIndex = 660
        LBxL498.Text = "᮸"
        LBxL498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL497
        '
        LBxL497.AutoSize = True
        LBxL497.BackColor = System.Drawing.Color.PeachPuff
        LBxL497.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL497.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL497.Location = New System.Drawing.Point(305, 694)
        LBxL497.Margin = New System.Windows.Forms.Padding(0)
        LBxL497.Name = "LBxL497"
        LBxL497.Size = New System.Drawing.Size(22, 20)
        LBxL497.TabIndex = 659
        LBxL497.Text = "᮷"
        LBxL497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL496
        '
        LBxL496.AutoSize = True
        LBxL496.BackColor = System.Drawing.Color.PeachPuff
        LBxL496.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL496.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL496.Location = New System.Drawing.Point(282, 694)
        LBxL496.Margin = New System.Windows.Forms.Padding(0)
        LBxL496.Name = "LBxL496"
        LBxL496.Size = New System.Drawing.Size(22, 20)
        LBxL496.TabIndex = 658
        LBxL496.Text = "᮶"
        LBxL496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL495
        '
        LBxL495.AutoSize = True
        LBxL495.BackColor = System.Drawing.Color.PeachPuff
        LBxL495.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL495.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL495.Location = New System.Drawing.Point(259, 694)
        LBxL495.Margin = New System.Windows.Forms.Padding(0)
        LBxL495.Name = "LBxL495"
        LBxL495.Size = New System.Drawing.Size(22, 20)
        LBxL495.TabIndex = 657
        LBxL495.Text = "᮵"
        LBxL495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL494
        '
        LBxL494.AutoSize = True
        LBxL494.BackColor = System.Drawing.Color.PeachPuff
        LBxL494.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL494.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL494.Location = New System.Drawing.Point(236, 694)
        LBxL494.Margin = New System.Windows.Forms.Padding(0)
        LBxL494.Name = "LBxL494"
        LBxL494.Size = New System.Drawing.Size(22, 20)
        LBxL494.TabIndex = 656
        LBxL494.Text = "᮴"
        LBxL494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL493
        '
        LBxL493.AutoSize = True
        LBxL493.BackColor = System.Drawing.Color.PeachPuff
        LBxL493.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL493.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL493.Location = New System.Drawing.Point(213, 694)
        LBxL493.Margin = New System.Windows.Forms.Padding(0)
        LBxL493.Name = "LBxL493"
        LBxL493.Size = New System.Drawing.Size(22, 20)
        LBxL493.TabIndex = 655
        LBxL493.Text = "᮳"
        LBxL493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL492
        '
        LBxL492.AutoSize = True
        LBxL492.BackColor = System.Drawing.Color.PeachPuff
        LBxL492.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL492.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL492.Location = New System.Drawing.Point(190, 694)
        LBxL492.Margin = New System.Windows.Forms.Padding(0)
        LBxL492.Name = "LBxL492"
        LBxL492.Size = New System.Drawing.Size(22, 20)
        LBxL492.TabIndex = 654
        LBxL492.Text = "᮲"
        LBxL492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL491
        '
        LBxL491.AutoSize = True
        LBxL491.BackColor = System.Drawing.Color.PeachPuff
        LBxL491.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL491.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL491.Location = New System.Drawing.Point(167, 694)
        LBxL491.Margin = New System.Windows.Forms.Padding(0)
        LBxL491.Name = "LBxL491"
        LBxL491.Size = New System.Drawing.Size(22, 20)
        LBxL491.TabIndex = 653
        LBxL491.Text = "᮱"
        LBxL491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL490
        '
        LBxL490.AutoSize = True
        LBxL490.BackColor = System.Drawing.Color.PeachPuff
        LBxL490.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL490.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL490.Location = New System.Drawing.Point(144, 694)
        LBxL490.Margin = New System.Windows.Forms.Padding(0)
        LBxL490.Name = "LBxL490"
        LBxL490.Size = New System.Drawing.Size(22, 20)
        LBxL490.TabIndex = 652
        LBxL490.Text = "᮰"
        LBxL490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL409
        '
        LBxL409.AutoSize = True
        LBxL409.BackColor = System.Drawing.Color.LightGreen
        LBxL409.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL409.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL409.Location = New System.Drawing.Point(351, 295)
        LBxL409.Margin = New System.Windows.Forms.Padding(0)
        LBxL409.Name = "LBxL409"
        LBxL409.Size = New System.Drawing.Size(22, 20)
        LBxL409.TabIndex = 650
        LBxL409.Text = "꯹"
        LBxL409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL408
        '
        LBxL408.AutoSize = True
        LBxL408.BackColor = System.Drawing.Color.LightGreen
        LBxL408.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL408.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL408.Location = New System.Drawing.Point(328, 295)
        LBxL408.Margin = New System.Windows.Forms.Padding(0)
        LBxL408.Name = "LBxL408"
        LBxL408.Size = New System.Drawing.Size(22, 20)
        LBxL408.TabIndex = 649
        LBxL408.Text = "꯸"
        LBxL408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL407
        '
        LBxL407.AutoSize = True
        LBxL407.BackColor = System.Drawing.Color.LightGreen
        LBxL407.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL407.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL407.Location = New System.Drawing.Point(305, 295)
        LBxL407.Margin = New System.Windows.Forms.Padding(0)
        LBxL407.Name = "LBxL407"
        LBxL407.Size = New System.Drawing.Size(22, 20)
        LBxL407.TabIndex = 648
        LBxL407.Text = "꯷"
        LBxL407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL406
        '
        LBxL406.AutoSize = True
        LBxL406.BackColor = System.Drawing.Color.LightGreen
        LBxL406.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL406.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL406.Location = New System.Drawing.Point(282, 295)
        LBxL406.Margin = New System.Windows.Forms.Padding(0)
        LBxL406.Name = "LBxL406"
        LBxL406.Size = New System.Drawing.Size(22, 20)
        LBxL406.TabIndex = 647
        LBxL406.Text = "꯶"
        LBxL406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL405
        '
        LBxL405.AutoSize = True
        LBxL405.BackColor = System.Drawing.Color.LightGreen
        LBxL405.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL405.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL405.Location = New System.Drawing.Point(259, 295)
        LBxL405.Margin = New System.Windows.Forms.Padding(0)
        LBxL405.Name = "LBxL405"
        LBxL405.Size = New System.Drawing.Size(22, 20)
        LBxL405.TabIndex = 646
        LBxL405.Text = "꯵"
        LBxL405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL404
        '
        LBxL404.AutoSize = True
        LBxL404.BackColor = System.Drawing.Color.LightGreen
        LBxL404.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL404.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL404.Location = New System.Drawing.Point(236, 295)
        LBxL404.Margin = New System.Windows.Forms.Padding(0)
        LBxL404.Name = "LBxL404"
        LBxL404.Size = New System.Drawing.Size(22, 20)
        LBxL404.TabIndex = 645
        LBxL404.Text = "꯴"
        LBxL404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL403
        '
        LBxL403.AutoSize = True
        LBxL403.BackColor = System.Drawing.Color.LightGreen
        LBxL403.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL403.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL403.Location = New System.Drawing.Point(213, 295)
        LBxL403.Margin = New System.Windows.Forms.Padding(0)
        LBxL403.Name = "LBxL403"
        LBxL403.Size = New System.Drawing.Size(22, 20)
        LBxL403.TabIndex = 644
        LBxL403.Text = "꯳"
        LBxL403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL402
        '
        LBxL402.AutoSize = True
        LBxL402.BackColor = System.Drawing.Color.LightGreen
        LBxL402.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL402.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL402.Location = New System.Drawing.Point(190, 295)
        LBxL402.Margin = New System.Windows.Forms.Padding(0)
        LBxL402.Name = "LBxL402"
        LBxL402.Size = New System.Drawing.Size(22, 20)
        LBxL402.TabIndex = 643
        LBxL402.Text = "꯲"
        LBxL402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL401
        '
        LBxL401.AutoSize = True
        LBxL401.BackColor = System.Drawing.Color.LightGreen
        LBxL401.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL401.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL401.Location = New System.Drawing.Point(167, 295)
        LBxL401.Margin = New System.Windows.Forms.Padding(0)
        LBxL401.Name = "LBxL401"
        LBxL401.Size = New System.Drawing.Size(22, 20)
        LBxL401.TabIndex = 642
        LBxL401.Text = "꯱"
        LBxL401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL400
        '
        LBxL400.AutoSize = True
        LBxL400.BackColor = System.Drawing.Color.LightGreen
        LBxL400.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL400.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL400.Location = New System.Drawing.Point(144, 295)
        LBxL400.Margin = New System.Windows.Forms.Padding(0)
        LBxL400.Name = "LBxL400"
        LBxL400.Size = New System.Drawing.Size(22, 20)
        LBxL400.TabIndex = 641
        LBxL400.Text = "꯰"
        LBxL400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL419
        '
        LBxL419.AutoSize = True
        LBxL419.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL419.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL419.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL419.Location = New System.Drawing.Point(351, 589)
        LBxL419.Margin = New System.Windows.Forms.Padding(0)
        LBxL419.Name = "LBxL419"
        LBxL419.Size = New System.Drawing.Size(22, 20)
        LBxL419.TabIndex = 639
        LBxL419.Text = "꩙"
        LBxL419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL418
        '
        LBxL418.AutoSize = True
        LBxL418.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL418.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL418.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL418.Location = New System.Drawing.Point(328, 589)
        LBxL418.Margin = New System.Windows.Forms.Padding(0)
        LBxL418.Name = "LBxL418"
        LBxL418.Size = New System.Drawing.Size(22, 20)
        LBxL418.TabIndex = 638
        LBxL418.Text = "꩘"
        LBxL418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL417
        '
        LBxL417.AutoSize = True
        LBxL417.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL417.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL417.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL417.Location = New System.Drawing.Point(305, 589)
        LBxL417.Margin = New System.Windows.Forms.Padding(0)
        LBxL417.Name = "LBxL417"
        LBxL417.Size = New System.Drawing.Size(22, 20)
        LBxL417.TabIndex = 637
        LBxL417.Text = "꩗"
        LBxL417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL416
        '
        LBxL416.AutoSize = True
        LBxL416.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL416.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL416.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL416.Location = New System.Drawing.Point(282, 589)
        LBxL416.Margin = New System.Windows.Forms.Padding(0)
        LBxL416.Name = "LBxL416"
        LBxL416.Size = New System.Drawing.Size(22, 20)
        LBxL416.TabIndex = 636
        LBxL416.Text = "꩖"
        LBxL416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL415
        '
        LBxL415.AutoSize = True
        LBxL415.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL415.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL415.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL415.Location = New System.Drawing.Point(259, 589)
        LBxL415.Margin = New System.Windows.Forms.Padding(0)
        LBxL415.Name = "LBxL415"
        LBxL415.Size = New System.Drawing.Size(22, 20)
        LBxL415.TabIndex = 635
        LBxL415.Text = "꩕"
        LBxL415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL414
        '
        LBxL414.AutoSize = True
        LBxL414.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL414.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL414.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL414.Location = New System.Drawing.Point(236, 589)
        LBxL414.Margin = New System.Windows.Forms.Padding(0)
        LBxL414.Name = "LBxL414"
        LBxL414.Size = New System.Drawing.Size(22, 20)
        LBxL414.TabIndex = 634
        LBxL414.Text = "꩔"
        LBxL414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL413
        '
        LBxL413.AutoSize = True
        LBxL413.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL413.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL413.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
