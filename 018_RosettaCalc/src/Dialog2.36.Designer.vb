Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()

        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(374, 1386)
        Me.TableLayoutPanel37.TabIndex = 43
        '
        'LBxL659
        '
        Me.LBxL659.AutoSize = True
        Me.LBxL659.BackColor = System.Drawing.Color.Silver
        Me.LBxL659.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL659.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL659.Location = New System.Drawing.Point(351, 1366)
        Me.LBxL659.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL659.Name = "LBxL659"
        Me.LBxL659.Size = New System.Drawing.Size(22, 20)
        Me.LBxL659.TabIndex = 848
        Me.LBxL659.Text = "𑜹"
        Me.LBxL659.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL658
        '
        Me.LBxL658.AutoSize = True
        Me.LBxL658.BackColor = System.Drawing.Color.Silver
        Me.LBxL658.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL658.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL658.Location = New System.Drawing.Point(328, 1366)
        Me.LBxL658.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL658.Name = "LBxL658"
        Me.LBxL658.Size = New System.Drawing.Size(22, 20)
        Me.LBxL658.TabIndex = 847
        Me.LBxL658.Text = "𑜸"
        Me.LBxL658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL657
        '
        Me.LBxL657.AutoSize = True
        Me.LBxL657.BackColor = System.Drawing.Color.Silver
        Me.LBxL657.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL657.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL657.Location = New System.Drawing.Point(305, 1366)
        Me.LBxL657.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL657.Name = "LBxL657"
        Me.LBxL657.Size = New System.Drawing.Size(22, 20)
        Me.LBxL657.TabIndex = 846
        Me.LBxL657.Text = "𑜷"
        Me.LBxL657.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL656
        '
        Me.LBxL656.AutoSize = True
        Me.LBxL656.BackColor = System.Drawing.Color.Silver
        Me.LBxL656.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL656.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL656.Location = New System.Drawing.Point(282, 1366)
        Me.LBxL656.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL656.Name = "LBxL656"
        Me.LBxL656.Size = New System.Drawing.Size(22, 20)
        Me.LBxL656.TabIndex = 845
        Me.LBxL656.Text = "𑜶"
        Me.LBxL656.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL655
        '
        Me.LBxL655.AutoSize = True
        Me.LBxL655.BackColor = System.Drawing.Color.Silver
        Me.LBxL655.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL655.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL655.Location = New System.Drawing.Point(259, 1366)
        Me.LBxL655.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL655.Name = "LBxL655"
        Me.LBxL655.Size = New System.Drawing.Size(22, 20)
        Me.LBxL655.TabIndex = 844
        Me.LBxL655.Text = "𑜵"
        Me.LBxL655.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL654
        '
        Me.LBxL654.AutoSize = True
        Me.LBxL654.BackColor = System.Drawing.Color.Silver
        Me.LBxL654.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL654.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL654.Location = New System.Drawing.Point(236, 1366)
        Me.LBxL654.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL654.Name = "LBxL654"
        Me.LBxL654.Size = New System.Drawing.Size(22, 20)
        Me.LBxL654.TabIndex = 843
        Me.LBxL654.Text = "𑜴"
        Me.LBxL654.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL653
        '
        Me.LBxL653.AutoSize = True
        Me.LBxL653.BackColor = System.Drawing.Color.Silver
        Me.LBxL653.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL653.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL653.Location = New System.Drawing.Point(213, 1366)
        Me.LBxL653.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL653.Name = "LBxL653"
        Me.LBxL653.Size = New System.Drawing.Size(22, 20)
        Me.LBxL653.TabIndex = 842
        Me.LBxL653.Text = "𑜳"
        Me.LBxL653.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL652
        '
        Me.LBxL652.AutoSize = True
        Me.LBxL652.BackColor = System.Drawing.Color.Silver
        Me.LBxL652.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL652.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL652.Location = New System.Drawing.Point(190, 1366)
        Me.LBxL652.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL652.Name = "LBxL652"
        Me.LBxL652.Size = New System.Drawing.Size(22, 20)
        Me.LBxL652.TabIndex = 841
        Me.LBxL652.Text = "𑜲"
        Me.LBxL652.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL651
        '
        Me.LBxL651.AutoSize = True
        Me.LBxL651.BackColor = System.Drawing.Color.Silver
        Me.LBxL651.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL651.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL651.Location = New System.Drawing.Point(167, 1366)
        Me.LBxL651.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL651.Name = "LBxL651"
        Me.LBxL651.Size = New System.Drawing.Size(22, 20)
        Me.LBxL651.TabIndex = 840
        Me.LBxL651.Text = "𑜱"
        Me.LBxL651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL650
        '
        Me.LBxL650.AutoSize = True
        Me.LBxL650.BackColor = System.Drawing.Color.Silver
        Me.LBxL650.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL650.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL650.Location = New System.Drawing.Point(144, 1366)
        Me.LBxL650.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL650.Name = "LBxL650"
        Me.LBxL650.Size = New System.Drawing.Size(22, 20)
        Me.LBxL650.TabIndex = 839
        Me.LBxL650.Text = "𑜰"
        Me.LBxL650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL649
        '
        Me.LBxL649.AutoSize = True
        Me.LBxL649.BackColor = System.Drawing.Color.Silver
        Me.LBxL649.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL649.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL649.Location = New System.Drawing.Point(351, 1345)
        Me.LBxL649.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL649.Name = "LBxL649"
        Me.LBxL649.Size = New System.Drawing.Size(22, 20)
        Me.LBxL649.TabIndex = 837
        Me.LBxL649.Text = "𖭙"
        Me.LBxL649.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL648
        '
        Me.LBxL648.AutoSize = True
        Me.LBxL648.BackColor = System.Drawing.Color.Silver
        Me.LBxL648.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL648.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL648.Location = New System.Drawing.Point(328, 1345)
        Me.LBxL648.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL648.Name = "LBxL648"
        Me.LBxL648.Size = New System.Drawing.Size(22, 20)
        Me.LBxL648.TabIndex = 836
        Me.LBxL648.Text = "𖭘"
        Me.LBxL648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL647
        '
        Me.LBxL647.AutoSize = True
        Me.LBxL647.BackColor = System.Drawing.Color.Silver
        Me.LBxL647.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL647.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL647.Location = New System.Drawing.Point(305, 1345)
        Me.LBxL647.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL647.Name = "LBxL647"
        Me.LBxL647.Size = New System.Drawing.Size(22, 20)
        Me.LBxL647.TabIndex = 835
        Me.LBxL647.Text = "𖭗"
        Me.LBxL647.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL646
        '
        Me.LBxL646.AutoSize = True
        Me.LBxL646.BackColor = System.Drawing.Color.Silver
        Me.LBxL646.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL646.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL646.Location = New System.Drawing.Point(282, 1345)
        Me.LBxL646.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL646.Name = "LBxL646"
        Me.LBxL646.Size = New System.Drawing.Size(22, 20)
        Me.LBxL646.TabIndex = 834
        Me.LBxL646.Text = "𖭖"
        Me.LBxL646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL645
        '
        Me.LBxL645.AutoSize = True
        Me.LBxL645.BackColor = System.Drawing.Color.Silver
        Me.LBxL645.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL645.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL645.Location = New System.Drawing.Point(259, 1345)
        Me.LBxL645.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL645.Name = "LBxL645"
        Me.LBxL645.Size = New System.Drawing.Size(22, 20)
        Me.LBxL645.TabIndex = 833
        Me.LBxL645.Text = "𖭕"
        Me.LBxL645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL644
        '
        Me.LBxL644.AutoSize = True
        Me.LBxL644.BackColor = System.Drawing.Color.Silver
        Me.LBxL644.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL644.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL644.Location = New System.Drawing.Point(236, 1345)
        Me.LBxL644.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL644.Name = "LBxL644"
        Me.LBxL644.Size = New System.Drawing.Size(22, 20)
        Me.LBxL644.TabIndex = 832
        Me.LBxL644.Text = "𖭔"
        Me.LBxL644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL643
        '
        Me.LBxL643.AutoSize = True
        Me.LBxL643.BackColor = System.Drawing.Color.Silver
        Me.LBxL643.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL643.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL643.Location = New System.Drawing.Point(213, 1345)
        Me.LBxL643.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL643.Name = "LBxL643"
        Me.LBxL643.Size = New System.Drawing.Size(22, 20)
        Me.LBxL643.TabIndex = 831
        Me.LBxL643.Text = "𖭓"
        Me.LBxL643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL642
        '
        Me.LBxL642.AutoSize = True
        Me.LBxL642.BackColor = System.Drawing.Color.Silver
        Me.LBxL642.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL642.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL642.Location = New System.Drawing.Point(190, 1345)
        Me.LBxL642.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL642.Name = "LBxL642"
        Me.LBxL642.Size = New System.Drawing.Size(22, 20)
        Me.LBxL642.TabIndex = 830
        Me.LBxL642.Text = "𖭒"
        Me.LBxL642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL641
        '
        Me.LBxL641.AutoSize = True
        Me.LBxL641.BackColor = System.Drawing.Color.Silver
        Me.LBxL641.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL641.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL641.Location = New System.Drawing.Point(167, 1345)
        Me.LBxL641.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL641.Name = "LBxL641"
        Me.LBxL641.Size = New System.Drawing.Size(22, 20)
        Me.LBxL641.TabIndex = 829
        Me.LBxL641.Text = "𖭑"
        Me.LBxL641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL640
        '
        Me.LBxL640.AutoSize = True
        Me.LBxL640.BackColor = System.Drawing.Color.Silver
        Me.LBxL640.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL640.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL640.Location = New System.Drawing.Point(144, 1345)
        Me.LBxL640.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL640.Name = "LBxL640"
        Me.LBxL640.Size = New System.Drawing.Size(22, 20)
        Me.LBxL640.TabIndex = 828
        Me.LBxL640.Text = "𖭐"
        Me.LBxL640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL639
        '
        Me.LBxL639.AutoSize = True
        Me.LBxL639.BackColor = System.Drawing.Color.Silver
        Me.LBxL639.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL639.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL639.Location = New System.Drawing.Point(351, 1324)
        Me.LBxL639.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL639.Name = "LBxL639"
        Me.LBxL639.Size = New System.Drawing.Size(22, 20)
        Me.LBxL639.TabIndex = 827
        Me.LBxL639.Text = "𑣩"
        Me.LBxL639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL638
        '
        Me.LBxL638.AutoSize = True
        Me.LBxL638.BackColor = System.Drawing.Color.Silver
        Me.LBxL638.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL638.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL638.Location = New System.Drawing.Point(328, 1324)
        Me.LBxL638.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL638.Name = "LBxL638"
        Me.LBxL638.Size = New System.Drawing.Size(22, 20)
        Me.LBxL638.TabIndex = 826
        Me.LBxL638.Text = "𑣨"
        Me.LBxL638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL637
        '
        Me.LBxL637.AutoSize = True
        Me.LBxL637.BackColor = System.Drawing.Color.Silver
        Me.LBxL637.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL637.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL637.Location = New System.Drawing.Point(305, 1324)
        Me.LBxL637.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL637.Name = "LBxL637"
        Me.LBxL637.Size = New System.Drawing.Size(22, 20)
        Me.LBxL637.TabIndex = 825
        Me.LBxL637.Text = "𑣧"
        Me.LBxL637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL636
        '
        Me.LBxL636.AutoSize = True
        Me.LBxL636.BackColor = System.Drawing.Color.Silver
        Me.LBxL636.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL636.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL636.Location = New System.Drawing.Point(282, 1324)
        Me.LBxL636.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL636.Name = "LBxL636"
        Me.LBxL636.Size = New System.Drawing.Size(22, 20)
        Me.LBxL636.TabIndex = 824
        Me.LBxL636.Text = "𑣦"
        Me.LBxL636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL635
        '
        Me.LBxL635.AutoSize = True
        Me.LBxL635.BackColor = System.Drawing.Color.Silver
        Me.LBxL635.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL635.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL635.Location = New System.Drawing.Point(259, 1324)
        Me.LBxL635.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL635.Name = "LBxL635"
        Me.LBxL635.Size = New System.Drawing.Size(22, 20)
        Me.LBxL635.TabIndex = 823
        Me.LBxL635.Text = "𑣥"
        Me.LBxL635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL634
        '
        Me.LBxL634.AutoSize = True
        Me.LBxL634.BackColor = System.Drawing.Color.Silver
        Me.LBxL634.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL634.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL634.Location = New System.Drawing.Point(236, 1324)
        Me.LBxL634.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL634.Name = "LBxL634"
        Me.LBxL634.Size = New System.Drawing.Size(22, 20)
        Me.LBxL634.TabIndex = 822
        Me.LBxL634.Text = "𑣤"
        Me.LBxL634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL633
        '
        Me.LBxL633.AutoSize = True
        Me.LBxL633.BackColor = System.Drawing.Color.Silver
        Me.LBxL633.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL633.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL633.Location = New System.Drawing.Point(213, 1324)
        Me.LBxL633.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL633.Name = "LBxL633"
        Me.LBxL633.Size = New System.Drawing.Size(22, 20)
        Me.LBxL633.TabIndex = 821
        Me.LBxL633.Text = "𑣣"
        Me.LBxL633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL632
        '
        Me.LBxL632.AutoSize = True
        Me.LBxL632.BackColor = System.Drawing.Color.Silver
        Me.LBxL632.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL632.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL632.Location = New System.Drawing.Point(190, 1324)
        Me.LBxL632.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL632.Name = "LBxL632"
        Me.LBxL632.Size = New System.Drawing.Size(22, 20)
        Me.LBxL632.TabIndex = 820
        Me.LBxL632.Text = "𑣢"
        Me.LBxL632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL631
        '
        Me.LBxL631.AutoSize = True
        Me.LBxL631.BackColor = System.Drawing.Color.Silver
        Me.LBxL631.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL631.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL631.Location = New System.Drawing.Point(167, 1324)
        Me.LBxL631.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL631.Name = "LBxL631"
        Me.LBxL631.Size = New System.Drawing.Size(22, 20)
        Me.LBxL631.TabIndex = 819
        Me.LBxL631.Text = "𑣡"
        Me.LBxL631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL630
        '
        Me.LBxL630.AutoSize = True
        Me.LBxL630.BackColor = System.Drawing.Color.Silver
        Me.LBxL630.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL630.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL630.Location = New System.Drawing.Point(144, 1324)
        Me.LBxL630.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL630.Name = "LBxL630"
        Me.LBxL630.Size = New System.Drawing.Size(22, 20)
        Me.LBxL630.TabIndex = 818
        Me.LBxL630.Text = "𑣠"
        Me.LBxL630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL629
        '
        Me.LBxL629.AutoSize = True
        Me.LBxL629.BackColor = System.Drawing.Color.Silver
        Me.LBxL629.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL629.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL629.Location = New System.Drawing.Point(351, 1303)
        Me.LBxL629.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL629.Name = "LBxL629"
        Me.LBxL629.Size = New System.Drawing.Size(22, 20)
        Me.LBxL629.TabIndex = 817
        Me.LBxL629.Text = "꧹"
        Me.LBxL629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL628
        '
        Me.LBxL628.AutoSize = True
        Me.LBxL628.BackColor = System.Drawing.Color.Silver
        Me.LBxL628.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL628.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL628.Location = New System.Drawing.Point(328, 1303)
        Me.LBxL628.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL628.Name = "LBxL628"
        Me.LBxL628.Size = New System.Drawing.Size(22, 20)
        Me.LBxL628.TabIndex = 816
        Me.LBxL628.Text = "꧸"
        Me.LBxL628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL627
        '
        Me.LBxL627.AutoSize = True
        Me.LBxL627.BackColor = System.Drawing.Color.Silver
        Me.LBxL627.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL627.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL627.Location = New System.Drawing.Point(305, 1303)
        Me.LBxL627.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL627.Name = "LBxL627"
        Me.LBxL627.Size = New System.Drawing.Size(22, 20)
        Me.LBxL627.TabIndex = 815
        Me.LBxL627.Text = "꧷"
        Me.LBxL627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL626
        '
        Me.LBxL626.AutoSize = True
        Me.LBxL626.BackColor = System.Drawing.Color.Silver
        Me.LBxL626.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL626.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL626.Location = New System.Drawing.Point(282, 1303)
        Me.LBxL626.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL626.Name = "LBxL626"
        Me.LBxL626.Size = New System.Drawing.Size(22, 20)
        Me.LBxL626.TabIndex = 814
        Me.LBxL626.Text = "꧶"
        Me.LBxL626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL625
        '
        Me.LBxL625.AutoSize = True
        Me.LBxL625.BackColor = System.Drawing.Color.Silver
        Me.LBxL625.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL625.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL625.Location = New System.Drawing.Point(259, 1303)
        Me.LBxL625.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL625.Name = "LBxL625"
        Me.LBxL625.Size = New System.Drawing.Size(22, 20)
        Me.LBxL625.TabIndex = 813
        Me.LBxL625.Text = "꧵"
        Me.LBxL625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL624
        '
        Me.LBxL624.AutoSize = True
        Me.LBxL624.BackColor = System.Drawing.Color.Silver
        Me.LBxL624.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL624.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL624.Location = New System.Drawing.Point(236, 1303)
        Me.LBxL624.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL624.Name = "LBxL624"
        Me.LBxL624.Size = New System.Drawing.Size(22, 20)
        Me.LBxL624.TabIndex = 812
        Me.LBxL624.Text = "꧴"
        Me.LBxL624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL623
        '
        Me.LBxL623.AutoSize = True
        Me.LBxL623.BackColor = System.Drawing.Color.Silver
        Me.LBxL623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL623.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL623.Location = New System.Drawing.Point(213, 1303)
        Me.LBxL623.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL623.Name = "LBxL623"
        Me.LBxL623.Size = New System.Drawing.Size(22, 20)
        Me.LBxL623.TabIndex = 811
        Me.LBxL623.Text = "꧳"
        Me.LBxL623.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL622
        '
        Me.LBxL622.AutoSize = True
        Me.LBxL622.BackColor = System.Drawing.Color.Silver
        Me.LBxL622.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL622.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL622.Location = New System.Drawing.Point(190, 1303)
        Me.LBxL622.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL622.Name = "LBxL622"
        Me.LBxL622.Size = New System.Drawing.Size(22, 20)
        Me.LBxL622.TabIndex = 810
        Me.LBxL622.Text = "꧲"
        Me.LBxL622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL621
        '
        Me.LBxL621.AutoSize = True
        Me.LBxL621.BackColor = System.Drawing.Color.Silver
        Me.LBxL621.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL621.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL621.Location = New System.Drawing.Point(167, 1303)
        Me.LBxL621.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL621.Name = "LBxL621"
        Me.LBxL621.Size = New System.Drawing.Size(22, 20)
        Me.LBxL621.TabIndex = 809
        Me.LBxL621.Text = "꧱"
        Me.LBxL621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL620
        '
        Me.LBxL620.AutoSize = True
        Me.LBxL620.BackColor = System.Drawing.Color.Silver
        Me.LBxL620.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL620.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL620.Location = New System.Drawing.Point(144, 1303)
        Me.LBxL620.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL620.Name = "LBxL620"
        Me.LBxL620.Size = New System.Drawing.Size(22, 20)
        Me.LBxL620.TabIndex = 808
        Me.LBxL620.Text = "꧰"
        Me.LBxL620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL619
        '
        Me.LBxL619.AutoSize = True
        Me.LBxL619.BackColor = System.Drawing.Color.Silver
        Me.LBxL619.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL619.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL619.Location = New System.Drawing.Point(351, 1282)
        Me.LBxL619.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL619.Name = "LBxL619"
        Me.LBxL619.Size = New System.Drawing.Size(22, 20)
        Me.LBxL619.TabIndex = 807
        Me.LBxL619.Text = "𖩩"
        Me.LBxL619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL618
        '
        Me.LBxL618.AutoSize = True
        Me.LBxL618.BackColor = System.Drawing.Color.Silver
        Me.LBxL618.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL618.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL618.Location = New System.Drawing.Point(328, 1282)
        Me.LBxL618.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL618.Name = "LBxL618"
        Me.LBxL618.Size = New System.Drawing.Size(22, 20)
        Me.LBxL618.TabIndex = 806
        Me.LBxL618.Text = "𖩨"
        Me.LBxL618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL617
        '
        Me.LBxL617.AutoSize = True
        Me.LBxL617.BackColor = System.Drawing.Color.Silver
        Me.LBxL617.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL617.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL617.Location = New System.Drawing.Point(305, 1282)
        Me.LBxL617.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL617.Name = "LBxL617"
        Me.LBxL617.Size = New System.Drawing.Size(22, 20)
        Me.LBxL617.TabIndex = 805
        Me.LBxL617.Text = "𖩧"
        Me.LBxL617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL616
        '
        Me.LBxL616.AutoSize = True
        Me.LBxL616.BackColor = System.Drawing.Color.Silver
        Me.LBxL616.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL616.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL616.Location = New System.Drawing.Point(282, 1282)
        Me.LBxL616.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL616.Name = "LBxL616"
        Me.LBxL616.Size = New System.Drawing.Size(22, 20)
        Me.LBxL616.TabIndex = 804
        Me.LBxL616.Text = "𖩦"
        Me.LBxL616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL615
        '
        Me.LBxL615.AutoSize = True
        Me.LBxL615.BackColor = System.Drawing.Color.Silver
        Me.LBxL615.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL615.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL615.Location = New System.Drawing.Point(259, 1282)
        Me.LBxL615.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL615.Name = "LBxL615"
        Me.LBxL615.Size = New System.Drawing.Size(22, 20)
        Me.LBxL615.TabIndex = 803
        Me.LBxL615.Text = "𖩥"
        Me.LBxL615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL614
        '
        Me.LBxL614.AutoSize = True
        Me.LBxL614.BackColor = System.Drawing.Color.Silver
        Me.LBxL614.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL614.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL614.Location = New System.Drawing.Point(236, 1282)
        Me.LBxL614.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL614.Name = "LBxL614"
        Me.LBxL614.Size = New System.Drawing.Size(22, 20)
        Me.LBxL614.TabIndex = 802
        Me.LBxL614.Text = "𖩤"
        Me.LBxL614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL613
        '
        Me.LBxL613.AutoSize = True
        Me.LBxL613.BackColor = System.Drawing.Color.Silver
        Me.LBxL613.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL613.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL613.Location = New System.Drawing.Point(213, 1282)
        Me.LBxL613.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL613.Name = "LBxL613"
        Me.LBxL613.Size = New System.Drawing.Size(22, 20)
        Me.LBxL613.TabIndex = 801
        Me.LBxL613.Text = "𖩣"
        Me.LBxL613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL612
        '
        Me.LBxL612.AutoSize = True
        Me.LBxL612.BackColor = System.Drawing.Color.Silver
        Me.LBxL612.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL612.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL612.Location = New System.Drawing.Point(190, 1282)
        Me.LBxL612.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL612.Name = "LBxL612"
        Me.LBxL612.Size = New System.Drawing.Size(22, 20)
        Me.LBxL612.TabIndex = 800
        Me.LBxL612.Text = "𖩢"
        Me.LBxL612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL611
        '
        Me.LBxL611.AutoSize = True
        Me.LBxL611.BackColor = System.Drawing.Color.Silver
        Me.LBxL611.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL611.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL611.Location = New System.Drawing.Point(167, 1282)
        Me.LBxL611.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL611.Name = "LBxL611"
        Me.LBxL611.Size = New System.Drawing.Size(22, 20)
        Me.LBxL611.TabIndex = 799
        Me.LBxL611.Text = "𖩡"
        Me.LBxL611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL610
        '
        Me.LBxL610.AutoSize = True
        Me.LBxL610.BackColor = System.Drawing.Color.Silver
        Me.LBxL610.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL610.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL610.Location = New System.Drawing.Point(144, 1282)
        Me.LBxL610.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL610.Name = "LBxL610"
        Me.LBxL610.Size = New System.Drawing.Size(22, 20)
        Me.LBxL610.TabIndex = 798
        Me.LBxL610.Text = "𖩠"
        Me.LBxL610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL609
        '
        Me.LBxL609.AutoSize = True
        Me.LBxL609.BackColor = System.Drawing.Color.Silver
        Me.LBxL609.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL609.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL609.Location = New System.Drawing.Point(351, 1261)
        Me.LBxL609.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL609.Name = "LBxL609"
        Me.LBxL609.Size = New System.Drawing.Size(22, 20)
        Me.LBxL609.TabIndex = 797
        Me.LBxL609.Text = "෯"
        Me.LBxL609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL608
        '
        Me.LBxL608.AutoSize = True
        Me.LBxL608.BackColor = System.Drawing.Color.Silver
        Me.LBxL608.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL608.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL608.Location = New System.Drawing.Point(328, 1261)
        Me.LBxL608.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL608.Name = "LBxL608"
        Me.LBxL608.Size = New System.Drawing.Size(22, 20)
        Me.LBxL608.TabIndex = 796
        Me.LBxL608.Text = "෮"
        Me.LBxL608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL607
        '
        Me.LBxL607.AutoSize = True
        Me.LBxL607.BackColor = System.Drawing.Color.Silver
        Me.LBxL607.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL607.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL607.Location = New System.Drawing.Point(305, 1261)
        Me.LBxL607.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL607.Name = "LBxL607"
        Me.LBxL607.Size = New System.Drawing.Size(22, 20)
        Me.LBxL607.TabIndex = 795
        Me.LBxL607.Text = "෭"
        Me.LBxL607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL606
        '
        Me.LBxL606.AutoSize = True
        Me.LBxL606.BackColor = System.Drawing.Color.Silver
        Me.LBxL606.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL606.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL606.Location = New System.Drawing.Point(282, 1261)
        Me.LBxL606.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL606.Name = "LBxL606"
        Me.LBxL606.Size = New System.Drawing.Size(22, 20)
        Me.LBxL606.TabIndex = 794
        Me.LBxL606.Text = "෬"
        Me.LBxL606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL605
        '
        Me.LBxL605.AutoSize = True
        Me.LBxL605.BackColor = System.Drawing.Color.Silver
        Me.LBxL605.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL605.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL605.Location = New System.Drawing.Point(259, 1261)
        Me.LBxL605.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL605.Name = "LBxL605"
        Me.LBxL605.Size = New System.Drawing.Size(22, 20)
        Me.LBxL605.TabIndex = 793
        Me.LBxL605.Text = "෫"
        Me.LBxL605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL604
        '
        Me.LBxL604.AutoSize = True
        Me.LBxL604.BackColor = System.Drawing.Color.Silver
        Me.LBxL604.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL604.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL604.Location = New System.Drawing.Point(236, 1261)
        Me.LBxL604.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL604.Name = "LBxL604"
        Me.LBxL604.Size = New System.Drawing.Size(22, 20)
        Me.LBxL604.TabIndex = 792
        Me.LBxL604.Text = "෪"
        Me.LBxL604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL603
        '
        Me.LBxL603.AutoSize = True
        Me.LBxL603.BackColor = System.Drawing.Color.Silver
        Me.LBxL603.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL603.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL603.Location = New System.Drawing.Point(213, 1261)
        Me.LBxL603.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL603.Name = "LBxL603"
        Me.LBxL603.Size = New System.Drawing.Size(22, 20)
        Me.LBxL603.TabIndex = 791
        Me.LBxL603.Text = "෩"
        Me.LBxL603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL602
        '
        Me.LBxL602.AutoSize = True
        Me.LBxL602.BackColor = System.Drawing.Color.Silver
        Me.LBxL602.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL602.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL602.Location = New System.Drawing.Point(190, 1261)
        Me.LBxL602.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL602.Name = "LBxL602"
        Me.LBxL602.Size = New System.Drawing.Size(22, 20)
        Me.LBxL602.TabIndex = 790
        Me.LBxL602.Text = "෨"
        Me.LBxL602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL601
        '
        Me.LBxL601.AutoSize = True
        Me.LBxL601.BackColor = System.Drawing.Color.Silver
        Me.LBxL601.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL601.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL601.Location = New System.Drawing.Point(167, 1261)
        Me.LBxL601.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL601.Name = "LBxL601"
        Me.LBxL601.Size = New System.Drawing.Size(22, 20)
        Me.LBxL601.TabIndex = 789
        Me.LBxL601.Text = "෧"
        Me.LBxL601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL600
        '
        Me.LBxL600.AutoSize = True
        Me.LBxL600.BackColor = System.Drawing.Color.Silver
        Me.LBxL600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL600.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL600.Location = New System.Drawing.Point(144, 1261)
        Me.LBxL600.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL600.Name = "LBxL600"
        Me.LBxL600.Size = New System.Drawing.Size(22, 20)
        Me.LBxL600.TabIndex = 788
        Me.LBxL600.Text = "෦"
        Me.LBxL600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL599
        '
        Me.LBxL599.AutoSize = True
        Me.LBxL599.BackColor = System.Drawing.Color.Silver
        Me.LBxL599.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL599.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL599.Location = New System.Drawing.Point(351, 1240)
        Me.LBxL599.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL599.Name = "LBxL599"
        Me.LBxL599.Size = New System.Drawing.Size(22, 20)
        Me.LBxL599.TabIndex = 787
        Me.LBxL599.Text = "𑓙"
        Me.LBxL599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL598
        '
        Me.LBxL598.AutoSize = True
        Me.LBxL598.BackColor = System.Drawing.Color.Silver
        Me.LBxL598.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL598.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL598.Location = New System.Drawing.Point(328, 1240)
        Me.LBxL598.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL598.Name = "LBxL598"
        Me.LBxL598.Size = New System.Drawing.Size(22, 20)
        Me.LBxL598.TabIndex = 786
        Me.LBxL598.Text = "𑓘"
        Me.LBxL598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL597
        '
        Me.LBxL597.AutoSize = True
        Me.LBxL597.BackColor = System.Drawing.Color.Silver
        Me.LBxL597.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL597.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL597.Location = New System.Drawing.Point(305, 1240)
        Me.LBxL597.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL597.Name = "LBxL597"
        Me.LBxL597.Size = New System.Drawing.Size(22, 20)
        Me.LBxL597.TabIndex = 785
        Me.LBxL597.Text = "𑓗"
        Me.LBxL597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL596
        '
        Me.LBxL596.AutoSize = True
        Me.LBxL596.BackColor = System.Drawing.Color.Silver
        Me.LBxL596.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL596.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL596.Location = New System.Drawing.Point(282, 1240)
    End Sub

End Class
