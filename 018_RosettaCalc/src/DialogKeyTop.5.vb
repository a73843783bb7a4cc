Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'LBxL507
        '
        Me.LBxL507.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL507.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL507.Location = New System.Drawing.Point(308, 1177)
        Me.LBxL507.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL507.Name = "LBxL507"
        Me.LBxL507.Size = New System.Drawing.Size(22, 20)
        Me.LBxL507.TabIndex = 684
        Me.LBxL507.Text = "𑃷"
        Me.LBxL507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL506
        '
        Me.LBxL506.AutoSize = True
        Me.LBxL506.BackColor = System.Drawing.Color.Silver
        Me.LBxL506.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL506.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL506.Location = New System.Drawing.Point(285, 1177)
        Me.LBxL506.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL506.Name = "LBxL506"
        Me.LBxL506.Size = New System.Drawing.Size(22, 20)
        Me.LBxL506.TabIndex = 683
        Me.LBxL506.Text = "𑃶"
        Me.LBxL506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL505
        '
        Me.LBxL505.AutoSize = True
        Me.LBxL505.BackColor = System.Drawing.Color.Silver
        Me.LBxL505.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL505.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL505.Location = New System.Drawing.Point(262, 1177)
        Me.LBxL505.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL505.Name = "LBxL505"
        Me.LBxL505.Size = New System.Drawing.Size(22, 20)
        Me.LBxL505.TabIndex = 682
        Me.LBxL505.Text = "𑃵"
        Me.LBxL505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL504
        '
        Me.LBxL504.AutoSize = True
        Me.LBxL504.BackColor = System.Drawing.Color.Silver
        Me.LBxL504.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL504.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL504.Location = New System.Drawing.Point(239, 1177)
        Me.LBxL504.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL504.Name = "LBxL504"
        Me.LBxL504.Size = New System.Drawing.Size(22, 20)
        Me.LBxL504.TabIndex = 681
        Me.LBxL504.Text = "𑃴"
        Me.LBxL504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL503
        '
        Me.LBxL503.AutoSize = True
        Me.LBxL503.BackColor = System.Drawing.Color.Silver
        Me.LBxL503.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL503.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL503.Location = New System.Drawing.Point(216, 1177)
        Me.LBxL503.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL503.Name = "LBxL503"
        Me.LBxL503.Size = New System.Drawing.Size(22, 20)
        Me.LBxL503.TabIndex = 680
        Me.LBxL503.Text = "𑃳"
        Me.LBxL503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL502
        '
        Me.LBxL502.AutoSize = True
        Me.LBxL502.BackColor = System.Drawing.Color.Silver
        Me.LBxL502.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL502.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL502.Location = New System.Drawing.Point(193, 1177)
        Me.LBxL502.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL502.Name = "LBxL502"
        Me.LBxL502.Size = New System.Drawing.Size(22, 20)
        Me.LBxL502.TabIndex = 679
        Me.LBxL502.Text = "𑃲"
        Me.LBxL502.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL501
        '
        Me.LBxL501.AutoSize = True
        Me.LBxL501.BackColor = System.Drawing.Color.Silver
        Me.LBxL501.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL501.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL501.Location = New System.Drawing.Point(170, 1177)
        Me.LBxL501.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL501.Name = "LBxL501"
        Me.LBxL501.Size = New System.Drawing.Size(22, 20)
        Me.LBxL501.TabIndex = 678
        Me.LBxL501.Text = "𑃱"
        Me.LBxL501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL500
        '
        Me.LBxL500.AutoSize = True
        Me.LBxL500.BackColor = System.Drawing.Color.Silver
        Me.LBxL500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL500.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL500.Location = New System.Drawing.Point(147, 1177)
        Me.LBxL500.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL500.Name = "LBxL500"
        Me.LBxL500.Size = New System.Drawing.Size(22, 20)
        Me.LBxL500.TabIndex = 677
        Me.LBxL500.Text = "𑃰"
        Me.LBxL500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL479
        '
        Me.LBxL479.AutoSize = True
        Me.LBxL479.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL479.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL479.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL479.Location = New System.Drawing.Point(354, 820)
        Me.LBxL479.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL479.Name = "LBxL479"
        Me.LBxL479.Size = New System.Drawing.Size(22, 20)
        Me.LBxL479.TabIndex = 672
        Me.LBxL479.Text = "꘩"
        Me.LBxL479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL478
        '
        Me.LBxL478.AutoSize = True
        Me.LBxL478.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL478.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL478.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL478.Location = New System.Drawing.Point(331, 820)
        Me.LBxL478.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL478.Name = "LBxL478"
        Me.LBxL478.Size = New System.Drawing.Size(22, 20)
        Me.LBxL478.TabIndex = 671
        Me.LBxL478.Text = "꘨"
        Me.LBxL478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL477
        '
        Me.LBxL477.AutoSize = True
        Me.LBxL477.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL477.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL477.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL477.Location = New System.Drawing.Point(308, 820)
        Me.LBxL477.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL477.Name = "LBxL477"
        Me.LBxL477.Size = New System.Drawing.Size(22, 20)
        Me.LBxL477.TabIndex = 670
        Me.LBxL477.Text = "꘧"
        Me.LBxL477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL476
        '
        Me.LBxL476.AutoSize = True
        Me.LBxL476.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL476.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL476.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL476.Location = New System.Drawing.Point(285, 820)
        Me.LBxL476.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL476.Name = "LBxL476"
        Me.LBxL476.Size = New System.Drawing.Size(22, 20)
        Me.LBxL476.TabIndex = 669
        Me.LBxL476.Text = "꘦"
        Me.LBxL476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL475
        '
        Me.LBxL475.AutoSize = True
        Me.LBxL475.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL475.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL475.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL475.Location = New System.Drawing.Point(262, 820)
        Me.LBxL475.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL475.Name = "LBxL475"
        Me.LBxL475.Size = New System.Drawing.Size(22, 20)
        Me.LBxL475.TabIndex = 668
        Me.LBxL475.Text = "꘥"
        Me.LBxL475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL474
        '
        Me.LBxL474.AutoSize = True
        Me.LBxL474.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL474.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL474.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL474.Location = New System.Drawing.Point(239, 820)
        Me.LBxL474.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL474.Name = "LBxL474"
        Me.LBxL474.Size = New System.Drawing.Size(22, 20)
        Me.LBxL474.TabIndex = 667
        Me.LBxL474.Text = "꘤"
        Me.LBxL474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL473
        '
        Me.LBxL473.AutoSize = True
        Me.LBxL473.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL473.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL473.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL473.Location = New System.Drawing.Point(216, 820)
        Me.LBxL473.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL473.Name = "LBxL473"
        Me.LBxL473.Size = New System.Drawing.Size(22, 20)
        Me.LBxL473.TabIndex = 666
        Me.LBxL473.Text = "꘣"
        Me.LBxL473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL472
        '
        Me.LBxL472.AutoSize = True
        Me.LBxL472.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL472.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL472.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL472.Location = New System.Drawing.Point(193, 820)
        Me.LBxL472.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL472.Name = "LBxL472"
        Me.LBxL472.Size = New System.Drawing.Size(22, 20)
        Me.LBxL472.TabIndex = 665
        Me.LBxL472.Text = "꘢"
        Me.LBxL472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL471
        '
        Me.LBxL471.AutoSize = True
        Me.LBxL471.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL471.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL471.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL471.Location = New System.Drawing.Point(170, 820)
        Me.LBxL471.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL471.Name = "LBxL471"
        Me.LBxL471.Size = New System.Drawing.Size(22, 20)
        Me.LBxL471.TabIndex = 664
        Me.LBxL471.Text = "꘡"
        Me.LBxL471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL470
        '
        Me.LBxL470.AutoSize = True
        Me.LBxL470.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL470.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL470.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL470.Location = New System.Drawing.Point(147, 820)
        Me.LBxL470.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL470.Name = "LBxL470"
        Me.LBxL470.Size = New System.Drawing.Size(22, 20)
        Me.LBxL470.TabIndex = 663
        Me.LBxL470.Text = "꘠"
        Me.LBxL470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL499
        '
        Me.LBxL499.AutoSize = True
        Me.LBxL499.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL499.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL499.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL499.Location = New System.Drawing.Point(354, 694)
        Me.LBxL499.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL499.Name = "LBxL499"
        Me.LBxL499.Size = New System.Drawing.Size(22, 20)
        Me.LBxL499.TabIndex = 661
        Me.LBxL499.Text = "᮹"
        Me.LBxL499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL498
        '
        Me.LBxL498.AutoSize = True
        Me.LBxL498.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL498.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL498.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL498.Location = New System.Drawing.Point(331, 694)
        Me.LBxL498.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL498.Name = "LBxL498"
        Me.LBxL498.Size = New System.Drawing.Size(22, 20)
        Me.LBxL498.TabIndex = 660
        Me.LBxL498.Text = "᮸"
        Me.LBxL498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL497
        '
        Me.LBxL497.AutoSize = True
        Me.LBxL497.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL497.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL497.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL497.Location = New System.Drawing.Point(308, 694)
        Me.LBxL497.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL497.Name = "LBxL497"
        Me.LBxL497.Size = New System.Drawing.Size(22, 20)
        Me.LBxL497.TabIndex = 659
        Me.LBxL497.Text = "᮷"
        Me.LBxL497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL496
        '
        Me.LBxL496.AutoSize = True
        Me.LBxL496.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL496.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL496.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL496.Location = New System.Drawing.Point(285, 694)
        Me.LBxL496.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL496.Name = "LBxL496"
        Me.LBxL496.Size = New System.Drawing.Size(22, 20)
        Me.LBxL496.TabIndex = 658
        Me.LBxL496.Text = "᮶"
        Me.LBxL496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL495
        '
        Me.LBxL495.AutoSize = True
        Me.LBxL495.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL495.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL495.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL495.Location = New System.Drawing.Point(262, 694)
        Me.LBxL495.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL495.Name = "LBxL495"
        Me.LBxL495.Size = New System.Drawing.Size(22, 20)
        Me.LBxL495.TabIndex = 657
        Me.LBxL495.Text = "᮵"
        Me.LBxL495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL494
        '
        Me.LBxL494.AutoSize = True
        Me.LBxL494.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL494.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL494.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL494.Location = New System.Drawing.Point(239, 694)
        Me.LBxL494.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL494.Name = "LBxL494"
        Me.LBxL494.Size = New System.Drawing.Size(22, 20)
        Me.LBxL494.TabIndex = 656
        Me.LBxL494.Text = "᮴"
        Me.LBxL494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL493
        '
        Me.LBxL493.AutoSize = True
        Me.LBxL493.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL493.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL493.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL493.Location = New System.Drawing.Point(216, 694)
        Me.LBxL493.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL493.Name = "LBxL493"
        Me.LBxL493.Size = New System.Drawing.Size(22, 20)
        Me.LBxL493.TabIndex = 655
        Me.LBxL493.Text = "᮳"
        Me.LBxL493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL492
        '
        Me.LBxL492.AutoSize = True
        Me.LBxL492.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL492.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL492.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL492.Location = New System.Drawing.Point(193, 694)
        Me.LBxL492.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL492.Name = "LBxL492"
        Me.LBxL492.Size = New System.Drawing.Size(22, 20)
        Me.LBxL492.TabIndex = 654
        Me.LBxL492.Text = "᮲"
        Me.LBxL492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL491
        '
        Me.LBxL491.AutoSize = True
        Me.LBxL491.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL491.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL491.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL491.Location = New System.Drawing.Point(170, 694)
        Me.LBxL491.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL491.Name = "LBxL491"
        Me.LBxL491.Size = New System.Drawing.Size(22, 20)
        Me.LBxL491.TabIndex = 653
        Me.LBxL491.Text = "᮱"
        Me.LBxL491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL490
        '
        Me.LBxL490.AutoSize = True
        Me.LBxL490.BackColor = System.Drawing.Color.PeachPuff
        Me.LBxL490.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL490.Font = New System.Drawing.Font("Noto Sans Sundanese", 9.0!)
        Me.LBxL490.Location = New System.Drawing.Point(147, 694)
        Me.LBxL490.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL490.Name = "LBxL490"
        Me.LBxL490.Size = New System.Drawing.Size(22, 20)
        Me.LBxL490.TabIndex = 652
        Me.LBxL490.Text = "᮰"
        Me.LBxL490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL409
        '
        Me.LBxL409.AutoSize = True
        Me.LBxL409.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL409.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL409.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL409.Location = New System.Drawing.Point(354, 295)
        Me.LBxL409.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL409.Name = "LBxL409"
        Me.LBxL409.Size = New System.Drawing.Size(22, 20)
        Me.LBxL409.TabIndex = 650
        Me.LBxL409.Text = "꯹"
        Me.LBxL409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL408
        '
        Me.LBxL408.AutoSize = True
        Me.LBxL408.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL408.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL408.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL408.Location = New System.Drawing.Point(331, 295)
        Me.LBxL408.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL408.Name = "LBxL408"
        Me.LBxL408.Size = New System.Drawing.Size(22, 20)
        Me.LBxL408.TabIndex = 649
        Me.LBxL408.Text = "꯸"
        Me.LBxL408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL407
        '
        Me.LBxL407.AutoSize = True
        Me.LBxL407.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL407.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL407.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL407.Location = New System.Drawing.Point(308, 295)
        Me.LBxL407.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL407.Name = "LBxL407"
        Me.LBxL407.Size = New System.Drawing.Size(22, 20)
        Me.LBxL407.TabIndex = 648
        Me.LBxL407.Text = "꯷"
        Me.LBxL407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL406
        '
        Me.LBxL406.AutoSize = True
        Me.LBxL406.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL406.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL406.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL406.Location = New System.Drawing.Point(285, 295)
        Me.LBxL406.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL406.Name = "LBxL406"
        Me.LBxL406.Size = New System.Drawing.Size(22, 20)
        Me.LBxL406.TabIndex = 647
        Me.LBxL406.Text = "꯶"
        Me.LBxL406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL405
        '
        Me.LBxL405.AutoSize = True
        Me.LBxL405.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL405.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL405.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL405.Location = New System.Drawing.Point(262, 295)
        Me.LBxL405.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL405.Name = "LBxL405"
        Me.LBxL405.Size = New System.Drawing.Size(22, 20)
        Me.LBxL405.TabIndex = 646
        Me.LBxL405.Text = "꯵"
        Me.LBxL405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL404
        '
        Me.LBxL404.AutoSize = True
        Me.LBxL404.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL404.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL404.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL404.Location = New System.Drawing.Point(239, 295)
        Me.LBxL404.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL404.Name = "LBxL404"
        Me.LBxL404.Size = New System.Drawing.Size(22, 20)
        Me.LBxL404.TabIndex = 645
        Me.LBxL404.Text = "꯴"
        Me.LBxL404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL403
        '
        Me.LBxL403.AutoSize = True
        Me.LBxL403.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL403.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL403.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL403.Location = New System.Drawing.Point(216, 295)
        Me.LBxL403.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL403.Name = "LBxL403"
        Me.LBxL403.Size = New System.Drawing.Size(22, 20)
        Me.LBxL403.TabIndex = 644
        Me.LBxL403.Text = "꯳"
        Me.LBxL403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL402
        '
        Me.LBxL402.AutoSize = True
        Me.LBxL402.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL402.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL402.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL402.Location = New System.Drawing.Point(193, 295)
        Me.LBxL402.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL402.Name = "LBxL402"
        Me.LBxL402.Size = New System.Drawing.Size(22, 20)
        Me.LBxL402.TabIndex = 643
        Me.LBxL402.Text = "꯲"
        Me.LBxL402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL401
        '
        Me.LBxL401.AutoSize = True
        Me.LBxL401.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL401.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL401.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL401.Location = New System.Drawing.Point(170, 295)
        Me.LBxL401.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL401.Name = "LBxL401"
        Me.LBxL401.Size = New System.Drawing.Size(22, 20)
        Me.LBxL401.TabIndex = 642
        Me.LBxL401.Text = "꯱"
        Me.LBxL401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL400
        '
        Me.LBxL400.AutoSize = True
        Me.LBxL400.BackColor = System.Drawing.Color.LightGreen
        Me.LBxL400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL400.Font = New System.Drawing.Font("Noto Sans Meetei Mayek", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL400.Location = New System.Drawing.Point(147, 295)
        Me.LBxL400.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL400.Name = "LBxL400"
        Me.LBxL400.Size = New System.Drawing.Size(22, 20)
        Me.LBxL400.TabIndex = 641
        Me.LBxL400.Text = "꯰"
        Me.LBxL400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL419
        '
        Me.LBxL419.AutoSize = True
        Me.LBxL419.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL419.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL419.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL419.Location = New System.Drawing.Point(354, 589)
        Me.LBxL419.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL419.Name = "LBxL419"
        Me.LBxL419.Size = New System.Drawing.Size(22, 20)
        Me.LBxL419.TabIndex = 639
        Me.LBxL419.Text = "꩙"
        Me.LBxL419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL418
        '
        Me.LBxL418.AutoSize = True
        Me.LBxL418.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL418.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL418.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL418.Location = New System.Drawing.Point(331, 589)
        Me.LBxL418.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL418.Name = "LBxL418"
        Me.LBxL418.Size = New System.Drawing.Size(22, 20)
        Me.LBxL418.TabIndex = 638
        Me.LBxL418.Text = "꩘"
        Me.LBxL418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL417
        '
        Me.LBxL417.AutoSize = True
        Me.LBxL417.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL417.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL417.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL417.Location = New System.Drawing.Point(308, 589)
        Me.LBxL417.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL417.Name = "LBxL417"
        Me.LBxL417.Size = New System.Drawing.Size(22, 20)
        Me.LBxL417.TabIndex = 637
        Me.LBxL417.Text = "꩗"
        Me.LBxL417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL416
        '
        Me.LBxL416.AutoSize = True
        Me.LBxL416.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL416.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL416.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL416.Location = New System.Drawing.Point(285, 589)
        Me.LBxL416.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL416.Name = "LBxL416"
        Me.LBxL416.Size = New System.Drawing.Size(22, 20)
        Me.LBxL416.TabIndex = 636
        Me.LBxL416.Text = "꩖"
        Me.LBxL416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL415
        '
        Me.LBxL415.AutoSize = True
        Me.LBxL415.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL415.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL415.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL415.Location = New System.Drawing.Point(262, 589)
        Me.LBxL415.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL415.Name = "LBxL415"
        Me.LBxL415.Size = New System.Drawing.Size(22, 20)
        Me.LBxL415.TabIndex = 635
        Me.LBxL415.Text = "꩕"
        Me.LBxL415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL414
        '
        Me.LBxL414.AutoSize = True
        Me.LBxL414.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL414.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL414.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL414.Location = New System.Drawing.Point(239, 589)
        Me.LBxL414.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL414.Name = "LBxL414"
        Me.LBxL414.Size = New System.Drawing.Size(22, 20)
        Me.LBxL414.TabIndex = 634
        Me.LBxL414.Text = "꩔"
        Me.LBxL414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL413
        '
        Me.LBxL413.AutoSize = True
        Me.LBxL413.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL413.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL413.Location = New System.Drawing.Point(216, 589)
        Me.LBxL413.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL413.Name = "LBxL413"
        Me.LBxL413.Size = New System.Drawing.Size(22, 20)
        Me.LBxL413.TabIndex = 633
        Me.LBxL413.Text = "꩓"
        Me.LBxL413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL412
        '
        Me.LBxL412.AutoSize = True
        Me.LBxL412.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL412.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL412.Location = New System.Drawing.Point(193, 589)
        Me.LBxL412.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL412.Name = "LBxL412"
        Me.LBxL412.Size = New System.Drawing.Size(22, 20)
        Me.LBxL412.TabIndex = 632
        Me.LBxL412.Text = "꩒"
        Me.LBxL412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL411
        '
        Me.LBxL411.AutoSize = True
        Me.LBxL411.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL411.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL411.Location = New System.Drawing.Point(170, 589)
        Me.LBxL411.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL411.Name = "LBxL411"
        Me.LBxL411.Size = New System.Drawing.Size(22, 20)
        Me.LBxL411.TabIndex = 631
        Me.LBxL411.Text = "꩑"
        Me.LBxL411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL410
        '
        Me.LBxL410.AutoSize = True
        Me.LBxL410.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LBxL410.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL410.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!)
        Me.LBxL410.Location = New System.Drawing.Point(147, 589)
        Me.LBxL410.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL410.Name = "LBxL410"
        Me.LBxL410.Size = New System.Drawing.Size(22, 20)
        Me.LBxL410.TabIndex = 630
        Me.LBxL410.Text = "꩐"
        Me.LBxL410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL459
        '
        Me.LBxL459.AutoSize = True
        Me.LBxL459.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL459.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL459.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL459.Location = New System.Drawing.Point(354, 400)
        Me.LBxL459.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL459.Name = "LBxL459"
        Me.LBxL459.Size = New System.Drawing.Size(22, 20)
        Me.LBxL459.TabIndex = 628
        Me.LBxL459.Text = "꤉"
        Me.LBxL459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL458
        '
        Me.LBxL458.AutoSize = True
        Me.LBxL458.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL458.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL458.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL458.Location = New System.Drawing.Point(331, 400)
        Me.LBxL458.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL458.Name = "LBxL458"
        Me.LBxL458.Size = New System.Drawing.Size(22, 20)
        Me.LBxL458.TabIndex = 627
        Me.LBxL458.Text = "꤈"
        Me.LBxL458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL457
        '
        Me.LBxL457.AutoSize = True
        Me.LBxL457.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL457.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL457.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL457.Location = New System.Drawing.Point(308, 400)
        Me.LBxL457.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL457.Name = "LBxL457"
        Me.LBxL457.Size = New System.Drawing.Size(22, 20)
        Me.LBxL457.TabIndex = 626
        Me.LBxL457.Text = "꤇"
        Me.LBxL457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL456
        '
        Me.LBxL456.AutoSize = True
        Me.LBxL456.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL456.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL456.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL456.Location = New System.Drawing.Point(285, 400)
        Me.LBxL456.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL456.Name = "LBxL456"
        Me.LBxL456.Size = New System.Drawing.Size(22, 20)
        Me.LBxL456.TabIndex = 625
        Me.LBxL456.Text = "꤆"
        Me.LBxL456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL455
        '
        Me.LBxL455.AutoSize = True
        Me.LBxL455.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL455.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL455.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL455.Location = New System.Drawing.Point(262, 400)
        Me.LBxL455.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL455.Name = "LBxL455"
        Me.LBxL455.Size = New System.Drawing.Size(22, 20)
        Me.LBxL455.TabIndex = 624
        Me.LBxL455.Text = "꤅"
        Me.LBxL455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL454
        '
        Me.LBxL454.AutoSize = True
        Me.LBxL454.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL454.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL454.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL454.Location = New System.Drawing.Point(239, 400)
        Me.LBxL454.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL454.Name = "LBxL454"
        Me.LBxL454.Size = New System.Drawing.Size(22, 20)
        Me.LBxL454.TabIndex = 623
        Me.LBxL454.Text = "꤄"
        Me.LBxL454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL453
        '
        Me.LBxL453.AutoSize = True
        Me.LBxL453.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL453.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL453.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL453.Location = New System.Drawing.Point(216, 400)
        Me.LBxL453.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL453.Name = "LBxL453"
        Me.LBxL453.Size = New System.Drawing.Size(22, 20)
        Me.LBxL453.TabIndex = 622
        Me.LBxL453.Text = "꤃"
        Me.LBxL453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL452
        '
        Me.LBxL452.AutoSize = True
        Me.LBxL452.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL452.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL452.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL452.Location = New System.Drawing.Point(193, 400)
        Me.LBxL452.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL452.Name = "LBxL452"
        Me.LBxL452.Size = New System.Drawing.Size(22, 20)
        Me.LBxL452.TabIndex = 621
        Me.LBxL452.Text = "꤂"
        Me.LBxL452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL451
        '
        Me.LBxL451.AutoSize = True
        Me.LBxL451.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL451.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL451.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL451.Location = New System.Drawing.Point(170, 400)
        Me.LBxL451.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL451.Name = "LBxL451"
        Me.LBxL451.Size = New System.Drawing.Size(22, 20)
        Me.LBxL451.TabIndex = 620
        Me.LBxL451.Text = "꤁"
        Me.LBxL451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL450
        '
        Me.LBxL450.AutoSize = True
        Me.LBxL450.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.LBxL450.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL450.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!)
        Me.LBxL450.Location = New System.Drawing.Point(147, 400)
        Me.LBxL450.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL450.Name = "LBxL450"
        Me.LBxL450.Size = New System.Drawing.Size(22, 20)
        Me.LBxL450.TabIndex = 619
        Me.LBxL450.Text = "꤀"
        Me.LBxL450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL489
        '
        Me.LBxL489.AutoSize = True
        Me.LBxL489.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL489.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL489.Location = New System.Drawing.Point(354, 883)
        Me.LBxL489.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL489.Name = "LBxL489"
        Me.LBxL489.Size = New System.Drawing.Size(22, 20)
        Me.LBxL489.TabIndex = 617
        Me.LBxL489.Text = "９"
        Me.LBxL489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL488
        '
        Me.LBxL488.AutoSize = True
        Me.LBxL488.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL488.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL488.Location = New System.Drawing.Point(331, 883)
        Me.LBxL488.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL488.Name = "LBxL488"
        Me.LBxL488.Size = New System.Drawing.Size(22, 20)
        Me.LBxL488.TabIndex = 616
        Me.LBxL488.Text = "８"
        Me.LBxL488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL487
        '
        Me.LBxL487.AutoSize = True
        Me.LBxL487.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL487.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL487.Location = New System.Drawing.Point(308, 883)
        Me.LBxL487.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL487.Name = "LBxL487"
        Me.LBxL487.Size = New System.Drawing.Size(22, 20)
        Me.LBxL487.TabIndex = 615
        Me.LBxL487.Text = "７"
        Me.LBxL487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL486
        '
        Me.LBxL486.AutoSize = True
        Me.LBxL486.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL486.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL486.Location = New System.Drawing.Point(285, 883)
        Me.LBxL486.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL486.Name = "LBxL486"
        Me.LBxL486.Size = New System.Drawing.Size(22, 20)
        Me.LBxL486.TabIndex = 614
        Me.LBxL486.Text = "６"
        Me.LBxL486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL485
        '
        Me.LBxL485.AutoSize = True
        Me.LBxL485.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL485.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL485.Location = New System.Drawing.Point(262, 883)
        Me.LBxL485.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL485.Name = "LBxL485"
        Me.LBxL485.Size = New System.Drawing.Size(22, 20)
        Me.LBxL485.TabIndex = 613
        Me.LBxL485.Text = "５"
        Me.LBxL485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL484
        '
        Me.LBxL484.AutoSize = True
        Me.LBxL484.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL484.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL484.Location = New System.Drawing.Point(239, 883)
        Me.LBxL484.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL484.Name = "LBxL484"
        Me.LBxL484.Size = New System.Drawing.Size(22, 20)
        Me.LBxL484.TabIndex = 612
        Me.LBxL484.Text = "４"
        Me.LBxL484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL483
        '
        Me.LBxL483.AutoSize = True
        Me.LBxL483.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL483.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL483.Location = New System.Drawing.Point(216, 883)
        Me.LBxL483.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL483.Name = "LBxL483"
        Me.LBxL483.Size = New System.Drawing.Size(22, 20)
        Me.LBxL483.TabIndex = 611
        Me.LBxL483.Text = "３"
        Me.LBxL483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL482
        '
        Me.LBxL482.AutoSize = True
        Me.LBxL482.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL482.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL482.Location = New System.Drawing.Point(193, 883)
        Me.LBxL482.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL482.Name = "LBxL482"
        Me.LBxL482.Size = New System.Drawing.Size(22, 20)
        Me.LBxL482.TabIndex = 610
        Me.LBxL482.Text = "２"
        Me.LBxL482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL481
        '
        Me.LBxL481.AutoSize = True
        Me.LBxL481.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL481.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.LBxL481.Location = New System.Drawing.Point(170, 883)
        Me.LBxL481.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL481.Name = "LBxL481"
        Me.LBxL481.Size = New System.Drawing.Size(22, 20)
        Me.LBxL481.TabIndex = 609
        Me.LBxL481.Text = "１"
        Me.LBxL481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL480
        '
        Me.LBxL480.AutoSize = True
        Me.LBxL480.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL480.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL480.Location = New System.Drawing.Point(147, 883)
        Me.LBxL480.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL480.Name = "LBxL480"
        Me.LBxL480.Size = New System.Drawing.Size(22, 20)
        Me.LBxL480.TabIndex = 608
        Me.LBxL480.Text = "０"
        Me.LBxL480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL399
        '
        Me.LBxL399.AutoSize = True
        Me.LBxL399.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL399.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL399.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL399.Location = New System.Drawing.Point(354, 232)
        Me.LBxL399.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL399.Name = "LBxL399"
        Me.LBxL399.Size = New System.Drawing.Size(22, 20)
        Me.LBxL399.TabIndex = 606
        Me.LBxL399.Text = "᱙"
        Me.LBxL399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL398
        '
        Me.LBxL398.AutoSize = True
        Me.LBxL398.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL398.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL398.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL398.Location = New System.Drawing.Point(331, 232)
        Me.LBxL398.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL398.Name = "LBxL398"
        Me.LBxL398.Size = New System.Drawing.Size(22, 20)
        Me.LBxL398.TabIndex = 605
        Me.LBxL398.Text = "᱘"
        Me.LBxL398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL397
        '
        Me.LBxL397.AutoSize = True
        Me.LBxL397.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL397.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL397.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL397.Location = New System.Drawing.Point(308, 232)
        Me.LBxL397.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL397.Name = "LBxL397"
        Me.LBxL397.Size = New System.Drawing.Size(22, 20)
        Me.LBxL397.TabIndex = 604
        Me.LBxL397.Text = "᱗"
        Me.LBxL397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL396
        '
        Me.LBxL396.AutoSize = True
    End Sub

End Class
