Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'LBxx802
        '
        Me.LBxx802.TabIndex = 1713
        Me.LBxx802.Text = "𐩽𐩽"
        Me.LBxx802.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx801
        '
        Me.LBxx801.AutoSize = True
        Me.LBxx801.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx801.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx801.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx801.Location = New System.Drawing.Point(170, 2359)
        Me.LBxx801.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx801.Name = "LBxx801"
        Me.LBxx801.Size = New System.Drawing.Size(22, 20)
        Me.LBxx801.TabIndex = 1712
        Me.LBxx801.Text = "𐩽"
        Me.LBxx801.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx800
        '
        Me.LBxx800.AutoSize = True
        Me.LBxx800.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LBxx800.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx800.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx800.Location = New System.Drawing.Point(147, 2359)
        Me.LBxx800.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx800.Name = "LBxx800"
        Me.LBxx800.Size = New System.Drawing.Size(22, 20)
        Me.LBxx800.TabIndex = 1711
        Me.LBxx800.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx799
        '
        Me.LBxx799.AutoSize = True
        Me.LBxx799.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx799.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx799.Font = New System.Drawing.Font("Aegean", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx799.Location = New System.Drawing.Point(354, 2338)
        Me.LBxx799.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx799.Name = "LBxx799"
        Me.LBxx799.Size = New System.Drawing.Size(22, 20)
        Me.LBxx799.TabIndex = 1710
        Me.LBxx799.Text = "𐏒𐏒𐏒𐏒𐏑"
        Me.LBxx799.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx798
        '
        Me.LBxx798.AutoSize = True
        Me.LBxx798.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx798.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx798.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx798.Location = New System.Drawing.Point(331, 2338)
        Me.LBxx798.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx798.Name = "LBxx798"
        Me.LBxx798.Size = New System.Drawing.Size(22, 20)
        Me.LBxx798.TabIndex = 1709
        Me.LBxx798.Text = "𐏒𐏒𐏒𐏒"
        Me.LBxx798.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx797
        '
        Me.LBxx797.AutoSize = True
        Me.LBxx797.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx797.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx797.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx797.Location = New System.Drawing.Point(308, 2338)
        Me.LBxx797.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx797.Name = "LBxx797"
        Me.LBxx797.Size = New System.Drawing.Size(22, 20)
        Me.LBxx797.TabIndex = 1708
        Me.LBxx797.Text = "𐏒𐏒𐏒𐏑"
        Me.LBxx797.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx796
        '
        Me.LBxx796.AutoSize = True
        Me.LBxx796.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx796.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx796.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx796.Location = New System.Drawing.Point(285, 2338)
        Me.LBxx796.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx796.Name = "LBxx796"
        Me.LBxx796.Size = New System.Drawing.Size(22, 20)
        Me.LBxx796.TabIndex = 1707
        Me.LBxx796.Text = "𐏒𐏒𐏒"
        Me.LBxx796.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx795
        '
        Me.LBxx795.AutoSize = True
        Me.LBxx795.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx795.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx795.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx795.Location = New System.Drawing.Point(262, 2338)
        Me.LBxx795.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx795.Name = "LBxx795"
        Me.LBxx795.Size = New System.Drawing.Size(22, 20)
        Me.LBxx795.TabIndex = 1706
        Me.LBxx795.Text = "𐏒𐏒𐏑"
        Me.LBxx795.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx794
        '
        Me.LBxx794.AutoSize = True
        Me.LBxx794.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx794.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx794.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx794.Location = New System.Drawing.Point(239, 2338)
        Me.LBxx794.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx794.Name = "LBxx794"
        Me.LBxx794.Size = New System.Drawing.Size(22, 20)
        Me.LBxx794.TabIndex = 1705
        Me.LBxx794.Text = "𐏒𐏒"
        Me.LBxx794.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx793
        '
        Me.LBxx793.AutoSize = True
        Me.LBxx793.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx793.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx793.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx793.Location = New System.Drawing.Point(216, 2338)
        Me.LBxx793.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx793.Name = "LBxx793"
        Me.LBxx793.Size = New System.Drawing.Size(22, 20)
        Me.LBxx793.TabIndex = 1704
        Me.LBxx793.Text = "𐏒𐏑"
        Me.LBxx793.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx792
        '
        Me.LBxx792.AutoSize = True
        Me.LBxx792.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx792.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx792.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx792.Location = New System.Drawing.Point(193, 2338)
        Me.LBxx792.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx792.Name = "LBxx792"
        Me.LBxx792.Size = New System.Drawing.Size(22, 20)
        Me.LBxx792.TabIndex = 1703
        Me.LBxx792.Text = "𐏒"
        Me.LBxx792.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx791
        '
        Me.LBxx791.AutoSize = True
        Me.LBxx791.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx791.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx791.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx791.Location = New System.Drawing.Point(170, 2338)
        Me.LBxx791.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx791.Name = "LBxx791"
        Me.LBxx791.Size = New System.Drawing.Size(22, 20)
        Me.LBxx791.TabIndex = 1702
        Me.LBxx791.Text = "𐏑"
        Me.LBxx791.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx790
        '
        Me.LBxx790.AutoSize = True
        Me.LBxx790.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.LBxx790.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx790.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx790.Location = New System.Drawing.Point(147, 2338)
        Me.LBxx790.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx790.Name = "LBxx790"
        Me.LBxx790.Size = New System.Drawing.Size(22, 20)
        Me.LBxx790.TabIndex = 1701
        Me.LBxx790.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx789
        '
        Me.LBxx789.AutoSize = True
        Me.LBxx789.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx789.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx789.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx789.Location = New System.Drawing.Point(354, 2296)
        Me.LBxx789.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx789.Name = "LBxx789"
        Me.LBxx789.Size = New System.Drawing.Size(22, 20)
        Me.LBxx789.TabIndex = 1698
        Me.LBxx789.Text = ChrW(&HE228)
        Me.LBxx789.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx788
        '
        Me.LBxx788.AutoSize = True
        Me.LBxx788.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx788.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx788.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx788.Location = New System.Drawing.Point(331, 2296)
        Me.LBxx788.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx788.Name = "LBxx788"
        Me.LBxx788.Size = New System.Drawing.Size(22, 20)
        Me.LBxx788.TabIndex = 1697
        Me.LBxx788.Text = ChrW(&HE227)
        Me.LBxx788.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx787
        '
        Me.LBxx787.AutoSize = True
        Me.LBxx787.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx787.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx787.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx787.Location = New System.Drawing.Point(308, 2296)
        Me.LBxx787.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx787.Name = "LBxx787"
        Me.LBxx787.Size = New System.Drawing.Size(22, 20)
        Me.LBxx787.TabIndex = 1696
        Me.LBxx787.Text = ChrW(&HE226)
        Me.LBxx787.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx786
        '
        Me.LBxx786.AutoSize = True
        Me.LBxx786.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx786.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx786.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx786.Location = New System.Drawing.Point(285, 2296)
        Me.LBxx786.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx786.Name = "LBxx786"
        Me.LBxx786.Size = New System.Drawing.Size(22, 20)
        Me.LBxx786.TabIndex = 1695
        Me.LBxx786.Text = ChrW(&HE225)
        Me.LBxx786.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx785
        '
        Me.LBxx785.AutoSize = True
        Me.LBxx785.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx785.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx785.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx785.Location = New System.Drawing.Point(262, 2296)
        Me.LBxx785.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx785.Name = "LBxx785"
        Me.LBxx785.Size = New System.Drawing.Size(22, 20)
        Me.LBxx785.TabIndex = 1694
        Me.LBxx785.Text = ChrW(&HE224)
        Me.LBxx785.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx784
        '
        Me.LBxx784.AutoSize = True
        Me.LBxx784.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx784.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx784.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx784.Location = New System.Drawing.Point(239, 2296)
        Me.LBxx784.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx784.Name = "LBxx784"
        Me.LBxx784.Size = New System.Drawing.Size(22, 20)
        Me.LBxx784.TabIndex = 1693
        Me.LBxx784.Text = ChrW(&HE223)
        Me.LBxx784.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx783
        '
        Me.LBxx783.AutoSize = True
        Me.LBxx783.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx783.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx783.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx783.Location = New System.Drawing.Point(216, 2296)
        Me.LBxx783.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx783.Name = "LBxx783"
        Me.LBxx783.Size = New System.Drawing.Size(22, 20)
        Me.LBxx783.TabIndex = 1692
        Me.LBxx783.Text = ChrW(&HE222)
        Me.LBxx783.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx782
        '
        Me.LBxx782.AutoSize = True
        Me.LBxx782.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx782.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx782.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx782.Location = New System.Drawing.Point(193, 2296)
        Me.LBxx782.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx782.Name = "LBxx782"
        Me.LBxx782.Size = New System.Drawing.Size(22, 20)
        Me.LBxx782.TabIndex = 1691
        Me.LBxx782.Text = ChrW(&HE221)
        Me.LBxx782.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx781
        '
        Me.LBxx781.AutoSize = True
        Me.LBxx781.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx781.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx781.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx781.Location = New System.Drawing.Point(170, 2296)
        Me.LBxx781.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx781.Name = "LBxx781"
        Me.LBxx781.Size = New System.Drawing.Size(22, 20)
        Me.LBxx781.TabIndex = 1690
        Me.LBxx781.Text = ChrW(&HE220)
        Me.LBxx781.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx780
        '
        Me.LBxx780.AutoSize = True
        Me.LBxx780.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBxx780.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx780.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx780.Location = New System.Drawing.Point(147, 2296)
        Me.LBxx780.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx780.Name = "LBxx780"
        Me.LBxx780.Size = New System.Drawing.Size(22, 20)
        Me.LBxx780.TabIndex = 1689
        Me.LBxx780.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx779
        '
        Me.LBxx779.AutoSize = True
        Me.LBxx779.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx779.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx779.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx779.Location = New System.Drawing.Point(354, 2107)
        Me.LBxx779.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx779.Name = "LBxx779"
        Me.LBxx779.Size = New System.Drawing.Size(22, 20)
        Me.LBxx779.TabIndex = 1687
        Me.LBxx779.Text = "𐹠"
        Me.LBxx779.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx778
        '
        Me.LBxx778.AutoSize = True
        Me.LBxx778.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx778.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx778.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx778.Location = New System.Drawing.Point(331, 2107)
        Me.LBxx778.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx778.Name = "LBxx778"
        Me.LBxx778.Size = New System.Drawing.Size(22, 20)
        Me.LBxx778.TabIndex = 1686
        Me.LBxx778.Text = "𐹡"
        Me.LBxx778.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx777
        '
        Me.LBxx777.AutoSize = True
        Me.LBxx777.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx777.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx777.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx777.Location = New System.Drawing.Point(308, 2107)
        Me.LBxx777.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx777.Name = "LBxx777"
        Me.LBxx777.Size = New System.Drawing.Size(22, 20)
        Me.LBxx777.TabIndex = 1685
        Me.LBxx777.Text = "𐹢"
        Me.LBxx777.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx776
        '
        Me.LBxx776.AutoSize = True
        Me.LBxx776.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx776.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx776.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx776.Location = New System.Drawing.Point(285, 2107)
        Me.LBxx776.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx776.Name = "LBxx776"
        Me.LBxx776.Size = New System.Drawing.Size(22, 20)
        Me.LBxx776.TabIndex = 1684
        Me.LBxx776.Text = "𐹣"
        Me.LBxx776.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx775
        '
        Me.LBxx775.AutoSize = True
        Me.LBxx775.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx775.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx775.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx775.Location = New System.Drawing.Point(262, 2107)
        Me.LBxx775.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx775.Name = "LBxx775"
        Me.LBxx775.Size = New System.Drawing.Size(22, 20)
        Me.LBxx775.TabIndex = 1683
        Me.LBxx775.Text = "𐹤"
        Me.LBxx775.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx774
        '
        Me.LBxx774.AutoSize = True
        Me.LBxx774.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx774.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx774.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx774.Location = New System.Drawing.Point(239, 2107)
        Me.LBxx774.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx774.Name = "LBxx774"
        Me.LBxx774.Size = New System.Drawing.Size(22, 20)
        Me.LBxx774.TabIndex = 1682
        Me.LBxx774.Text = "𐹥"
        Me.LBxx774.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx773
        '
        Me.LBxx773.AutoSize = True
        Me.LBxx773.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx773.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx773.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx773.Location = New System.Drawing.Point(216, 2107)
        Me.LBxx773.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx773.Name = "LBxx773"
        Me.LBxx773.Size = New System.Drawing.Size(22, 20)
        Me.LBxx773.TabIndex = 1681
        Me.LBxx773.Text = "𐹦"
        Me.LBxx773.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx772
        '
        Me.LBxx772.AutoSize = True
        Me.LBxx772.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx772.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx772.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx772.Location = New System.Drawing.Point(193, 2107)
        Me.LBxx772.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx772.Name = "LBxx772"
        Me.LBxx772.Size = New System.Drawing.Size(22, 20)
        Me.LBxx772.TabIndex = 1680
        Me.LBxx772.Text = "𐹧"
        Me.LBxx772.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx771
        '
        Me.LBxx771.AutoSize = True
        Me.LBxx771.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx771.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx771.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx771.Location = New System.Drawing.Point(170, 2107)
        Me.LBxx771.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx771.Name = "LBxx771"
        Me.LBxx771.Size = New System.Drawing.Size(22, 20)
        Me.LBxx771.TabIndex = 1679
        Me.LBxx771.Text = "𐹨"
        Me.LBxx771.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx770
        '
        Me.LBxx770.AutoSize = True
        Me.LBxx770.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx770.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx770.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx770.Location = New System.Drawing.Point(147, 2107)
        Me.LBxx770.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx770.Name = "LBxx770"
        Me.LBxx770.Size = New System.Drawing.Size(22, 20)
        Me.LBxx770.TabIndex = 1678
        Me.LBxx770.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx769
        '
        Me.LBxx769.AutoSize = True
        Me.LBxx769.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx769.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx769.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx769.Location = New System.Drawing.Point(354, 2086)
        Me.LBxx769.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx769.Name = "LBxx769"
        Me.LBxx769.Size = New System.Drawing.Size(22, 20)
        Me.LBxx769.TabIndex = 1677
        Me.LBxx769.Text = "𐹨"
        Me.LBxx769.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx768
        '
        Me.LBxx768.AutoSize = True
        Me.LBxx768.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx768.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx768.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx768.Location = New System.Drawing.Point(331, 2086)
        Me.LBxx768.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx768.Name = "LBxx768"
        Me.LBxx768.Size = New System.Drawing.Size(22, 20)
        Me.LBxx768.TabIndex = 1676
        Me.LBxx768.Text = "𐹧"
        Me.LBxx768.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx767
        '
        Me.LBxx767.AutoSize = True
        Me.LBxx767.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx767.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx767.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx767.Location = New System.Drawing.Point(308, 2086)
        Me.LBxx767.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx767.Name = "LBxx767"
        Me.LBxx767.Size = New System.Drawing.Size(22, 20)
        Me.LBxx767.TabIndex = 1675
        Me.LBxx767.Text = "𐹦"
        Me.LBxx767.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx766
        '
        Me.LBxx766.AutoSize = True
        Me.LBxx766.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx766.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx766.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx766.Location = New System.Drawing.Point(285, 2086)
        Me.LBxx766.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx766.Name = "LBxx766"
        Me.LBxx766.Size = New System.Drawing.Size(22, 20)
        Me.LBxx766.TabIndex = 1674
        Me.LBxx766.Text = "𐹥"
        Me.LBxx766.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx765
        '
        Me.LBxx765.AutoSize = True
        Me.LBxx765.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx765.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx765.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx765.Location = New System.Drawing.Point(262, 2086)
        Me.LBxx765.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx765.Name = "LBxx765"
        Me.LBxx765.Size = New System.Drawing.Size(22, 20)
        Me.LBxx765.TabIndex = 1673
        Me.LBxx765.Text = "𐹤"
        Me.LBxx765.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx764
        '
        Me.LBxx764.AutoSize = True
        Me.LBxx764.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx764.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx764.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx764.Location = New System.Drawing.Point(239, 2086)
        Me.LBxx764.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx764.Name = "LBxx764"
        Me.LBxx764.Size = New System.Drawing.Size(22, 20)
        Me.LBxx764.TabIndex = 1672
        Me.LBxx764.Text = "𐹣"
        Me.LBxx764.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx763
        '
        Me.LBxx763.AutoSize = True
        Me.LBxx763.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx763.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx763.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx763.Location = New System.Drawing.Point(216, 2086)
        Me.LBxx763.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx763.Name = "LBxx763"
        Me.LBxx763.Size = New System.Drawing.Size(22, 20)
        Me.LBxx763.TabIndex = 1671
        Me.LBxx763.Text = "𐹢"
        Me.LBxx763.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx762
        '
        Me.LBxx762.AutoSize = True
        Me.LBxx762.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx762.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx762.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx762.Location = New System.Drawing.Point(193, 2086)
        Me.LBxx762.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx762.Name = "LBxx762"
        Me.LBxx762.Size = New System.Drawing.Size(22, 20)
        Me.LBxx762.TabIndex = 1670
        Me.LBxx762.Text = "𐹡"
        Me.LBxx762.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx761
        '
        Me.LBxx761.AutoSize = True
        Me.LBxx761.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx761.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx761.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx761.Location = New System.Drawing.Point(170, 2086)
        Me.LBxx761.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx761.Name = "LBxx761"
        Me.LBxx761.Size = New System.Drawing.Size(22, 20)
        Me.LBxx761.TabIndex = 1669
        Me.LBxx761.Text = "𐹠"
        Me.LBxx761.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx760
        '
        Me.LBxx760.AutoSize = True
        Me.LBxx760.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LBxx760.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx760.Font = New System.Drawing.Font("花園明朝A", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxx760.Location = New System.Drawing.Point(147, 2086)
        Me.LBxx760.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx760.Name = "LBxx760"
        Me.LBxx760.Size = New System.Drawing.Size(22, 20)
        Me.LBxx760.TabIndex = 1668
        Me.LBxx760.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx759
        '
        Me.LBxx759.AutoSize = True
        Me.LBxx759.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx759.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx759.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx759.Location = New System.Drawing.Point(354, 1771)
        Me.LBxx759.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx759.Name = "LBxx759"
        Me.LBxx759.Size = New System.Drawing.Size(22, 20)
        Me.LBxx759.TabIndex = 1665
        Me.LBxx759.Text = "ⰸ"
        Me.LBxx759.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx758
        '
        Me.LBxx758.AutoSize = True
        Me.LBxx758.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx758.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx758.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx758.Location = New System.Drawing.Point(331, 1771)
        Me.LBxx758.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx758.Name = "LBxx758"
        Me.LBxx758.Size = New System.Drawing.Size(22, 20)
        Me.LBxx758.TabIndex = 1664
        Me.LBxx758.Text = "ⰷ"
        Me.LBxx758.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx757
        '
        Me.LBxx757.AutoSize = True
        Me.LBxx757.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx757.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx757.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx757.Location = New System.Drawing.Point(308, 1771)
        Me.LBxx757.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx757.Name = "LBxx757"
        Me.LBxx757.Size = New System.Drawing.Size(22, 20)
        Me.LBxx757.TabIndex = 1663
        Me.LBxx757.Text = "ⰶ"
        Me.LBxx757.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx756
        '
        Me.LBxx756.AutoSize = True
        Me.LBxx756.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx756.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx756.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx756.Location = New System.Drawing.Point(285, 1771)
        Me.LBxx756.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx756.Name = "LBxx756"
        Me.LBxx756.Size = New System.Drawing.Size(22, 20)
        Me.LBxx756.TabIndex = 1662
        Me.LBxx756.Text = "ⰵ"
        Me.LBxx756.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx755
        '
        Me.LBxx755.AutoSize = True
        Me.LBxx755.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx755.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx755.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx755.Location = New System.Drawing.Point(262, 1771)
        Me.LBxx755.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx755.Name = "LBxx755"
        Me.LBxx755.Size = New System.Drawing.Size(22, 20)
        Me.LBxx755.TabIndex = 1661
        Me.LBxx755.Text = "ⰴ"
        Me.LBxx755.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx754
        '
        Me.LBxx754.AutoSize = True
        Me.LBxx754.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx754.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx754.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx754.Location = New System.Drawing.Point(239, 1771)
        Me.LBxx754.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx754.Name = "LBxx754"
        Me.LBxx754.Size = New System.Drawing.Size(22, 20)
        Me.LBxx754.TabIndex = 1660
        Me.LBxx754.Text = "ⰳ"
        Me.LBxx754.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx753
        '
        Me.LBxx753.AutoSize = True
        Me.LBxx753.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx753.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx753.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx753.Location = New System.Drawing.Point(216, 1771)
        Me.LBxx753.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx753.Name = "LBxx753"
        Me.LBxx753.Size = New System.Drawing.Size(22, 20)
        Me.LBxx753.TabIndex = 1659
        Me.LBxx753.Text = "ⰲ"
        Me.LBxx753.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx752
        '
        Me.LBxx752.AutoSize = True
        Me.LBxx752.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx752.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx752.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx752.Location = New System.Drawing.Point(193, 1771)
        Me.LBxx752.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx752.Name = "LBxx752"
        Me.LBxx752.Size = New System.Drawing.Size(22, 20)
        Me.LBxx752.TabIndex = 1658
        Me.LBxx752.Text = "ⰱ"
        Me.LBxx752.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx751
        '
        Me.LBxx751.AutoSize = True
        Me.LBxx751.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx751.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx751.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx751.Location = New System.Drawing.Point(170, 1771)
        Me.LBxx751.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx751.Name = "LBxx751"
        Me.LBxx751.Size = New System.Drawing.Size(22, 20)
        Me.LBxx751.TabIndex = 1657
        Me.LBxx751.Text = "ⰰ"
        Me.LBxx751.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx750
        '
        Me.LBxx750.AutoSize = True
        Me.LBxx750.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx750.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx750.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx750.Location = New System.Drawing.Point(147, 1771)
        Me.LBxx750.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx750.Name = "LBxx750"
        Me.LBxx750.Size = New System.Drawing.Size(22, 20)
        Me.LBxx750.TabIndex = 1656
        Me.LBxx750.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx749
        '
        Me.LBxx749.AutoSize = True
        Me.LBxx749.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx749.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx749.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx749.Location = New System.Drawing.Point(354, 1750)
        Me.LBxx749.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx749.Name = "LBxx749"
        Me.LBxx749.Size = New System.Drawing.Size(22, 20)
        Me.LBxx749.TabIndex = 1655
        Me.LBxx749.Text = "Ⰸ"
        Me.LBxx749.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx748
        '
        Me.LBxx748.AutoSize = True
        Me.LBxx748.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx748.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx748.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx748.Location = New System.Drawing.Point(331, 1750)
        Me.LBxx748.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx748.Name = "LBxx748"
        Me.LBxx748.Size = New System.Drawing.Size(22, 20)
        Me.LBxx748.TabIndex = 1654
        Me.LBxx748.Text = "Ⰷ"
        Me.LBxx748.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx747
        '
        Me.LBxx747.AutoSize = True
        Me.LBxx747.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx747.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx747.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx747.Location = New System.Drawing.Point(308, 1750)
        Me.LBxx747.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx747.Name = "LBxx747"
        Me.LBxx747.Size = New System.Drawing.Size(22, 20)
        Me.LBxx747.TabIndex = 1653
        Me.LBxx747.Text = "Ⰶ"
        Me.LBxx747.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx746
        '
        Me.LBxx746.AutoSize = True
        Me.LBxx746.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx746.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx746.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx746.Location = New System.Drawing.Point(285, 1750)
        Me.LBxx746.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx746.Name = "LBxx746"
        Me.LBxx746.Size = New System.Drawing.Size(22, 20)
        Me.LBxx746.TabIndex = 1652
        Me.LBxx746.Text = "Ⰵ"
        Me.LBxx746.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx745
        '
        Me.LBxx745.AutoSize = True
        Me.LBxx745.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx745.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx745.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx745.Location = New System.Drawing.Point(262, 1750)
        Me.LBxx745.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx745.Name = "LBxx745"
        Me.LBxx745.Size = New System.Drawing.Size(22, 20)
        Me.LBxx745.TabIndex = 1651
        Me.LBxx745.Text = "Ⰴ"
        Me.LBxx745.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx744
        '
        Me.LBxx744.AutoSize = True
        Me.LBxx744.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx744.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx744.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx744.Location = New System.Drawing.Point(239, 1750)
        Me.LBxx744.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx744.Name = "LBxx744"
        Me.LBxx744.Size = New System.Drawing.Size(22, 20)
        Me.LBxx744.TabIndex = 1650
        Me.LBxx744.Text = "Ⰳ"
        Me.LBxx744.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx743
        '
        Me.LBxx743.AutoSize = True
        Me.LBxx743.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx743.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx743.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx743.Location = New System.Drawing.Point(216, 1750)
        Me.LBxx743.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx743.Name = "LBxx743"
        Me.LBxx743.Size = New System.Drawing.Size(22, 20)
        Me.LBxx743.TabIndex = 1649
        Me.LBxx743.Text = "Ⰲ"
        Me.LBxx743.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx742
        '
        Me.LBxx742.AutoSize = True
        Me.LBxx742.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx742.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx742.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx742.Location = New System.Drawing.Point(193, 1750)
        Me.LBxx742.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx742.Name = "LBxx742"
        Me.LBxx742.Size = New System.Drawing.Size(22, 20)
        Me.LBxx742.TabIndex = 1648
        Me.LBxx742.Text = "Ⰱ"
        Me.LBxx742.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx741
        '
        Me.LBxx741.AutoSize = True
        Me.LBxx741.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx741.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx741.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx741.Location = New System.Drawing.Point(170, 1750)
        Me.LBxx741.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx741.Name = "LBxx741"
        Me.LBxx741.Size = New System.Drawing.Size(22, 20)
        Me.LBxx741.TabIndex = 1647
        Me.LBxx741.Text = "Ⰰ"
        Me.LBxx741.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxx740
        '
        Me.LBxx740.AutoSize = True
        Me.LBxx740.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBxx740.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxx740.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBxx740.Location = New System.Drawing.Point(147, 1750)
        Me.LBxx740.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxx740.Name = "LBxx740"
        Me.LBxx740.Size = New System.Drawing.Size(22, 20)
        Me.LBxx740.TabIndex = 1646
        Me.LBxx740.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL649
        '
        Me.LBxL649.AutoSize = True
        Me.LBxL649.BackColor = System.Drawing.Color.Silver
        Me.LBxL649.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL649.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL649.Location = New System.Drawing.Point(354, 1345)
        Me.LBxL649.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL649.Name = "LBxL649"
        Me.LBxL649.Size = New System.Drawing.Size(22, 20)
        Me.LBxL649.TabIndex = 1643
        Me.LBxL649.Text = "𖭙"
        Me.LBxL649.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL648
        '
        Me.LBxL648.AutoSize = True
        Me.LBxL648.BackColor = System.Drawing.Color.Silver
        Me.LBxL648.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL648.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL648.Location = New System.Drawing.Point(331, 1345)
        Me.LBxL648.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL648.Name = "LBxL648"
        Me.LBxL648.Size = New System.Drawing.Size(22, 20)
        Me.LBxL648.TabIndex = 1642
        Me.LBxL648.Text = "𖭘"
        Me.LBxL648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL647
        '
        Me.LBxL647.AutoSize = True
        Me.LBxL647.BackColor = System.Drawing.Color.Silver
        Me.LBxL647.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL647.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL647.Location = New System.Drawing.Point(308, 1345)
        Me.LBxL647.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL647.Name = "LBxL647"
        Me.LBxL647.Size = New System.Drawing.Size(22, 20)
        Me.LBxL647.TabIndex = 1641
        Me.LBxL647.Text = "𖭗"
        Me.LBxL647.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL646
        '
        Me.LBxL646.AutoSize = True
        Me.LBxL646.BackColor = System.Drawing.Color.Silver
        Me.LBxL646.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL646.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL646.Location = New System.Drawing.Point(285, 1345)
        Me.LBxL646.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL646.Name = "LBxL646"
        Me.LBxL646.Size = New System.Drawing.Size(22, 20)
        Me.LBxL646.TabIndex = 1640
        Me.LBxL646.Text = "𖭖"
        Me.LBxL646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBxL645
        '
        Me.LBxL645.AutoSize = True
        Me.LBxL645.BackColor = System.Drawing.Color.Silver
        Me.LBxL645.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBxL645.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxL645.Location = New System.Drawing.Point(262, 1345)
        Me.LBxL645.Margin = New System.Windows.Forms.Padding(0)
        Me.LBxL645.Name = "LBxL645"
        Me.LBxL645.Size = New System.Drawing.Size(22, 20)
        Me.LBxL645.TabIndex = 1639
        Me.LBxL645.Text = "𖭕"
    End Sub

End Class
