Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()

        '
        'LBxx286
        '
        Me.LBxx286.Name = "LBxx286"
        Me.LBxx286.Size = New System.Drawing.Size(22, 20)
        Me.LBxx286.TabIndex = 1057
        Me.LBxx286.Text = "ѕ"
        Me.LBxx286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx285
        '
        Me.LBxx285.AutoSize = True
        Me.LBxx285.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx285.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx285.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx285.Location = New System.Drawing.Point(262, 1729)
        Me.LBxx285.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx285.Name = "LBxx285"
        Me.LBxx285.Size = New System.Drawing.Size(22, 20)
        Me.LBxx285.TabIndex = 1056
        Me.LBxx285.Text = "є"
        Me.LBxx285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx284
        '
        Me.LBxx284.AutoSize = True
        Me.LBxx284.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx284.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx284.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx284.Location = New System.Drawing.Point(239, 1729)
        Me.LBxx284.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx284.Name = "LBxx284"
        Me.LBxx284.Size = New System.Drawing.Size(22, 20)
        Me.LBxx284.TabIndex = 1055
        Me.LBxx284.Text = "д"
        Me.LBxx284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx283
        '
        Me.LBxx283.AutoSize = True
        Me.LBxx283.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx283.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx283.Location = New System.Drawing.Point(216, 1729)
        Me.LBxx283.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx283.Name = "LBxx283"
        Me.LBxx283.Size = New System.Drawing.Size(22, 20)
        Me.LBxx283.TabIndex = 1054
        Me.LBxx283.Text = "г"
        Me.LBxx283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx282
        '
        Me.LBxx282.AutoSize = True
        Me.LBxx282.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx282.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx282.Location = New System.Drawing.Point(193, 1729)
        Me.LBxx282.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx282.Name = "LBxx282"
        Me.LBxx282.Size = New System.Drawing.Size(22, 20)
        Me.LBxx282.TabIndex = 1053
        Me.LBxx282.Text = "в"
        Me.LBxx282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx281
        '
        Me.LBxx281.AutoSize = True
        Me.LBxx281.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx281.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx281.Location = New System.Drawing.Point(170, 1729)
        Me.LBxx281.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx281.Name = "LBxx281"
        Me.LBxx281.Size = New System.Drawing.Size(22, 20)
        Me.LBxx281.TabIndex = 1052
        Me.LBxx281.Text = "а"
        Me.LBxx281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx280
        '
        Me.LBxx280.AutoSize = True
        Me.LBxx280.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx280.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx280.Location = New System.Drawing.Point(147, 1729)
        Me.LBxx280.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx280.Name = "LBxx280"
        Me.LBxx280.Size = New System.Drawing.Size(22, 20)
        Me.LBxx280.TabIndex = 1051
        Me.LBxx280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx279
        '
        Me.LBxx279.AutoSize = True
        Me.LBxx279.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx279.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx279.Location = New System.Drawing.Point(354, 1687)
        Me.LBxx279.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx279.Name = "LBxx279"
        Me.LBxx279.Size = New System.Drawing.Size(22, 20)
        Me.LBxx279.TabIndex = 1049
        Me.LBxx279.Text = "թ"
        Me.LBxx279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx278
        '
        Me.LBxx278.AutoSize = True
        Me.LBxx278.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx278.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx278.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx278.Location = New System.Drawing.Point(331, 1687)
        Me.LBxx278.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx278.Name = "LBxx278"
        Me.LBxx278.Size = New System.Drawing.Size(22, 20)
        Me.LBxx278.TabIndex = 1048
        Me.LBxx278.Text = "ը"
        Me.LBxx278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx277
        '
        Me.LBxx277.AutoSize = True
        Me.LBxx277.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx277.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx277.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx277.Location = New System.Drawing.Point(308, 1687)
        Me.LBxx277.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx277.Name = "LBxx277"
        Me.LBxx277.Size = New System.Drawing.Size(22, 20)
        Me.LBxx277.TabIndex = 1047
        Me.LBxx277.Text = "է"
        Me.LBxx277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx276
        '
        Me.LBxx276.AutoSize = True
        Me.LBxx276.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx276.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx276.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx276.Location = New System.Drawing.Point(285, 1687)
        Me.LBxx276.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx276.Name = "LBxx276"
        Me.LBxx276.Size = New System.Drawing.Size(22, 20)
        Me.LBxx276.TabIndex = 1046
        Me.LBxx276.Text = "զ"
        Me.LBxx276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx275
        '
        Me.LBxx275.AutoSize = True
        Me.LBxx275.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx275.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx275.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx275.Location = New System.Drawing.Point(262, 1687)
        Me.LBxx275.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx275.Name = "LBxx275"
        Me.LBxx275.Size = New System.Drawing.Size(22, 20)
        Me.LBxx275.TabIndex = 1045
        Me.LBxx275.Text = "ե"
        Me.LBxx275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx274
        '
        Me.LBxx274.AutoSize = True
        Me.LBxx274.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx274.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx274.Location = New System.Drawing.Point(239, 1687)
        Me.LBxx274.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx274.Name = "LBxx274"
        Me.LBxx274.Size = New System.Drawing.Size(22, 20)
        Me.LBxx274.TabIndex = 1044
        Me.LBxx274.Text = "դ"
        Me.LBxx274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx273
        '
        Me.LBxx273.AutoSize = True
        Me.LBxx273.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx273.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx273.Location = New System.Drawing.Point(216, 1687)
        Me.LBxx273.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx273.Name = "LBxx273"
        Me.LBxx273.Size = New System.Drawing.Size(22, 20)
        Me.LBxx273.TabIndex = 1043
        Me.LBxx273.Text = "գ"
        Me.LBxx273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx272
        '
        Me.LBxx272.AutoSize = True
        Me.LBxx272.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx272.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx272.Location = New System.Drawing.Point(193, 1687)
        Me.LBxx272.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx272.Name = "LBxx272"
        Me.LBxx272.Size = New System.Drawing.Size(22, 20)
        Me.LBxx272.TabIndex = 1042
        Me.LBxx272.Text = "բ"
        Me.LBxx272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx271
        '
        Me.LBxx271.AutoSize = True
        Me.LBxx271.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx271.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx271.Location = New System.Drawing.Point(170, 1687)
        Me.LBxx271.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx271.Name = "LBxx271"
        Me.LBxx271.Size = New System.Drawing.Size(22, 20)
        Me.LBxx271.TabIndex = 1041
        Me.LBxx271.Text = "ա"
        Me.LBxx271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx270
        '
        Me.LBxx270.AutoSize = True
        Me.LBxx270.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxx270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx270.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx270.Location = New System.Drawing.Point(147, 1687)
        Me.LBxx270.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx270.Name = "LBxx270"
        Me.LBxx270.Size = New System.Drawing.Size(22, 20)
        Me.LBxx270.TabIndex = 1040
        Me.LBxx270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx269
        '
        Me.LBxx269.AutoSize = True
        Me.LBxx269.BackColor = System.Drawing.Color.Orange
        Me.LBxx269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx269.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx269.Location = New System.Drawing.Point(354, 1624)
        Me.LBxx269.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx269.Name = "LBxx269"
        Me.LBxx269.Size = New System.Drawing.Size(22, 20)
        Me.LBxx269.TabIndex = 1038
        Me.LBxx269.Text = "ⴇ"
        Me.LBxx269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx268
        '
        Me.LBxx268.AutoSize = True
        Me.LBxx268.BackColor = System.Drawing.Color.Orange
        Me.LBxx268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx268.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx268.Location = New System.Drawing.Point(331, 1624)
        Me.LBxx268.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx268.Name = "LBxx268"
        Me.LBxx268.Size = New System.Drawing.Size(22, 20)
        Me.LBxx268.TabIndex = 1037
        Me.LBxx268.Text = "ⴡ"
        Me.LBxx268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx267
        '
        Me.LBxx267.AutoSize = True
        Me.LBxx267.BackColor = System.Drawing.Color.Orange
        Me.LBxx267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx267.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx267.Location = New System.Drawing.Point(308, 1624)
        Me.LBxx267.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx267.Name = "LBxx267"
        Me.LBxx267.Size = New System.Drawing.Size(22, 20)
        Me.LBxx267.TabIndex = 1036
        Me.LBxx267.Text = "ⴆ"
        Me.LBxx267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx266
        '
        Me.LBxx266.AutoSize = True
        Me.LBxx266.BackColor = System.Drawing.Color.Orange
        Me.LBxx266.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx266.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx266.Location = New System.Drawing.Point(285, 1624)
        Me.LBxx266.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx266.Name = "LBxx266"
        Me.LBxx266.Size = New System.Drawing.Size(22, 20)
        Me.LBxx266.TabIndex = 1035
        Me.LBxx266.Text = "ⴅ"
        Me.LBxx266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx265
        '
        Me.LBxx265.AutoSize = True
        Me.LBxx265.BackColor = System.Drawing.Color.Orange
        Me.LBxx265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx265.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx265.Location = New System.Drawing.Point(262, 1624)
        Me.LBxx265.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx265.Name = "LBxx265"
        Me.LBxx265.Size = New System.Drawing.Size(22, 20)
        Me.LBxx265.TabIndex = 1034
        Me.LBxx265.Text = "ⴄ"
        Me.LBxx265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx264
        '
        Me.LBxx264.AutoSize = True
        Me.LBxx264.BackColor = System.Drawing.Color.Orange
        Me.LBxx264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx264.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx264.Location = New System.Drawing.Point(239, 1624)
        Me.LBxx264.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx264.Name = "LBxx264"
        Me.LBxx264.Size = New System.Drawing.Size(22, 20)
        Me.LBxx264.TabIndex = 1033
        Me.LBxx264.Text = "ⴃ"
        Me.LBxx264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx263
        '
        Me.LBxx263.AutoSize = True
        Me.LBxx263.BackColor = System.Drawing.Color.Orange
        Me.LBxx263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx263.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx263.Location = New System.Drawing.Point(216, 1624)
        Me.LBxx263.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx263.Name = "LBxx263"
        Me.LBxx263.Size = New System.Drawing.Size(22, 20)
        Me.LBxx263.TabIndex = 1032
        Me.LBxx263.Text = "ⴂ"
        Me.LBxx263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx262
        '
        Me.LBxx262.AutoSize = True
        Me.LBxx262.BackColor = System.Drawing.Color.Orange
        Me.LBxx262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx262.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx262.Location = New System.Drawing.Point(193, 1624)
        Me.LBxx262.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx262.Name = "LBxx262"
        Me.LBxx262.Size = New System.Drawing.Size(22, 20)
        Me.LBxx262.TabIndex = 1031
        Me.LBxx262.Text = "ⴁ"
        Me.LBxx262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx261
        '
        Me.LBxx261.AutoSize = True
        Me.LBxx261.BackColor = System.Drawing.Color.Orange
        Me.LBxx261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx261.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx261.Location = New System.Drawing.Point(170, 1624)
        Me.LBxx261.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx261.Name = "LBxx261"
        Me.LBxx261.Size = New System.Drawing.Size(22, 20)
        Me.LBxx261.TabIndex = 1030
        Me.LBxx261.Text = "ⴀ"
        Me.LBxx261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx259
        '
        Me.LBxx259.AutoSize = True
        Me.LBxx259.BackColor = System.Drawing.Color.Orange
        Me.LBxx259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx259.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx259.Location = New System.Drawing.Point(354, 1603)
        Me.LBxx259.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx259.Name = "LBxx259"
        Me.LBxx259.Size = New System.Drawing.Size(22, 20)
        Me.LBxx259.TabIndex = 1029
        Me.LBxx259.Text = "Ⴇ"
        Me.LBxx259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx258
        '
        Me.LBxx258.AutoSize = True
        Me.LBxx258.BackColor = System.Drawing.Color.Orange
        Me.LBxx258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx258.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx258.Location = New System.Drawing.Point(331, 1603)
        Me.LBxx258.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx258.Name = "LBxx258"
        Me.LBxx258.Size = New System.Drawing.Size(22, 20)
        Me.LBxx258.TabIndex = 1028
        Me.LBxx258.Text = "Ⴡ"
        Me.LBxx258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx257
        '
        Me.LBxx257.AutoSize = True
        Me.LBxx257.BackColor = System.Drawing.Color.Orange
        Me.LBxx257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx257.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx257.Location = New System.Drawing.Point(308, 1603)
        Me.LBxx257.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx257.Name = "LBxx257"
        Me.LBxx257.Size = New System.Drawing.Size(22, 20)
        Me.LBxx257.TabIndex = 1027
        Me.LBxx257.Text = "Ⴆ"
        Me.LBxx257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx256
        '
        Me.LBxx256.AutoSize = True
        Me.LBxx256.BackColor = System.Drawing.Color.Orange
        Me.LBxx256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx256.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx256.Location = New System.Drawing.Point(285, 1603)
        Me.LBxx256.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx256.Name = "LBxx256"
        Me.LBxx256.Size = New System.Drawing.Size(22, 20)
        Me.LBxx256.TabIndex = 1026
        Me.LBxx256.Text = "Ⴅ"
        Me.LBxx256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx255
        '
        Me.LBxx255.AutoSize = True
        Me.LBxx255.BackColor = System.Drawing.Color.Orange
        Me.LBxx255.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx255.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx255.Location = New System.Drawing.Point(262, 1603)
        Me.LBxx255.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx255.Name = "LBxx255"
        Me.LBxx255.Size = New System.Drawing.Size(22, 20)
        Me.LBxx255.TabIndex = 1025
        Me.LBxx255.Text = "Ⴄ"
        Me.LBxx255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx254
        '
        Me.LBxx254.AutoSize = True
        Me.LBxx254.BackColor = System.Drawing.Color.Orange
        Me.LBxx254.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx254.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx254.Location = New System.Drawing.Point(239, 1603)
        Me.LBxx254.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx254.Name = "LBxx254"
        Me.LBxx254.Size = New System.Drawing.Size(22, 20)
        Me.LBxx254.TabIndex = 1024
        Me.LBxx254.Text = "Ⴃ"
        Me.LBxx254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx253
        '
        Me.LBxx253.AutoSize = True
        Me.LBxx253.BackColor = System.Drawing.Color.Orange
        Me.LBxx253.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx253.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx253.Location = New System.Drawing.Point(216, 1603)
        Me.LBxx253.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx253.Name = "LBxx253"
        Me.LBxx253.Size = New System.Drawing.Size(22, 20)
        Me.LBxx253.TabIndex = 1023
        Me.LBxx253.Text = "Ⴂ"
        Me.LBxx253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx252
        '
        Me.LBxx252.AutoSize = True
        Me.LBxx252.BackColor = System.Drawing.Color.Orange
        Me.LBxx252.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx252.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx252.Location = New System.Drawing.Point(193, 1603)
        Me.LBxx252.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx252.Name = "LBxx252"
        Me.LBxx252.Size = New System.Drawing.Size(22, 20)
        Me.LBxx252.TabIndex = 1022
        Me.LBxx252.Text = "Ⴁ"
        Me.LBxx252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx251
        '
        Me.LBxx251.AutoSize = True
        Me.LBxx251.BackColor = System.Drawing.Color.Orange
        Me.LBxx251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx251.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx251.Location = New System.Drawing.Point(170, 1603)
        Me.LBxx251.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx251.Name = "LBxx251"
        Me.LBxx251.Size = New System.Drawing.Size(22, 20)
        Me.LBxx251.TabIndex = 1021
        Me.LBxx251.Text = "Ⴀ"
        Me.LBxx251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx260
        '
        Me.LBxx260.AutoSize = True
        Me.LBxx260.BackColor = System.Drawing.Color.Orange
        Me.LBxx260.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx260.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx260.Location = New System.Drawing.Point(147, 1624)
        Me.LBxx260.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx260.Name = "LBxx260"
        Me.LBxx260.Size = New System.Drawing.Size(22, 20)
        Me.LBxx260.TabIndex = 1020
        Me.LBxx260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx250
        '
        Me.LBxx250.AutoSize = True
        Me.LBxx250.BackColor = System.Drawing.Color.Orange
        Me.LBxx250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx250.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx250.Location = New System.Drawing.Point(147, 1603)
        Me.LBxx250.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx250.Name = "LBxx250"
        Me.LBxx250.Size = New System.Drawing.Size(22, 20)
        Me.LBxx250.TabIndex = 1019
        Me.LBxx250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx249
        '
        Me.LBxx249.AutoSize = True
        Me.LBxx249.BackColor = System.Drawing.Color.Wheat
        Me.LBxx249.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx249.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx249.Location = New System.Drawing.Point(354, 1561)
        Me.LBxx249.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx249.Name = "LBxx249"
        Me.LBxx249.Size = New System.Drawing.Size(22, 20)
        Me.LBxx249.TabIndex = 1016
        Me.LBxx249.Text = "ⲑ"
        Me.LBxx249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx248
        '
        Me.LBxx248.AutoSize = True
        Me.LBxx248.BackColor = System.Drawing.Color.Wheat
        Me.LBxx248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx248.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx248.Location = New System.Drawing.Point(331, 1561)
        Me.LBxx248.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx248.Name = "LBxx248"
        Me.LBxx248.Size = New System.Drawing.Size(22, 20)
        Me.LBxx248.TabIndex = 1015
        Me.LBxx248.Text = "ⲏ"
        Me.LBxx248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx247
        '
        Me.LBxx247.AutoSize = True
        Me.LBxx247.BackColor = System.Drawing.Color.Wheat
        Me.LBxx247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx247.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx247.Location = New System.Drawing.Point(308, 1561)
        Me.LBxx247.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx247.Name = "LBxx247"
        Me.LBxx247.Size = New System.Drawing.Size(22, 20)
        Me.LBxx247.TabIndex = 1014
        Me.LBxx247.Text = "ⲍ"
        Me.LBxx247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx246
        '
        Me.LBxx246.AutoSize = True
        Me.LBxx246.BackColor = System.Drawing.Color.Wheat
        Me.LBxx246.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx246.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx246.Location = New System.Drawing.Point(285, 1561)
        Me.LBxx246.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx246.Name = "LBxx246"
        Me.LBxx246.Size = New System.Drawing.Size(22, 20)
        Me.LBxx246.TabIndex = 1013
        Me.LBxx246.Text = "ⲋ"
        Me.LBxx246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx245
        '
        Me.LBxx245.AutoSize = True
        Me.LBxx245.BackColor = System.Drawing.Color.Wheat
        Me.LBxx245.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx245.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx245.Location = New System.Drawing.Point(262, 1561)
        Me.LBxx245.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx245.Name = "LBxx245"
        Me.LBxx245.Size = New System.Drawing.Size(22, 20)
        Me.LBxx245.TabIndex = 1012
        Me.LBxx245.Text = "ⲉ"
        Me.LBxx245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx244
        '
        Me.LBxx244.AutoSize = True
        Me.LBxx244.BackColor = System.Drawing.Color.Wheat
        Me.LBxx244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx244.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx244.Location = New System.Drawing.Point(239, 1561)
        Me.LBxx244.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx244.Name = "LBxx244"
        Me.LBxx244.Size = New System.Drawing.Size(22, 20)
        Me.LBxx244.TabIndex = 1011
        Me.LBxx244.Text = "ⲇ"
        Me.LBxx244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx243
        '
        Me.LBxx243.AutoSize = True
        Me.LBxx243.BackColor = System.Drawing.Color.Wheat
        Me.LBxx243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx243.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx243.Location = New System.Drawing.Point(216, 1561)
        Me.LBxx243.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx243.Name = "LBxx243"
        Me.LBxx243.Size = New System.Drawing.Size(22, 20)
        Me.LBxx243.TabIndex = 1010
        Me.LBxx243.Text = "ⲅ"
        Me.LBxx243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx242
        '
        Me.LBxx242.AutoSize = True
        Me.LBxx242.BackColor = System.Drawing.Color.Wheat
        Me.LBxx242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx242.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx242.Location = New System.Drawing.Point(193, 1561)
        Me.LBxx242.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx242.Name = "LBxx242"
        Me.LBxx242.Size = New System.Drawing.Size(22, 20)
        Me.LBxx242.TabIndex = 1009
        Me.LBxx242.Text = "ⲃ"
        Me.LBxx242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx241
        '
        Me.LBxx241.AutoSize = True
        Me.LBxx241.BackColor = System.Drawing.Color.Wheat
        Me.LBxx241.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx241.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx241.Location = New System.Drawing.Point(170, 1561)
        Me.LBxx241.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx241.Name = "LBxx241"
        Me.LBxx241.Size = New System.Drawing.Size(22, 20)
        Me.LBxx241.TabIndex = 1008
        Me.LBxx241.Text = "ⲁ"
        Me.LBxx241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx239
        '
        Me.LBxx239.AutoSize = True
        Me.LBxx239.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx239.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx239.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx239.Location = New System.Drawing.Point(354, 2065)
        Me.LBxx239.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx239.Name = "LBxx239"
        Me.LBxx239.Size = New System.Drawing.Size(22, 20)
        Me.LBxx239.TabIndex = 1007
        Me.LBxx239.Text = "𐋩"
        Me.LBxx239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx238
        '
        Me.LBxx238.AutoSize = True
        Me.LBxx238.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx238.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx238.Location = New System.Drawing.Point(331, 2065)
        Me.LBxx238.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx238.Name = "LBxx238"
        Me.LBxx238.Size = New System.Drawing.Size(22, 20)
        Me.LBxx238.TabIndex = 1006
        Me.LBxx238.Text = "𐋨"
        Me.LBxx238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx237
        '
        Me.LBxx237.AutoSize = True
        Me.LBxx237.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx237.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx237.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx237.Location = New System.Drawing.Point(308, 2065)
        Me.LBxx237.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx237.Name = "LBxx237"
        Me.LBxx237.Size = New System.Drawing.Size(22, 20)
        Me.LBxx237.TabIndex = 1005
        Me.LBxx237.Text = "𐋧"
        Me.LBxx237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx236
        '
        Me.LBxx236.AutoSize = True
        Me.LBxx236.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx236.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx236.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx236.Location = New System.Drawing.Point(285, 2065)
        Me.LBxx236.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx236.Name = "LBxx236"
        Me.LBxx236.Size = New System.Drawing.Size(22, 20)
        Me.LBxx236.TabIndex = 1004
        Me.LBxx236.Text = "𐋦"
        Me.LBxx236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx235
        '
        Me.LBxx235.AutoSize = True
        Me.LBxx235.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx235.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx235.Location = New System.Drawing.Point(262, 2065)
        Me.LBxx235.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx235.Name = "LBxx235"
        Me.LBxx235.Size = New System.Drawing.Size(22, 20)
        Me.LBxx235.TabIndex = 1003
        Me.LBxx235.Text = "𐋥"
        Me.LBxx235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx234
        '
        Me.LBxx234.AutoSize = True
        Me.LBxx234.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx234.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx234.Location = New System.Drawing.Point(239, 2065)
        Me.LBxx234.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx234.Name = "LBxx234"
        Me.LBxx234.Size = New System.Drawing.Size(22, 20)
        Me.LBxx234.TabIndex = 1002
        Me.LBxx234.Text = "𐋤"
        Me.LBxx234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx233
        '
        Me.LBxx233.AutoSize = True
        Me.LBxx233.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx233.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx233.Font = New System.Drawing.Font("Aegyptus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx233.Location = New System.Drawing.Point(216, 2065)
        Me.LBxx233.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx233.Name = "LBxx233"
        Me.LBxx233.Size = New System.Drawing.Size(22, 20)
        Me.LBxx233.TabIndex = 1001
        Me.LBxx233.Text = "𐋣"
        Me.LBxx233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx232
        '
        Me.LBxx232.AutoSize = True
        Me.LBxx232.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx232.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx232.Location = New System.Drawing.Point(193, 2065)
        Me.LBxx232.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx232.Name = "LBxx232"
        Me.LBxx232.Size = New System.Drawing.Size(22, 20)
        Me.LBxx232.TabIndex = 1000
        Me.LBxx232.Text = "𐋢"
        Me.LBxx232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx231
        '
        Me.LBxx231.AutoSize = True
        Me.LBxx231.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx231.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx231.Location = New System.Drawing.Point(170, 2065)
        Me.LBxx231.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx231.Name = "LBxx231"
        Me.LBxx231.Size = New System.Drawing.Size(22, 20)
        Me.LBxx231.TabIndex = 999
        Me.LBxx231.Text = "𐋡"
        Me.LBxx231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx240
        '
        Me.LBxx240.AutoSize = True
        Me.LBxx240.BackColor = System.Drawing.Color.Wheat
        Me.LBxx240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx240.Font = New System.Drawing.Font("FreeSerif", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx240.Location = New System.Drawing.Point(147, 1561)
        Me.LBxx240.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx240.Name = "LBxx240"
        Me.LBxx240.Size = New System.Drawing.Size(22, 20)
        Me.LBxx240.TabIndex = 998
        Me.LBxx240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx230
        '
        Me.LBxx230.AutoSize = True
        Me.LBxx230.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LBxx230.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx230.Font = New System.Drawing.Font("Aegyptus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx230.Location = New System.Drawing.Point(147, 2065)
        Me.LBxx230.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx230.Name = "LBxx230"
        Me.LBxx230.Size = New System.Drawing.Size(22, 20)
        Me.LBxx230.TabIndex = 997
        Me.LBxx230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx229
        '
        Me.LBxx229.AutoSize = True
        Me.LBxx229.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx229.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx229.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx229.Location = New System.Drawing.Point(354, 1519)
        Me.LBxx229.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx229.Name = "LBxx229"
        Me.LBxx229.Size = New System.Drawing.Size(22, 20)
        Me.LBxx229.TabIndex = 994
        Me.LBxx229.Text = "θ"
        Me.LBxx229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx228
        '
        Me.LBxx228.AutoSize = True
        Me.LBxx228.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx228.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx228.Location = New System.Drawing.Point(331, 1519)
        Me.LBxx228.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx228.Name = "LBxx228"
        Me.LBxx228.Size = New System.Drawing.Size(22, 20)
        Me.LBxx228.TabIndex = 993
        Me.LBxx228.Text = "η"
        Me.LBxx228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx227
        '
        Me.LBxx227.AutoSize = True
        Me.LBxx227.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx227.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx227.Location = New System.Drawing.Point(308, 1519)
        Me.LBxx227.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx227.Name = "LBxx227"
        Me.LBxx227.Size = New System.Drawing.Size(22, 20)
        Me.LBxx227.TabIndex = 992
        Me.LBxx227.Text = "ζ"
        Me.LBxx227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx226
        '
        Me.LBxx226.AutoSize = True
        Me.LBxx226.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx226.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx226.Location = New System.Drawing.Point(285, 1519)
        Me.LBxx226.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx226.Name = "LBxx226"
        Me.LBxx226.Size = New System.Drawing.Size(22, 20)
        Me.LBxx226.TabIndex = 991
        Me.LBxx226.Text = "ϛ"
        Me.LBxx226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx225
        '
        Me.LBxx225.AutoSize = True
        Me.LBxx225.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx225.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx225.Location = New System.Drawing.Point(262, 1519)
        Me.LBxx225.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx225.Name = "LBxx225"
        Me.LBxx225.Size = New System.Drawing.Size(22, 20)
        Me.LBxx225.TabIndex = 990
        Me.LBxx225.Text = "ε"
        Me.LBxx225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx224
        '
        Me.LBxx224.AutoSize = True
        Me.LBxx224.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx224.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx224.Location = New System.Drawing.Point(239, 1519)
        Me.LBxx224.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx224.Name = "LBxx224"
        Me.LBxx224.Size = New System.Drawing.Size(22, 20)
        Me.LBxx224.TabIndex = 989
        Me.LBxx224.Text = "δ"
        Me.LBxx224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx223
        '
        Me.LBxx223.AutoSize = True
        Me.LBxx223.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx223.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx223.Location = New System.Drawing.Point(216, 1519)
        Me.LBxx223.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx223.Name = "LBxx223"
        Me.LBxx223.Size = New System.Drawing.Size(22, 20)
        Me.LBxx223.TabIndex = 988
        Me.LBxx223.Text = "γ"
        Me.LBxx223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx222
        '
        Me.LBxx222.AutoSize = True
        Me.LBxx222.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx222.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx222.Location = New System.Drawing.Point(193, 1519)
        Me.LBxx222.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx222.Name = "LBxx222"
        Me.LBxx222.Size = New System.Drawing.Size(22, 20)
        Me.LBxx222.TabIndex = 987
        Me.LBxx222.Text = "β"
        Me.LBxx222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx221
        '
        Me.LBxx221.AutoSize = True
        Me.LBxx221.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx221.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx221.Location = New System.Drawing.Point(170, 1519)
        Me.LBxx221.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx221.Name = "LBxx221"
        Me.LBxx221.Size = New System.Drawing.Size(22, 20)
        Me.LBxx221.TabIndex = 986
        Me.LBxx221.Text = "α"
        Me.LBxx221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx220
        '
        Me.LBxx220.AutoSize = True
        Me.LBxx220.BackColor = System.Drawing.Color.LightCyan
        Me.LBxx220.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx220.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx220.Location = New System.Drawing.Point(147, 1519)
        Me.LBxx220.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx220.Name = "LBxx220"
        Me.LBxx220.Size = New System.Drawing.Size(22, 20)
        Me.LBxx220.TabIndex = 985
        Me.LBxx220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx219
        '
        Me.LBxx219.AutoSize = True
        Me.LBxx219.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LBxx219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx219.Font = New System.Drawing.Font("Aegean", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx219.Location = New System.Drawing.Point(354, 1477)
        Me.LBxx219.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx219.Name = "LBxx219"
    End Sub

End Class
