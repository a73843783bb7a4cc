Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'LBxx681
        '
        Me.LBxx681.Text = "p"
        Me.LBxx681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx680
        '
        Me.LBxx680.AutoSize = True
        Me.LBxx680.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx680.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx680.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx680.Location = New System.Drawing.Point(147, 2590)
        Me.LBxx680.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx680.Name = "LBxx680"
        Me.LBxx680.Size = New System.Drawing.Size(22, 20)
        Me.LBxx680.TabIndex = 1494
        Me.LBxx680.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx679
        '
        Me.LBxx679.AutoSize = True
        Me.LBxx679.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx679.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx679.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx679.Location = New System.Drawing.Point(354, 2149)
        Me.LBxx679.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx679.Name = "LBxx679"
        Me.LBxx679.Size = New System.Drawing.Size(22, 20)
        Me.LBxx679.TabIndex = 1493
        Me.LBxx679.Text = "5"
        Me.LBxx679.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx678
        '
        Me.LBxx678.AutoSize = True
        Me.LBxx678.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx678.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx678.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx678.Location = New System.Drawing.Point(331, 2149)
        Me.LBxx678.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx678.Name = "LBxx678"
        Me.LBxx678.Size = New System.Drawing.Size(22, 20)
        Me.LBxx678.TabIndex = 1492
        Me.LBxx678.Text = "4"
        Me.LBxx678.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx677
        '
        Me.LBxx677.AutoSize = True
        Me.LBxx677.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx677.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx677.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx677.Location = New System.Drawing.Point(308, 2149)
        Me.LBxx677.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx677.Name = "LBxx677"
        Me.LBxx677.Size = New System.Drawing.Size(22, 20)
        Me.LBxx677.TabIndex = 1491
        Me.LBxx677.Text = "3"
        Me.LBxx677.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx676
        '
        Me.LBxx676.AutoSize = True
        Me.LBxx676.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx676.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx676.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx676.Location = New System.Drawing.Point(285, 2149)
        Me.LBxx676.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx676.Name = "LBxx676"
        Me.LBxx676.Size = New System.Drawing.Size(22, 20)
        Me.LBxx676.TabIndex = 1490
        Me.LBxx676.Text = "2"
        Me.LBxx676.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx675
        '
        Me.LBxx675.AutoSize = True
        Me.LBxx675.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx675.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx675.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx675.Location = New System.Drawing.Point(262, 2149)
        Me.LBxx675.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx675.Name = "LBxx675"
        Me.LBxx675.Size = New System.Drawing.Size(22, 20)
        Me.LBxx675.TabIndex = 1489
        Me.LBxx675.Text = "1"
        Me.LBxx675.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx674
        '
        Me.LBxx674.AutoSize = True
        Me.LBxx674.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx674.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx674.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx674.Location = New System.Drawing.Point(239, 2149)
        Me.LBxx674.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx674.Name = "LBxx674"
        Me.LBxx674.Size = New System.Drawing.Size(22, 20)
        Me.LBxx674.TabIndex = 1488
        Me.LBxx674.Text = "0"
        Me.LBxx674.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx673
        '
        Me.LBxx673.AutoSize = True
        Me.LBxx673.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx673.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx673.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx673.Location = New System.Drawing.Point(216, 2149)
        Me.LBxx673.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx673.Name = "LBxx673"
        Me.LBxx673.Size = New System.Drawing.Size(22, 20)
        Me.LBxx673.TabIndex = 1487
        Me.LBxx673.Text = "/"
        Me.LBxx673.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx672
        '
        Me.LBxx672.AutoSize = True
        Me.LBxx672.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx672.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx672.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx672.Location = New System.Drawing.Point(193, 2149)
        Me.LBxx672.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx672.Name = "LBxx672"
        Me.LBxx672.Size = New System.Drawing.Size(22, 20)
        Me.LBxx672.TabIndex = 1486
        Me.LBxx672.Text = "."
        Me.LBxx672.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx671
        '
        Me.LBxx671.AutoSize = True
        Me.LBxx671.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx671.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx671.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx671.Location = New System.Drawing.Point(170, 2149)
        Me.LBxx671.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx671.Name = "LBxx671"
        Me.LBxx671.Size = New System.Drawing.Size(22, 20)
        Me.LBxx671.TabIndex = 1485
        Me.LBxx671.Text = "-"
        Me.LBxx671.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx670
        '
        Me.LBxx670.AutoSize = True
        Me.LBxx670.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx670.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx670.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx670.Location = New System.Drawing.Point(147, 2149)
        Me.LBxx670.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx670.Name = "LBxx670"
        Me.LBxx670.Size = New System.Drawing.Size(22, 20)
        Me.LBxx670.TabIndex = 1484
        Me.LBxx670.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx669
        '
        Me.LBxx669.AutoSize = True
        Me.LBxx669.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx669.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx669.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx669.Location = New System.Drawing.Point(354, 2128)
        Me.LBxx669.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx669.Name = "LBxx669"
        Me.LBxx669.Size = New System.Drawing.Size(22, 20)
        Me.LBxx669.TabIndex = 1483
        Me.LBxx669.Text = "-"
        Me.LBxx669.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx668
        '
        Me.LBxx668.AutoSize = True
        Me.LBxx668.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx668.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx668.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx668.Location = New System.Drawing.Point(331, 2128)
        Me.LBxx668.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx668.Name = "LBxx668"
        Me.LBxx668.Size = New System.Drawing.Size(22, 20)
        Me.LBxx668.TabIndex = 1482
        Me.LBxx668.Text = "."
        Me.LBxx668.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx667
        '
        Me.LBxx667.AutoSize = True
        Me.LBxx667.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx667.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx667.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx667.Location = New System.Drawing.Point(308, 2128)
        Me.LBxx667.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx667.Name = "LBxx667"
        Me.LBxx667.Size = New System.Drawing.Size(22, 20)
        Me.LBxx667.TabIndex = 1481
        Me.LBxx667.Text = "/"
        Me.LBxx667.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx666
        '
        Me.LBxx666.AutoSize = True
        Me.LBxx666.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx666.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx666.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx666.Location = New System.Drawing.Point(285, 2128)
        Me.LBxx666.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx666.Name = "LBxx666"
        Me.LBxx666.Size = New System.Drawing.Size(22, 20)
        Me.LBxx666.TabIndex = 1480
        Me.LBxx666.Text = "0"
        Me.LBxx666.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx665
        '
        Me.LBxx665.AutoSize = True
        Me.LBxx665.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx665.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx665.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx665.Location = New System.Drawing.Point(262, 2128)
        Me.LBxx665.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx665.Name = "LBxx665"
        Me.LBxx665.Size = New System.Drawing.Size(22, 20)
        Me.LBxx665.TabIndex = 1479
        Me.LBxx665.Text = "1"
        Me.LBxx665.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx664
        '
        Me.LBxx664.AutoSize = True
        Me.LBxx664.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx664.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx664.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx664.Location = New System.Drawing.Point(239, 2128)
        Me.LBxx664.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx664.Name = "LBxx664"
        Me.LBxx664.Size = New System.Drawing.Size(22, 20)
        Me.LBxx664.TabIndex = 1478
        Me.LBxx664.Text = "2"
        Me.LBxx664.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx663
        '
        Me.LBxx663.AutoSize = True
        Me.LBxx663.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx663.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx663.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx663.Location = New System.Drawing.Point(216, 2128)
        Me.LBxx663.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx663.Name = "LBxx663"
        Me.LBxx663.Size = New System.Drawing.Size(22, 20)
        Me.LBxx663.TabIndex = 1477
        Me.LBxx663.Text = "3"
        Me.LBxx663.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx662
        '
        Me.LBxx662.AutoSize = True
        Me.LBxx662.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx662.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx662.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx662.Location = New System.Drawing.Point(193, 2128)
        Me.LBxx662.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx662.Name = "LBxx662"
        Me.LBxx662.Size = New System.Drawing.Size(22, 20)
        Me.LBxx662.TabIndex = 1476
        Me.LBxx662.Text = "4"
        Me.LBxx662.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx661
        '
        Me.LBxx661.AutoSize = True
        Me.LBxx661.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx661.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx661.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx661.Location = New System.Drawing.Point(170, 2128)
        Me.LBxx661.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx661.Name = "LBxx661"
        Me.LBxx661.Size = New System.Drawing.Size(22, 20)
        Me.LBxx661.TabIndex = 1475
        Me.LBxx661.Text = "5"
        Me.LBxx661.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx660
        '
        Me.LBxx660.AutoSize = True
        Me.LBxx660.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx660.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx660.Font = New System.Drawing.Font("Rumi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx660.Location = New System.Drawing.Point(147, 2128)
        Me.LBxx660.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx660.Name = "LBxx660"
        Me.LBxx660.Size = New System.Drawing.Size(22, 20)
        Me.LBxx660.TabIndex = 1474
        Me.LBxx660.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx659
        '
        Me.LBxx659.AutoSize = True
        Me.LBxx659.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx659.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx659.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx659.Location = New System.Drawing.Point(354, 2191)
        Me.LBxx659.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx659.Name = "LBxx659"
        Me.LBxx659.Size = New System.Drawing.Size(22, 20)
        Me.LBxx659.TabIndex = 1473
        Me.LBxx659.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx658
        '
        Me.LBxx658.AutoSize = True
        Me.LBxx658.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx658.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx658.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx658.Location = New System.Drawing.Point(331, 2191)
        Me.LBxx658.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx658.Name = "LBxx658"
        Me.LBxx658.Size = New System.Drawing.Size(22, 20)
        Me.LBxx658.TabIndex = 1472
        Me.LBxx658.Text = ""
        Me.LBxx658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx657
        '
        Me.LBxx657.AutoSize = True
        Me.LBxx657.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx657.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx657.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx657.Location = New System.Drawing.Point(308, 2191)
        Me.LBxx657.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx657.Name = "LBxx657"
        Me.LBxx657.Size = New System.Drawing.Size(22, 20)
        Me.LBxx657.TabIndex = 1471
        Me.LBxx657.Text = ""
        Me.LBxx657.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx656
        '
        Me.LBxx656.AutoSize = True
        Me.LBxx656.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx656.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx656.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx656.Location = New System.Drawing.Point(285, 2191)
        Me.LBxx656.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx656.Name = "LBxx656"
        Me.LBxx656.Size = New System.Drawing.Size(22, 20)
        Me.LBxx656.TabIndex = 1470
        Me.LBxx656.Text = ""
        Me.LBxx656.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx655
        '
        Me.LBxx655.AutoSize = True
        Me.LBxx655.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx655.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx655.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx655.Location = New System.Drawing.Point(262, 2191)
        Me.LBxx655.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx655.Name = "LBxx655"
        Me.LBxx655.Size = New System.Drawing.Size(22, 20)
        Me.LBxx655.TabIndex = 1469
        Me.LBxx655.Text = ""
        Me.LBxx655.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx654
        '
        Me.LBxx654.AutoSize = True
        Me.LBxx654.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx654.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx654.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx654.Location = New System.Drawing.Point(239, 2191)
        Me.LBxx654.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx654.Name = "LBxx654"
        Me.LBxx654.Size = New System.Drawing.Size(22, 20)
        Me.LBxx654.TabIndex = 1468
        Me.LBxx654.Text = ""
        Me.LBxx654.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx653
        '
        Me.LBxx653.AutoSize = True
        Me.LBxx653.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx653.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx653.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx653.Location = New System.Drawing.Point(216, 2191)
        Me.LBxx653.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx653.Name = "LBxx653"
        Me.LBxx653.Size = New System.Drawing.Size(22, 20)
        Me.LBxx653.TabIndex = 1467
        Me.LBxx653.Text = ""
        Me.LBxx653.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx652
        '
        Me.LBxx652.AutoSize = True
        Me.LBxx652.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx652.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx652.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx652.Location = New System.Drawing.Point(193, 2191)
        Me.LBxx652.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx652.Name = "LBxx652"
        Me.LBxx652.Size = New System.Drawing.Size(22, 20)
        Me.LBxx652.TabIndex = 1466
        Me.LBxx652.Text = ""
        Me.LBxx652.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx651
        '
        Me.LBxx651.AutoSize = True
        Me.LBxx651.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx651.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx651.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx651.Location = New System.Drawing.Point(170, 2191)
        Me.LBxx651.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx651.Name = "LBxx651"
        Me.LBxx651.Size = New System.Drawing.Size(22, 20)
        Me.LBxx651.TabIndex = 1465
        Me.LBxx651.Text = ""
        Me.LBxx651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx650
        '
        Me.LBxx650.AutoSize = True
        Me.LBxx650.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx650.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx650.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx650.Location = New System.Drawing.Point(147, 2191)
        Me.LBxx650.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx650.Name = "LBxx650"
        Me.LBxx650.Size = New System.Drawing.Size(22, 20)
        Me.LBxx650.TabIndex = 1464
        Me.LBxx650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx649
        '
        Me.LBxx649.AutoSize = True
        Me.LBxx649.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx649.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx649.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx649.Location = New System.Drawing.Point(354, 2170)
        Me.LBxx649.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx649.Name = "LBxx649"
        Me.LBxx649.Size = New System.Drawing.Size(22, 20)
        Me.LBxx649.TabIndex = 1463
        Me.LBxx649.Text = ""
        Me.LBxx649.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx648
        '
        Me.LBxx648.AutoSize = True
        Me.LBxx648.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx648.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx648.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx648.Location = New System.Drawing.Point(331, 2170)
        Me.LBxx648.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx648.Name = "LBxx648"
        Me.LBxx648.Size = New System.Drawing.Size(22, 20)
        Me.LBxx648.TabIndex = 1462
        Me.LBxx648.Text = ""
        Me.LBxx648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx647
        '
        Me.LBxx647.AutoSize = True
        Me.LBxx647.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx647.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx647.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx647.Location = New System.Drawing.Point(308, 2170)
        Me.LBxx647.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx647.Name = "LBxx647"
        Me.LBxx647.Size = New System.Drawing.Size(22, 20)
        Me.LBxx647.TabIndex = 1461
        Me.LBxx647.Text = ""
        Me.LBxx647.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx646
        '
        Me.LBxx646.AutoSize = True
        Me.LBxx646.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx646.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx646.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx646.Location = New System.Drawing.Point(285, 2170)
        Me.LBxx646.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx646.Name = "LBxx646"
        Me.LBxx646.Size = New System.Drawing.Size(22, 20)
        Me.LBxx646.TabIndex = 1460
        Me.LBxx646.Text = ""
        Me.LBxx646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx645
        '
        Me.LBxx645.AutoSize = True
        Me.LBxx645.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx645.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx645.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx645.Location = New System.Drawing.Point(262, 2170)
        Me.LBxx645.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx645.Name = "LBxx645"
        Me.LBxx645.Size = New System.Drawing.Size(22, 20)
        Me.LBxx645.TabIndex = 1459
        Me.LBxx645.Text = ""
        Me.LBxx645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx644
        '
        Me.LBxx644.AutoSize = True
        Me.LBxx644.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx644.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx644.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx644.Location = New System.Drawing.Point(239, 2170)
        Me.LBxx644.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx644.Name = "LBxx644"
        Me.LBxx644.Size = New System.Drawing.Size(22, 20)
        Me.LBxx644.TabIndex = 1458
        Me.LBxx644.Text = ""
        Me.LBxx644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx643
        '
        Me.LBxx643.AutoSize = True
        Me.LBxx643.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx643.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx643.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx643.Location = New System.Drawing.Point(216, 2170)
        Me.LBxx643.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx643.Name = "LBxx643"
        Me.LBxx643.Size = New System.Drawing.Size(22, 20)
        Me.LBxx643.TabIndex = 1457
        Me.LBxx643.Text = ""
        Me.LBxx643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx642
        '
        Me.LBxx642.AutoSize = True
        Me.LBxx642.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx642.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx642.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx642.Location = New System.Drawing.Point(193, 2170)
        Me.LBxx642.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx642.Name = "LBxx642"
        Me.LBxx642.Size = New System.Drawing.Size(22, 20)
        Me.LBxx642.TabIndex = 1456
        Me.LBxx642.Text = ""
        Me.LBxx642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx641
        '
        Me.LBxx641.AutoSize = True
        Me.LBxx641.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx641.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx641.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx641.Location = New System.Drawing.Point(170, 2170)
        Me.LBxx641.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx641.Name = "LBxx641"
        Me.LBxx641.Size = New System.Drawing.Size(22, 20)
        Me.LBxx641.TabIndex = 1455
        Me.LBxx641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx640
        '
        Me.LBxx640.AutoSize = True
        Me.LBxx640.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx640.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx640.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx640.Location = New System.Drawing.Point(147, 2170)
        Me.LBxx640.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx640.Name = "LBxx640"
        Me.LBxx640.Size = New System.Drawing.Size(22, 20)
        Me.LBxx640.TabIndex = 1454
        Me.LBxx640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx639
        '
        Me.LBxx639.AutoSize = True
        Me.LBxx639.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx639.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx639.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx639.Location = New System.Drawing.Point(354, 3262)
        Me.LBxx639.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx639.Name = "LBxx639"
        Me.LBxx639.Size = New System.Drawing.Size(22, 20)
        Me.LBxx639.TabIndex = 1453
        Me.LBxx639.Text = ""
        Me.LBxx639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx638
        '
        Me.LBxx638.AutoSize = True
        Me.LBxx638.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx638.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx638.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx638.Location = New System.Drawing.Point(331, 3262)
        Me.LBxx638.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx638.Name = "LBxx638"
        Me.LBxx638.Size = New System.Drawing.Size(22, 20)
        Me.LBxx638.TabIndex = 1452
        Me.LBxx638.Text = ""
        Me.LBxx638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx637
        '
        Me.LBxx637.AutoSize = True
        Me.LBxx637.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx637.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx637.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx637.Location = New System.Drawing.Point(308, 3262)
        Me.LBxx637.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx637.Name = "LBxx637"
        Me.LBxx637.Size = New System.Drawing.Size(22, 20)
        Me.LBxx637.TabIndex = 1451
        Me.LBxx637.Text = ""
        Me.LBxx637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx636
        '
        Me.LBxx636.AutoSize = True
        Me.LBxx636.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx636.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx636.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx636.Location = New System.Drawing.Point(285, 3262)
        Me.LBxx636.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx636.Name = "LBxx636"
        Me.LBxx636.Size = New System.Drawing.Size(22, 20)
        Me.LBxx636.TabIndex = 1450
        Me.LBxx636.Text = ""
        Me.LBxx636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx635
        '
        Me.LBxx635.AutoSize = True
        Me.LBxx635.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx635.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx635.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx635.Location = New System.Drawing.Point(262, 3262)
        Me.LBxx635.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx635.Name = "LBxx635"
        Me.LBxx635.Size = New System.Drawing.Size(22, 20)
        Me.LBxx635.TabIndex = 1449
        Me.LBxx635.Text = ""
        Me.LBxx635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx634
        '
        Me.LBxx634.AutoSize = True
        Me.LBxx634.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx634.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx634.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx634.Location = New System.Drawing.Point(239, 3262)
        Me.LBxx634.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx634.Name = "LBxx634"
        Me.LBxx634.Size = New System.Drawing.Size(22, 20)
        Me.LBxx634.TabIndex = 1448
        Me.LBxx634.Text = ""
        Me.LBxx634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx633
        '
        Me.LBxx633.AutoSize = True
        Me.LBxx633.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx633.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx633.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx633.Location = New System.Drawing.Point(216, 3262)
        Me.LBxx633.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx633.Name = "LBxx633"
        Me.LBxx633.Size = New System.Drawing.Size(22, 20)
        Me.LBxx633.TabIndex = 1447
        Me.LBxx633.Text = ""
        Me.LBxx633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx632
        '
        Me.LBxx632.AutoSize = True
        Me.LBxx632.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx632.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx632.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx632.Location = New System.Drawing.Point(193, 3262)
        Me.LBxx632.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx632.Name = "LBxx632"
        Me.LBxx632.Size = New System.Drawing.Size(22, 20)
        Me.LBxx632.TabIndex = 1446
        Me.LBxx632.Text = ""
        Me.LBxx632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx631
        '
        Me.LBxx631.AutoSize = True
        Me.LBxx631.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx631.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx631.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx631.Location = New System.Drawing.Point(170, 3262)
        Me.LBxx631.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx631.Name = "LBxx631"
        Me.LBxx631.Size = New System.Drawing.Size(22, 20)
        Me.LBxx631.TabIndex = 1445
        Me.LBxx631.Text = ""
        Me.LBxx631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx630
        '
        Me.LBxx630.AutoSize = True
        Me.LBxx630.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx630.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx630.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx630.Location = New System.Drawing.Point(147, 3262)
        Me.LBxx630.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx630.Name = "LBxx630"
        Me.LBxx630.Size = New System.Drawing.Size(22, 20)
        Me.LBxx630.TabIndex = 1444
        Me.LBxx630.Text = ""
        Me.LBxx630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx629
        '
        Me.LBxx629.AutoSize = True
        Me.LBxx629.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx629.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx629.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx629.Location = New System.Drawing.Point(354, 3241)
        Me.LBxx629.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx629.Name = "LBxx629"
        Me.LBxx629.Size = New System.Drawing.Size(22, 20)
        Me.LBxx629.TabIndex = 1443
        Me.LBxx629.Text = ""
        Me.LBxx629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx628
        '
        Me.LBxx628.AutoSize = True
        Me.LBxx628.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx628.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx628.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx628.Location = New System.Drawing.Point(331, 3241)
        Me.LBxx628.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx628.Name = "LBxx628"
        Me.LBxx628.Size = New System.Drawing.Size(22, 20)
        Me.LBxx628.TabIndex = 1442
        Me.LBxx628.Text = ""
        Me.LBxx628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx627
        '
        Me.LBxx627.AutoSize = True
        Me.LBxx627.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx627.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx627.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx627.Location = New System.Drawing.Point(308, 3241)
        Me.LBxx627.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx627.Name = "LBxx627"
        Me.LBxx627.Size = New System.Drawing.Size(22, 20)
        Me.LBxx627.TabIndex = 1441
        Me.LBxx627.Text = ""
        Me.LBxx627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx626
        '
        Me.LBxx626.AutoSize = True
        Me.LBxx626.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx626.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx626.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx626.Location = New System.Drawing.Point(285, 3241)
        Me.LBxx626.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx626.Name = "LBxx626"
        Me.LBxx626.Size = New System.Drawing.Size(22, 20)
        Me.LBxx626.TabIndex = 1440
        Me.LBxx626.Text = ""
        Me.LBxx626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx625
        '
        Me.LBxx625.AutoSize = True
        Me.LBxx625.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx625.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx625.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx625.Location = New System.Drawing.Point(262, 3241)
        Me.LBxx625.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx625.Name = "LBxx625"
        Me.LBxx625.Size = New System.Drawing.Size(22, 20)
        Me.LBxx625.TabIndex = 1439
        Me.LBxx625.Text = ""
        Me.LBxx625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx624
        '
        Me.LBxx624.AutoSize = True
        Me.LBxx624.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx624.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx624.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx624.Location = New System.Drawing.Point(239, 3241)
        Me.LBxx624.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx624.Name = "LBxx624"
        Me.LBxx624.Size = New System.Drawing.Size(22, 20)
        Me.LBxx624.TabIndex = 1438
        Me.LBxx624.Text = ""
        Me.LBxx624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx623
        '
        Me.LBxx623.AutoSize = True
        Me.LBxx623.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx623.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx623.Location = New System.Drawing.Point(216, 3241)
        Me.LBxx623.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx623.Name = "LBxx623"
        Me.LBxx623.Size = New System.Drawing.Size(22, 20)
        Me.LBxx623.TabIndex = 1437
        Me.LBxx623.Text = ""
        Me.LBxx623.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx622
        '
        Me.LBxx622.AutoSize = True
        Me.LBxx622.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx622.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx622.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx622.Location = New System.Drawing.Point(193, 3241)
        Me.LBxx622.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx622.Name = "LBxx622"
        Me.LBxx622.Size = New System.Drawing.Size(22, 20)
        Me.LBxx622.TabIndex = 1436
        Me.LBxx622.Text = ""
        Me.LBxx622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx621
        '
        Me.LBxx621.AutoSize = True
        Me.LBxx621.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx621.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx621.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx621.Location = New System.Drawing.Point(170, 3241)
        Me.LBxx621.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx621.Name = "LBxx621"
        Me.LBxx621.Size = New System.Drawing.Size(22, 20)
        Me.LBxx621.TabIndex = 1435
        Me.LBxx621.Text = ""
        Me.LBxx621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx620
        '
        Me.LBxx620.AutoSize = True
        Me.LBxx620.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx620.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx620.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx620.Location = New System.Drawing.Point(147, 3241)
        Me.LBxx620.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx620.Name = "LBxx620"
        Me.LBxx620.Size = New System.Drawing.Size(22, 20)
        Me.LBxx620.TabIndex = 1434
        Me.LBxx620.Text = ""
        Me.LBxx620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx619
        '
        Me.LBxx619.AutoSize = True
        Me.LBxx619.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx619.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx619.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx619.Location = New System.Drawing.Point(354, 3220)
        Me.LBxx619.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx619.Name = "LBxx619"
        Me.LBxx619.Size = New System.Drawing.Size(22, 20)
        Me.LBxx619.TabIndex = 1433
        Me.LBxx619.Text = ""
        Me.LBxx619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx618
        '
        Me.LBxx618.AutoSize = True
        Me.LBxx618.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx618.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx618.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx618.Location = New System.Drawing.Point(331, 3220)
        Me.LBxx618.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx618.Name = "LBxx618"
        Me.LBxx618.Size = New System.Drawing.Size(22, 20)
        Me.LBxx618.TabIndex = 1432
        Me.LBxx618.Text = ""
        Me.LBxx618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx617
        '
        Me.LBxx617.AutoSize = True
        Me.LBxx617.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx617.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx617.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx617.Location = New System.Drawing.Point(308, 3220)
        Me.LBxx617.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx617.Name = "LBxx617"
        Me.LBxx617.Size = New System.Drawing.Size(22, 20)
        Me.LBxx617.TabIndex = 1431
        Me.LBxx617.Text = ""
        Me.LBxx617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx616
        '
        Me.LBxx616.AutoSize = True
        Me.LBxx616.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx616.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx616.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx616.Location = New System.Drawing.Point(285, 3220)
        Me.LBxx616.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx616.Name = "LBxx616"
        Me.LBxx616.Size = New System.Drawing.Size(22, 20)
        Me.LBxx616.TabIndex = 1430
        Me.LBxx616.Text = ""
        Me.LBxx616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx615
        '
        Me.LBxx615.AutoSize = True
        Me.LBxx615.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx615.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx615.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx615.Location = New System.Drawing.Point(262, 3220)
        Me.LBxx615.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx615.Name = "LBxx615"
        Me.LBxx615.Size = New System.Drawing.Size(22, 20)
        Me.LBxx615.TabIndex = 1429
        Me.LBxx615.Text = ""
        Me.LBxx615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx614
        '
        Me.LBxx614.AutoSize = True
        Me.LBxx614.BackColor = System.Drawing.Color.GreenYellow
        Me.LBxx614.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx614.Font = New System.Drawing.Font("Maya", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx614.Location = New System.Drawing.Point(239, 3220)
        Me.LBxx614.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx614.Name = "LBxx614"
        Me.LBxx614.Size = New System.Drawing.Size(22, 20)
        Me.LBxx614.TabIndex = 1428
        Me.LBxx614.Text = ""
    End Sub
End Class
