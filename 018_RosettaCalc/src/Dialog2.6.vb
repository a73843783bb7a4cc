Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart43()
        '
        'LBxL427
        '
        Me.LBxL427.Location = New System.Drawing.Point(305, 505)
        Me.LBxL427.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL427.Name = "LBxL427"
        Me.LBxL427.Size = New System.Drawing.Size(22, 20)
        Me.LBxL427.TabIndex = 560
        Me.LBxL427.Text = "᪗"
        Me.LBxL427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL426
        '
        Me.LBxL426.AutoSize = True
        Me.LBxL426.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL426.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL426.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL426.Location = New System.Drawing.Point(282, 505)
        Me.LBxL426.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL426.Name = "LBxL426"
        Me.LBxL426.Size = New System.Drawing.Size(22, 20)
        Me.LBxL426.TabIndex = 559
        Me.LBxL426.Text = "᪖"
        Me.LBxL426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL425
        '
        Me.LBxL425.AutoSize = True
        Me.LBxL425.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL425.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL425.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL425.Location = New System.Drawing.Point(259, 505)
        Me.LBxL425.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL425.Name = "LBxL425"
        Me.LBxL425.Size = New System.Drawing.Size(22, 20)
        Me.LBxL425.TabIndex = 558
        Me.LBxL425.Text = "᪕"
        Me.LBxL425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL424
        '
        Me.LBxL424.AutoSize = True
        Me.LBxL424.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL424.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL424.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL424.Location = New System.Drawing.Point(236, 505)
        Me.LBxL424.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL424.Name = "LBxL424"
        Me.LBxL424.Size = New System.Drawing.Size(22, 20)
        Me.LBxL424.TabIndex = 557
        Me.LBxL424.Text = "᪔"
        Me.LBxL424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL423
        '
        Me.LBxL423.AutoSize = True
        Me.LBxL423.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL423.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL423.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL423.Location = New System.Drawing.Point(213, 505)
        Me.LBxL423.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL423.Name = "LBxL423"
        Me.LBxL423.Size = New System.Drawing.Size(22, 20)
        Me.LBxL423.TabIndex = 556
        Me.LBxL423.Text = "᪓"
        Me.LBxL423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL422
        '
        Me.LBxL422.AutoSize = True
        Me.LBxL422.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL422.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL422.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL422.Location = New System.Drawing.Point(190, 505)
        Me.LBxL422.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL422.Name = "LBxL422"
        Me.LBxL422.Size = New System.Drawing.Size(22, 20)
        Me.LBxL422.TabIndex = 555
        Me.LBxL422.Text = "᪒"
        Me.LBxL422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL421
        '
        Me.LBxL421.AutoSize = True
        Me.LBxL421.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL421.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL421.Location = New System.Drawing.Point(167, 505)
        Me.LBxL421.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL421.Name = "LBxL421"
        Me.LBxL421.Size = New System.Drawing.Size(22, 20)
        Me.LBxL421.TabIndex = 554
        Me.LBxL421.Text = "᪑"
        Me.LBxL421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL420
        '
        Me.LBxL420.AutoSize = True
        Me.LBxL420.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL420.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL420.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL420.Location = New System.Drawing.Point(144, 505)
        Me.LBxL420.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL420.Name = "LBxL420"
        Me.LBxL420.Size = New System.Drawing.Size(22, 20)
        Me.LBxL420.TabIndex = 553
        Me.LBxL420.Text = "᪐"
        Me.LBxL420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL439
        '
        Me.LBxL439.AutoSize = True
        Me.LBxL439.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL439.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL439.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL439.Location = New System.Drawing.Point(351, 484)
        Me.LBxL439.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL439.Name = "LBxL439"
        Me.LBxL439.Size = New System.Drawing.Size(22, 20)
        Me.LBxL439.TabIndex = 551
        Me.LBxL439.Text = "᪉"
        Me.LBxL439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL438
        '
        Me.LBxL438.AutoSize = True
        Me.LBxL438.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL438.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL438.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL438.Location = New System.Drawing.Point(328, 484)
        Me.LBxL438.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL438.Name = "LBxL438"
        Me.LBxL438.Size = New System.Drawing.Size(22, 20)
        Me.LBxL438.TabIndex = 550
        Me.LBxL438.Text = "᪈"
        Me.LBxL438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL437
        '
        Me.LBxL437.AutoSize = True
        Me.LBxL437.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL437.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL437.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL437.Location = New System.Drawing.Point(305, 484)
        Me.LBxL437.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL437.Name = "LBxL437"
        Me.LBxL437.Size = New System.Drawing.Size(22, 20)
        Me.LBxL437.TabIndex = 549
        Me.LBxL437.Text = "᪇"
        Me.LBxL437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL436
        '
        Me.LBxL436.AutoSize = True
        Me.LBxL436.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL436.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL436.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL436.Location = New System.Drawing.Point(282, 484)
        Me.LBxL436.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL436.Name = "LBxL436"
        Me.LBxL436.Size = New System.Drawing.Size(22, 20)
        Me.LBxL436.TabIndex = 548
        Me.LBxL436.Text = "᪆"
        Me.LBxL436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL435
        '
        Me.LBxL435.AutoSize = True
        Me.LBxL435.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL435.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL435.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL435.Location = New System.Drawing.Point(259, 484)
        Me.LBxL435.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL435.Name = "LBxL435"
        Me.LBxL435.Size = New System.Drawing.Size(22, 20)
        Me.LBxL435.TabIndex = 547
        Me.LBxL435.Text = "᪅"
        Me.LBxL435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL434
        '
        Me.LBxL434.AutoSize = True
        Me.LBxL434.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL434.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL434.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL434.Location = New System.Drawing.Point(236, 484)
        Me.LBxL434.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL434.Name = "LBxL434"
        Me.LBxL434.Size = New System.Drawing.Size(22, 20)
        Me.LBxL434.TabIndex = 546
        Me.LBxL434.Text = "᪄"
        Me.LBxL434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL433
        '
        Me.LBxL433.AutoSize = True
        Me.LBxL433.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL433.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL433.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL433.Location = New System.Drawing.Point(213, 484)
        Me.LBxL433.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL433.Name = "LBxL433"
        Me.LBxL433.Size = New System.Drawing.Size(22, 20)
        Me.LBxL433.TabIndex = 545
        Me.LBxL433.Text = "᪃"
        Me.LBxL433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL432
        '
        Me.LBxL432.AutoSize = True
        Me.LBxL432.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL432.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL432.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL432.Location = New System.Drawing.Point(190, 484)
        Me.LBxL432.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL432.Name = "LBxL432"
        Me.LBxL432.Size = New System.Drawing.Size(22, 20)
        Me.LBxL432.TabIndex = 544
        Me.LBxL432.Text = "᪂"
        Me.LBxL432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL431
        '
        Me.LBxL431.AutoSize = True
        Me.LBxL431.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL431.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL431.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL431.Location = New System.Drawing.Point(167, 484)
        Me.LBxL431.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL431.Name = "LBxL431"
        Me.LBxL431.Size = New System.Drawing.Size(22, 20)
        Me.LBxL431.TabIndex = 543
        Me.LBxL431.Text = "᪁"
        Me.LBxL431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL430
        '
        Me.LBxL430.AutoSize = True
        Me.LBxL430.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL430.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL430.Font = New System.Drawing.Font("Noto Sans Tai Tham", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL430.Location = New System.Drawing.Point(144, 484)
        Me.LBxL430.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL430.Name = "LBxL430"
        Me.LBxL430.Size = New System.Drawing.Size(22, 20)
        Me.LBxL430.TabIndex = 542
        Me.LBxL430.Text = "᪀"
        Me.LBxL430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL379
        '
        Me.LBxL379.AutoSize = True
        Me.LBxL379.BackColor = System.Drawing.Color.Orange
        Me.LBxL379.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL379.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL379.Location = New System.Drawing.Point(351, 631)
        Me.LBxL379.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL379.Name = "LBxL379"
        Me.LBxL379.Size = New System.Drawing.Size(22, 20)
        Me.LBxL379.TabIndex = 540
        Me.LBxL379.Text = "᱉"
        Me.LBxL379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL378
        '
        Me.LBxL378.AutoSize = True
        Me.LBxL378.BackColor = System.Drawing.Color.Orange
        Me.LBxL378.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL378.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL378.Location = New System.Drawing.Point(328, 631)
        Me.LBxL378.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL378.Name = "LBxL378"
        Me.LBxL378.Size = New System.Drawing.Size(22, 20)
        Me.LBxL378.TabIndex = 539
        Me.LBxL378.Text = "᱈"
        Me.LBxL378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL377
        '
        Me.LBxL377.AutoSize = True
        Me.LBxL377.BackColor = System.Drawing.Color.Orange
        Me.LBxL377.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL377.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL377.Location = New System.Drawing.Point(305, 631)
        Me.LBxL377.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL377.Name = "LBxL377"
        Me.LBxL377.Size = New System.Drawing.Size(22, 20)
        Me.LBxL377.TabIndex = 538
        Me.LBxL377.Text = "᱇"
        Me.LBxL377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL376
        '
        Me.LBxL376.AutoSize = True
        Me.LBxL376.BackColor = System.Drawing.Color.Orange
        Me.LBxL376.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL376.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL376.Location = New System.Drawing.Point(282, 631)
        Me.LBxL376.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL376.Name = "LBxL376"
        Me.LBxL376.Size = New System.Drawing.Size(22, 20)
        Me.LBxL376.TabIndex = 537
        Me.LBxL376.Text = "᱆"
        Me.LBxL376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL375
        '
        Me.LBxL375.AutoSize = True
        Me.LBxL375.BackColor = System.Drawing.Color.Orange
        Me.LBxL375.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL375.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL375.Location = New System.Drawing.Point(259, 631)
        Me.LBxL375.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL375.Name = "LBxL375"
        Me.LBxL375.Size = New System.Drawing.Size(22, 20)
        Me.LBxL375.TabIndex = 536
        Me.LBxL375.Text = "᱅"
        Me.LBxL375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL374
        '
        Me.LBxL374.AutoSize = True
        Me.LBxL374.BackColor = System.Drawing.Color.Orange
        Me.LBxL374.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL374.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL374.Location = New System.Drawing.Point(236, 631)
        Me.LBxL374.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL374.Name = "LBxL374"
        Me.LBxL374.Size = New System.Drawing.Size(22, 20)
        Me.LBxL374.TabIndex = 535
        Me.LBxL374.Text = "᱄"
        Me.LBxL374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL373
        '
        Me.LBxL373.AutoSize = True
        Me.LBxL373.BackColor = System.Drawing.Color.Orange
        Me.LBxL373.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL373.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL373.Location = New System.Drawing.Point(213, 631)
        Me.LBxL373.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL373.Name = "LBxL373"
        Me.LBxL373.Size = New System.Drawing.Size(22, 20)
        Me.LBxL373.TabIndex = 534
        Me.LBxL373.Text = "᱃"
        Me.LBxL373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL372
        '
        Me.LBxL372.AutoSize = True
        Me.LBxL372.BackColor = System.Drawing.Color.Orange
        Me.LBxL372.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL372.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL372.Location = New System.Drawing.Point(190, 631)
        Me.LBxL372.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL372.Name = "LBxL372"
        Me.LBxL372.Size = New System.Drawing.Size(22, 20)
        Me.LBxL372.TabIndex = 533
        Me.LBxL372.Text = "᱂"
        Me.LBxL372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL371
        '
        Me.LBxL371.AutoSize = True
        Me.LBxL371.BackColor = System.Drawing.Color.Orange
        Me.LBxL371.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL371.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL371.Location = New System.Drawing.Point(167, 631)
        Me.LBxL371.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL371.Name = "LBxL371"
        Me.LBxL371.Size = New System.Drawing.Size(22, 20)
        Me.LBxL371.TabIndex = 532
        Me.LBxL371.Text = "᱁"
        Me.LBxL371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL370
        '
        Me.LBxL370.AutoSize = True
        Me.LBxL370.BackColor = System.Drawing.Color.Orange
        Me.LBxL370.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL370.Font = New System.Drawing.Font("Noto Sans Lepcha", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL370.Location = New System.Drawing.Point(144, 631)
        Me.LBxL370.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL370.Name = "LBxL370"
        Me.LBxL370.Size = New System.Drawing.Size(22, 20)
        Me.LBxL370.TabIndex = 531
        Me.LBxL370.Text = "᱀"
        Me.LBxL370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL369
        '
        Me.LBxL369.AutoSize = True
        Me.LBxL369.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LBxL369.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL369.Font = New System.Drawing.Font("Symbola", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL369.Location = New System.Drawing.Point(351, 988)
        Me.LBxL369.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL369.Name = "LBxL369"
        Me.LBxL369.Size = New System.Drawing.Size(22, 20)
        Me.LBxL369.TabIndex = 529
        Me.LBxL369.Text = "𝟿"
        Me.LBxL369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL269
        '
        Me.LBxL269.AutoSize = True
        Me.LBxL269.BackColor = System.Drawing.Color.Gold
        Me.LBxL269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL269.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL269.Location = New System.Drawing.Point(351, 1156)
        Me.LBxL269.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL269.Name = "LBxL269"
        Me.LBxL269.Size = New System.Drawing.Size(22, 20)
        Me.LBxL269.TabIndex = 474
        Me.LBxL269.Text = "𠃩"
        Me.LBxL269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL268
        '
        Me.LBxL268.AutoSize = True
        Me.LBxL268.BackColor = System.Drawing.Color.Gold
        Me.LBxL268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL268.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL268.Location = New System.Drawing.Point(328, 1156)
        Me.LBxL268.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL268.Name = "LBxL268"
        Me.LBxL268.Size = New System.Drawing.Size(22, 20)
        Me.LBxL268.TabIndex = 473
        Me.LBxL268.Text = "𠔭"
        Me.LBxL268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL267
        '
        Me.LBxL267.AutoSize = True
        Me.LBxL267.BackColor = System.Drawing.Color.Gold
        Me.LBxL267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL267.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL267.Location = New System.Drawing.Point(305, 1156)
        Me.LBxL267.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL267.Name = "LBxL267"
        Me.LBxL267.Size = New System.Drawing.Size(22, 20)
        Me.LBxL267.TabIndex = 472
        Me.LBxL267.Text = "𦉱"
        Me.LBxL267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL266
        '
        Me.LBxL266.AutoSize = True
        Me.LBxL266.BackColor = System.Drawing.Color.Gold
        Me.LBxL266.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL266.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL266.Location = New System.Drawing.Point(282, 1156)
        Me.LBxL266.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL266.Name = "LBxL266"
        Me.LBxL266.Size = New System.Drawing.Size(22, 20)
        Me.LBxL266.TabIndex = 471
        Me.LBxL266.Text = "𦒹"
        Me.LBxL266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL265
        '
        Me.LBxL265.AutoSize = True
        Me.LBxL265.BackColor = System.Drawing.Color.Gold
        Me.LBxL265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL265.Location = New System.Drawing.Point(259, 1156)
        Me.LBxL265.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL265.Name = "LBxL265"
        Me.LBxL265.Size = New System.Drawing.Size(22, 20)
        Me.LBxL265.TabIndex = 470
        Me.LBxL265.Text = "𠄼"
        Me.LBxL265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL264
        '
        Me.LBxL264.AutoSize = True
        Me.LBxL264.BackColor = System.Drawing.Color.Gold
        Me.LBxL264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL264.Location = New System.Drawing.Point(236, 1156)
        Me.LBxL264.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL264.Name = "LBxL264"
        Me.LBxL264.Size = New System.Drawing.Size(22, 20)
        Me.LBxL264.TabIndex = 469
        Me.LBxL264.Text = "𦊚"
        Me.LBxL264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL263
        '
        Me.LBxL263.AutoSize = True
        Me.LBxL263.BackColor = System.Drawing.Color.Gold
        Me.LBxL263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL263.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL263.Location = New System.Drawing.Point(213, 1156)
        Me.LBxL263.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL263.Name = "LBxL263"
        Me.LBxL263.Size = New System.Drawing.Size(22, 20)
        Me.LBxL263.TabIndex = 468
        Me.LBxL263.Text = "𠀧"
        Me.LBxL263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL262
        '
        Me.LBxL262.AutoSize = True
        Me.LBxL262.BackColor = System.Drawing.Color.Gold
        Me.LBxL262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL262.Location = New System.Drawing.Point(190, 1156)
        Me.LBxL262.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL262.Name = "LBxL262"
        Me.LBxL262.Size = New System.Drawing.Size(22, 20)
        Me.LBxL262.TabIndex = 467
        Me.LBxL262.Text = "𠄩"
        Me.LBxL262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL261
        '
        Me.LBxL261.AutoSize = True
        Me.LBxL261.BackColor = System.Drawing.Color.Gold
        Me.LBxL261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL261.Location = New System.Drawing.Point(167, 1156)
        Me.LBxL261.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL261.Name = "LBxL261"
        Me.LBxL261.Size = New System.Drawing.Size(22, 20)
        Me.LBxL261.TabIndex = 466
        Me.LBxL261.Text = "𠬠"
        Me.LBxL261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL260
        '
        Me.LBxL260.AutoSize = True
        Me.LBxL260.BackColor = System.Drawing.Color.Gold
        Me.LBxL260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL260.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL260.Location = New System.Drawing.Point(144, 1156)
        Me.LBxL260.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL260.Name = "LBxL260"
        Me.LBxL260.Size = New System.Drawing.Size(22, 20)
        Me.LBxL260.TabIndex = 465
        Me.LBxL260.Text = "𥘶"
        Me.LBxL260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL259
        '
        Me.LBxL259.AutoSize = True
        Me.LBxL259.BackColor = System.Drawing.Color.Gold
        Me.LBxL259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL259.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL259.Location = New System.Drawing.Point(351, 1135)
        Me.LBxL259.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL259.Name = "LBxL259"
        Me.LBxL259.Size = New System.Drawing.Size(22, 20)
        Me.LBxL259.TabIndex = 463
        Me.LBxL259.Text = "구"
        Me.LBxL259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL258
        '
        Me.LBxL258.AutoSize = True
        Me.LBxL258.BackColor = System.Drawing.Color.Gold
        Me.LBxL258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL258.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL258.Location = New System.Drawing.Point(328, 1135)
        Me.LBxL258.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL258.Name = "LBxL258"
        Me.LBxL258.Size = New System.Drawing.Size(22, 20)
        Me.LBxL258.TabIndex = 462
        Me.LBxL258.Text = "팔"
        Me.LBxL258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL257
        '
        Me.LBxL257.AutoSize = True
        Me.LBxL257.BackColor = System.Drawing.Color.Gold
        Me.LBxL257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL257.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL257.Location = New System.Drawing.Point(305, 1135)
        Me.LBxL257.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL257.Name = "LBxL257"
        Me.LBxL257.Size = New System.Drawing.Size(22, 20)
        Me.LBxL257.TabIndex = 461
        Me.LBxL257.Text = "칠"
        Me.LBxL257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL256
        '
        Me.LBxL256.AutoSize = True
        Me.LBxL256.BackColor = System.Drawing.Color.Gold
        Me.LBxL256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL256.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL256.Location = New System.Drawing.Point(282, 1135)
        Me.LBxL256.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL256.Name = "LBxL256"
        Me.LBxL256.Size = New System.Drawing.Size(22, 20)
        Me.LBxL256.TabIndex = 460
        Me.LBxL256.Text = "육"
        Me.LBxL256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL255
        '
        Me.LBxL255.AutoSize = True
        Me.LBxL255.BackColor = System.Drawing.Color.Gold
        Me.LBxL255.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL255.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL255.Location = New System.Drawing.Point(259, 1135)
        Me.LBxL255.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL255.Name = "LBxL255"
        Me.LBxL255.Size = New System.Drawing.Size(22, 20)
        Me.LBxL255.TabIndex = 459
        Me.LBxL255.Text = "오"
        Me.LBxL255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL254
        '
        Me.LBxL254.AutoSize = True
        Me.LBxL254.BackColor = System.Drawing.Color.Gold
        Me.LBxL254.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL254.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL254.Location = New System.Drawing.Point(236, 1135)
        Me.LBxL254.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL254.Name = "LBxL254"
        Me.LBxL254.Size = New System.Drawing.Size(22, 20)
        Me.LBxL254.TabIndex = 458
        Me.LBxL254.Text = "사"
        Me.LBxL254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL253
        '
        Me.LBxL253.AutoSize = True
        Me.LBxL253.BackColor = System.Drawing.Color.Gold
        Me.LBxL253.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL253.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL253.Location = New System.Drawing.Point(213, 1135)
        Me.LBxL253.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL253.Name = "LBxL253"
        Me.LBxL253.Size = New System.Drawing.Size(22, 20)
        Me.LBxL253.TabIndex = 457
        Me.LBxL253.Text = "삼"
        Me.LBxL253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL252
        '
        Me.LBxL252.AutoSize = True
        Me.LBxL252.BackColor = System.Drawing.Color.Gold
        Me.LBxL252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL252.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL252.Location = New System.Drawing.Point(190, 1135)
        Me.LBxL252.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL252.Name = "LBxL252"
        Me.LBxL252.Size = New System.Drawing.Size(22, 20)
        Me.LBxL252.TabIndex = 456
        Me.LBxL252.Text = "이"
        Me.LBxL252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL251
        '
        Me.LBxL251.AutoSize = True
        Me.LBxL251.BackColor = System.Drawing.Color.Gold
        Me.LBxL251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL251.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL251.Location = New System.Drawing.Point(167, 1135)
        Me.LBxL251.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL251.Name = "LBxL251"
        Me.LBxL251.Size = New System.Drawing.Size(22, 20)
        Me.LBxL251.TabIndex = 455
        Me.LBxL251.Text = "일"
        Me.LBxL251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL250
        '
        Me.LBxL250.AutoSize = True
        Me.LBxL250.BackColor = System.Drawing.Color.Gold
        Me.LBxL250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL250.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL250.Location = New System.Drawing.Point(144, 1135)
        Me.LBxL250.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL250.Name = "LBxL250"
        Me.LBxL250.Size = New System.Drawing.Size(22, 20)
        Me.LBxL250.TabIndex = 454
        Me.LBxL250.Text = "영"
        Me.LBxL250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL190
        '
        Me.LBxL190.AutoSize = True
        Me.LBxL190.BackColor = System.Drawing.Color.Gold
        Me.LBxL190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL190.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL190.Location = New System.Drawing.Point(144, 1009)
        Me.LBxL190.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL190.Name = "LBxL190"
        Me.LBxL190.Size = New System.Drawing.Size(22, 20)
        Me.LBxL190.TabIndex = 391
        Me.LBxL190.Text = "〇"
        Me.LBxL190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL191
        '
        Me.LBxL191.AutoSize = True
        Me.LBxL191.BackColor = System.Drawing.Color.Gold
        Me.LBxL191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL191.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL191.Location = New System.Drawing.Point(167, 1009)
        Me.LBxL191.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL191.Name = "LBxL191"
        Me.LBxL191.Size = New System.Drawing.Size(22, 20)
        Me.LBxL191.TabIndex = 390
        Me.LBxL191.Text = "一"
        Me.LBxL191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL192
        '
        Me.LBxL192.AutoSize = True
        Me.LBxL192.BackColor = System.Drawing.Color.Gold
        Me.LBxL192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL192.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL192.Location = New System.Drawing.Point(190, 1009)
        Me.LBxL192.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL192.Name = "LBxL192"
        Me.LBxL192.Size = New System.Drawing.Size(22, 20)
        Me.LBxL192.TabIndex = 389
        Me.LBxL192.Text = "二"
        Me.LBxL192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL193
        '
        Me.LBxL193.AutoSize = True
        Me.LBxL193.BackColor = System.Drawing.Color.Gold
        Me.LBxL193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL193.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL193.Location = New System.Drawing.Point(213, 1009)
        Me.LBxL193.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL193.Name = "LBxL193"
        Me.LBxL193.Size = New System.Drawing.Size(22, 20)
        Me.LBxL193.TabIndex = 388
        Me.LBxL193.Text = "三"
        Me.LBxL193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL194
        '
        Me.LBxL194.AutoSize = True
        Me.LBxL194.BackColor = System.Drawing.Color.Gold
        Me.LBxL194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL194.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL194.Location = New System.Drawing.Point(236, 1009)
        Me.LBxL194.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL194.Name = "LBxL194"
        Me.LBxL194.Size = New System.Drawing.Size(22, 20)
        Me.LBxL194.TabIndex = 387
        Me.LBxL194.Text = "四"
        Me.LBxL194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL180
        '
        Me.LBxL180.AutoSize = True
        Me.LBxL180.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL180.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL180.Location = New System.Drawing.Point(144, 799)
        Me.LBxL180.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL180.Name = "LBxL180"
        Me.LBxL180.Size = New System.Drawing.Size(22, 20)
        Me.LBxL180.TabIndex = 375
        Me.LBxL180.Text = "߀"
        Me.LBxL180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL181
        '
        Me.LBxL181.AutoSize = True
        Me.LBxL181.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL181.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL181.Location = New System.Drawing.Point(167, 799)
        Me.LBxL181.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL181.Name = "LBxL181"
        Me.LBxL181.Size = New System.Drawing.Size(22, 20)
        Me.LBxL181.TabIndex = 374
        Me.LBxL181.Text = "߁"
        Me.LBxL181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL182
        '
        Me.LBxL182.AutoSize = True
        Me.LBxL182.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL182.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL182.Location = New System.Drawing.Point(190, 799)
        Me.LBxL182.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL182.Name = "LBxL182"
        Me.LBxL182.Size = New System.Drawing.Size(22, 20)
        Me.LBxL182.TabIndex = 373
        Me.LBxL182.Text = "߂"
        Me.LBxL182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL183
        '
        Me.LBxL183.AutoSize = True
        Me.LBxL183.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL183.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL183.Location = New System.Drawing.Point(213, 799)
        Me.LBxL183.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL183.Name = "LBxL183"
        Me.LBxL183.Size = New System.Drawing.Size(22, 20)
        Me.LBxL183.TabIndex = 372
        Me.LBxL183.Text = "߃"
        Me.LBxL183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL184
        '
        Me.LBxL184.AutoSize = True
        Me.LBxL184.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL184.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL184.Location = New System.Drawing.Point(236, 799)
        Me.LBxL184.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL184.Name = "LBxL184"
        Me.LBxL184.Size = New System.Drawing.Size(22, 20)
        Me.LBxL184.TabIndex = 371
        Me.LBxL184.Text = "߄"
        Me.LBxL184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL185
        '
        Me.LBxL185.AutoSize = True
        Me.LBxL185.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL185.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL185.Location = New System.Drawing.Point(259, 799)
        Me.LBxL185.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL185.Name = "LBxL185"
        Me.LBxL185.Size = New System.Drawing.Size(22, 20)
        Me.LBxL185.TabIndex = 370
        Me.LBxL185.Text = "߅"
        Me.LBxL185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL186
        '
        Me.LBxL186.AutoSize = True
        Me.LBxL186.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL186.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL186.Location = New System.Drawing.Point(282, 799)
        Me.LBxL186.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL186.Name = "LBxL186"
        Me.LBxL186.Size = New System.Drawing.Size(22, 20)
        Me.LBxL186.TabIndex = 369
        Me.LBxL186.Text = "߆"
        Me.LBxL186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL187
        '
        Me.LBxL187.AutoSize = True
        Me.LBxL187.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL187.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL187.Location = New System.Drawing.Point(305, 799)
        Me.LBxL187.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL187.Name = "LBxL187"
        Me.LBxL187.Size = New System.Drawing.Size(22, 20)
        Me.LBxL187.TabIndex = 368
        Me.LBxL187.Text = "߇"
        Me.LBxL187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL188
        '
        Me.LBxL188.AutoSize = True
        Me.LBxL188.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL188.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL188.Location = New System.Drawing.Point(328, 799)
        Me.LBxL188.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL188.Name = "LBxL188"
        Me.LBxL188.Size = New System.Drawing.Size(22, 20)
        Me.LBxL188.TabIndex = 367
        Me.LBxL188.Text = "߈"
        Me.LBxL188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL189
        '
        Me.LBxL189.AutoSize = True
        Me.LBxL189.BackColor = System.Drawing.Color.Chocolate
        Me.LBxL189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL189.Font = New System.Drawing.Font("DejaVu Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL189.Location = New System.Drawing.Point(351, 799)
        Me.LBxL189.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL189.Name = "LBxL189"
        Me.LBxL189.Size = New System.Drawing.Size(22, 20)
        Me.LBxL189.TabIndex = 366
        Me.LBxL189.Text = "߉"
        Me.LBxL189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL270
        '
        Me.LBxL270.AutoSize = True
        Me.LBxL270.BackColor = System.Drawing.Color.Peru
        Me.LBxL270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL270.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL270.Location = New System.Drawing.Point(144, 757)
        Me.LBxL270.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL270.Name = "LBxL270"
        Me.LBxL270.Size = New System.Drawing.Size(22, 20)
        Me.LBxL270.TabIndex = 365
        Me.LBxL270.Text = "𐒠"
        Me.LBxL270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL271
        '
        Me.LBxL271.AutoSize = True
        Me.LBxL271.BackColor = System.Drawing.Color.Peru
        Me.LBxL271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL271.Font = New System.Drawing.Font("Noto Sans Osmanya", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL271.Location = New System.Drawing.Point(167, 757)
        Me.LBxL271.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL271.Name = "LBxL271"

    End Sub

End Class
