Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()
        '
        'LBxL413
        '
        LBxL413.Location = New System.Drawing.Point(213, 589)
        LBxL413.Margin = New System.Windows.Forms.Padding(0)
        LBxL413.Name = "LBxL413"
        LBxL413.Size = New System.Drawing.Size(22, 20)
        LBxL413.TabIndex = 633
        LBxL413.Text = "꩓"
        LBxL413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL412
        '
        LBxL412.AutoSize = True
        LBxL412.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL412.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL412.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL412.Location = New System.Drawing.Point(190, 589)
        LBxL412.Margin = New System.Windows.Forms.Padding(0)
        LBxL412.Name = "LBxL412"
        LBxL412.Size = New System.Drawing.Size(22, 20)
        LBxL412.TabIndex = 632
        LBxL412.Text = "꩒"
        LBxL412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL411
        '
        LBxL411.AutoSize = True
        LBxL411.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL411.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL411.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL411.Location = New System.Drawing.Point(167, 589)
        LBxL411.Margin = New System.Windows.Forms.Padding(0)
        LBxL411.Name = "LBxL411"
        LBxL411.Size = New System.Drawing.Size(22, 20)
        LBxL411.TabIndex = 631
        LBxL411.Text = "꩑"
        LBxL411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL410
        '
        LBxL410.AutoSize = True
        LBxL410.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        LBxL410.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL410.Font = New System.Drawing.Font("Noto Sans Cham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL410.Location = New System.Drawing.Point(144, 589)
        LBxL410.Margin = New System.Windows.Forms.Padding(0)
        LBxL410.Name = "LBxL410"
        LBxL410.Size = New System.Drawing.Size(22, 20)
        LBxL410.TabIndex = 630
        LBxL410.Text = "꩐"
        LBxL410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL459
        '
        LBxL459.AutoSize = True
        LBxL459.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL459.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL459.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL459.Location = New System.Drawing.Point(351, 400)
        LBxL459.Margin = New System.Windows.Forms.Padding(0)
        LBxL459.Name = "LBxL459"
        LBxL459.Size = New System.Drawing.Size(22, 20)
        LBxL459.TabIndex = 628
        LBxL459.Text = "꤉"
        LBxL459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL458
        '
        LBxL458.AutoSize = True
        LBxL458.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL458.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL458.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL458.Location = New System.Drawing.Point(328, 400)
        LBxL458.Margin = New System.Windows.Forms.Padding(0)
        LBxL458.Name = "LBxL458"
        LBxL458.Size = New System.Drawing.Size(22, 20)
        LBxL458.TabIndex = 627
        LBxL458.Text = "꤈"
        LBxL458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL457
        '
        LBxL457.AutoSize = True
        LBxL457.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL457.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL457.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL457.Location = New System.Drawing.Point(305, 400)
        LBxL457.Margin = New System.Windows.Forms.Padding(0)
        LBxL457.Name = "LBxL457"
        LBxL457.Size = New System.Drawing.Size(22, 20)
        LBxL457.TabIndex = 626
        LBxL457.Text = "꤇"
        LBxL457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL456
        '
        LBxL456.AutoSize = True
        LBxL456.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL456.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL456.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL456.Location = New System.Drawing.Point(282, 400)
        LBxL456.Margin = New System.Windows.Forms.Padding(0)
        LBxL456.Name = "LBxL456"
        LBxL456.Size = New System.Drawing.Size(22, 20)
        LBxL456.TabIndex = 625
        LBxL456.Text = "꤆"
        LBxL456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL455
        '
        LBxL455.AutoSize = True
        LBxL455.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL455.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL455.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL455.Location = New System.Drawing.Point(259, 400)
        LBxL455.Margin = New System.Windows.Forms.Padding(0)
        LBxL455.Name = "LBxL455"
        LBxL455.Size = New System.Drawing.Size(22, 20)
        LBxL455.TabIndex = 624
        LBxL455.Text = "꤅"
        LBxL455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL454
        '
        LBxL454.AutoSize = True
        LBxL454.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL454.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL454.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL454.Location = New System.Drawing.Point(236, 400)
        LBxL454.Margin = New System.Windows.Forms.Padding(0)
        LBxL454.Name = "LBxL454"
        LBxL454.Size = New System.Drawing.Size(22, 20)
        LBxL454.TabIndex = 623
        LBxL454.Text = "꤄"
        LBxL454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL453
        '
        LBxL453.AutoSize = True
        LBxL453.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL453.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL453.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL453.Location = New System.Drawing.Point(213, 400)
        LBxL453.Margin = New System.Windows.Forms.Padding(0)
        LBxL453.Name = "LBxL453"
        LBxL453.Size = New System.Drawing.Size(22, 20)
        LBxL453.TabIndex = 622
        LBxL453.Text = "꤃"
        LBxL453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL452
        '
        LBxL452.AutoSize = True
        LBxL452.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL452.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL452.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL452.Location = New System.Drawing.Point(190, 400)
        LBxL452.Margin = New System.Windows.Forms.Padding(0)
        LBxL452.Name = "LBxL452"
        LBxL452.Size = New System.Drawing.Size(22, 20)
        LBxL452.TabIndex = 621
        LBxL452.Text = "꤂"
        LBxL452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL451
        '
        LBxL451.AutoSize = True
        LBxL451.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL451.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL451.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL451.Location = New System.Drawing.Point(167, 400)
        LBxL451.Margin = New System.Windows.Forms.Padding(0)
        LBxL451.Name = "LBxL451"
        LBxL451.Size = New System.Drawing.Size(22, 20)
        LBxL451.TabIndex = 620
        LBxL451.Text = "꤁"
        LBxL451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL450
        '
        LBxL450.AutoSize = True
        LBxL450.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
        LBxL450.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL450.Font = New System.Drawing.Font("Noto Sans Kayah Li", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL450.Location = New System.Drawing.Point(144, 400)
        LBxL450.Margin = New System.Windows.Forms.Padding(0)
        LBxL450.Name = "LBxL450"
        LBxL450.Size = New System.Drawing.Size(22, 20)
        LBxL450.TabIndex = 619
        LBxL450.Text = "꤀"
        LBxL450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL489
        '
        LBxL489.AutoSize = True
        LBxL489.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL489.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL489.Location = New System.Drawing.Point(351, 883)
        LBxL489.Margin = New System.Windows.Forms.Padding(0)
        LBxL489.Name = "LBxL489"
        LBxL489.Size = New System.Drawing.Size(22, 20)
        LBxL489.TabIndex = 617
        LBxL489.Text = "９"
        LBxL489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL488
        '
        LBxL488.AutoSize = True
        LBxL488.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL488.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL488.Location = New System.Drawing.Point(328, 883)
        LBxL488.Margin = New System.Windows.Forms.Padding(0)
        LBxL488.Name = "LBxL488"
        LBxL488.Size = New System.Drawing.Size(22, 20)
        LBxL488.TabIndex = 616
        LBxL488.Text = "８"
        LBxL488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL487
        '
        LBxL487.AutoSize = True
        LBxL487.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL487.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL487.Location = New System.Drawing.Point(305, 883)
        LBxL487.Margin = New System.Windows.Forms.Padding(0)
        LBxL487.Name = "LBxL487"
        LBxL487.Size = New System.Drawing.Size(22, 20)
        LBxL487.TabIndex = 615
        LBxL487.Text = "７"
        LBxL487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL486
        '
        LBxL486.AutoSize = True
        LBxL486.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL486.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL486.Location = New System.Drawing.Point(282, 883)
        LBxL486.Margin = New System.Windows.Forms.Padding(0)
        LBxL486.Name = "LBxL486"
        LBxL486.Size = New System.Drawing.Size(22, 20)
        LBxL486.TabIndex = 614
        LBxL486.Text = "６"
        LBxL486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL485
        '
        LBxL485.AutoSize = True
        LBxL485.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL485.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL485.Location = New System.Drawing.Point(259, 883)
        LBxL485.Margin = New System.Windows.Forms.Padding(0)
        LBxL485.Name = "LBxL485"
        LBxL485.Size = New System.Drawing.Size(22, 20)
        LBxL485.TabIndex = 613
        LBxL485.Text = "５"
        LBxL485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL484
        '
        LBxL484.AutoSize = True
        LBxL484.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL484.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL484.Location = New System.Drawing.Point(236, 883)
        LBxL484.Margin = New System.Windows.Forms.Padding(0)
        LBxL484.Name = "LBxL484"
        LBxL484.Size = New System.Drawing.Size(22, 20)
        LBxL484.TabIndex = 612
        LBxL484.Text = "４"
        LBxL484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL483
        '
        LBxL483.AutoSize = True
        LBxL483.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL483.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL483.Location = New System.Drawing.Point(213, 883)
        LBxL483.Margin = New System.Windows.Forms.Padding(0)
        LBxL483.Name = "LBxL483"
        LBxL483.Size = New System.Drawing.Size(22, 20)
        LBxL483.TabIndex = 611
        LBxL483.Text = "３"
        LBxL483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL482
        '
        LBxL482.AutoSize = True
        LBxL482.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL482.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL482.Location = New System.Drawing.Point(190, 883)
        LBxL482.Margin = New System.Windows.Forms.Padding(0)
        LBxL482.Name = "LBxL482"
        LBxL482.Size = New System.Drawing.Size(22, 20)
        LBxL482.TabIndex = 610
        LBxL482.Text = "２"
        LBxL482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL481
        '
        LBxL481.AutoSize = True
        LBxL481.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL481.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        LBxL481.Location = New System.Drawing.Point(167, 883)
        LBxL481.Margin = New System.Windows.Forms.Padding(0)
        LBxL481.Name = "LBxL481"
        LBxL481.Size = New System.Drawing.Size(22, 20)
        LBxL481.TabIndex = 609
        LBxL481.Text = "１"
        LBxL481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL480
        '
        LBxL480.AutoSize = True
        LBxL480.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL480.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        LBxL480.Location = New System.Drawing.Point(144, 883)
        LBxL480.Margin = New System.Windows.Forms.Padding(0)
        LBxL480.Name = "LBxL480"
        LBxL480.Size = New System.Drawing.Size(22, 20)
        LBxL480.TabIndex = 608
        LBxL480.Text = "０"
        LBxL480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL399
        '
        LBxL399.AutoSize = True
        LBxL399.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL399.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL399.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL399.Location = New System.Drawing.Point(351, 232)
        LBxL399.Margin = New System.Windows.Forms.Padding(0)
        LBxL399.Name = "LBxL399"
        LBxL399.Size = New System.Drawing.Size(22, 20)
        LBxL399.TabIndex = 606
        LBxL399.Text = "᱙"
        LBxL399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL398
        '
        LBxL398.AutoSize = True
        LBxL398.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL398.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL398.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL398.Location = New System.Drawing.Point(328, 232)
        LBxL398.Margin = New System.Windows.Forms.Padding(0)
        LBxL398.Name = "LBxL398"
        LBxL398.Size = New System.Drawing.Size(22, 20)
        LBxL398.TabIndex = 605
        LBxL398.Text = "᱘"
        LBxL398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL397
        '
        LBxL397.AutoSize = True
        LBxL397.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL397.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL397.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL397.Location = New System.Drawing.Point(305, 232)
        LBxL397.Margin = New System.Windows.Forms.Padding(0)
        LBxL397.Name = "LBxL397"
        LBxL397.Size = New System.Drawing.Size(22, 20)
        LBxL397.TabIndex = 604
        LBxL397.Text = "᱗"
        LBxL397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL396
        '
        LBxL396.AutoSize = True
        LBxL396.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL396.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL396.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL396.Location = New System.Drawing.Point(282, 232)
        LBxL396.Margin = New System.Windows.Forms.Padding(0)
        LBxL396.Name = "LBxL396"
        LBxL396.Size = New System.Drawing.Size(22, 20)
        LBxL396.TabIndex = 603
        LBxL396.Text = "᱖"
        LBxL396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL395
        '
        LBxL395.AutoSize = True
        LBxL395.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL395.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL395.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL395.Location = New System.Drawing.Point(259, 232)
        LBxL395.Margin = New System.Windows.Forms.Padding(0)
        LBxL395.Name = "LBxL395"
        LBxL395.Size = New System.Drawing.Size(22, 20)
        LBxL395.TabIndex = 602
        LBxL395.Text = "᱕"
        LBxL395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL394
        '
        LBxL394.AutoSize = True
        LBxL394.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL394.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL394.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL394.Location = New System.Drawing.Point(236, 232)
        LBxL394.Margin = New System.Windows.Forms.Padding(0)
        LBxL394.Name = "LBxL394"
        LBxL394.Size = New System.Drawing.Size(22, 20)
        LBxL394.TabIndex = 601
        LBxL394.Text = "᱔"
        LBxL394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL393
        '
        LBxL393.AutoSize = True
        LBxL393.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL393.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL393.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL393.Location = New System.Drawing.Point(213, 232)
        LBxL393.Margin = New System.Windows.Forms.Padding(0)
        LBxL393.Name = "LBxL393"
        LBxL393.Size = New System.Drawing.Size(22, 20)
        LBxL393.TabIndex = 600
        LBxL393.Text = "᱓"
        LBxL393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL392
        '
        LBxL392.AutoSize = True
        LBxL392.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL392.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL392.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL392.Location = New System.Drawing.Point(190, 232)
        LBxL392.Margin = New System.Windows.Forms.Padding(0)
        LBxL392.Name = "LBxL392"
        LBxL392.Size = New System.Drawing.Size(22, 20)
        LBxL392.TabIndex = 599
        LBxL392.Text = "᱒"
        LBxL392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL391
        '
        LBxL391.AutoSize = True
        LBxL391.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL391.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL391.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL391.Location = New System.Drawing.Point(167, 232)
        LBxL391.Margin = New System.Windows.Forms.Padding(0)
        LBxL391.Name = "LBxL391"
        LBxL391.Size = New System.Drawing.Size(22, 20)
        LBxL391.TabIndex = 598
        LBxL391.Text = "᱑"
        LBxL391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL390
        '
        LBxL390.AutoSize = True
        LBxL390.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        LBxL390.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL390.Font = New System.Drawing.Font("Noto Sans Ol Chiki", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL390.Location = New System.Drawing.Point(144, 232)
        LBxL390.Margin = New System.Windows.Forms.Padding(0)
        LBxL390.Name = "LBxL390"
        LBxL390.Size = New System.Drawing.Size(22, 20)
        LBxL390.TabIndex = 597
        LBxL390.Text = "᱐"
        LBxL390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL389
        '
        LBxL389.AutoSize = True
        LBxL389.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL389.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL389.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL389.Location = New System.Drawing.Point(351, 190)
        LBxL389.Margin = New System.Windows.Forms.Padding(0)
        LBxL389.Name = "LBxL389"
        LBxL389.Size = New System.Drawing.Size(22, 20)
        LBxL389.TabIndex = 595
        LBxL389.Text = "꣙"
        LBxL389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL388
        '
        LBxL388.AutoSize = True
        LBxL388.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL388.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL388.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL388.Location = New System.Drawing.Point(328, 190)
        LBxL388.Margin = New System.Windows.Forms.Padding(0)
        LBxL388.Name = "LBxL388"
        LBxL388.Size = New System.Drawing.Size(22, 20)
        LBxL388.TabIndex = 594
        LBxL388.Text = "꣘"
        LBxL388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL387
        '
        LBxL387.AutoSize = True
        LBxL387.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL387.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL387.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL387.Location = New System.Drawing.Point(305, 190)
        LBxL387.Margin = New System.Windows.Forms.Padding(0)
        LBxL387.Name = "LBxL387"
        LBxL387.Size = New System.Drawing.Size(22, 20)
        LBxL387.TabIndex = 593
        LBxL387.Text = "꣗"
        LBxL387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL386
        '
        LBxL386.AutoSize = True
        LBxL386.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL386.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL386.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL386.Location = New System.Drawing.Point(282, 190)
        LBxL386.Margin = New System.Windows.Forms.Padding(0)
        LBxL386.Name = "LBxL386"
        LBxL386.Size = New System.Drawing.Size(22, 20)
        LBxL386.TabIndex = 592
        LBxL386.Text = "꣖"
        LBxL386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL385
        '
        LBxL385.AutoSize = True
        LBxL385.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL385.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL385.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL385.Location = New System.Drawing.Point(259, 190)
        LBxL385.Margin = New System.Windows.Forms.Padding(0)
        LBxL385.Name = "LBxL385"
        LBxL385.Size = New System.Drawing.Size(22, 20)
        LBxL385.TabIndex = 591
        LBxL385.Text = "꣕"
        LBxL385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL384
        '
        LBxL384.AutoSize = True
        LBxL384.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL384.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL384.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL384.Location = New System.Drawing.Point(236, 190)
        LBxL384.Margin = New System.Windows.Forms.Padding(0)
        LBxL384.Name = "LBxL384"
        LBxL384.Size = New System.Drawing.Size(22, 20)
        LBxL384.TabIndex = 590
        LBxL384.Text = "꣔"
        LBxL384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL383
        '
        LBxL383.AutoSize = True
        LBxL383.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL383.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL383.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL383.Location = New System.Drawing.Point(213, 190)
        LBxL383.Margin = New System.Windows.Forms.Padding(0)
        LBxL383.Name = "LBxL383"
        LBxL383.Size = New System.Drawing.Size(22, 20)
        LBxL383.TabIndex = 589
        LBxL383.Text = "꣓"
        LBxL383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL382
        '
        LBxL382.AutoSize = True
        LBxL382.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL382.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL382.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL382.Location = New System.Drawing.Point(190, 190)
        LBxL382.Margin = New System.Windows.Forms.Padding(0)
        LBxL382.Name = "LBxL382"
        LBxL382.Size = New System.Drawing.Size(22, 20)
        LBxL382.TabIndex = 588
        LBxL382.Text = "꣒"
        LBxL382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL381
        '
        LBxL381.AutoSize = True
        LBxL381.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL381.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL381.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL381.Location = New System.Drawing.Point(167, 190)
        LBxL381.Margin = New System.Windows.Forms.Padding(0)
        LBxL381.Name = "LBxL381"
        LBxL381.Size = New System.Drawing.Size(22, 20)
        LBxL381.TabIndex = 587
        LBxL381.Text = "꣑"
        LBxL381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL380
        '
        LBxL380.AutoSize = True
        LBxL380.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        LBxL380.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL380.Font = New System.Drawing.Font("Noto Sans Saurashtra", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL380.Location = New System.Drawing.Point(144, 190)
        LBxL380.Margin = New System.Windows.Forms.Padding(0)
        LBxL380.Name = "LBxL380"
        LBxL380.Size = New System.Drawing.Size(22, 20)
        LBxL380.TabIndex = 586
        LBxL380.Text = "꣐"
        LBxL380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL469
        '
        LBxL469.AutoSize = True
        LBxL469.BackColor = System.Drawing.Color.PeachPuff
        LBxL469.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL469.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL469.Location = New System.Drawing.Point(351, 715)
        LBxL469.Margin = New System.Windows.Forms.Padding(0)
        LBxL469.Name = "LBxL469"
        LBxL469.Size = New System.Drawing.Size(22, 20)
        LBxL469.TabIndex = 584
        LBxL469.Text = "꧙"
        LBxL469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL468
        '
        LBxL468.AutoSize = True
        LBxL468.BackColor = System.Drawing.Color.PeachPuff
        LBxL468.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL468.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL468.Location = New System.Drawing.Point(328, 715)
        LBxL468.Margin = New System.Windows.Forms.Padding(0)
        LBxL468.Name = "LBxL468"
        LBxL468.Size = New System.Drawing.Size(22, 20)
        LBxL468.TabIndex = 583
        LBxL468.Text = "꧘"
        LBxL468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL467
        '
        LBxL467.AutoSize = True
        LBxL467.BackColor = System.Drawing.Color.PeachPuff
        LBxL467.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL467.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL467.Location = New System.Drawing.Point(305, 715)
        LBxL467.Margin = New System.Windows.Forms.Padding(0)
        LBxL467.Name = "LBxL467"
        LBxL467.Size = New System.Drawing.Size(22, 20)
        LBxL467.TabIndex = 582
        LBxL467.Text = "꧗"
        LBxL467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL466
        '
        LBxL466.AutoSize = True
        LBxL466.BackColor = System.Drawing.Color.PeachPuff
        LBxL466.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL466.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL466.Location = New System.Drawing.Point(282, 715)
        LBxL466.Margin = New System.Windows.Forms.Padding(0)
        LBxL466.Name = "LBxL466"
        LBxL466.Size = New System.Drawing.Size(22, 20)
        LBxL466.TabIndex = 581
        LBxL466.Text = "꧖"
        LBxL466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL465
        '
        LBxL465.AutoSize = True
        LBxL465.BackColor = System.Drawing.Color.PeachPuff
        LBxL465.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL465.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL465.Location = New System.Drawing.Point(259, 715)
        LBxL465.Margin = New System.Windows.Forms.Padding(0)
        LBxL465.Name = "LBxL465"
        LBxL465.Size = New System.Drawing.Size(22, 20)
        LBxL465.TabIndex = 580
        LBxL465.Text = "꧕"
        LBxL465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL464
        '
        LBxL464.AutoSize = True
        LBxL464.BackColor = System.Drawing.Color.PeachPuff
        LBxL464.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL464.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL464.Location = New System.Drawing.Point(236, 715)
        LBxL464.Margin = New System.Windows.Forms.Padding(0)
        LBxL464.Name = "LBxL464"
        LBxL464.Size = New System.Drawing.Size(22, 20)
        LBxL464.TabIndex = 579
        LBxL464.Text = "꧔"
        LBxL464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL463
        '
        LBxL463.AutoSize = True
        LBxL463.BackColor = System.Drawing.Color.PeachPuff
        LBxL463.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL463.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL463.Location = New System.Drawing.Point(213, 715)
        LBxL463.Margin = New System.Windows.Forms.Padding(0)
        LBxL463.Name = "LBxL463"
        LBxL463.Size = New System.Drawing.Size(22, 20)
        LBxL463.TabIndex = 578
        LBxL463.Text = "꧓"
        LBxL463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL462
        '
        LBxL462.AutoSize = True
        LBxL462.BackColor = System.Drawing.Color.PeachPuff
        LBxL462.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL462.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL462.Location = New System.Drawing.Point(190, 715)
        LBxL462.Margin = New System.Windows.Forms.Padding(0)
        LBxL462.Name = "LBxL462"
        LBxL462.Size = New System.Drawing.Size(22, 20)
        LBxL462.TabIndex = 577
        LBxL462.Text = "꧒"
        LBxL462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL461
        '
        LBxL461.AutoSize = True
        LBxL461.BackColor = System.Drawing.Color.PeachPuff
        LBxL461.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL461.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL461.Location = New System.Drawing.Point(167, 715)
        LBxL461.Margin = New System.Windows.Forms.Padding(0)
        LBxL461.Name = "LBxL461"
        LBxL461.Size = New System.Drawing.Size(22, 20)
        LBxL461.TabIndex = 576
        LBxL461.Text = "꧑"
        LBxL461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL460
        '
        LBxL460.AutoSize = True
        LBxL460.BackColor = System.Drawing.Color.PeachPuff
        LBxL460.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL460.Font = New System.Drawing.Font("Noto Sans Javanese", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL460.Location = New System.Drawing.Point(144, 715)
        LBxL460.Margin = New System.Windows.Forms.Padding(0)
        LBxL460.Name = "LBxL460"
        LBxL460.Size = New System.Drawing.Size(22, 20)
        LBxL460.TabIndex = 575
        LBxL460.Text = "꧐"
        LBxL460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL449
        '
        LBxL449.AutoSize = True
        LBxL449.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL449.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL449.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL449.Location = New System.Drawing.Point(351, 421)
        LBxL449.Margin = New System.Windows.Forms.Padding(0)
        LBxL449.Name = "LBxL449"
        LBxL449.Size = New System.Drawing.Size(22, 20)
        LBxL449.TabIndex = 573
        LBxL449.Text = "႙"
        LBxL449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL448
        '
        LBxL448.AutoSize = True
        LBxL448.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL448.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL448.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL448.Location = New System.Drawing.Point(328, 421)
        LBxL448.Margin = New System.Windows.Forms.Padding(0)
        LBxL448.Name = "LBxL448"
        LBxL448.Size = New System.Drawing.Size(22, 20)
        LBxL448.TabIndex = 572
        LBxL448.Text = "႘"
        LBxL448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL447
        '
        LBxL447.AutoSize = True
        LBxL447.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL447.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL447.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL447.Location = New System.Drawing.Point(305, 421)
        LBxL447.Margin = New System.Windows.Forms.Padding(0)
        LBxL447.Name = "LBxL447"
        LBxL447.Size = New System.Drawing.Size(22, 20)
        LBxL447.TabIndex = 571
        LBxL447.Text = "႗"
        LBxL447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL446
        '
        LBxL446.AutoSize = True
        LBxL446.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL446.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL446.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL446.Location = New System.Drawing.Point(282, 421)
        LBxL446.Margin = New System.Windows.Forms.Padding(0)
        LBxL446.Name = "LBxL446"
        LBxL446.Size = New System.Drawing.Size(22, 20)
        LBxL446.TabIndex = 570
        LBxL446.Text = "႖"
        LBxL446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL445
        '
        LBxL445.AutoSize = True
        LBxL445.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL445.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL445.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL445.Location = New System.Drawing.Point(259, 421)
        LBxL445.Margin = New System.Windows.Forms.Padding(0)
        LBxL445.Name = "LBxL445"
        LBxL445.Size = New System.Drawing.Size(22, 20)
        LBxL445.TabIndex = 569
        LBxL445.Text = "႕"
        LBxL445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL444
        '
        LBxL444.AutoSize = True
        LBxL444.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL444.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL444.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL444.Location = New System.Drawing.Point(236, 421)
        LBxL444.Margin = New System.Windows.Forms.Padding(0)
        LBxL444.Name = "LBxL444"
        LBxL444.Size = New System.Drawing.Size(22, 20)
        LBxL444.TabIndex = 568
        LBxL444.Text = "႔"
        LBxL444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL443
        '
        LBxL443.AutoSize = True
        LBxL443.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL443.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL443.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL443.Location = New System.Drawing.Point(213, 421)
        LBxL443.Margin = New System.Windows.Forms.Padding(0)
        LBxL443.Name = "LBxL443"
        LBxL443.Size = New System.Drawing.Size(22, 20)
        LBxL443.TabIndex = 567
        LBxL443.Text = "႓"
        LBxL443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL442
        '
        LBxL442.AutoSize = True
        LBxL442.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL442.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL442.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL442.Location = New System.Drawing.Point(190, 421)
        LBxL442.Margin = New System.Windows.Forms.Padding(0)
        LBxL442.Name = "LBxL442"
        LBxL442.Size = New System.Drawing.Size(22, 20)
        LBxL442.TabIndex = 566
        LBxL442.Text = "႒"
        LBxL442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL441
        '
        LBxL441.AutoSize = True
        LBxL441.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL441.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL441.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL441.Location = New System.Drawing.Point(167, 421)
        LBxL441.Margin = New System.Windows.Forms.Padding(0)
        LBxL441.Name = "LBxL441"
        LBxL441.Size = New System.Drawing.Size(22, 20)
        LBxL441.TabIndex = 565
        LBxL441.Text = "႑"
        LBxL441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL440
        '
        LBxL440.AutoSize = True
        LBxL440.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
        LBxL440.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL440.Font = New System.Drawing.Font("Noto Sans Myanmar", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL440.Location = New System.Drawing.Point(144, 421)
        LBxL440.Margin = New System.Windows.Forms.Padding(0)
        LBxL440.Name = "LBxL440"
        LBxL440.Size = New System.Drawing.Size(22, 20)
        LBxL440.TabIndex = 564
        LBxL440.Text = "႐"
        LBxL440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL429
        '
        LBxL429.AutoSize = True
        LBxL429.BackColor = System.Drawing.Color.Gainsboro
        LBxL429.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL429.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL429.Location = New System.Drawing.Point(351, 505)
        LBxL429.Margin = New System.Windows.Forms.Padding(0)
        LBxL429.Name = "LBxL429"
        LBxL429.Size = New System.Drawing.Size(22, 20)
        LBxL429.TabIndex = 562
        LBxL429.Text = "᪙"
        LBxL429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL428
        '
        LBxL428.AutoSize = True
        LBxL428.BackColor = System.Drawing.Color.Gainsboro
        LBxL428.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL428.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBxL428.Location = New System.Drawing.Point(328, 505)
        LBxL428.Margin = New System.Windows.Forms.Padding(0)
        LBxL428.Name = "LBxL428"
        LBxL428.Size = New System.Drawing.Size(22, 20)
        LBxL428.TabIndex = 561
        LBxL428.Text = "᪘"
        LBxL428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL427
        '
        LBxL427.AutoSize = True
        LBxL427.BackColor = System.Drawing.Color.Gainsboro
        LBxL427.Dock = System.Windows.Forms.DockStyle.Fill
        LBxL427.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
    End Class
