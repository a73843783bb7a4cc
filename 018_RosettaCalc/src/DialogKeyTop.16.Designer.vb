Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'LBxx547
        '
        Me.LBxx547.Location = New System.Drawing.Point(308, 3283)
        Me.LBxx547.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx547.Name = "LBxx547"
        Me.LBxx547.Size = New System.Drawing.Size(22, 20)
        Me.LBxx547.TabIndex = 1361
        Me.LBxx547.Text = "𐌠𐌠𐌡"
        Me.LBxx547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx546
        '
        Me.LBxx546.AutoSize = True
        Me.LBxx546.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx546.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx546.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx546.Location = New System.Drawing.Point(285, 3283)
        Me.LBxx546.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx546.Name = "LBxx546"
        Me.LBxx546.Size = New System.Drawing.Size(22, 20)
        Me.LBxx546.TabIndex = 1360
        Me.LBxx546.Text = "𐌠𐌡"
        Me.LBxx546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx545
        '
        Me.LBxx545.AutoSize = True
        Me.LBxx545.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx545.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx545.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx545.Location = New System.Drawing.Point(262, 3283)
        Me.LBxx545.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx545.Name = "LBxx545"
        Me.LBxx545.Size = New System.Drawing.Size(22, 20)
        Me.LBxx545.TabIndex = 1359
        Me.LBxx545.Text = "𐌡"
        Me.LBxx545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx544
        '
        Me.LBxx544.AutoSize = True
        Me.LBxx544.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx544.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx544.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx544.Location = New System.Drawing.Point(239, 3283)
        Me.LBxx544.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx544.Name = "LBxx544"
        Me.LBxx544.Size = New System.Drawing.Size(22, 20)
        Me.LBxx544.TabIndex = 1358
        Me.LBxx544.Text = "𐌠𐌠𐌠𐌠"
        Me.LBxx544.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx543
        '
        Me.LBxx543.AutoSize = True
        Me.LBxx543.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx543.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx543.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx543.Location = New System.Drawing.Point(216, 3283)
        Me.LBxx543.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx543.Name = "LBxx543"
        Me.LBxx543.Size = New System.Drawing.Size(22, 20)
        Me.LBxx543.TabIndex = 1357
        Me.LBxx543.Text = "𐌠𐌠𐌠"
        Me.LBxx543.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx542
        '
        Me.LBxx542.AutoSize = True
        Me.LBxx542.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx542.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx542.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx542.Location = New System.Drawing.Point(193, 3283)
        Me.LBxx542.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx542.Name = "LBxx542"
        Me.LBxx542.Size = New System.Drawing.Size(22, 20)
        Me.LBxx542.TabIndex = 1356
        Me.LBxx542.Text = "𐌠𐌠"
        Me.LBxx542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx541
        '
        Me.LBxx541.AutoSize = True
        Me.LBxx541.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx541.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx541.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx541.Location = New System.Drawing.Point(170, 3283)
        Me.LBxx541.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx541.Name = "LBxx541"
        Me.LBxx541.Size = New System.Drawing.Size(22, 20)
        Me.LBxx541.TabIndex = 1355
        Me.LBxx541.Text = "𐌠"
        Me.LBxx541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx540
        '
        Me.LBxx540.AutoSize = True
        Me.LBxx540.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx540.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx540.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx540.Location = New System.Drawing.Point(147, 3283)
        Me.LBxx540.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx540.Name = "LBxx540"
        Me.LBxx540.Size = New System.Drawing.Size(22, 20)
        Me.LBxx540.TabIndex = 1354
        Me.LBxx540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx539
        '
        Me.LBxx539.AutoSize = True
        Me.LBxx539.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx539.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx539.Font = New System.Drawing.Font("Quivira", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx539.Location = New System.Drawing.Point(354, 2401)
        Me.LBxx539.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx539.Name = "LBxx539"
        Me.LBxx539.Size = New System.Drawing.Size(22, 20)
        Me.LBxx539.TabIndex = 1353
        Me.LBxx539.Text = "𐡚𐡚𐡚"
        Me.LBxx539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx538
        '
        Me.LBxx538.AutoSize = True
        Me.LBxx538.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx538.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx538.Font = New System.Drawing.Font("Quivira", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx538.Location = New System.Drawing.Point(331, 2401)
        Me.LBxx538.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx538.Name = "LBxx538"
        Me.LBxx538.Size = New System.Drawing.Size(22, 20)
        Me.LBxx538.TabIndex = 1352
        Me.LBxx538.Text = "𐡙𐡚𐡚"
        Me.LBxx538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx537
        '
        Me.LBxx537.AutoSize = True
        Me.LBxx537.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx537.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx537.Font = New System.Drawing.Font("Quivira", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx537.Location = New System.Drawing.Point(308, 2401)
        Me.LBxx537.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx537.Name = "LBxx537"
        Me.LBxx537.Size = New System.Drawing.Size(22, 20)
        Me.LBxx537.TabIndex = 1351
        Me.LBxx537.Text = "𐡘𐡚𐡚"
        Me.LBxx537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx536
        '
        Me.LBxx536.AutoSize = True
        Me.LBxx536.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx536.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx536.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx536.Location = New System.Drawing.Point(285, 2401)
        Me.LBxx536.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx536.Name = "LBxx536"
        Me.LBxx536.Size = New System.Drawing.Size(22, 20)
        Me.LBxx536.TabIndex = 1350
        Me.LBxx536.Text = "𐡚𐡚"
        Me.LBxx536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx535
        '
        Me.LBxx535.AutoSize = True
        Me.LBxx535.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx535.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx535.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx535.Location = New System.Drawing.Point(262, 2401)
        Me.LBxx535.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx535.Name = "LBxx535"
        Me.LBxx535.Size = New System.Drawing.Size(22, 20)
        Me.LBxx535.TabIndex = 1349
        Me.LBxx535.Text = "𐡙𐡚"
        Me.LBxx535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx534
        '
        Me.LBxx534.AutoSize = True
        Me.LBxx534.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx534.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx534.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx534.Location = New System.Drawing.Point(239, 2401)
        Me.LBxx534.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx534.Name = "LBxx534"
        Me.LBxx534.Size = New System.Drawing.Size(22, 20)
        Me.LBxx534.TabIndex = 1348
        Me.LBxx534.Text = "𐡘𐡚"
        Me.LBxx534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx533
        '
        Me.LBxx533.AutoSize = True
        Me.LBxx533.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx533.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx533.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx533.Location = New System.Drawing.Point(216, 2401)
        Me.LBxx533.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx533.Name = "LBxx533"
        Me.LBxx533.Size = New System.Drawing.Size(22, 20)
        Me.LBxx533.TabIndex = 1347
        Me.LBxx533.Text = "𐡚"
        Me.LBxx533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx532
        '
        Me.LBxx532.AutoSize = True
        Me.LBxx532.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx532.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx532.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx532.Location = New System.Drawing.Point(193, 2401)
        Me.LBxx532.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx532.Name = "LBxx532"
        Me.LBxx532.Size = New System.Drawing.Size(22, 20)
        Me.LBxx532.TabIndex = 1346
        Me.LBxx532.Text = "𐡙"
        Me.LBxx532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx531
        '
        Me.LBxx531.AutoSize = True
        Me.LBxx531.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx531.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx531.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx531.Location = New System.Drawing.Point(170, 2401)
        Me.LBxx531.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx531.Name = "LBxx531"
        Me.LBxx531.Size = New System.Drawing.Size(22, 20)
        Me.LBxx531.TabIndex = 1345
        Me.LBxx531.Text = "𐡘"
        Me.LBxx531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx530
        '
        Me.LBxx530.AutoSize = True
        Me.LBxx530.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx530.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx530.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx530.Location = New System.Drawing.Point(147, 2401)
        Me.LBxx530.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx530.Name = "LBxx530"
        Me.LBxx530.Size = New System.Drawing.Size(22, 20)
        Me.LBxx530.TabIndex = 1344
        Me.LBxx530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx529
        '
        Me.LBxx529.AutoSize = True
        Me.LBxx529.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx529.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx529.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx529.Location = New System.Drawing.Point(354, 2380)
        Me.LBxx529.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx529.Name = "LBxx529"
        Me.LBxx529.Size = New System.Drawing.Size(22, 20)
        Me.LBxx529.TabIndex = 1343
        Me.LBxx529.Text = "𐤛𐤛𐤛"
        Me.LBxx529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx528
        '
        Me.LBxx528.AutoSize = True
        Me.LBxx528.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx528.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx528.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx528.Location = New System.Drawing.Point(331, 2380)
        Me.LBxx528.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx528.Name = "LBxx528"
        Me.LBxx528.Size = New System.Drawing.Size(22, 20)
        Me.LBxx528.TabIndex = 1342
        Me.LBxx528.Text = "𐤚𐤛𐤛"
        Me.LBxx528.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx527
        '
        Me.LBxx527.AutoSize = True
        Me.LBxx527.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx527.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx527.Font = New System.Drawing.Font("Quivira", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx527.Location = New System.Drawing.Point(308, 2380)
        Me.LBxx527.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx527.Name = "LBxx527"
        Me.LBxx527.Size = New System.Drawing.Size(22, 20)
        Me.LBxx527.TabIndex = 1341
        Me.LBxx527.Text = "𐤖𐤛𐤛"
        Me.LBxx527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx526
        '
        Me.LBxx526.AutoSize = True
        Me.LBxx526.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx526.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx526.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx526.Location = New System.Drawing.Point(285, 2380)
        Me.LBxx526.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx526.Name = "LBxx526"
        Me.LBxx526.Size = New System.Drawing.Size(22, 20)
        Me.LBxx526.TabIndex = 1340
        Me.LBxx526.Text = "𐤛𐤛"
        Me.LBxx526.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx525
        '
        Me.LBxx525.AutoSize = True
        Me.LBxx525.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx525.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx525.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx525.Location = New System.Drawing.Point(262, 2380)
        Me.LBxx525.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx525.Name = "LBxx525"
        Me.LBxx525.Size = New System.Drawing.Size(22, 20)
        Me.LBxx525.TabIndex = 1339
        Me.LBxx525.Text = "𐤚𐤛"
        Me.LBxx525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx524
        '
        Me.LBxx524.AutoSize = True
        Me.LBxx524.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx524.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx524.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx524.Location = New System.Drawing.Point(239, 2380)
        Me.LBxx524.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx524.Name = "LBxx524"
        Me.LBxx524.Size = New System.Drawing.Size(22, 20)
        Me.LBxx524.TabIndex = 1338
        Me.LBxx524.Text = "𐤖𐤛"
        Me.LBxx524.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx523
        '
        Me.LBxx523.AutoSize = True
        Me.LBxx523.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx523.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx523.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx523.Location = New System.Drawing.Point(216, 2380)
        Me.LBxx523.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx523.Name = "LBxx523"
        Me.LBxx523.Size = New System.Drawing.Size(22, 20)
        Me.LBxx523.TabIndex = 1337
        Me.LBxx523.Text = "𐤛"
        Me.LBxx523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx522
        '
        Me.LBxx522.AutoSize = True
        Me.LBxx522.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx522.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx522.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx522.Location = New System.Drawing.Point(193, 2380)
        Me.LBxx522.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx522.Name = "LBxx522"
        Me.LBxx522.Size = New System.Drawing.Size(22, 20)
        Me.LBxx522.TabIndex = 1336
        Me.LBxx522.Text = "𐤚"
        Me.LBxx522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx521
        '
        Me.LBxx521.AutoSize = True
        Me.LBxx521.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx521.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx521.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx521.Location = New System.Drawing.Point(170, 2380)
        Me.LBxx521.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx521.Name = "LBxx521"
        Me.LBxx521.Size = New System.Drawing.Size(22, 20)
        Me.LBxx521.TabIndex = 1335
        Me.LBxx521.Text = "𐤖"
        Me.LBxx521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx520
        '
        Me.LBxx520.AutoSize = True
        Me.LBxx520.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx520.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx520.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx520.Location = New System.Drawing.Point(147, 2380)
        Me.LBxx520.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx520.Name = "LBxx520"
        Me.LBxx520.Size = New System.Drawing.Size(22, 20)
        Me.LBxx520.TabIndex = 1334
        Me.LBxx520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx519
        '
        Me.LBxx519.AutoSize = True
        Me.LBxx519.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx519.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx519.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx519.Location = New System.Drawing.Point(354, 2527)
        Me.LBxx519.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx519.Name = "LBxx519"
        Me.LBxx519.Size = New System.Drawing.Size(22, 20)
        Me.LBxx519.TabIndex = 1333
        Me.LBxx519.Tag = ""
        Me.LBxx519.Text = ChrW(&HE060) & ChrW(&HE063) & ChrW(&HE063)
        Me.LBxx519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx518
        '
        Me.LBxx518.AutoSize = True
        Me.LBxx518.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx518.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx518.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx518.Location = New System.Drawing.Point(331, 2527)
        Me.LBxx518.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx518.Name = "LBxx518"
        Me.LBxx518.Size = New System.Drawing.Size(22, 20)
        Me.LBxx518.TabIndex = 1332
        Me.LBxx518.Tag = ""
        Me.LBxx518.Text = ChrW(&HE063) & ChrW(&HE063)
        Me.LBxx518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx517
        '
        Me.LBxx517.AutoSize = True
        Me.LBxx517.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx517.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx517.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx517.Location = New System.Drawing.Point(308, 2527)
        Me.LBxx517.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx517.Name = "LBxx517"
        Me.LBxx517.Size = New System.Drawing.Size(22, 20)
        Me.LBxx517.TabIndex = 1331
        Me.LBxx517.Tag = ""
        Me.LBxx517.Text = ChrW(&HE062) & ChrW(&HE063)
        Me.LBxx517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx516
        '
        Me.LBxx516.AutoSize = True
        Me.LBxx516.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx516.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx516.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx516.Location = New System.Drawing.Point(285, 2527)
        Me.LBxx516.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx516.Name = "LBxx516"
        Me.LBxx516.Size = New System.Drawing.Size(22, 20)
        Me.LBxx516.TabIndex = 1330
        Me.LBxx516.Tag = ""
        Me.LBxx516.Text = ChrW(&HE061) & ChrW(&HE063)
        Me.LBxx516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx515
        '
        Me.LBxx515.AutoSize = True
        Me.LBxx515.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx515.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx515.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx515.Location = New System.Drawing.Point(262, 2527)
        Me.LBxx515.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx515.Name = "LBxx515"
        Me.LBxx515.Size = New System.Drawing.Size(22, 20)
        Me.LBxx515.TabIndex = 1329
        Me.LBxx515.Tag = ""
        Me.LBxx515.Text = ChrW(&HE060) & ChrW(&HE063)
        Me.LBxx515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx514
        '
        Me.LBxx514.AutoSize = True
        Me.LBxx514.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx514.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx514.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx514.Location = New System.Drawing.Point(239, 2527)
        Me.LBxx514.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx514.Name = "LBxx514"
        Me.LBxx514.Size = New System.Drawing.Size(22, 20)
        Me.LBxx514.TabIndex = 1328
        Me.LBxx514.Tag = ""
        Me.LBxx514.Text = "c"
        Me.LBxx514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx513
        '
        Me.LBxx513.AutoSize = True
        Me.LBxx513.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx513.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx513.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx513.Location = New System.Drawing.Point(216, 2527)
        Me.LBxx513.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx513.Name = "LBxx513"
        Me.LBxx513.Size = New System.Drawing.Size(22, 20)
        Me.LBxx513.TabIndex = 1327
        Me.LBxx513.Tag = ""
        Me.LBxx513.Text = "b"
        Me.LBxx513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx512
        '
        Me.LBxx512.AutoSize = True
        Me.LBxx512.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx512.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx512.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx512.Location = New System.Drawing.Point(193, 2527)
        Me.LBxx512.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx512.Name = "LBxx512"
        Me.LBxx512.Size = New System.Drawing.Size(22, 20)
        Me.LBxx512.TabIndex = 1326
        Me.LBxx512.Tag = ""
        Me.LBxx512.Text = "a"
        Me.LBxx512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx511
        '
        Me.LBxx511.AutoSize = True
        Me.LBxx511.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx511.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx511.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx511.Location = New System.Drawing.Point(170, 2527)
        Me.LBxx511.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx511.Name = "LBxx511"
        Me.LBxx511.Size = New System.Drawing.Size(22, 20)
        Me.LBxx511.TabIndex = 1325
        Me.LBxx511.Tag = ""
        Me.LBxx511.Text = "`"
        Me.LBxx511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx510
        '
        Me.LBxx510.AutoSize = True
        Me.LBxx510.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx510.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx510.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx510.Location = New System.Drawing.Point(147, 2527)
        Me.LBxx510.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx510.Name = "LBxx510"
        Me.LBxx510.Size = New System.Drawing.Size(22, 20)
        Me.LBxx510.TabIndex = 1324
        Me.LBxx510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx509
        '
        Me.LBxx509.AutoSize = True
        Me.LBxx509.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx509.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx509.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx509.Location = New System.Drawing.Point(354, 2548)
        Me.LBxx509.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx509.Name = "LBxx509"
        Me.LBxx509.Size = New System.Drawing.Size(22, 20)
        Me.LBxx509.TabIndex = 1323
        Me.LBxx509.Tag = ""
        Me.LBxx509.Text = ChrW(&HE050) & ChrW(&HE053) & ChrW(&HE053)
        Me.LBxx509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx508
        '
        Me.LBxx508.AutoSize = True
        Me.LBxx508.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx508.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx508.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx508.Location = New System.Drawing.Point(331, 2548)
        Me.LBxx508.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx508.Name = "LBxx508"
        Me.LBxx508.Size = New System.Drawing.Size(22, 20)
        Me.LBxx508.TabIndex = 1322
        Me.LBxx508.Tag = ""
        Me.LBxx508.Text = ChrW(&HE053) & ChrW(&HE053)
        Me.LBxx508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx507
        '
        Me.LBxx507.AutoSize = True
        Me.LBxx507.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx507.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx507.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx507.Location = New System.Drawing.Point(308, 2548)
        Me.LBxx507.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx507.Name = "LBxx507"
        Me.LBxx507.Size = New System.Drawing.Size(22, 20)
        Me.LBxx507.TabIndex = 1321
        Me.LBxx507.Tag = ""
        Me.LBxx507.Text = ChrW(&HE052) & ChrW(&HE053)
        Me.LBxx507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx506
        '
        Me.LBxx506.AutoSize = True
        Me.LBxx506.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx506.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx506.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx506.Location = New System.Drawing.Point(285, 2548)
        Me.LBxx506.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx506.Name = "LBxx506"
        Me.LBxx506.Size = New System.Drawing.Size(22, 20)
        Me.LBxx506.TabIndex = 1320
        Me.LBxx506.Tag = ""
        Me.LBxx506.Text = ChrW(&HE051) & ChrW(&HE053)
        Me.LBxx506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx505
        '
        Me.LBxx505.AutoSize = True
        Me.LBxx505.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx505.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx505.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx505.Location = New System.Drawing.Point(262, 2548)
        Me.LBxx505.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx505.Name = "LBxx505"
        Me.LBxx505.Size = New System.Drawing.Size(22, 20)
        Me.LBxx505.TabIndex = 1319
        Me.LBxx505.Tag = ""
        Me.LBxx505.Text = ChrW(&HE050) & ChrW(&HE053)
        Me.LBxx505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx504
        '
        Me.LBxx504.AutoSize = True
        Me.LBxx504.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx504.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx504.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx504.Location = New System.Drawing.Point(239, 2548)
        Me.LBxx504.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx504.Name = "LBxx504"
        Me.LBxx504.Size = New System.Drawing.Size(22, 20)
        Me.LBxx504.TabIndex = 1318
        Me.LBxx504.Tag = ""
        Me.LBxx504.Text = "S"
        Me.LBxx504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx503
        '
        Me.LBxx503.AutoSize = True
        Me.LBxx503.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx503.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx503.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx503.Location = New System.Drawing.Point(216, 2548)
        Me.LBxx503.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx503.Name = "LBxx503"
        Me.LBxx503.Size = New System.Drawing.Size(22, 20)
        Me.LBxx503.TabIndex = 1317
        Me.LBxx503.Tag = ""
        Me.LBxx503.Text = "R"
        Me.LBxx503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx502
        '
        Me.LBxx502.AutoSize = True
        Me.LBxx502.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx502.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx502.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx502.Location = New System.Drawing.Point(193, 2548)
        Me.LBxx502.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx502.Name = "LBxx502"
        Me.LBxx502.Size = New System.Drawing.Size(22, 20)
        Me.LBxx502.TabIndex = 1316
        Me.LBxx502.Tag = ""
        Me.LBxx502.Text = "Q"
        Me.LBxx502.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx501
        '
        Me.LBxx501.AutoSize = True
        Me.LBxx501.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx501.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx501.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx501.Location = New System.Drawing.Point(170, 2548)
        Me.LBxx501.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx501.Name = "LBxx501"
        Me.LBxx501.Size = New System.Drawing.Size(22, 20)
        Me.LBxx501.TabIndex = 1315
        Me.LBxx501.Tag = ""
        Me.LBxx501.Text = "P"
        Me.LBxx501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx500
        '
        Me.LBxx500.AutoSize = True
        Me.LBxx500.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx500.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx500.Location = New System.Drawing.Point(147, 2548)
        Me.LBxx500.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx500.Name = "LBxx500"
        Me.LBxx500.Size = New System.Drawing.Size(22, 20)
        Me.LBxx500.TabIndex = 1314
        Me.LBxx500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx499
        '
        Me.LBxx499.AutoSize = True
        Me.LBxx499.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx499.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx499.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx499.Location = New System.Drawing.Point(354, 2506)
        Me.LBxx499.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx499.Name = "LBxx499"
        Me.LBxx499.Size = New System.Drawing.Size(22, 20)
        Me.LBxx499.TabIndex = 1313
        Me.LBxx499.Tag = ""
        Me.LBxx499.Text = ChrW(&HE042) & ChrW(&HE042) & ChrW(&HE042)
        Me.LBxx499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx498
        '
        Me.LBxx498.AutoSize = True
        Me.LBxx498.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx498.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx498.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx498.Location = New System.Drawing.Point(331, 2506)
        Me.LBxx498.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx498.Name = "LBxx498"
        Me.LBxx498.Size = New System.Drawing.Size(22, 20)
        Me.LBxx498.TabIndex = 1312
        Me.LBxx498.Tag = ""
        Me.LBxx498.Text = ChrW(&HE041) & ChrW(&HE042) & ChrW(&HE042)
        Me.LBxx498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx497
        '
        Me.LBxx497.AutoSize = True
        Me.LBxx497.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx497.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx497.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx497.Location = New System.Drawing.Point(308, 2506)
        Me.LBxx497.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx497.Name = "LBxx497"
        Me.LBxx497.Size = New System.Drawing.Size(22, 20)
        Me.LBxx497.TabIndex = 1311
        Me.LBxx497.Tag = ""
        Me.LBxx497.Text = ChrW(&HE040) & ChrW(&HE042) & ChrW(&HE042)
        Me.LBxx497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx496
        '
        Me.LBxx496.AutoSize = True
        Me.LBxx496.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx496.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx496.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx496.Location = New System.Drawing.Point(285, 2506)
        Me.LBxx496.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx496.Name = "LBxx496"
        Me.LBxx496.Size = New System.Drawing.Size(22, 20)
        Me.LBxx496.TabIndex = 1310
        Me.LBxx496.Tag = ""
        Me.LBxx496.Text = ChrW(&HE042) & ChrW(&HE042)
        Me.LBxx496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx495
        '
        Me.LBxx495.AutoSize = True
        Me.LBxx495.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx495.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx495.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx495.Location = New System.Drawing.Point(262, 2506)
        Me.LBxx495.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx495.Name = "LBxx495"
        Me.LBxx495.Size = New System.Drawing.Size(22, 20)
        Me.LBxx495.TabIndex = 1309
        Me.LBxx495.Tag = ""
        Me.LBxx495.Text = ChrW(&HE041) & ChrW(&HE042)
        Me.LBxx495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx494
        '
        Me.LBxx494.AutoSize = True
        Me.LBxx494.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx494.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx494.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx494.Location = New System.Drawing.Point(239, 2506)
        Me.LBxx494.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx494.Name = "LBxx494"
        Me.LBxx494.Size = New System.Drawing.Size(22, 20)
        Me.LBxx494.TabIndex = 1308
        Me.LBxx494.Tag = ""
        Me.LBxx494.Text = ChrW(&HE040) & ChrW(&HE042)
        Me.LBxx494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx493
        '
        Me.LBxx493.AutoSize = True
        Me.LBxx493.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx493.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx493.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx493.Location = New System.Drawing.Point(216, 2506)
        Me.LBxx493.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx493.Name = "LBxx493"
        Me.LBxx493.Size = New System.Drawing.Size(22, 20)
        Me.LBxx493.TabIndex = 1307
        Me.LBxx493.Tag = ""
        Me.LBxx493.Text = "B"
        Me.LBxx493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx492
        '
        Me.LBxx492.AutoSize = True
        Me.LBxx492.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx492.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx492.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx492.Location = New System.Drawing.Point(193, 2506)
        Me.LBxx492.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx492.Name = "LBxx492"
        Me.LBxx492.Size = New System.Drawing.Size(22, 20)
        Me.LBxx492.TabIndex = 1306
        Me.LBxx492.Tag = ""
        Me.LBxx492.Text = "A"
        Me.LBxx492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx491
        '
        Me.LBxx491.AutoSize = True
        Me.LBxx491.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx491.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx491.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx491.Location = New System.Drawing.Point(170, 2506)
        Me.LBxx491.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx491.Name = "LBxx491"
        Me.LBxx491.Size = New System.Drawing.Size(22, 20)
        Me.LBxx491.TabIndex = 1305
        Me.LBxx491.Tag = ""
        Me.LBxx491.Text = "@"
        Me.LBxx491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx490
        '
        Me.LBxx490.AutoSize = True
        Me.LBxx490.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx490.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx490.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx490.Location = New System.Drawing.Point(147, 2506)
        Me.LBxx490.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx490.Name = "LBxx490"
        Me.LBxx490.Size = New System.Drawing.Size(22, 20)
        Me.LBxx490.TabIndex = 1304
        Me.LBxx490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx489
        '
        Me.LBxx489.AutoSize = True
        Me.LBxx489.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx489.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx489.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx489.Location = New System.Drawing.Point(354, 2485)
        Me.LBxx489.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx489.Name = "LBxx489"
        Me.LBxx489.Size = New System.Drawing.Size(22, 20)
        Me.LBxx489.TabIndex = 1303
        Me.LBxx489.Tag = ""
        Me.LBxx489.Text = ChrW(&HE032) & ChrW(&HE032) & ChrW(&HE032)
        Me.LBxx489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx488
        '
        Me.LBxx488.AutoSize = True
        Me.LBxx488.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx488.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx488.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx488.Location = New System.Drawing.Point(331, 2485)
        Me.LBxx488.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx488.Name = "LBxx488"
        Me.LBxx488.Size = New System.Drawing.Size(22, 20)
        Me.LBxx488.TabIndex = 1302
        Me.LBxx488.Tag = ""
        Me.LBxx488.Text = ChrW(&HE031) & ChrW(&HE032) & ChrW(&HE032)
        Me.LBxx488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx487
        '
        Me.LBxx487.AutoSize = True
        Me.LBxx487.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx487.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx487.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx487.Location = New System.Drawing.Point(308, 2485)
        Me.LBxx487.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx487.Name = "LBxx487"
        Me.LBxx487.Size = New System.Drawing.Size(22, 20)
        Me.LBxx487.TabIndex = 1301
        Me.LBxx487.Tag = ""
        Me.LBxx487.Text = ChrW(&HE030) & ChrW(&HE032) & ChrW(&HE032)
        Me.LBxx487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx486
        '
        Me.LBxx486.AutoSize = True
        Me.LBxx486.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx486.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx486.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx486.Location = New System.Drawing.Point(285, 2485)
        Me.LBxx486.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx486.Name = "LBxx486"
        Me.LBxx486.Size = New System.Drawing.Size(22, 20)
        Me.LBxx486.TabIndex = 1300
        Me.LBxx486.Tag = ""
        Me.LBxx486.Text = ChrW(&HE032) & ChrW(&HE032)
        Me.LBxx486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx485
        '
        Me.LBxx485.AutoSize = True
        Me.LBxx485.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx485.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx485.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx485.Location = New System.Drawing.Point(262, 2485)
        Me.LBxx485.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx485.Name = "LBxx485"
        Me.LBxx485.Size = New System.Drawing.Size(22, 20)
        Me.LBxx485.TabIndex = 1299
        Me.LBxx485.Tag = ""
        Me.LBxx485.Text = ChrW(&HE031) & ChrW(&HE032)
        Me.LBxx485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx484
        '
        Me.LBxx484.AutoSize = True
        Me.LBxx484.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx484.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx484.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx484.Location = New System.Drawing.Point(239, 2485)
        Me.LBxx484.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx484.Name = "LBxx484"
        Me.LBxx484.Size = New System.Drawing.Size(22, 20)
        Me.LBxx484.TabIndex = 1298
        Me.LBxx484.Tag = ""
        Me.LBxx484.Text = ChrW(&HE030) & ChrW(&HE032)
        Me.LBxx484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx483
        '
        Me.LBxx483.AutoSize = True
        Me.LBxx483.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx483.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx483.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx483.Location = New System.Drawing.Point(216, 2485)
        Me.LBxx483.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx483.Name = "LBxx483"
        Me.LBxx483.Size = New System.Drawing.Size(22, 20)
        Me.LBxx483.TabIndex = 1297
        Me.LBxx483.Tag = ""
        Me.LBxx483.Text = "2"
        Me.LBxx483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx482
        '
        Me.LBxx482.AutoSize = True
        Me.LBxx482.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx482.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
