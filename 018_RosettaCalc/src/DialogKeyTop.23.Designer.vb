Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        LBxx018.Text = "Ⅷ"
        LBxx018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx017
        '
        Me.LBxx017.AutoSize = True
        Me.LBxx017.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx017.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx017.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx017.Location = New System.Drawing.Point(308, 1393)
        Me.LBxx017.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx017.Name = "LBxx017"
        Me.LBxx017.Size = New System.Drawing.Size(22, 20)
        Me.LBxx017.TabIndex = 763
        Me.LBxx017.Text = "Ⅶ"
        Me.LBxx017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx016
        '
        Me.LBxx016.AutoSize = True
        Me.LBxx016.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx016.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx016.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx016.Location = New System.Drawing.Point(285, 1393)
        Me.LBxx016.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx016.Name = "LBxx016"
        Me.LBxx016.Size = New System.Drawing.Size(22, 20)
        Me.LBxx016.TabIndex = 762
        Me.LBxx016.Text = "Ⅵ"
        Me.LBxx016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx015
        '
        Me.LBxx015.AutoSize = True
        Me.LBxx015.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx015.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx015.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx015.Location = New System.Drawing.Point(262, 1393)
        Me.LBxx015.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx015.Name = "LBxx015"
        Me.LBxx015.Size = New System.Drawing.Size(22, 20)
        Me.LBxx015.TabIndex = 761
        Me.LBxx015.Text = "Ⅴ"
        Me.LBxx015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx014
        '
        Me.LBxx014.AutoSize = True
        Me.LBxx014.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx014.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx014.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx014.Location = New System.Drawing.Point(239, 1393)
        Me.LBxx014.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx014.Name = "LBxx014"
        Me.LBxx014.Size = New System.Drawing.Size(22, 20)
        Me.LBxx014.TabIndex = 760
        Me.LBxx014.Text = "Ⅳ"
        Me.LBxx014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx013
        '
        Me.LBxx013.AutoSize = True
        Me.LBxx013.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx013.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx013.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx013.Location = New System.Drawing.Point(216, 1393)
        Me.LBxx013.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx013.Name = "LBxx013"
        Me.LBxx013.Size = New System.Drawing.Size(22, 20)
        Me.LBxx013.TabIndex = 759
        Me.LBxx013.Text = "Ⅲ"
        Me.LBxx013.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx012
        '
        Me.LBxx012.AutoSize = True
        Me.LBxx012.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx012.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx012.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx012.Location = New System.Drawing.Point(193, 1393)
        Me.LBxx012.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx012.Name = "LBxx012"
        Me.LBxx012.Size = New System.Drawing.Size(22, 20)
        Me.LBxx012.TabIndex = 758
        Me.LBxx012.Text = "Ⅱ"
        Me.LBxx012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx011
        '
        Me.LBxx011.AutoSize = True
        Me.LBxx011.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx011.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx011.Location = New System.Drawing.Point(170, 1393)
        Me.LBxx011.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx011.Name = "LBxx011"
        Me.LBxx011.Size = New System.Drawing.Size(22, 20)
        Me.LBxx011.TabIndex = 757
        Me.LBxx011.Text = "Ⅰ"
        Me.LBxx011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx010
        '
        Me.LBxx010.AutoSize = True
        Me.LBxx010.BackColor = System.Drawing.Color.LavenderBlush
        Me.LBxx010.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx010.Font = New System.Drawing.Font("Doulos SIL", 9.75!)
        Me.LBxx010.Location = New System.Drawing.Point(147, 1393)
        Me.LBxx010.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx010.Name = "LBxx010"
        Me.LBxx010.Size = New System.Drawing.Size(22, 20)
        Me.LBxx010.TabIndex = 756
        Me.LBxx010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL569
        '
        Me.LBxL569.AutoSize = True
        Me.LBxL569.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL569.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL569.Font = New System.Drawing.Font("Noto Sans Bamum", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL569.Location = New System.Drawing.Point(354, 778)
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
        Me.LBxL568.Location = New System.Drawing.Point(331, 778)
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
        Me.LBxL567.Location = New System.Drawing.Point(308, 778)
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
        Me.LBxL566.Location = New System.Drawing.Point(285, 778)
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
        Me.LBxL565.Location = New System.Drawing.Point(262, 778)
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
        Me.LBxL564.Location = New System.Drawing.Point(239, 778)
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
        Me.LBxL563.Location = New System.Drawing.Point(216, 778)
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
        Me.LBxL562.Location = New System.Drawing.Point(193, 778)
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
        Me.LBxL561.Location = New System.Drawing.Point(170, 778)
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
        Me.LBxL560.Location = New System.Drawing.Point(147, 778)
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
        Me.LBxL559.Location = New System.Drawing.Point(354, 862)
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
        Me.LBxL558.Location = New System.Drawing.Point(331, 862)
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
        Me.LBxL557.Location = New System.Drawing.Point(308, 862)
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
        Me.LBxL556.Location = New System.Drawing.Point(285, 862)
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
        Me.LBxL555.Location = New System.Drawing.Point(262, 862)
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
        Me.LBxL554.Location = New System.Drawing.Point(239, 862)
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
        Me.LBxL553.Location = New System.Drawing.Point(216, 862)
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
        Me.LBxL552.Location = New System.Drawing.Point(193, 862)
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
        Me.LBxL551.Location = New System.Drawing.Point(170, 862)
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
        Me.LBxL550.Location = New System.Drawing.Point(147, 862)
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
        Me.LBxL549.Location = New System.Drawing.Point(354, 841)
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
        Me.LBxL548.Location = New System.Drawing.Point(331, 841)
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
        Me.LBxL547.Location = New System.Drawing.Point(308, 841)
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
        Me.LBxL546.Location = New System.Drawing.Point(285, 841)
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
        Me.LBxL545.Location = New System.Drawing.Point(262, 841)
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
        Me.LBxL544.Location = New System.Drawing.Point(239, 841)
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
        Me.LBxL543.Location = New System.Drawing.Point(216, 841)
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
        Me.LBxL542.Location = New System.Drawing.Point(193, 841)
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
        Me.LBxL541.Location = New System.Drawing.Point(170, 841)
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
        Me.LBxL540.Location = New System.Drawing.Point(147, 841)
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
        Me.LBxL529.Location = New System.Drawing.Point(354, 106)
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
        Me.LBxL528.Location = New System.Drawing.Point(331, 106)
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
        Me.LBxL527.Location = New System.Drawing.Point(308, 106)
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
        Me.LBxL526.Location = New System.Drawing.Point(285, 106)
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
        Me.LBxL525.Location = New System.Drawing.Point(262, 106)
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
        Me.LBxL524.Location = New System.Drawing.Point(239, 106)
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
        Me.LBxL523.Location = New System.Drawing.Point(216, 106)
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
        Me.LBxL522.Location = New System.Drawing.Point(193, 106)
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
        Me.LBxL521.Location = New System.Drawing.Point(170, 106)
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
        Me.LBxL520.Location = New System.Drawing.Point(147, 106)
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
        Me.LBxL519.Location = New System.Drawing.Point(354, 85)
        Me.LBxL519.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL519.Name = "LBxL519"
        Me.LBxL519.Size = New System.Drawing.Size(22, 20)
        Me.LBxL519.TabIndex = 706
        Me.LBxL519.Text = "𑇙"
        Me.LBxL519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL518
        '
        Me.LBxL518.AutoSize = True
        Me.LBxL518.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL518.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL518.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL518.Location = New System.Drawing.Point(331, 85)
        Me.LBxL518.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL518.Name = "LBxL518"
        Me.LBxL518.Size = New System.Drawing.Size(22, 20)
        Me.LBxL518.TabIndex = 705
        Me.LBxL518.Text = "𑇘"
        Me.LBxL518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL517
        '
        Me.LBxL517.AutoSize = True
        Me.LBxL517.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL517.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL517.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL517.Location = New System.Drawing.Point(308, 85)
        Me.LBxL517.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL517.Name = "LBxL517"
        Me.LBxL517.Size = New System.Drawing.Size(22, 20)
        Me.LBxL517.TabIndex = 704
        Me.LBxL517.Text = "𑇗"
        Me.LBxL517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL516
        '
        Me.LBxL516.AutoSize = True
        Me.LBxL516.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL516.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL516.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL516.Location = New System.Drawing.Point(285, 85)
        Me.LBxL516.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL516.Name = "LBxL516"
        Me.LBxL516.Size = New System.Drawing.Size(22, 20)
        Me.LBxL516.TabIndex = 703
        Me.LBxL516.Text = "𑇖"
        Me.LBxL516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL515
        '
        Me.LBxL515.AutoSize = True
        Me.LBxL515.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL515.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL515.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL515.Location = New System.Drawing.Point(262, 85)
        Me.LBxL515.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL515.Name = "LBxL515"
        Me.LBxL515.Size = New System.Drawing.Size(22, 20)
        Me.LBxL515.TabIndex = 702
        Me.LBxL515.Text = "𑇕"
        Me.LBxL515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL514
        '
        Me.LBxL514.AutoSize = True
        Me.LBxL514.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL514.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL514.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL514.Location = New System.Drawing.Point(239, 85)
        Me.LBxL514.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL514.Name = "LBxL514"
        Me.LBxL514.Size = New System.Drawing.Size(22, 20)
        Me.LBxL514.TabIndex = 701
        Me.LBxL514.Text = "𑇔"
        Me.LBxL514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL513
        '
        Me.LBxL513.AutoSize = True
        Me.LBxL513.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL513.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL513.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL513.Location = New System.Drawing.Point(216, 85)
        Me.LBxL513.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL513.Name = "LBxL513"
        Me.LBxL513.Size = New System.Drawing.Size(22, 20)
        Me.LBxL513.TabIndex = 700
        Me.LBxL513.Text = "𑇓"
        Me.LBxL513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL512
        '
        Me.LBxL512.AutoSize = True
        Me.LBxL512.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL512.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL512.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL512.Location = New System.Drawing.Point(193, 85)
        Me.LBxL512.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL512.Name = "LBxL512"
        Me.LBxL512.Size = New System.Drawing.Size(22, 20)
        Me.LBxL512.TabIndex = 699
        Me.LBxL512.Text = "𑇒"
        Me.LBxL512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL511
        '
        Me.LBxL511.AutoSize = True
        Me.LBxL511.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL511.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL511.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL511.Location = New System.Drawing.Point(170, 85)
        Me.LBxL511.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL511.Name = "LBxL511"
        Me.LBxL511.Size = New System.Drawing.Size(22, 20)
        Me.LBxL511.TabIndex = 698
        Me.LBxL511.Text = "𑇑"
        Me.LBxL511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL510
        '
        Me.LBxL510.AutoSize = True
        Me.LBxL510.BackColor = System.Drawing.Color.Gainsboro
        Me.LBxL510.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL510.Font = New System.Drawing.Font("Albanian", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxL510.Location = New System.Drawing.Point(147, 85)
        Me.LBxL510.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL510.Name = "LBxL510"
        Me.LBxL510.Size = New System.Drawing.Size(22, 20)
        Me.LBxL510.TabIndex = 697
        Me.LBxL510.Text = "𑇐"
        Me.LBxL510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL539
        '
        Me.LBxL539.AutoSize = True
        Me.LBxL539.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL539.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL539.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL539.Location = New System.Drawing.Point(354, 274)
        Me.LBxL539.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL539.Name = "LBxL539"
        Me.LBxL539.Size = New System.Drawing.Size(22, 20)
        Me.LBxL539.TabIndex = 696
        Me.LBxL539.Text = "𑄿"
        Me.LBxL539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL538
        '
        Me.LBxL538.AutoSize = True
        Me.LBxL538.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL538.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL538.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL538.Location = New System.Drawing.Point(331, 274)
        Me.LBxL538.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL538.Name = "LBxL538"
        Me.LBxL538.Size = New System.Drawing.Size(22, 20)
        Me.LBxL538.TabIndex = 695
        Me.LBxL538.Text = "𑄾"
        Me.LBxL538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL537
        '
        Me.LBxL537.AutoSize = True
        Me.LBxL537.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL537.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL537.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL537.Location = New System.Drawing.Point(308, 274)
        Me.LBxL537.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL537.Name = "LBxL537"
        Me.LBxL537.Size = New System.Drawing.Size(22, 20)
        Me.LBxL537.TabIndex = 694
        Me.LBxL537.Text = "𑄽"
        Me.LBxL537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL536
        '
        Me.LBxL536.AutoSize = True
        Me.LBxL536.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL536.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL536.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL536.Location = New System.Drawing.Point(285, 274)
        Me.LBxL536.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL536.Name = "LBxL536"
        Me.LBxL536.Size = New System.Drawing.Size(22, 20)
        Me.LBxL536.TabIndex = 693
        Me.LBxL536.Text = "𑄼"
        Me.LBxL536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL535
        '
        Me.LBxL535.AutoSize = True
        Me.LBxL535.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL535.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL535.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL535.Location = New System.Drawing.Point(262, 274)
        Me.LBxL535.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL535.Name = "LBxL535"
        Me.LBxL535.Size = New System.Drawing.Size(22, 20)
        Me.LBxL535.TabIndex = 692
        Me.LBxL535.Text = "𑄻"
        Me.LBxL535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL534
        '
        Me.LBxL534.AutoSize = True
        Me.LBxL534.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL534.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL534.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL534.Location = New System.Drawing.Point(239, 274)
        Me.LBxL534.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL534.Name = "LBxL534"
        Me.LBxL534.Size = New System.Drawing.Size(22, 20)
        Me.LBxL534.TabIndex = 691
        Me.LBxL534.Text = "𑄺"
        Me.LBxL534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL533
        '
        Me.LBxL533.AutoSize = True
        Me.LBxL533.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL533.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL533.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL533.Location = New System.Drawing.Point(216, 274)
        Me.LBxL533.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL533.Name = "LBxL533"
        Me.LBxL533.Size = New System.Drawing.Size(22, 20)
        Me.LBxL533.TabIndex = 690
        Me.LBxL533.Text = "𑄹"
        Me.LBxL533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL532
        '
        Me.LBxL532.AutoSize = True
        Me.LBxL532.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL532.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL532.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL532.Location = New System.Drawing.Point(193, 274)
        Me.LBxL532.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL532.Name = "LBxL532"
        Me.LBxL532.Size = New System.Drawing.Size(22, 20)
        Me.LBxL532.TabIndex = 689
        Me.LBxL532.Text = "𑄸"
        Me.LBxL532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL531
        '
        Me.LBxL531.AutoSize = True
        Me.LBxL531.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL531.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL531.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL531.Location = New System.Drawing.Point(170, 274)
        Me.LBxL531.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL531.Name = "LBxL531"
        Me.LBxL531.Size = New System.Drawing.Size(22, 20)
        Me.LBxL531.TabIndex = 688
        Me.LBxL531.Text = "𑄷"
        Me.LBxL531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL530
        '
        Me.LBxL530.AutoSize = True
        Me.LBxL530.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LBxL530.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL530.Font = New System.Drawing.Font("Noto Sans Chakma", 9.749999!)
        Me.LBxL530.Location = New System.Drawing.Point(147, 274)
        Me.LBxL530.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL530.Name = "LBxL530"
        Me.LBxL530.Size = New System.Drawing.Size(22, 20)
        Me.LBxL530.TabIndex = 687
        Me.LBxL530.Text = "𑄶"
        Me.LBxL530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL509
        '
        Me.LBxL509.AutoSize = True
        Me.LBxL509.BackColor = System.Drawing.Color.Silver
        Me.LBxL509.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL509.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL509.Location = New System.Drawing.Point(354, 1177)
        Me.LBxL509.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL509.Name = "LBxL509"
        Me.LBxL509.Size = New System.Drawing.Size(22, 20)
        Me.LBxL509.TabIndex = 686
        Me.LBxL509.Text = "𑃹"
        Me.LBxL509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL508
        '
        Me.LBxL508.AutoSize = True
        Me.LBxL508.BackColor = System.Drawing.Color.Silver
        Me.LBxL508.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL508.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL508.Location = New System.Drawing.Point(331, 1177)
        Me.LBxL508.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL508.Name = "LBxL508"
        Me.LBxL508.Size = New System.Drawing.Size(22, 20)
        Me.LBxL508.TabIndex = 685
        Me.LBxL508.Text = "𑃸"
        Me.LBxL508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL507
        '
        Me.LBxL507.AutoSize = True
        Me.LBxL507.BackColor = System.Drawing.Color.Silver
    End Sub

End Class
