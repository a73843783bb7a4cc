Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'LBxL645
        '
        Me.LBxL645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL644
        '
        Me.LBxL644.AutoSize = True
        Me.LBxL644.BackColor = System.Drawing.Color.Silver
        Me.LBxL644.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL644.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL644.Location = New System.Drawing.Point(239, 1345)
        Me.LBxL644.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL644.Name = "LBxL644"
        Me.LBxL644.Size = New System.Drawing.Size(22, 20)
        Me.LBxL644.TabIndex = 1638
        Me.LBxL644.Text = "𖭔"
        Me.LBxL644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL643
        '
        Me.LBxL643.AutoSize = True
        Me.LBxL643.BackColor = System.Drawing.Color.Silver
        Me.LBxL643.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL643.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL643.Location = New System.Drawing.Point(216, 1345)
        Me.LBxL643.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL643.Name = "LBxL643"
        Me.LBxL643.Size = New System.Drawing.Size(22, 20)
        Me.LBxL643.TabIndex = 1637
        Me.LBxL643.Text = "𖭓"
        Me.LBxL643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL642
        '
        Me.LBxL642.AutoSize = True
        Me.LBxL642.BackColor = System.Drawing.Color.Silver
        Me.LBxL642.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL642.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL642.Location = New System.Drawing.Point(193, 1345)
        Me.LBxL642.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL642.Name = "LBxL642"
        Me.LBxL642.Size = New System.Drawing.Size(22, 20)
        Me.LBxL642.TabIndex = 1636
        Me.LBxL642.Text = "𖭒"
        Me.LBxL642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL641
        '
        Me.LBxL641.AutoSize = True
        Me.LBxL641.BackColor = System.Drawing.Color.Silver
        Me.LBxL641.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL641.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL641.Location = New System.Drawing.Point(170, 1345)
        Me.LBxL641.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL641.Name = "LBxL641"
        Me.LBxL641.Size = New System.Drawing.Size(22, 20)
        Me.LBxL641.TabIndex = 1635
        Me.LBxL641.Text = "𖭑"
        Me.LBxL641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL640
        '
        Me.LBxL640.AutoSize = True
        Me.LBxL640.BackColor = System.Drawing.Color.Silver
        Me.LBxL640.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL640.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL640.Location = New System.Drawing.Point(147, 1345)
        Me.LBxL640.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL640.Name = "LBxL640"
        Me.LBxL640.Size = New System.Drawing.Size(22, 20)
        Me.LBxL640.TabIndex = 1634
        Me.LBxL640.Text = "𖭐"
        Me.LBxL640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL639
        '
        Me.LBxL639.AutoSize = True
        Me.LBxL639.BackColor = System.Drawing.Color.Silver
        Me.LBxL639.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL639.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL639.Location = New System.Drawing.Point(354, 1324)
        Me.LBxL639.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL639.Name = "LBxL639"
        Me.LBxL639.Size = New System.Drawing.Size(22, 20)
        Me.LBxL639.TabIndex = 1633
        Me.LBxL639.Text = "𑣩"
        Me.LBxL639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL638
        '
        Me.LBxL638.AutoSize = True
        Me.LBxL638.BackColor = System.Drawing.Color.Silver
        Me.LBxL638.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL638.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL638.Location = New System.Drawing.Point(331, 1324)
        Me.LBxL638.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL638.Name = "LBxL638"
        Me.LBxL638.Size = New System.Drawing.Size(22, 20)
        Me.LBxL638.TabIndex = 1632
        Me.LBxL638.Text = "𑣨"
        Me.LBxL638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL637
        '
        Me.LBxL637.AutoSize = True
        Me.LBxL637.BackColor = System.Drawing.Color.Silver
        Me.LBxL637.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL637.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL637.Location = New System.Drawing.Point(308, 1324)
        Me.LBxL637.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL637.Name = "LBxL637"
        Me.LBxL637.Size = New System.Drawing.Size(22, 20)
        Me.LBxL637.TabIndex = 1631
        Me.LBxL637.Text = "𑣧"
        Me.LBxL637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL636
        '
        Me.LBxL636.AutoSize = True
        Me.LBxL636.BackColor = System.Drawing.Color.Silver
        Me.LBxL636.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL636.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL636.Location = New System.Drawing.Point(285, 1324)
        Me.LBxL636.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL636.Name = "LBxL636"
        Me.LBxL636.Size = New System.Drawing.Size(22, 20)
        Me.LBxL636.TabIndex = 1630
        Me.LBxL636.Text = "𑣦"
        Me.LBxL636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL635
        '
        Me.LBxL635.AutoSize = True
        Me.LBxL635.BackColor = System.Drawing.Color.Silver
        Me.LBxL635.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL635.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL635.Location = New System.Drawing.Point(262, 1324)
        Me.LBxL635.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL635.Name = "LBxL635"
        Me.LBxL635.Size = New System.Drawing.Size(22, 20)
        Me.LBxL635.TabIndex = 1629
        Me.LBxL635.Text = "𑣥"
        Me.LBxL635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL634
        '
        Me.LBxL634.AutoSize = True
        Me.LBxL634.BackColor = System.Drawing.Color.Silver
        Me.LBxL634.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL634.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL634.Location = New System.Drawing.Point(239, 1324)
        Me.LBxL634.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL634.Name = "LBxL634"
        Me.LBxL634.Size = New System.Drawing.Size(22, 20)
        Me.LBxL634.TabIndex = 1628
        Me.LBxL634.Text = "𑣤"
        Me.LBxL634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL633
        '
        Me.LBxL633.AutoSize = True
        Me.LBxL633.BackColor = System.Drawing.Color.Silver
        Me.LBxL633.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL633.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL633.Location = New System.Drawing.Point(216, 1324)
        Me.LBxL633.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL633.Name = "LBxL633"
        Me.LBxL633.Size = New System.Drawing.Size(22, 20)
        Me.LBxL633.TabIndex = 1627
        Me.LBxL633.Text = "𑣣"
        Me.LBxL633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL632
        '
        Me.LBxL632.AutoSize = True
        Me.LBxL632.BackColor = System.Drawing.Color.Silver
        Me.LBxL632.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL632.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL632.Location = New System.Drawing.Point(193, 1324)
        Me.LBxL632.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL632.Name = "LBxL632"
        Me.LBxL632.Size = New System.Drawing.Size(22, 20)
        Me.LBxL632.TabIndex = 1626
        Me.LBxL632.Text = "𑣢"
        Me.LBxL632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL631
        '
        Me.LBxL631.AutoSize = True
        Me.LBxL631.BackColor = System.Drawing.Color.Silver
        Me.LBxL631.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL631.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL631.Location = New System.Drawing.Point(170, 1324)
        Me.LBxL631.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL631.Name = "LBxL631"
        Me.LBxL631.Size = New System.Drawing.Size(22, 20)
        Me.LBxL631.TabIndex = 1625
        Me.LBxL631.Text = "𑣡"
        Me.LBxL631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL630
        '
        Me.LBxL630.AutoSize = True
        Me.LBxL630.BackColor = System.Drawing.Color.Silver
        Me.LBxL630.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL630.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL630.Location = New System.Drawing.Point(147, 1324)
        Me.LBxL630.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL630.Name = "LBxL630"
        Me.LBxL630.Size = New System.Drawing.Size(22, 20)
        Me.LBxL630.TabIndex = 1624
        Me.LBxL630.Text = "𑣠"
        Me.LBxL630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL629
        '
        Me.LBxL629.AutoSize = True
        Me.LBxL629.BackColor = System.Drawing.Color.Silver
        Me.LBxL629.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL629.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL629.Location = New System.Drawing.Point(354, 1303)
        Me.LBxL629.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL629.Name = "LBxL629"
        Me.LBxL629.Size = New System.Drawing.Size(22, 20)
        Me.LBxL629.TabIndex = 1623
        Me.LBxL629.Text = "꧹"
        Me.LBxL629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL628
        '
        Me.LBxL628.AutoSize = True
        Me.LBxL628.BackColor = System.Drawing.Color.Silver
        Me.LBxL628.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL628.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL628.Location = New System.Drawing.Point(331, 1303)
        Me.LBxL628.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL628.Name = "LBxL628"
        Me.LBxL628.Size = New System.Drawing.Size(22, 20)
        Me.LBxL628.TabIndex = 1622
        Me.LBxL628.Text = "꧸"
        Me.LBxL628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL627
        '
        Me.LBxL627.AutoSize = True
        Me.LBxL627.BackColor = System.Drawing.Color.Silver
        Me.LBxL627.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL627.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL627.Location = New System.Drawing.Point(308, 1303)
        Me.LBxL627.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL627.Name = "LBxL627"
        Me.LBxL627.Size = New System.Drawing.Size(22, 20)
        Me.LBxL627.TabIndex = 1621
        Me.LBxL627.Text = "꧷"
        Me.LBxL627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL626
        '
        Me.LBxL626.AutoSize = True
        Me.LBxL626.BackColor = System.Drawing.Color.Silver
        Me.LBxL626.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL626.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL626.Location = New System.Drawing.Point(285, 1303)
        Me.LBxL626.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL626.Name = "LBxL626"
        Me.LBxL626.Size = New System.Drawing.Size(22, 20)
        Me.LBxL626.TabIndex = 1620
        Me.LBxL626.Text = "꧶"
        Me.LBxL626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL625
        '
        Me.LBxL625.AutoSize = True
        Me.LBxL625.BackColor = System.Drawing.Color.Silver
        Me.LBxL625.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL625.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL625.Location = New System.Drawing.Point(262, 1303)
        Me.LBxL625.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL625.Name = "LBxL625"
        Me.LBxL625.Size = New System.Drawing.Size(22, 20)
        Me.LBxL625.TabIndex = 1619
        Me.LBxL625.Text = "꧵"
        Me.LBxL625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL624
        '
        Me.LBxL624.AutoSize = True
        Me.LBxL624.BackColor = System.Drawing.Color.Silver
        Me.LBxL624.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL624.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL624.Location = New System.Drawing.Point(239, 1303)
        Me.LBxL624.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL624.Name = "LBxL624"
        Me.LBxL624.Size = New System.Drawing.Size(22, 20)
        Me.LBxL624.TabIndex = 1618
        Me.LBxL624.Text = "꧴"
        Me.LBxL624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL623
        '
        Me.LBxL623.AutoSize = True
        Me.LBxL623.BackColor = System.Drawing.Color.Silver
        Me.LBxL623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL623.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL623.Location = New System.Drawing.Point(216, 1303)
        Me.LBxL623.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL623.Name = "LBxL623"
        Me.LBxL623.Size = New System.Drawing.Size(22, 20)
        Me.LBxL623.TabIndex = 1617
        Me.LBxL623.Text = "꧳"
        Me.LBxL623.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL622
        '
        Me.LBxL622.AutoSize = True
        Me.LBxL622.BackColor = System.Drawing.Color.Silver
        Me.LBxL622.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL622.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL622.Location = New System.Drawing.Point(193, 1303)
        Me.LBxL622.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL622.Name = "LBxL622"
        Me.LBxL622.Size = New System.Drawing.Size(22, 20)
        Me.LBxL622.TabIndex = 1616
        Me.LBxL622.Text = "꧲"
        Me.LBxL622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL621
        '
        Me.LBxL621.AutoSize = True
        Me.LBxL621.BackColor = System.Drawing.Color.Silver
        Me.LBxL621.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL621.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL621.Location = New System.Drawing.Point(170, 1303)
        Me.LBxL621.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL621.Name = "LBxL621"
        Me.LBxL621.Size = New System.Drawing.Size(22, 20)
        Me.LBxL621.TabIndex = 1615
        Me.LBxL621.Text = "꧱"
        Me.LBxL621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL620
        '
        Me.LBxL620.AutoSize = True
        Me.LBxL620.BackColor = System.Drawing.Color.Silver
        Me.LBxL620.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL620.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL620.Location = New System.Drawing.Point(147, 1303)
        Me.LBxL620.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL620.Name = "LBxL620"
        Me.LBxL620.Size = New System.Drawing.Size(22, 20)
        Me.LBxL620.TabIndex = 1614
        Me.LBxL620.Text = "꧰"
        Me.LBxL620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL619
        '
        Me.LBxL619.AutoSize = True
        Me.LBxL619.BackColor = System.Drawing.Color.Silver
        Me.LBxL619.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL619.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL619.Location = New System.Drawing.Point(354, 1282)
        Me.LBxL619.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL619.Name = "LBxL619"
        Me.LBxL619.Size = New System.Drawing.Size(22, 20)
        Me.LBxL619.TabIndex = 1613
        Me.LBxL619.Text = "𖩩"
        Me.LBxL619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL618
        '
        Me.LBxL618.AutoSize = True
        Me.LBxL618.BackColor = System.Drawing.Color.Silver
        Me.LBxL618.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL618.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL618.Location = New System.Drawing.Point(331, 1282)
        Me.LBxL618.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL618.Name = "LBxL618"
        Me.LBxL618.Size = New System.Drawing.Size(22, 20)
        Me.LBxL618.TabIndex = 1612
        Me.LBxL618.Text = "𖩨"
        Me.LBxL618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL617
        '
        Me.LBxL617.AutoSize = True
        Me.LBxL617.BackColor = System.Drawing.Color.Silver
        Me.LBxL617.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL617.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL617.Location = New System.Drawing.Point(308, 1282)
        Me.LBxL617.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL617.Name = "LBxL617"
        Me.LBxL617.Size = New System.Drawing.Size(22, 20)
        Me.LBxL617.TabIndex = 1611
        Me.LBxL617.Text = "𖩧"
        Me.LBxL617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL616
        '
        Me.LBxL616.AutoSize = True
        Me.LBxL616.BackColor = System.Drawing.Color.Silver
        Me.LBxL616.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL616.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL616.Location = New System.Drawing.Point(285, 1282)
        Me.LBxL616.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL616.Name = "LBxL616"
        Me.LBxL616.Size = New System.Drawing.Size(22, 20)
        Me.LBxL616.TabIndex = 1610
        Me.LBxL616.Text = "𖩦"
        Me.LBxL616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL615
        '
        Me.LBxL615.AutoSize = True
        Me.LBxL615.BackColor = System.Drawing.Color.Silver
        Me.LBxL615.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL615.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL615.Location = New System.Drawing.Point(262, 1282)
        Me.LBxL615.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL615.Name = "LBxL615"
        Me.LBxL615.Size = New System.Drawing.Size(22, 20)
        Me.LBxL615.TabIndex = 1609
        Me.LBxL615.Text = "𖩥"
        Me.LBxL615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL614
        '
        Me.LBxL614.AutoSize = True
        Me.LBxL614.BackColor = System.Drawing.Color.Silver
        Me.LBxL614.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL614.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL614.Location = New System.Drawing.Point(239, 1282)
        Me.LBxL614.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL614.Name = "LBxL614"
        Me.LBxL614.Size = New System.Drawing.Size(22, 20)
        Me.LBxL614.TabIndex = 1608
        Me.LBxL614.Text = "𖩤"
        Me.LBxL614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL613
        '
        Me.LBxL613.AutoSize = True
        Me.LBxL613.BackColor = System.Drawing.Color.Silver
        Me.LBxL613.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL613.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL613.Location = New System.Drawing.Point(216, 1282)
        Me.LBxL613.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL613.Name = "LBxL613"
        Me.LBxL613.Size = New System.Drawing.Size(22, 20)
        Me.LBxL613.TabIndex = 1607
        Me.LBxL613.Text = "𖩣"
        Me.LBxL613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL612
        '
        Me.LBxL612.AutoSize = True
        Me.LBxL612.BackColor = System.Drawing.Color.Silver
        Me.LBxL612.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL612.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL612.Location = New System.Drawing.Point(193, 1282)
        Me.LBxL612.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL612.Name = "LBxL612"
        Me.LBxL612.Size = New System.Drawing.Size(22, 20)
        Me.LBxL612.TabIndex = 1606
        Me.LBxL612.Text = "𖩢"
        Me.LBxL612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL611
        '
        Me.LBxL611.AutoSize = True
        Me.LBxL611.BackColor = System.Drawing.Color.Silver
        Me.LBxL611.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL611.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL611.Location = New System.Drawing.Point(170, 1282)
        Me.LBxL611.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL611.Name = "LBxL611"
        Me.LBxL611.Size = New System.Drawing.Size(22, 20)
        Me.LBxL611.TabIndex = 1605
        Me.LBxL611.Text = "𖩡"
        Me.LBxL611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL610
        '
        Me.LBxL610.AutoSize = True
        Me.LBxL610.BackColor = System.Drawing.Color.Silver
        Me.LBxL610.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL610.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL610.Location = New System.Drawing.Point(147, 1282)
        Me.LBxL610.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL610.Name = "LBxL610"
        Me.LBxL610.Size = New System.Drawing.Size(22, 20)
        Me.LBxL610.TabIndex = 1604
        Me.LBxL610.Text = "𖩠"
        Me.LBxL610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL609
        '
        Me.LBxL609.AutoSize = True
        Me.LBxL609.BackColor = System.Drawing.Color.Silver
        Me.LBxL609.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL609.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL609.Location = New System.Drawing.Point(354, 1261)
        Me.LBxL609.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL609.Name = "LBxL609"
        Me.LBxL609.Size = New System.Drawing.Size(22, 20)
        Me.LBxL609.TabIndex = 1603
        Me.LBxL609.Text = "෯"
        Me.LBxL609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL608
        '
        Me.LBxL608.AutoSize = True
        Me.LBxL608.BackColor = System.Drawing.Color.Silver
        Me.LBxL608.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL608.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL608.Location = New System.Drawing.Point(331, 1261)
        Me.LBxL608.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL608.Name = "LBxL608"
        Me.LBxL608.Size = New System.Drawing.Size(22, 20)
        Me.LBxL608.TabIndex = 1602
        Me.LBxL608.Text = "෮"
        Me.LBxL608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL607
        '
        Me.LBxL607.AutoSize = True
        Me.LBxL607.BackColor = System.Drawing.Color.Silver
        Me.LBxL607.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL607.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL607.Location = New System.Drawing.Point(308, 1261)
        Me.LBxL607.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL607.Name = "LBxL607"
        Me.LBxL607.Size = New System.Drawing.Size(22, 20)
        Me.LBxL607.TabIndex = 1601
        Me.LBxL607.Text = "෭"
        Me.LBxL607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL606
        '
        Me.LBxL606.AutoSize = True
        Me.LBxL606.BackColor = System.Drawing.Color.Silver
        Me.LBxL606.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL606.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL606.Location = New System.Drawing.Point(285, 1261)
        Me.LBxL606.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL606.Name = "LBxL606"
        Me.LBxL606.Size = New System.Drawing.Size(22, 20)
        Me.LBxL606.TabIndex = 1600
        Me.LBxL606.Text = "෬"
        Me.LBxL606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL605
        '
        Me.LBxL605.AutoSize = True
        Me.LBxL605.BackColor = System.Drawing.Color.Silver
        Me.LBxL605.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL605.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL605.Location = New System.Drawing.Point(262, 1261)
        Me.LBxL605.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL605.Name = "LBxL605"
        Me.LBxL605.Size = New System.Drawing.Size(22, 20)
        Me.LBxL605.TabIndex = 1599
        Me.LBxL605.Text = "෫"
        Me.LBxL605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL604
        '
        Me.LBxL604.AutoSize = True
        Me.LBxL604.BackColor = System.Drawing.Color.Silver
        Me.LBxL604.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL604.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL604.Location = New System.Drawing.Point(239, 1261)
        Me.LBxL604.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL604.Name = "LBxL604"
        Me.LBxL604.Size = New System.Drawing.Size(22, 20)
        Me.LBxL604.TabIndex = 1598
        Me.LBxL604.Text = "෪"
        Me.LBxL604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL603
        '
        Me.LBxL603.AutoSize = True
        Me.LBxL603.BackColor = System.Drawing.Color.Silver
        Me.LBxL603.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL603.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL603.Location = New System.Drawing.Point(216, 1261)
        Me.LBxL603.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL603.Name = "LBxL603"
        Me.LBxL603.Size = New System.Drawing.Size(22, 20)
        Me.LBxL603.TabIndex = 1597
        Me.LBxL603.Text = "෩"
        Me.LBxL603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL602
        '
        Me.LBxL602.AutoSize = True
        Me.LBxL602.BackColor = System.Drawing.Color.Silver
        Me.LBxL602.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL602.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL602.Location = New System.Drawing.Point(193, 1261)
        Me.LBxL602.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL602.Name = "LBxL602"
        Me.LBxL602.Size = New System.Drawing.Size(22, 20)
        Me.LBxL602.TabIndex = 1596
        Me.LBxL602.Text = "෨"
        Me.LBxL602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL601
        '
        Me.LBxL601.AutoSize = True
        Me.LBxL601.BackColor = System.Drawing.Color.Silver
        Me.LBxL601.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL601.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL601.Location = New System.Drawing.Point(170, 1261)
        Me.LBxL601.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL601.Name = "LBxL601"
        Me.LBxL601.Size = New System.Drawing.Size(22, 20)
        Me.LBxL601.TabIndex = 1595
        Me.LBxL601.Text = "෧"
        Me.LBxL601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL600
        '
        Me.LBxL600.AutoSize = True
        Me.LBxL600.BackColor = System.Drawing.Color.Silver
        Me.LBxL600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL600.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL600.Location = New System.Drawing.Point(147, 1261)
        Me.LBxL600.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL600.Name = "LBxL600"
        Me.LBxL600.Size = New System.Drawing.Size(22, 20)
        Me.LBxL600.TabIndex = 1594
        Me.LBxL600.Text = "෦"
        Me.LBxL600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL599
        '
        Me.LBxL599.AutoSize = True
        Me.LBxL599.BackColor = System.Drawing.Color.Silver
        Me.LBxL599.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL599.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL599.Location = New System.Drawing.Point(354, 1240)
        Me.LBxL599.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL599.Name = "LBxL599"
        Me.LBxL599.Size = New System.Drawing.Size(22, 20)
        Me.LBxL599.TabIndex = 1593
        Me.LBxL599.Text = "𑓙"
        Me.LBxL599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL598
        '
        Me.LBxL598.AutoSize = True
        Me.LBxL598.BackColor = System.Drawing.Color.Silver
        Me.LBxL598.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL598.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL598.Location = New System.Drawing.Point(331, 1240)
        Me.LBxL598.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL598.Name = "LBxL598"
        Me.LBxL598.Size = New System.Drawing.Size(22, 20)
        Me.LBxL598.TabIndex = 1592
        Me.LBxL598.Text = "𑓘"
        Me.LBxL598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL597
        '
        Me.LBxL597.AutoSize = True
        Me.LBxL597.BackColor = System.Drawing.Color.Silver
        Me.LBxL597.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL597.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL597.Location = New System.Drawing.Point(308, 1240)
        Me.LBxL597.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL597.Name = "LBxL597"
        Me.LBxL597.Size = New System.Drawing.Size(22, 20)
        Me.LBxL597.TabIndex = 1591
        Me.LBxL597.Text = "𑓗"
        Me.LBxL597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL596
        '
        Me.LBxL596.AutoSize = True
        Me.LBxL596.BackColor = System.Drawing.Color.Silver
        Me.LBxL596.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL596.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL596.Location = New System.Drawing.Point(285, 1240)
        Me.LBxL596.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL596.Name = "LBxL596"
        Me.LBxL596.Size = New System.Drawing.Size(22, 20)
        Me.LBxL596.TabIndex = 1590
        Me.LBxL596.Text = "𑓖"
        Me.LBxL596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL595
        '
        Me.LBxL595.AutoSize = True
        Me.LBxL595.BackColor = System.Drawing.Color.Silver
        Me.LBxL595.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL595.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL595.Location = New System.Drawing.Point(262, 1240)
        Me.LBxL595.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL595.Name = "LBxL595"
        Me.LBxL595.Size = New System.Drawing.Size(22, 20)
        Me.LBxL595.TabIndex = 1589
        Me.LBxL595.Text = "𑓕"
        Me.LBxL595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL594
        '
        Me.LBxL594.AutoSize = True
        Me.LBxL594.BackColor = System.Drawing.Color.Silver
        Me.LBxL594.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL594.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL594.Location = New System.Drawing.Point(239, 1240)
        Me.LBxL594.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL594.Name = "LBxL594"
        Me.LBxL594.Size = New System.Drawing.Size(22, 20)
        Me.LBxL594.TabIndex = 1588
        Me.LBxL594.Text = "𑓔"
        Me.LBxL594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL593
        '
        Me.LBxL593.AutoSize = True
        Me.LBxL593.BackColor = System.Drawing.Color.Silver
        Me.LBxL593.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL593.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL593.Location = New System.Drawing.Point(216, 1240)
        Me.LBxL593.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL593.Name = "LBxL593"
        Me.LBxL593.Size = New System.Drawing.Size(22, 20)
        Me.LBxL593.TabIndex = 1587
        Me.LBxL593.Text = "𑓓"
        Me.LBxL593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL592
        '
        Me.LBxL592.AutoSize = True
        Me.LBxL592.BackColor = System.Drawing.Color.Silver
        Me.LBxL592.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL592.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL592.Location = New System.Drawing.Point(193, 1240)
        Me.LBxL592.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL592.Name = "LBxL592"
        Me.LBxL592.Size = New System.Drawing.Size(22, 20)
        Me.LBxL592.TabIndex = 1586
        Me.LBxL592.Text = "𑓒"
        Me.LBxL592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL591
        '
        Me.LBxL591.AutoSize = True
        Me.LBxL591.BackColor = System.Drawing.Color.Silver
        Me.LBxL591.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL591.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL591.Location = New System.Drawing.Point(170, 1240)
        Me.LBxL591.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL591.Name = "LBxL591"
        Me.LBxL591.Size = New System.Drawing.Size(22, 20)
        Me.LBxL591.TabIndex = 1585
        Me.LBxL591.Text = "𑓑"
        Me.LBxL591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL590
        '
        Me.LBxL590.AutoSize = True
        Me.LBxL590.BackColor = System.Drawing.Color.Silver
        Me.LBxL590.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL590.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL590.Location = New System.Drawing.Point(147, 1240)
        Me.LBxL590.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL590.Name = "LBxL590"
        Me.LBxL590.Size = New System.Drawing.Size(22, 20)
        Me.LBxL590.TabIndex = 1584
        Me.LBxL590.Text = "𑓐"
        Me.LBxL590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL589
        '
        Me.LBxL589.AutoSize = True
        Me.LBxL589.BackColor = System.Drawing.Color.Silver
        Me.LBxL589.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL589.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL589.Location = New System.Drawing.Point(354, 1219)
        Me.LBxL589.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL589.Name = "LBxL589"
        Me.LBxL589.Size = New System.Drawing.Size(22, 20)
        Me.LBxL589.TabIndex = 1583
        Me.LBxL589.Text = "𑙙"
        Me.LBxL589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL588
        '
        Me.LBxL588.AutoSize = True
        Me.LBxL588.BackColor = System.Drawing.Color.Silver
        Me.LBxL588.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL588.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL588.Location = New System.Drawing.Point(331, 1219)
        Me.LBxL588.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL588.Name = "LBxL588"
        Me.LBxL588.Size = New System.Drawing.Size(22, 20)
        Me.LBxL588.TabIndex = 1582
        Me.LBxL588.Text = "𑙘"
        Me.LBxL588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL587
        '
        Me.LBxL587.AutoSize = True
        Me.LBxL587.BackColor = System.Drawing.Color.Silver
        Me.LBxL587.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL587.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL587.Location = New System.Drawing.Point(308, 1219)
        Me.LBxL587.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL587.Name = "LBxL587"
        Me.LBxL587.Size = New System.Drawing.Size(22, 20)
        Me.LBxL587.TabIndex = 1581
        Me.LBxL587.Text = "𑙗"
        Me.LBxL587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL586
        '
        Me.LBxL586.AutoSize = True
        Me.LBxL586.BackColor = System.Drawing.Color.Silver
        Me.LBxL586.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL586.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL586.Location = New System.Drawing.Point(285, 1219)
        Me.LBxL586.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL586.Name = "LBxL586"
        Me.LBxL586.Size = New System.Drawing.Size(22, 20)
        Me.LBxL586.TabIndex = 1580
        Me.LBxL586.Text = "𑙖"
        Me.LBxL586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL585
        '
        Me.LBxL585.AutoSize = True
        Me.LBxL585.BackColor = System.Drawing.Color.Silver
        Me.LBxL585.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL585.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL585.Location = New System.Drawing.Point(262, 1219)
        Me.LBxL585.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL585.Name = "LBxL585"
        Me.LBxL585.Size = New System.Drawing.Size(22, 20)
        Me.LBxL585.TabIndex = 1579
        Me.LBxL585.Text = "𑙕"
        Me.LBxL585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL584
        '
        Me.LBxL584.AutoSize = True
        Me.LBxL584.BackColor = System.Drawing.Color.Silver
        Me.LBxL584.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL584.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL584.Location = New System.Drawing.Point(239, 1219)
        Me.LBxL584.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL584.Name = "LBxL584"
        Me.LBxL584.Size = New System.Drawing.Size(22, 20)
        Me.LBxL584.TabIndex = 1578
        Me.LBxL584.Text = "𑙔"
        Me.LBxL584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL583
        '
        Me.LBxL583.AutoSize = True
        Me.LBxL583.BackColor = System.Drawing.Color.Silver
        Me.LBxL583.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL583.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL583.Location = New System.Drawing.Point(216, 1219)
        Me.LBxL583.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL583.Name = "LBxL583"
        Me.LBxL583.Size = New System.Drawing.Size(22, 20)
        Me.LBxL583.TabIndex = 1577
        Me.LBxL583.Text = "𑙓"
        Me.LBxL583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL582
        '
        Me.LBxL582.AutoSize = True
        Me.LBxL582.BackColor = System.Drawing.Color.Silver
        Me.LBxL582.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL582.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL582.Location = New System.Drawing.Point(193, 1219)
        Me.LBxL582.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL582.Name = "LBxL582"
        Me.LBxL582.Size = New System.Drawing.Size(22, 20)
        Me.LBxL582.TabIndex = 1576
        Me.LBxL582.Text = "𑙒"
        Me.LBxL582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL581
        '
        Me.LBxL581.AutoSize = True
        Me.LBxL581.BackColor = System.Drawing.Color.Silver
        Me.LBxL581.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL581.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL581.Location = New System.Drawing.Point(170, 1219)
        Me.LBxL581.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL581.Name = "LBxL581"
        Me.LBxL581.Size = New System.Drawing.Size(22, 20)
        Me.LBxL581.TabIndex = 1575
        Me.LBxL581.Text = "𑙑"
        Me.LBxL581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL580
        '
        Me.LBxL580.AutoSize = True
        Me.LBxL580.BackColor = System.Drawing.Color.Silver
        Me.LBxL580.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL580.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL580.Location = New System.Drawing.Point(147, 1219)
        Me.LBxL580.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL580.Name = "LBxL580"
        Me.LBxL580.Size = New System.Drawing.Size(22, 20)
        Me.LBxL580.TabIndex = 1574
        Me.LBxL580.Text = "𑙐"
        Me.LBxL580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL579
        '
        Me.LBxL579.AutoSize = True
        Me.LBxL579.BackColor = System.Drawing.Color.Silver
        Me.LBxL579.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL579.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL579.Location = New System.Drawing.Point(354, 1198)
        Me.LBxL579.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL579.Name = "LBxL579"
        Me.LBxL579.Size = New System.Drawing.Size(22, 20)
        Me.LBxL579.TabIndex = 1573
        Me.LBxL579.Text = "𑋹"
        Me.LBxL579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL578
        '
        Me.LBxL578.AutoSize = True
        Me.LBxL578.BackColor = System.Drawing.Color.Silver
        Me.LBxL578.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL578.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL578.Location = New System.Drawing.Point(331, 1198)
        Me.LBxL578.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL578.Name = "LBxL578"
        Me.LBxL578.Size = New System.Drawing.Size(22, 20)
        Me.LBxL578.TabIndex = 1572
        Me.LBxL578.Text = "𑋸"
        Me.LBxL578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL577
        '
        Me.LBxL577.AutoSize = True
        Me.LBxL577.BackColor = System.Drawing.Color.Silver
        Me.LBxL577.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL577.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL577.Location = New System.Drawing.Point(308, 1198)
        Me.LBxL577.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
