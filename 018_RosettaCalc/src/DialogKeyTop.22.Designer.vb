Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart25()
        '
        'LBxx085
        '
        Me.LBxx085.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx085.Name = "LBxx085"
        Me.LBxx085.Size = New System.Drawing.Size(22, 20)
        Me.LBxx085.TabIndex = 837
        Me.LBxx085.Text = "Є"
        Me.LBxx085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx084
        '
        Me.LBxx084.AutoSize = True
        Me.LBxx084.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx084.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx084.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx084.Location = New System.Drawing.Point(239, 1708)
        Me.LBxx084.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx084.Name = "LBxx084"
        Me.LBxx084.Size = New System.Drawing.Size(22, 20)
        Me.LBxx084.TabIndex = 836
        Me.LBxx084.Text = "Д"
        Me.LBxx084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx083
        '
        Me.LBxx083.AutoSize = True
        Me.LBxx083.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx083.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx083.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx083.Location = New System.Drawing.Point(216, 1708)
        Me.LBxx083.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx083.Name = "LBxx083"
        Me.LBxx083.Size = New System.Drawing.Size(22, 20)
        Me.LBxx083.TabIndex = 835
        Me.LBxx083.Text = "Г"
        Me.LBxx083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx082
        '
        Me.LBxx082.AutoSize = True
        Me.LBxx082.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx082.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx082.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx082.Location = New System.Drawing.Point(193, 1708)
        Me.LBxx082.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx082.Name = "LBxx082"
        Me.LBxx082.Size = New System.Drawing.Size(22, 20)
        Me.LBxx082.TabIndex = 834
        Me.LBxx082.Text = "В"
        Me.LBxx082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx081
        '
        Me.LBxx081.AutoSize = True
        Me.LBxx081.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx081.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx081.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx081.Location = New System.Drawing.Point(170, 1708)
        Me.LBxx081.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx081.Name = "LBxx081"
        Me.LBxx081.Size = New System.Drawing.Size(22, 20)
        Me.LBxx081.TabIndex = 833
        Me.LBxx081.Text = "А"
        Me.LBxx081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx080
        '
        Me.LBxx080.AutoSize = True
        Me.LBxx080.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx080.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx080.Location = New System.Drawing.Point(147, 1708)
        Me.LBxx080.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx080.Name = "LBxx080"
        Me.LBxx080.Size = New System.Drawing.Size(22, 20)
        Me.LBxx080.TabIndex = 832
        Me.LBxx080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx079
        '
        Me.LBxx079.AutoSize = True
        Me.LBxx079.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx079.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx079.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx079.Location = New System.Drawing.Point(354, 1666)
        Me.LBxx079.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx079.Name = "LBxx079"
        Me.LBxx079.Size = New System.Drawing.Size(22, 20)
        Me.LBxx079.TabIndex = 831
        Me.LBxx079.Text = "Թ"
        Me.LBxx079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx078
        '
        Me.LBxx078.AutoSize = True
        Me.LBxx078.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx078.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx078.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx078.Location = New System.Drawing.Point(331, 1666)
        Me.LBxx078.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx078.Name = "LBxx078"
        Me.LBxx078.Size = New System.Drawing.Size(22, 20)
        Me.LBxx078.TabIndex = 830
        Me.LBxx078.Text = "Ը"
        Me.LBxx078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx077
        '
        Me.LBxx077.AutoSize = True
        Me.LBxx077.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx077.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx077.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx077.Location = New System.Drawing.Point(308, 1666)
        Me.LBxx077.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx077.Name = "LBxx077"
        Me.LBxx077.Size = New System.Drawing.Size(22, 20)
        Me.LBxx077.TabIndex = 829
        Me.LBxx077.Text = "Է"
        Me.LBxx077.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx076
        '
        Me.LBxx076.AutoSize = True
        Me.LBxx076.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx076.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx076.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx076.Location = New System.Drawing.Point(285, 1666)
        Me.LBxx076.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx076.Name = "LBxx076"
        Me.LBxx076.Size = New System.Drawing.Size(22, 20)
        Me.LBxx076.TabIndex = 828
        Me.LBxx076.Text = "Զ"
        Me.LBxx076.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx075
        '
        Me.LBxx075.AutoSize = True
        Me.LBxx075.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx075.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx075.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx075.Location = New System.Drawing.Point(262, 1666)
        Me.LBxx075.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx075.Name = "LBxx075"
        Me.LBxx075.Size = New System.Drawing.Size(22, 20)
        Me.LBxx075.TabIndex = 827
        Me.LBxx075.Text = "Ե"
        Me.LBxx075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx074
        '
        Me.LBxx074.AutoSize = True
        Me.LBxx074.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx074.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx074.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx074.Location = New System.Drawing.Point(239, 1666)
        Me.LBxx074.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx074.Name = "LBxx074"
        Me.LBxx074.Size = New System.Drawing.Size(22, 20)
        Me.LBxx074.TabIndex = 826
        Me.LBxx074.Text = "Դ"
        Me.LBxx074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx073
        '
        Me.LBxx073.AutoSize = True
        Me.LBxx073.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx073.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx073.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx073.Location = New System.Drawing.Point(216, 1666)
        Me.LBxx073.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx073.Name = "LBxx073"
        Me.LBxx073.Size = New System.Drawing.Size(22, 20)
        Me.LBxx073.TabIndex = 825
        Me.LBxx073.Text = "Գ"
        Me.LBxx073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx072
        '
        Me.LBxx072.AutoSize = True
        Me.LBxx072.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx072.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx072.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx072.Location = New System.Drawing.Point(193, 1666)
        Me.LBxx072.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx072.Name = "LBxx072"
        Me.LBxx072.Size = New System.Drawing.Size(22, 20)
        Me.LBxx072.TabIndex = 824
        Me.LBxx072.Text = "Բ"
        Me.LBxx072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx071
        '
        Me.LBxx071.AutoSize = True
        Me.LBxx071.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx071.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx071.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx071.Location = New System.Drawing.Point(170, 1666)
        Me.LBxx071.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx071.Name = "LBxx071"
        Me.LBxx071.Size = New System.Drawing.Size(22, 20)
        Me.LBxx071.TabIndex = 823
        Me.LBxx071.Text = "Ա"
        Me.LBxx071.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx070
        '
        Me.LBxx070.AutoSize = True
        Me.LBxx070.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx070.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx070.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx070.Location = New System.Drawing.Point(147, 1666)
        Me.LBxx070.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx070.Name = "LBxx070"
        Me.LBxx070.Size = New System.Drawing.Size(22, 20)
        Me.LBxx070.TabIndex = 822
        Me.LBxx070.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx069
        '
        Me.LBxx069.AutoSize = True
        Me.LBxx069.BackColor = System.Drawing.Color.Orange
        Me.LBxx069.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx069.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx069.Location = New System.Drawing.Point(354, 1645)
        Me.LBxx069.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx069.Name = "LBxx069"
        Me.LBxx069.Size = New System.Drawing.Size(22, 20)
        Me.LBxx069.TabIndex = 821
        Me.LBxx069.Text = "თ"
        Me.LBxx069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx068
        '
        Me.LBxx068.AutoSize = True
        Me.LBxx068.BackColor = System.Drawing.Color.Orange
        Me.LBxx068.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx068.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx068.Location = New System.Drawing.Point(331, 1645)
        Me.LBxx068.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx068.Name = "LBxx068"
        Me.LBxx068.Size = New System.Drawing.Size(22, 20)
        Me.LBxx068.TabIndex = 820
        Me.LBxx068.Text = "ჱ"
        Me.LBxx068.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx067
        '
        Me.LBxx067.AutoSize = True
        Me.LBxx067.BackColor = System.Drawing.Color.Orange
        Me.LBxx067.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx067.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx067.Location = New System.Drawing.Point(308, 1645)
        Me.LBxx067.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx067.Name = "LBxx067"
        Me.LBxx067.Size = New System.Drawing.Size(22, 20)
        Me.LBxx067.TabIndex = 819
        Me.LBxx067.Text = "ზ"
        Me.LBxx067.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx066
        '
        Me.LBxx066.AutoSize = True
        Me.LBxx066.BackColor = System.Drawing.Color.Orange
        Me.LBxx066.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx066.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx066.Location = New System.Drawing.Point(285, 1645)
        Me.LBxx066.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx066.Name = "LBxx066"
        Me.LBxx066.Size = New System.Drawing.Size(22, 20)
        Me.LBxx066.TabIndex = 818
        Me.LBxx066.Text = "ვ"
        Me.LBxx066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx065
        '
        Me.LBxx065.AutoSize = True
        Me.LBxx065.BackColor = System.Drawing.Color.Orange
        Me.LBxx065.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx065.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx065.Location = New System.Drawing.Point(262, 1645)
        Me.LBxx065.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx065.Name = "LBxx065"
        Me.LBxx065.Size = New System.Drawing.Size(22, 20)
        Me.LBxx065.TabIndex = 817
        Me.LBxx065.Text = "ე"
        Me.LBxx065.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx064
        '
        Me.LBxx064.AutoSize = True
        Me.LBxx064.BackColor = System.Drawing.Color.Orange
        Me.LBxx064.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx064.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx064.Location = New System.Drawing.Point(239, 1645)
        Me.LBxx064.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx064.Name = "LBxx064"
        Me.LBxx064.Size = New System.Drawing.Size(22, 20)
        Me.LBxx064.TabIndex = 816
        Me.LBxx064.Text = "დ"
        Me.LBxx064.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx063
        '
        Me.LBxx063.AutoSize = True
        Me.LBxx063.BackColor = System.Drawing.Color.Orange
        Me.LBxx063.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx063.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx063.Location = New System.Drawing.Point(216, 1645)
        Me.LBxx063.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx063.Name = "LBxx063"
        Me.LBxx063.Size = New System.Drawing.Size(22, 20)
        Me.LBxx063.TabIndex = 815
        Me.LBxx063.Text = "გ"
        Me.LBxx063.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx062
        '
        Me.LBxx062.AutoSize = True
        Me.LBxx062.BackColor = System.Drawing.Color.Orange
        Me.LBxx062.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx062.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx062.Location = New System.Drawing.Point(193, 1645)
        Me.LBxx062.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx062.Name = "LBxx062"
        Me.LBxx062.Size = New System.Drawing.Size(22, 20)
        Me.LBxx062.TabIndex = 814
        Me.LBxx062.Text = "ბ"
        Me.LBxx062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx061
        '
        Me.LBxx061.AutoSize = True
        Me.LBxx061.BackColor = System.Drawing.Color.Orange
        Me.LBxx061.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx061.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx061.Location = New System.Drawing.Point(170, 1645)
        Me.LBxx061.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx061.Name = "LBxx061"
        Me.LBxx061.Size = New System.Drawing.Size(22, 20)
        Me.LBxx061.TabIndex = 813
        Me.LBxx061.Text = "ა"
        Me.LBxx061.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx060
        '
        Me.LBxx060.AutoSize = True
        Me.LBxx060.BackColor = System.Drawing.Color.Orange
        Me.LBxx060.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx060.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx060.Location = New System.Drawing.Point(147, 1645)
        Me.LBxx060.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx060.Name = "LBxx060"
        Me.LBxx060.Size = New System.Drawing.Size(22, 20)
        Me.LBxx060.TabIndex = 812
        Me.LBxx060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx059
        '
        Me.LBxx059.AutoSize = True
        Me.LBxx059.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx059.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx059.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx059.Location = New System.Drawing.Point(354, 1582)
        Me.LBxx059.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx059.Name = "LBxx059"
        Me.LBxx059.Size = New System.Drawing.Size(22, 20)
        Me.LBxx059.TabIndex = 805
        Me.LBxx059.Text = "𐌸"
        Me.LBxx059.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx058
        '
        Me.LBxx058.AutoSize = True
        Me.LBxx058.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx058.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx058.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx058.Location = New System.Drawing.Point(331, 1582)
        Me.LBxx058.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx058.Name = "LBxx058"
        Me.LBxx058.Size = New System.Drawing.Size(22, 20)
        Me.LBxx058.TabIndex = 804
        Me.LBxx058.Text = "𐌷"
        Me.LBxx058.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx057
        '
        Me.LBxx057.AutoSize = True
        Me.LBxx057.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx057.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx057.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx057.Location = New System.Drawing.Point(308, 1582)
        Me.LBxx057.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx057.Name = "LBxx057"
        Me.LBxx057.Size = New System.Drawing.Size(22, 20)
        Me.LBxx057.TabIndex = 803
        Me.LBxx057.Text = "𐌶"
        Me.LBxx057.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx056
        '
        Me.LBxx056.AutoSize = True
        Me.LBxx056.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx056.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx056.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx056.Location = New System.Drawing.Point(285, 1582)
        Me.LBxx056.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx056.Name = "LBxx056"
        Me.LBxx056.Size = New System.Drawing.Size(22, 20)
        Me.LBxx056.TabIndex = 802
        Me.LBxx056.Text = "𐌵"
        Me.LBxx056.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx055
        '
        Me.LBxx055.AutoSize = True
        Me.LBxx055.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx055.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx055.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx055.Location = New System.Drawing.Point(262, 1582)
        Me.LBxx055.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx055.Name = "LBxx055"
        Me.LBxx055.Size = New System.Drawing.Size(22, 20)
        Me.LBxx055.TabIndex = 801
        Me.LBxx055.Text = "𐌴"
        Me.LBxx055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx054
        '
        Me.LBxx054.AutoSize = True
        Me.LBxx054.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx054.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx054.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx054.Location = New System.Drawing.Point(239, 1582)
        Me.LBxx054.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx054.Name = "LBxx054"
        Me.LBxx054.Size = New System.Drawing.Size(22, 20)
        Me.LBxx054.TabIndex = 800
        Me.LBxx054.Text = "𐌳"
        Me.LBxx054.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx053
        '
        Me.LBxx053.AutoSize = True
        Me.LBxx053.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx053.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx053.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx053.Location = New System.Drawing.Point(216, 1582)
        Me.LBxx053.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx053.Name = "LBxx053"
        Me.LBxx053.Size = New System.Drawing.Size(22, 20)
        Me.LBxx053.TabIndex = 799
        Me.LBxx053.Text = "𐌲"
        Me.LBxx053.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx052
        '
        Me.LBxx052.AutoSize = True
        Me.LBxx052.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx052.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx052.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx052.Location = New System.Drawing.Point(193, 1582)
        Me.LBxx052.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx052.Name = "LBxx052"
        Me.LBxx052.Size = New System.Drawing.Size(22, 20)
        Me.LBxx052.TabIndex = 798
        Me.LBxx052.Text = "𐌱"
        Me.LBxx052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx051
        '
        Me.LBxx051.AutoSize = True
        Me.LBxx051.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx051.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx051.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx051.Location = New System.Drawing.Point(170, 1582)
        Me.LBxx051.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx051.Name = "LBxx051"
        Me.LBxx051.Size = New System.Drawing.Size(22, 20)
        Me.LBxx051.TabIndex = 797
        Me.LBxx051.Text = "𐌰"
        Me.LBxx051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx050
        '
        Me.LBxx050.AutoSize = True
        Me.LBxx050.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LBxx050.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx050.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx050.Location = New System.Drawing.Point(147, 1582)
        Me.LBxx050.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx050.Name = "LBxx050"
        Me.LBxx050.Size = New System.Drawing.Size(22, 20)
        Me.LBxx050.TabIndex = 796
        Me.LBxx050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx049
        '
        Me.LBxx049.AutoSize = True
        Me.LBxx049.BackColor = System.Drawing.Color.Wheat
        Me.LBxx049.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx049.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx049.Location = New System.Drawing.Point(354, 1540)
        Me.LBxx049.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx049.Name = "LBxx049"
        Me.LBxx049.Size = New System.Drawing.Size(22, 20)
        Me.LBxx049.TabIndex = 795
        Me.LBxx049.Text = "Ⲑ"
        Me.LBxx049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx048
        '
        Me.LBxx048.AutoSize = True
        Me.LBxx048.BackColor = System.Drawing.Color.Wheat
        Me.LBxx048.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx048.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx048.Location = New System.Drawing.Point(331, 1540)
        Me.LBxx048.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx048.Name = "LBxx048"
        Me.LBxx048.Size = New System.Drawing.Size(22, 20)
        Me.LBxx048.TabIndex = 794
        Me.LBxx048.Text = "Ⲏ"
        Me.LBxx048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx047
        '
        Me.LBxx047.AutoSize = True
        Me.LBxx047.BackColor = System.Drawing.Color.Wheat
        Me.LBxx047.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx047.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx047.Location = New System.Drawing.Point(308, 1540)
        Me.LBxx047.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx047.Name = "LBxx047"
        Me.LBxx047.Size = New System.Drawing.Size(22, 20)
        Me.LBxx047.TabIndex = 793
        Me.LBxx047.Text = "Ⲍ"
        Me.LBxx047.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx046
        '
        Me.LBxx046.AutoSize = True
        Me.LBxx046.BackColor = System.Drawing.Color.Wheat
        Me.LBxx046.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx046.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx046.Location = New System.Drawing.Point(285, 1540)
        Me.LBxx046.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx046.Name = "LBxx046"
        Me.LBxx046.Size = New System.Drawing.Size(22, 20)
        Me.LBxx046.TabIndex = 792
        Me.LBxx046.Text = "Ⲋ"
        Me.LBxx046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx045
        '
        Me.LBxx045.AutoSize = True
        Me.LBxx045.BackColor = System.Drawing.Color.Wheat
        Me.LBxx045.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx045.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx045.Location = New System.Drawing.Point(262, 1540)
        Me.LBxx045.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx045.Name = "LBxx045"
        Me.LBxx045.Size = New System.Drawing.Size(22, 20)
        Me.LBxx045.TabIndex = 791
        Me.LBxx045.Text = "Ⲉ"
        Me.LBxx045.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx044
        '
        Me.LBxx044.AutoSize = True
        Me.LBxx044.BackColor = System.Drawing.Color.Wheat
        Me.LBxx044.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx044.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx044.Location = New System.Drawing.Point(239, 1540)
        Me.LBxx044.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx044.Name = "LBxx044"
        Me.LBxx044.Size = New System.Drawing.Size(22, 20)
        Me.LBxx044.TabIndex = 790
        Me.LBxx044.Text = "Ⲇ"
        Me.LBxx044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx043
        '
        Me.LBxx043.AutoSize = True
        Me.LBxx043.BackColor = System.Drawing.Color.Wheat
        Me.LBxx043.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx043.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx043.Location = New System.Drawing.Point(216, 1540)
        Me.LBxx043.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx043.Name = "LBxx043"
        Me.LBxx043.Size = New System.Drawing.Size(22, 20)
        Me.LBxx043.TabIndex = 789
        Me.LBxx043.Text = "Ⲅ"
        Me.LBxx043.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx042
        '
        Me.LBxx042.AutoSize = True
        Me.LBxx042.BackColor = System.Drawing.Color.Wheat
        Me.LBxx042.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx042.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx042.Location = New System.Drawing.Point(193, 1540)
        Me.LBxx042.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx042.Name = "LBxx042"
        Me.LBxx042.Size = New System.Drawing.Size(22, 20)
        Me.LBxx042.TabIndex = 788
        Me.LBxx042.Text = "Ⲃ"
        Me.LBxx042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx041
        '
        Me.LBxx041.AutoSize = True
        Me.LBxx041.BackColor = System.Drawing.Color.Wheat
        Me.LBxx041.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx041.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx041.Location = New System.Drawing.Point(170, 1540)
        Me.LBxx041.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx041.Name = "LBxx041"
        Me.LBxx041.Size = New System.Drawing.Size(22, 20)
        Me.LBxx041.TabIndex = 787
        Me.LBxx041.Text = "Ⲁ"
        Me.LBxx041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx040
        '
        Me.LBxx040.AutoSize = True
        Me.LBxx040.BackColor = System.Drawing.Color.Wheat
        Me.LBxx040.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx040.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx040.Location = New System.Drawing.Point(147, 1540)
        Me.LBxx040.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx040.Name = "LBxx040"
        Me.LBxx040.Size = New System.Drawing.Size(22, 20)
        Me.LBxx040.TabIndex = 786
        Me.LBxx040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx039
        '
        Me.LBxx039.AutoSize = True
        Me.LBxx039.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx039.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx039.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx039.Location = New System.Drawing.Point(354, 1498)
        Me.LBxx039.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx039.Name = "LBxx039"
        Me.LBxx039.Size = New System.Drawing.Size(22, 20)
        Me.LBxx039.TabIndex = 785
        Me.LBxx039.Text = "Θ"
        Me.LBxx039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx038
        '
        Me.LBxx038.AutoSize = True
        Me.LBxx038.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx038.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx038.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx038.Location = New System.Drawing.Point(331, 1498)
        Me.LBxx038.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx038.Name = "LBxx038"
        Me.LBxx038.Size = New System.Drawing.Size(22, 20)
        Me.LBxx038.TabIndex = 784
        Me.LBxx038.Text = "Η"
        Me.LBxx038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx037
        '
        Me.LBxx037.AutoSize = True
        Me.LBxx037.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx037.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx037.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx037.Location = New System.Drawing.Point(308, 1498)
        Me.LBxx037.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx037.Name = "LBxx037"
        Me.LBxx037.Size = New System.Drawing.Size(22, 20)
        Me.LBxx037.TabIndex = 783
        Me.LBxx037.Text = "Ζ"
        Me.LBxx037.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx036
        '
        Me.LBxx036.AutoSize = True
        Me.LBxx036.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx036.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx036.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx036.Location = New System.Drawing.Point(285, 1498)
        Me.LBxx036.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx036.Name = "LBxx036"
        Me.LBxx036.Size = New System.Drawing.Size(22, 20)
        Me.LBxx036.TabIndex = 782
        Me.LBxx036.Text = "Ϛ"
        Me.LBxx036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx035
        '
        Me.LBxx035.AutoSize = True
        Me.LBxx035.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx035.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx035.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx035.Location = New System.Drawing.Point(262, 1498)
        Me.LBxx035.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx035.Name = "LBxx035"
        Me.LBxx035.Size = New System.Drawing.Size(22, 20)
        Me.LBxx035.TabIndex = 781
        Me.LBxx035.Text = "Ε"
        Me.LBxx035.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx034
        '
        Me.LBxx034.AutoSize = True
        Me.LBxx034.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx034.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx034.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx034.Location = New System.Drawing.Point(239, 1498)
        Me.LBxx034.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx034.Name = "LBxx034"
        Me.LBxx034.Size = New System.Drawing.Size(22, 20)
        Me.LBxx034.TabIndex = 780
        Me.LBxx034.Text = "Δ"
        Me.LBxx034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx033
        '
        Me.LBxx033.AutoSize = True
        Me.LBxx033.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx033.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx033.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx033.Location = New System.Drawing.Point(216, 1498)
        Me.LBxx033.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx033.Name = "LBxx033"
        Me.LBxx033.Size = New System.Drawing.Size(22, 20)
        Me.LBxx033.TabIndex = 779
        Me.LBxx033.Text = "Γ"
        Me.LBxx033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx032
        '
        Me.LBxx032.AutoSize = True
        Me.LBxx032.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx032.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx032.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx032.Location = New System.Drawing.Point(193, 1498)
        Me.LBxx032.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx032.Name = "LBxx032"
        Me.LBxx032.Size = New System.Drawing.Size(22, 20)
        Me.LBxx032.TabIndex = 778
        Me.LBxx032.Text = "Β"
        Me.LBxx032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx031
        '
        Me.LBxx031.AutoSize = True
        Me.LBxx031.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx031.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx031.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx031.Location = New System.Drawing.Point(170, 1498)
        Me.LBxx031.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx031.Name = "LBxx031"
        Me.LBxx031.Size = New System.Drawing.Size(22, 20)
        Me.LBxx031.TabIndex = 777
        Me.LBxx031.Text = "Α"
        Me.LBxx031.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx030
        '
        Me.LBxx030.AutoSize = True
        Me.LBxx030.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx030.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx030.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx030.Location = New System.Drawing.Point(147, 1498)
        Me.LBxx030.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx030.Name = "LBxx030"
        Me.LBxx030.Size = New System.Drawing.Size(22, 20)
        Me.LBxx030.TabIndex = 776
        Me.LBxx030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx029
        '
        Me.LBxx029.AutoSize = True
        Me.LBxx029.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx029.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx029.Font = New System.Drawing.Font("Aegean", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx029.Location = New System.Drawing.Point(354, 1456)
        Me.LBxx029.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx029.Name = "LBxx029"
        Me.LBxx029.Size = New System.Drawing.Size(22, 20)
        Me.LBxx029.TabIndex = 775
        Me.LBxx029.Text = "ΠΙΙΙΙ"
        Me.LBxx029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx028
        '
        Me.LBxx028.AutoSize = True
        Me.LBxx028.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx028.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx028.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx028.Location = New System.Drawing.Point(331, 1456)
        Me.LBxx028.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx028.Name = "LBxx028"
        Me.LBxx028.Size = New System.Drawing.Size(22, 20)
        Me.LBxx028.TabIndex = 774
        Me.LBxx028.Text = "ΠΙΙΙ"
        Me.LBxx028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx027
        '
        Me.LBxx027.AutoSize = True
        Me.LBxx027.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx027.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx027.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx027.Location = New System.Drawing.Point(308, 1456)
        Me.LBxx027.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx027.Name = "LBxx027"
        Me.LBxx027.Size = New System.Drawing.Size(22, 20)
        Me.LBxx027.TabIndex = 773
        Me.LBxx027.Text = "ΠΙΙ"
        Me.LBxx027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx026
        '
        Me.LBxx026.AutoSize = True
        Me.LBxx026.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx026.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx026.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx026.Location = New System.Drawing.Point(285, 1456)
        Me.LBxx026.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx026.Name = "LBxx026"
        Me.LBxx026.Size = New System.Drawing.Size(22, 20)
        Me.LBxx026.TabIndex = 772
        Me.LBxx026.Text = "ΠΙ"
        Me.LBxx026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx025
        '
        Me.LBxx025.AutoSize = True
        Me.LBxx025.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx025.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx025.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx025.Location = New System.Drawing.Point(262, 1456)
        Me.LBxx025.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx025.Name = "LBxx025"
        Me.LBxx025.Size = New System.Drawing.Size(22, 20)
        Me.LBxx025.TabIndex = 771
        Me.LBxx025.Text = "Π"
        Me.LBxx025.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx024
        '
        Me.LBxx024.AutoSize = True
        Me.LBxx024.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx024.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx024.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx024.Location = New System.Drawing.Point(239, 1456)
        Me.LBxx024.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx024.Name = "LBxx024"
        Me.LBxx024.Size = New System.Drawing.Size(22, 20)
        Me.LBxx024.TabIndex = 770
        Me.LBxx024.Text = "ΙΙΙΙ"
        Me.LBxx024.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx023
        '
        Me.LBxx023.AutoSize = True
        Me.LBxx023.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx023.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx023.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx023.Location = New System.Drawing.Point(216, 1456)
        Me.LBxx023.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx023.Name = "LBxx023"
        Me.LBxx023.Size = New System.Drawing.Size(22, 20)
        Me.LBxx023.TabIndex = 769
        Me.LBxx023.Text = "ΙΙΙ"
        Me.LBxx023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx022
        '
        Me.LBxx022.AutoSize = True
        Me.LBxx022.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx022.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx022.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx022.Location = New System.Drawing.Point(193, 1456)
        Me.LBxx022.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx022.Name = "LBxx022"
        Me.LBxx022.Size = New System.Drawing.Size(22, 20)
        Me.LBxx022.TabIndex = 768
        Me.LBxx022.Text = "ΙΙ"
        Me.LBxx022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx021
        '
        Me.LBxx021.AutoSize = True
        Me.LBxx021.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx021.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx021.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx021.Location = New System.Drawing.Point(170, 1456)
        Me.LBxx021.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx021.Name = "LBxx021"
        Me.LBxx021.Size = New System.Drawing.Size(22, 20)
        Me.LBxx021.TabIndex = 767
        Me.LBxx021.Text = "Ι"
        Me.LBxx021.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx020
        '
        Me.LBxx020.AutoSize = True
        Me.LBxx020.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx020.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx020.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx020.Location = New System.Drawing.Point(147, 1456)
        Me.LBxx020.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx020.Name = "LBxx020"
        Me.LBxx020.Size = New System.Drawing.Size(22, 20)
        Me.LBxx020.TabIndex = 766
        Me.LBxx020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx019
        '
        Me.LBxx019.AutoSize = True
        Me.LBxx019.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx019.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx019.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx019.Location = New System.Drawing.Point(354, 1393)
        Me.LBxx019.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx019.Name = "LBxx019"
        Me.LBxx019.Size = New System.Drawing.Size(22, 20)
        Me.LBxx019.TabIndex = 765
        Me.LBxx019.Text = "Ⅸ"
        Me.LBxx019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx018
        '
        Me.LBxx018.AutoSize = True
        Me.LBxx018.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx018.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx018.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx018.Location = New System.Drawing.Point(331, 1393)
        Me.LBxx018.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx018.Name = "LBxx018"
        Me.LBxx018.Size = New System.Drawing.Size(22, 20)
        Me.LBxx018.TabIndex = 764
    End Sub
End Class
