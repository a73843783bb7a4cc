Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        '
        'LBxL596
        '
        Me.LBxL596.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL596.Name = "LBxL596"
        Me.LBxL596.Size = New System.Drawing.Size(22, 20)
        Me.LBxL596.TabIndex = 784
        Me.LBxL596.Text = "𑓖"
        Me.LBxL596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL595
        '
        Me.LBxL595.AutoSize = True
        Me.LBxL595.BackColor = System.Drawing.Color.Silver
        Me.LBxL595.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL595.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL595.Location = New System.Drawing.Point(259, 1240)
        Me.LBxL595.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL595.Name = "LBxL595"
        Me.LBxL595.Size = New System.Drawing.Size(22, 20)
        Me.LBxL595.TabIndex = 783
        Me.LBxL595.Text = "𑓕"
        Me.LBxL595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL594
        '
        Me.LBxL594.AutoSize = True
        Me.LBxL594.BackColor = System.Drawing.Color.Silver
        Me.LBxL594.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL594.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL594.Location = New System.Drawing.Point(236, 1240)
        Me.LBxL594.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL594.Name = "LBxL594"
        Me.LBxL594.Size = New System.Drawing.Size(22, 20)
        Me.LBxL594.TabIndex = 782
        Me.LBxL594.Text = "𑓔"
        Me.LBxL594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL593
        '
        Me.LBxL593.AutoSize = True
        Me.LBxL593.BackColor = System.Drawing.Color.Silver
        Me.LBxL593.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL593.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL593.Location = New System.Drawing.Point(213, 1240)
        Me.LBxL593.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL593.Name = "LBxL593"
        Me.LBxL593.Size = New System.Drawing.Size(22, 20)
        Me.LBxL593.TabIndex = 781
        Me.LBxL593.Text = "𑓓"
        Me.LBxL593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL592
        '
        Me.LBxL592.AutoSize = True
        Me.LBxL592.BackColor = System.Drawing.Color.Silver
        Me.LBxL592.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL592.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL592.Location = New System.Drawing.Point(190, 1240)
        Me.LBxL592.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL592.Name = "LBxL592"
        Me.LBxL592.Size = New System.Drawing.Size(22, 20)
        Me.LBxL592.TabIndex = 780
        Me.LBxL592.Text = "𑓒"
        Me.LBxL592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL591
        '
        Me.LBxL591.AutoSize = True
        Me.LBxL591.BackColor = System.Drawing.Color.Silver
        Me.LBxL591.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL591.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL591.Location = New System.Drawing.Point(167, 1240)
        Me.LBxL591.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL591.Name = "LBxL591"
        Me.LBxL591.Size = New System.Drawing.Size(22, 20)
        Me.LBxL591.TabIndex = 779
        Me.LBxL591.Text = "𑓑"
        Me.LBxL591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL590
        '
        Me.LBxL590.AutoSize = True
        Me.LBxL590.BackColor = System.Drawing.Color.Silver
        Me.LBxL590.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL590.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL590.Location = New System.Drawing.Point(144, 1240)
        Me.LBxL590.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL590.Name = "LBxL590"
        Me.LBxL590.Size = New System.Drawing.Size(22, 20)
        Me.LBxL590.TabIndex = 778
        Me.LBxL590.Text = "𑓐"
        Me.LBxL590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL589
        '
        Me.LBxL589.AutoSize = True
        Me.LBxL589.BackColor = System.Drawing.Color.Silver
        Me.LBxL589.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL589.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL589.Location = New System.Drawing.Point(351, 1219)
        Me.LBxL589.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL589.Name = "LBxL589"
        Me.LBxL589.Size = New System.Drawing.Size(22, 20)
        Me.LBxL589.TabIndex = 777
        Me.LBxL589.Text = "𑙙"
        Me.LBxL589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL588
        '
        Me.LBxL588.AutoSize = True
        Me.LBxL588.BackColor = System.Drawing.Color.Silver
        Me.LBxL588.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL588.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL588.Location = New System.Drawing.Point(328, 1219)
        Me.LBxL588.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL588.Name = "LBxL588"
        Me.LBxL588.Size = New System.Drawing.Size(22, 20)
        Me.LBxL588.TabIndex = 776
        Me.LBxL588.Text = "𑙘"
        Me.LBxL588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL587
        '
        Me.LBxL587.AutoSize = True
        Me.LBxL587.BackColor = System.Drawing.Color.Silver
        Me.LBxL587.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL587.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL587.Location = New System.Drawing.Point(305, 1219)
        Me.LBxL587.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL587.Name = "LBxL587"
        Me.LBxL587.Size = New System.Drawing.Size(22, 20)
        Me.LBxL587.TabIndex = 775
        Me.LBxL587.Text = "𑙗"
        Me.LBxL587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL586
        '
        Me.LBxL586.AutoSize = True
        Me.LBxL586.BackColor = System.Drawing.Color.Silver
        Me.LBxL586.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL586.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL586.Location = New System.Drawing.Point(282, 1219)
        Me.LBxL586.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL586.Name = "LBxL586"
        Me.LBxL586.Size = New System.Drawing.Size(22, 20)
        Me.LBxL586.TabIndex = 774
        Me.LBxL586.Text = "𑙖"
        Me.LBxL586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL585
        '
        Me.LBxL585.AutoSize = True
        Me.LBxL585.BackColor = System.Drawing.Color.Silver
        Me.LBxL585.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL585.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL585.Location = New System.Drawing.Point(259, 1219)
        Me.LBxL585.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL585.Name = "LBxL585"
        Me.LBxL585.Size = New System.Drawing.Size(22, 20)
        Me.LBxL585.TabIndex = 773
        Me.LBxL585.Text = "𑙕"
        Me.LBxL585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL584
        '
        Me.LBxL584.AutoSize = True
        Me.LBxL584.BackColor = System.Drawing.Color.Silver
        Me.LBxL584.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL584.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL584.Location = New System.Drawing.Point(236, 1219)
        Me.LBxL584.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL584.Name = "LBxL584"
        Me.LBxL584.Size = New System.Drawing.Size(22, 20)
        Me.LBxL584.TabIndex = 772
        Me.LBxL584.Text = "𑙔"
        Me.LBxL584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL583
        '
        Me.LBxL583.AutoSize = True
        Me.LBxL583.BackColor = System.Drawing.Color.Silver
        Me.LBxL583.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL583.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL583.Location = New System.Drawing.Point(213, 1219)
        Me.LBxL583.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL583.Name = "LBxL583"
        Me.LBxL583.Size = New System.Drawing.Size(22, 20)
        Me.LBxL583.TabIndex = 771
        Me.LBxL583.Text = "𑙓"
        Me.LBxL583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL582
        '
        Me.LBxL582.AutoSize = True
        Me.LBxL582.BackColor = System.Drawing.Color.Silver
        Me.LBxL582.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL582.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL582.Location = New System.Drawing.Point(190, 1219)
        Me.LBxL582.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL582.Name = "LBxL582"
        Me.LBxL582.Size = New System.Drawing.Size(22, 20)
        Me.LBxL582.TabIndex = 770
        Me.LBxL582.Text = "𑙒"
        Me.LBxL582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL581
        '
        Me.LBxL581.AutoSize = True
        Me.LBxL581.BackColor = System.Drawing.Color.Silver
        Me.LBxL581.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL581.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL581.Location = New System.Drawing.Point(167, 1219)
        Me.LBxL581.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL581.Name = "LBxL581"
        Me.LBxL581.Size = New System.Drawing.Size(22, 20)
        Me.LBxL581.TabIndex = 769
        Me.LBxL581.Text = "𑙑"
        Me.LBxL581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL580
        '
        Me.LBxL580.AutoSize = True
        Me.LBxL580.BackColor = System.Drawing.Color.Silver
        Me.LBxL580.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL580.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL580.Location = New System.Drawing.Point(144, 1219)
        Me.LBxL580.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL580.Name = "LBxL580"
        Me.LBxL580.Size = New System.Drawing.Size(22, 20)
        Me.LBxL580.TabIndex = 768
        Me.LBxL580.Text = "𑙐"
        Me.LBxL580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL579
        '
        Me.LBxL579.AutoSize = True
        Me.LBxL579.BackColor = System.Drawing.Color.Silver
        Me.LBxL579.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL579.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL579.Location = New System.Drawing.Point(351, 1198)
        Me.LBxL579.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL579.Name = "LBxL579"
        Me.LBxL579.Size = New System.Drawing.Size(22, 20)
        Me.LBxL579.TabIndex = 767
        Me.LBxL579.Text = "𑋹"
        Me.LBxL579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL578
        '
        Me.LBxL578.AutoSize = True
        Me.LBxL578.BackColor = System.Drawing.Color.Silver
        Me.LBxL578.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL578.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL578.Location = New System.Drawing.Point(328, 1198)
        Me.LBxL578.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL578.Name = "LBxL578"
        Me.LBxL578.Size = New System.Drawing.Size(22, 20)
        Me.LBxL578.TabIndex = 766
        Me.LBxL578.Text = "𑋸"
        Me.LBxL578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL577
        '
        Me.LBxL577.AutoSize = True
        Me.LBxL577.BackColor = System.Drawing.Color.Silver
        Me.LBxL577.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL577.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL577.Location = New System.Drawing.Point(305, 1198)
        Me.LBxL577.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL577.Name = "LBxL577"
        Me.LBxL577.Size = New System.Drawing.Size(22, 20)
        Me.LBxL577.TabIndex = 765
        Me.LBxL577.Text = "𑋷"
        Me.LBxL577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL576
        '
        Me.LBxL576.AutoSize = True
        Me.LBxL576.BackColor = System.Drawing.Color.Silver
        Me.LBxL576.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL576.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL576.Location = New System.Drawing.Point(282, 1198)
        Me.LBxL576.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL576.Name = "LBxL576"
        Me.LBxL576.Size = New System.Drawing.Size(22, 20)
        Me.LBxL576.TabIndex = 764
        Me.LBxL576.Text = "𑋶"
        Me.LBxL576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL575
        '
        Me.LBxL575.AutoSize = True
        Me.LBxL575.BackColor = System.Drawing.Color.Silver
        Me.LBxL575.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL575.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL575.Location = New System.Drawing.Point(259, 1198)
        Me.LBxL575.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL575.Name = "LBxL575"
        Me.LBxL575.Size = New System.Drawing.Size(22, 20)
        Me.LBxL575.TabIndex = 763
        Me.LBxL575.Text = "𑋵"
        Me.LBxL575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL574
        '
        Me.LBxL574.AutoSize = True
        Me.LBxL574.BackColor = System.Drawing.Color.Silver
        Me.LBxL574.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL574.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL574.Location = New System.Drawing.Point(236, 1198)
        Me.LBxL574.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL574.Name = "LBxL574"
        Me.LBxL574.Size = New System.Drawing.Size(22, 20)
        Me.LBxL574.TabIndex = 762
        Me.LBxL574.Text = "𑋴"
        Me.LBxL574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL572
        '
        Me.LBxL572.AutoSize = True
        Me.LBxL572.BackColor = System.Drawing.Color.Silver
        Me.LBxL572.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL572.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL572.Location = New System.Drawing.Point(190, 1198)
        Me.LBxL572.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL572.Name = "LBxL572"
        Me.LBxL572.Size = New System.Drawing.Size(22, 20)
        Me.LBxL572.TabIndex = 761
        Me.LBxL572.Text = "𑋲"
        Me.LBxL572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL573
        '
        Me.LBxL573.AutoSize = True
        Me.LBxL573.BackColor = System.Drawing.Color.Silver
        Me.LBxL573.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL573.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL573.Location = New System.Drawing.Point(213, 1198)
        Me.LBxL573.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL573.Name = "LBxL573"
        Me.LBxL573.Size = New System.Drawing.Size(22, 20)
        Me.LBxL573.TabIndex = 760
        Me.LBxL573.Text = "𑋳"
        Me.LBxL573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL571
        '
        Me.LBxL571.AutoSize = True
        Me.LBxL571.BackColor = System.Drawing.Color.Silver
        Me.LBxL571.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL571.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL571.Location = New System.Drawing.Point(167, 1198)
        Me.LBxL571.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL571.Name = "LBxL571"
        Me.LBxL571.Size = New System.Drawing.Size(22, 20)
        Me.LBxL571.TabIndex = 759
        Me.LBxL571.Text = "𑋱"
        Me.LBxL571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL570
        '
        Me.LBxL570.AutoSize = True
        Me.LBxL570.BackColor = System.Drawing.Color.Silver
        Me.LBxL570.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL570.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL570.Location = New System.Drawing.Point(144, 1198)
        Me.LBxL570.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL570.Name = "LBxL570"
        Me.LBxL570.Size = New System.Drawing.Size(22, 20)
        Me.LBxL570.TabIndex = 758
        Me.LBxL570.Text = "𑋰"
        Me.LBxL570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL569
        '
        Me.LBxL569.AutoSize = True
        Me.LBxL569.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL569.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL569.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL569.Location = New System.Drawing.Point(351, 778)
        Me.LBxL569.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL569.Name = "LBxL569"
        Me.LBxL569.Size = New System.Drawing.Size(22, 20)
        Me.LBxL569.TabIndex = 749
        Me.LBxL569.Text = "ꛮ"
        Me.LBxL569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL568
        '
        Me.LBxL568.AutoSize = True
        Me.LBxL568.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL568.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL568.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL568.Location = New System.Drawing.Point(328, 778)
        Me.LBxL568.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL568.Name = "LBxL568"
        Me.LBxL568.Size = New System.Drawing.Size(22, 20)
        Me.LBxL568.TabIndex = 748
        Me.LBxL568.Text = "ꛭ"
        Me.LBxL568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL567
        '
        Me.LBxL567.AutoSize = True
        Me.LBxL567.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL567.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL567.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL567.Location = New System.Drawing.Point(305, 778)
        Me.LBxL567.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL567.Name = "LBxL567"
        Me.LBxL567.Size = New System.Drawing.Size(22, 20)
        Me.LBxL567.TabIndex = 747
        Me.LBxL567.Text = "ꛬ"
        Me.LBxL567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL566
        '
        Me.LBxL566.AutoSize = True
        Me.LBxL566.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL566.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL566.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL566.Location = New System.Drawing.Point(282, 778)
        Me.LBxL566.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL566.Name = "LBxL566"
        Me.LBxL566.Size = New System.Drawing.Size(22, 20)
        Me.LBxL566.TabIndex = 746
        Me.LBxL566.Text = "ꛫ"
        Me.LBxL566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL565
        '
        Me.LBxL565.AutoSize = True
        Me.LBxL565.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL565.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL565.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL565.Location = New System.Drawing.Point(259, 778)
        Me.LBxL565.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL565.Name = "LBxL565"
        Me.LBxL565.Size = New System.Drawing.Size(22, 20)
        Me.LBxL565.TabIndex = 745
        Me.LBxL565.Text = "ꛪ"
        Me.LBxL565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL564
        '
        Me.LBxL564.AutoSize = True
        Me.LBxL564.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL564.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL564.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL564.Location = New System.Drawing.Point(236, 778)
        Me.LBxL564.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL564.Name = "LBxL564"
        Me.LBxL564.Size = New System.Drawing.Size(22, 20)
        Me.LBxL564.TabIndex = 744
        Me.LBxL564.Text = "ꛩ"
        Me.LBxL564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL563
        '
        Me.LBxL563.AutoSize = True
        Me.LBxL563.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL563.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL563.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL563.Location = New System.Drawing.Point(213, 778)
        Me.LBxL563.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL563.Name = "LBxL563"
        Me.LBxL563.Size = New System.Drawing.Size(22, 20)
        Me.LBxL563.TabIndex = 743
        Me.LBxL563.Text = "ꛨ"
        Me.LBxL563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL562
        '
        Me.LBxL562.AutoSize = True
        Me.LBxL562.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL562.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL562.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL562.Location = New System.Drawing.Point(190, 778)
        Me.LBxL562.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL562.Name = "LBxL562"
        Me.LBxL562.Size = New System.Drawing.Size(22, 20)
        Me.LBxL562.TabIndex = 742
        Me.LBxL562.Text = "ꛧ"
        Me.LBxL562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL561
        '
        Me.LBxL561.AutoSize = True
        Me.LBxL561.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL561.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL561.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL561.Location = New System.Drawing.Point(167, 778)
        Me.LBxL561.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL561.Name = "LBxL561"
        Me.LBxL561.Size = New System.Drawing.Size(22, 20)
        Me.LBxL561.TabIndex = 741
        Me.LBxL561.Text = "ꛦ"
        Me.LBxL561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL560
        '
        Me.LBxL560.AutoSize = True
        Me.LBxL560.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL560.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL560.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL560.Location = New System.Drawing.Point(144, 778)
        Me.LBxL560.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL560.Name = "LBxL560"
        Me.LBxL560.Size = New System.Drawing.Size(22, 20)
        Me.LBxL560.TabIndex = 740
        Me.LBxL560.Text = "ꛯ"
        Me.LBxL560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL559
        '
        Me.LBxL559.AutoSize = True
        Me.LBxL559.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL559.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL559.Location = New System.Drawing.Point(351, 862)
        Me.LBxL559.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL559.Name = "LBxL559"
        Me.LBxL559.Size = New System.Drawing.Size(22, 20)
        Me.LBxL559.TabIndex = 738
        Me.LBxL559.Text = "₉"
        Me.LBxL559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL558
        '
        Me.LBxL558.AutoSize = True
        Me.LBxL558.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL558.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL558.Location = New System.Drawing.Point(328, 862)
        Me.LBxL558.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL558.Name = "LBxL558"
        Me.LBxL558.Size = New System.Drawing.Size(22, 20)
        Me.LBxL558.TabIndex = 737
        Me.LBxL558.Text = "₈"
        Me.LBxL558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL557
        '
        Me.LBxL557.AutoSize = True
        Me.LBxL557.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL557.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL557.Location = New System.Drawing.Point(305, 862)
        Me.LBxL557.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL557.Name = "LBxL557"
        Me.LBxL557.Size = New System.Drawing.Size(22, 20)
        Me.LBxL557.TabIndex = 736
        Me.LBxL557.Text = "₇"
        Me.LBxL557.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL556
        '
        Me.LBxL556.AutoSize = True
        Me.LBxL556.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL556.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL556.Location = New System.Drawing.Point(282, 862)
        Me.LBxL556.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL556.Name = "LBxL556"
        Me.LBxL556.Size = New System.Drawing.Size(22, 20)
        Me.LBxL556.TabIndex = 735
        Me.LBxL556.Text = "₆"
        Me.LBxL556.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL555
        '
        Me.LBxL555.AutoSize = True
        Me.LBxL555.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL555.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL555.Location = New System.Drawing.Point(259, 862)
        Me.LBxL555.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL555.Name = "LBxL555"
        Me.LBxL555.Size = New System.Drawing.Size(22, 20)
        Me.LBxL555.TabIndex = 734
        Me.LBxL555.Text = "₅"
        Me.LBxL555.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL554
        '
        Me.LBxL554.AutoSize = True
        Me.LBxL554.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL554.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL554.Location = New System.Drawing.Point(236, 862)
        Me.LBxL554.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL554.Name = "LBxL554"
        Me.LBxL554.Size = New System.Drawing.Size(22, 20)
        Me.LBxL554.TabIndex = 733
        Me.LBxL554.Text = "₄"
        Me.LBxL554.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL553
        '
        Me.LBxL553.AutoSize = True
        Me.LBxL553.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL553.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL553.Location = New System.Drawing.Point(213, 862)
        Me.LBxL553.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL553.Name = "LBxL553"
        Me.LBxL553.Size = New System.Drawing.Size(22, 20)
        Me.LBxL553.TabIndex = 732
        Me.LBxL553.Text = "₃"
        Me.LBxL553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL552
        '
        Me.LBxL552.AutoSize = True
        Me.LBxL552.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL552.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL552.Location = New System.Drawing.Point(190, 862)
        Me.LBxL552.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL552.Name = "LBxL552"
        Me.LBxL552.Size = New System.Drawing.Size(22, 20)
        Me.LBxL552.TabIndex = 731
        Me.LBxL552.Text = "₂"
        Me.LBxL552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL551
        '
        Me.LBxL551.AutoSize = True
        Me.LBxL551.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL551.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL551.Location = New System.Drawing.Point(167, 862)
        Me.LBxL551.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL551.Name = "LBxL551"
        Me.LBxL551.Size = New System.Drawing.Size(22, 20)
        Me.LBxL551.TabIndex = 730
        Me.LBxL551.Text = "₁"
        Me.LBxL551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL550
        '
        Me.LBxL550.AutoSize = True
        Me.LBxL550.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL550.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL550.Location = New System.Drawing.Point(144, 862)
        Me.LBxL550.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL550.Name = "LBxL550"
        Me.LBxL550.Size = New System.Drawing.Size(22, 20)
        Me.LBxL550.TabIndex = 729
        Me.LBxL550.Text = "₀"
        Me.LBxL550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL549
        '
        Me.LBxL549.AutoSize = True
        Me.LBxL549.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL549.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL549.Location = New System.Drawing.Point(351, 841)
        Me.LBxL549.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL549.Name = "LBxL549"
        Me.LBxL549.Size = New System.Drawing.Size(22, 20)
        Me.LBxL549.TabIndex = 728
        Me.LBxL549.Text = "⁹"
        Me.LBxL549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL548
        '
        Me.LBxL548.AutoSize = True
        Me.LBxL548.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL548.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL548.Location = New System.Drawing.Point(328, 841)
        Me.LBxL548.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL548.Name = "LBxL548"
        Me.LBxL548.Size = New System.Drawing.Size(22, 20)
        Me.LBxL548.TabIndex = 727
        Me.LBxL548.Text = "⁸"
        Me.LBxL548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL547
        '
        Me.LBxL547.AutoSize = True
        Me.LBxL547.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL547.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL547.Location = New System.Drawing.Point(305, 841)
        Me.LBxL547.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL547.Name = "LBxL547"
        Me.LBxL547.Size = New System.Drawing.Size(22, 20)
        Me.LBxL547.TabIndex = 726
        Me.LBxL547.Text = "⁷"
        Me.LBxL547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL546
        '
        Me.LBxL546.AutoSize = True
        Me.LBxL546.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL546.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL546.Location = New System.Drawing.Point(282, 841)
        Me.LBxL546.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL546.Name = "LBxL546"
        Me.LBxL546.Size = New System.Drawing.Size(22, 20)
        Me.LBxL546.TabIndex = 725
        Me.LBxL546.Text = "⁶"
        Me.LBxL546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL545
        '
        Me.LBxL545.AutoSize = True
        Me.LBxL545.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL545.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL545.Location = New System.Drawing.Point(259, 841)
        Me.LBxL545.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL545.Name = "LBxL545"
        Me.LBxL545.Size = New System.Drawing.Size(22, 20)
        Me.LBxL545.TabIndex = 724
        Me.LBxL545.Text = "⁵"
        Me.LBxL545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL544
        '
        Me.LBxL544.AutoSize = True
        Me.LBxL544.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL544.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL544.Location = New System.Drawing.Point(236, 841)
        Me.LBxL544.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL544.Name = "LBxL544"
        Me.LBxL544.Size = New System.Drawing.Size(22, 20)
        Me.LBxL544.TabIndex = 723
        Me.LBxL544.Text = "⁴"
        Me.LBxL544.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL543
        '
        Me.LBxL543.AutoSize = True
        Me.LBxL543.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL543.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL543.Location = New System.Drawing.Point(213, 841)
        Me.LBxL543.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL543.Name = "LBxL543"
        Me.LBxL543.Size = New System.Drawing.Size(22, 20)
        Me.LBxL543.TabIndex = 722
        Me.LBxL543.Text = "³"
        Me.LBxL543.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL542
        '
        Me.LBxL542.AutoSize = True
        Me.LBxL542.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL542.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL542.Location = New System.Drawing.Point(190, 841)
        Me.LBxL542.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL542.Name = "LBxL542"
        Me.LBxL542.Size = New System.Drawing.Size(22, 20)
        Me.LBxL542.TabIndex = 721
        Me.LBxL542.Text = "²"
        Me.LBxL542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL541
        '
        Me.LBxL541.AutoSize = True
        Me.LBxL541.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL541.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL541.Location = New System.Drawing.Point(167, 841)
        Me.LBxL541.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL541.Name = "LBxL541"
        Me.LBxL541.Size = New System.Drawing.Size(22, 20)
        Me.LBxL541.TabIndex = 720
        Me.LBxL541.Text = "¹"
        Me.LBxL541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL540
        '
        Me.LBxL540.AutoSize = True
        Me.LBxL540.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL540.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL540.Location = New System.Drawing.Point(144, 841)
        Me.LBxL540.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL540.Name = "LBxL540"
        Me.LBxL540.Size = New System.Drawing.Size(22, 20)
        Me.LBxL540.TabIndex = 719
        Me.LBxL540.Text = "⁰"
        Me.LBxL540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL529
        '
        Me.LBxL529.AutoSize = True
        Me.LBxL529.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL529.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL529.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL529.Location = New System.Drawing.Point(351, 106)
        Me.LBxL529.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL529.Name = "LBxL529"
        Me.LBxL529.Size = New System.Drawing.Size(22, 20)
        Me.LBxL529.TabIndex = 716
        Me.LBxL529.Text = "𑛉"
        Me.LBxL529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL528
        '
        Me.LBxL528.AutoSize = True
        Me.LBxL528.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL528.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL528.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL528.Location = New System.Drawing.Point(328, 106)
        Me.LBxL528.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL528.Name = "LBxL528"
        Me.LBxL528.Size = New System.Drawing.Size(22, 20)
        Me.LBxL528.TabIndex = 715
        Me.LBxL528.Text = "𑛈"
        Me.LBxL528.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL527
        '
        Me.LBxL527.AutoSize = True
        Me.LBxL527.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL527.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL527.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL527.Location = New System.Drawing.Point(305, 106)
        Me.LBxL527.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL527.Name = "LBxL527"
        Me.LBxL527.Size = New System.Drawing.Size(22, 20)
        Me.LBxL527.TabIndex = 714
        Me.LBxL527.Text = "𑛇"
        Me.LBxL527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL526
        '
        Me.LBxL526.AutoSize = True
        Me.LBxL526.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL526.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL526.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL526.Location = New System.Drawing.Point(282, 106)
        Me.LBxL526.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL526.Name = "LBxL526"
        Me.LBxL526.Size = New System.Drawing.Size(22, 20)
        Me.LBxL526.TabIndex = 713
        Me.LBxL526.Text = "𑛆"
        Me.LBxL526.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL525
        '
        Me.LBxL525.AutoSize = True
        Me.LBxL525.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL525.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL525.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL525.Location = New System.Drawing.Point(259, 106)
        Me.LBxL525.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL525.Name = "LBxL525"
        Me.LBxL525.Size = New System.Drawing.Size(22, 20)
        Me.LBxL525.TabIndex = 712
        Me.LBxL525.Text = "𑛅"
        Me.LBxL525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL524
        '
        Me.LBxL524.AutoSize = True
        Me.LBxL524.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL524.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL524.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL524.Location = New System.Drawing.Point(236, 106)
        Me.LBxL524.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL524.Name = "LBxL524"
        Me.LBxL524.Size = New System.Drawing.Size(22, 20)
        Me.LBxL524.TabIndex = 711
        Me.LBxL524.Text = "𑛄"
        Me.LBxL524.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL523
        '
        Me.LBxL523.AutoSize = True
        Me.LBxL523.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL523.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL523.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL523.Location = New System.Drawing.Point(213, 106)
        Me.LBxL523.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL523.Name = "LBxL523"
        Me.LBxL523.Size = New System.Drawing.Size(22, 20)
        Me.LBxL523.TabIndex = 710
        Me.LBxL523.Text = "𑛃"
        Me.LBxL523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL522
        '
        Me.LBxL522.AutoSize = True
        Me.LBxL522.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL522.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL522.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL522.Location = New System.Drawing.Point(190, 106)
        Me.LBxL522.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL522.Name = "LBxL522"
        Me.LBxL522.Size = New System.Drawing.Size(22, 20)
        Me.LBxL522.TabIndex = 709
        Me.LBxL522.Text = "𑛂"
        Me.LBxL522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL521
        '
        Me.LBxL521.AutoSize = True
        Me.LBxL521.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL521.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL521.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL521.Location = New System.Drawing.Point(167, 106)
        Me.LBxL521.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL521.Name = "LBxL521"
        Me.LBxL521.Size = New System.Drawing.Size(22, 20)
        Me.LBxL521.TabIndex = 708
        Me.LBxL521.Text = "𑛁"
        Me.LBxL521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL520
        '
        Me.LBxL520.AutoSize = True
        Me.LBxL520.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL520.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL520.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL520.Location = New System.Drawing.Point(144, 106)
        Me.LBxL520.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL520.Name = "LBxL520"
        Me.LBxL520.Size = New System.Drawing.Size(22, 20)
        Me.LBxL520.TabIndex = 707
        Me.LBxL520.Text = "𑛀"
        Me.LBxL520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL519
        '
        Me.LBxL519.AutoSize = True
        Me.LBxL519.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL519.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL519.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL519.Location = New System.Drawing.Point(351, 85)
    End Sub

End Class
