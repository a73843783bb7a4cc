Partial Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()


        '
        'ButtonEx_MQSP
        '
        Me.ButtonEx_MQSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_MQSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_MQSP.Location = New System.Drawing.Point(1, 29)
        Me.ButtonEx_MQSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_MQSP.Name = "ButtonEx_MQSP"
        Me.ButtonEx_MQSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_MQSP.TabIndex = 44
        Me.ButtonEx_MQSP.Text = "MQSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_MQSP, "U+2001 █" & Global.Microsoft.VisualBasic.ChrW(8193) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Quad")
        Me.ButtonEx_MQSP.UseVisualStyleBackColor = True
        '
        'ButtonEx_NQSP
        '
        Me.ButtonEx_NQSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_NQSP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_NQSP.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEx_NQSP.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_NQSP.Name = "ButtonEx_NQSP"
        Me.ButtonEx_NQSP.Size = New System.Drawing.Size(65, 27)
        Me.ButtonEx_NQSP.TabIndex = 43
        Me.ButtonEx_NQSP.Text = "NQSP"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_NQSP, "U+2000 █" & Global.Microsoft.VisualBasic.ChrW(8192) & "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Quad")
        Me.ButtonEx_NQSP.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(753, 113)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "　ハイフン ダッシュ　"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 8
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 7, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label40, 7, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label39, 7, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label38, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_FF5E, 6, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_301C, 6, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_02DC, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_007E, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label37, 5, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label36, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label35, 5, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label34, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_30FC, 4, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2043, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2E3B, 4, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2E3A, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label33, 3, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label32, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label31, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label28, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label27, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2015, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2014, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2013, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2011, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2010, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label26, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_002D, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label29, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_2012, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonEx_00AD, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label30, 1, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Location = New System.Drawing.Point(629, 85)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 27)
        Me.Label41.TabIndex = 86
        Me.Label41.Text = "Fullwidth Tilde"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label41, "U+FF5E　全角チルダ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fullwidth Tilde")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(629, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 27)
        Me.Label40.TabIndex = 85
        Me.Label40.Text = "Wave Dash"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label40, "U+301C　波ダッシュ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wave Dash")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Location = New System.Drawing.Point(629, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 27)
        Me.Label39.TabIndex = 84
        Me.Label39.Text = "Small Tilde"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label39, "U+02DC " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Small Tilde")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(629, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 27)
        Me.Label38.TabIndex = 83
        Me.Label38.Text = "Tilde"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label38, "U+007E　ティルダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tilde")
        '
        'ButtonEx_FF5E
        '
        Me.ButtonEx_FF5E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_FF5E.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_FF5E.Location = New System.Drawing.Point(565, 85)
        Me.ButtonEx_FF5E.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_FF5E.Name = "ButtonEx_FF5E"
        Me.ButtonEx_FF5E.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_FF5E.TabIndex = 82
        Me.ButtonEx_FF5E.Text = "～"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_FF5E, "U+FF5E　全角チルダ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fullwidth Tilde")
        Me.ButtonEx_FF5E.UseVisualStyleBackColor = True
        '
        'ButtonEx_301C
        '
        Me.ButtonEx_301C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_301C.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_301C.Location = New System.Drawing.Point(565, 57)
        Me.ButtonEx_301C.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_301C.Name = "ButtonEx_301C"
        Me.ButtonEx_301C.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_301C.TabIndex = 81
        Me.ButtonEx_301C.Text = "〜"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_301C, "U+301C　波ダッシュ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wave Dash")
        Me.ButtonEx_301C.UseVisualStyleBackColor = True
        '
        'ButtonEx_02DC
        '
        Me.ButtonEx_02DC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_02DC.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_02DC.Location = New System.Drawing.Point(565, 29)
        Me.ButtonEx_02DC.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_02DC.Name = "ButtonEx_02DC"
        Me.ButtonEx_02DC.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_02DC.TabIndex = 80
        Me.ButtonEx_02DC.Text = "˜"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_02DC, "U+02DC " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Small Tilde")
        Me.ButtonEx_02DC.UseVisualStyleBackColor = True
        '
        'ButtonEx_007E
        '
        Me.ButtonEx_007E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_007E.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_007E.Location = New System.Drawing.Point(565, 1)
        Me.ButtonEx_007E.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_007E.Name = "ButtonEx_007E"
        Me.ButtonEx_007E.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_007E.TabIndex = 79
        Me.ButtonEx_007E.Text = "~"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_007E, "U+007E　ティルダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tilde")
        Me.ButtonEx_007E.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Location = New System.Drawing.Point(441, 85)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 27)
        Me.Label37.TabIndex = 78
        Me.Label37.Text = "Katakana-Hiragana Prolonged Sound Mark"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label37, "U+30FC　長音記号 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Katakana-Hiragana Prolonged Sound Mark")
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(441, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 27)
        Me.Label36.TabIndex = 77
        Me.Label36.Text = "Hyphen Bullet"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label36, "U+2043 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen Bullet")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(441, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 27)
        Me.Label35.TabIndex = 76
        Me.Label35.Text = "Three-Em Dash"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label35, "U+2E3B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three-Em Dash")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(441, 29)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 27)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "Two-Em Dash"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label34, "U+2E3A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two-Em Dash")
        '
        'ButtonEx_30FC
        '
        Me.ButtonEx_30FC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_30FC.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_30FC.Location = New System.Drawing.Point(377, 85)
        Me.ButtonEx_30FC.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_30FC.Name = "ButtonEx_30FC"
        Me.ButtonEx_30FC.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_30FC.TabIndex = 74
        Me.ButtonEx_30FC.Text = "ー"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_30FC, "U+30FC　長音記号 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Katakana-Hiragana Prolonged Sound Mark")
        Me.ButtonEx_30FC.UseVisualStyleBackColor = True
        '
        'ButtonEx_2043
        '
        Me.ButtonEx_2043.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2043.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2043.Location = New System.Drawing.Point(377, 1)
        Me.ButtonEx_2043.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2043.Name = "ButtonEx_2043"
        Me.ButtonEx_2043.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2043.TabIndex = 73
        Me.ButtonEx_2043.Text = "⁃"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2043, "U+2043 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen Bullet")
        Me.ButtonEx_2043.UseVisualStyleBackColor = True
        '
        'ButtonEx_2E3B
        '
        Me.ButtonEx_2E3B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2E3B.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_2E3B.Location = New System.Drawing.Point(377, 57)
        Me.ButtonEx_2E3B.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2E3B.Name = "ButtonEx_2E3B"
        Me.ButtonEx_2E3B.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2E3B.TabIndex = 72
        Me.ButtonEx_2E3B.Text = "⸻"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2E3B, "U+2E3B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three-Em Dash")
        Me.ButtonEx_2E3B.UseVisualStyleBackColor = True
        '
        'ButtonEx_2E3A
        '
        Me.ButtonEx_2E3A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2E3A.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_2E3A.Location = New System.Drawing.Point(377, 29)
        Me.ButtonEx_2E3A.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2E3A.Name = "ButtonEx_2E3A"
        Me.ButtonEx_2E3A.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2E3A.TabIndex = 71
        Me.ButtonEx_2E3A.Text = "⸺"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2E3A, "U+2E3A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two-Em Dash")
        Me.ButtonEx_2E3A.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(253, 85)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 27)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Horizontal Bar"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label33, "U+2015 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horizontal Bar")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(253, 57)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 27)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "Em Dash"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label32, "U+2014 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Dash")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(253, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 27)
        Me.Label31.TabIndex = 68
        Me.Label31.Text = "En Dash"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label31, "U+2013 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Dash")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(65, 85)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 27)
        Me.Label28.TabIndex = 65
        Me.Label28.Text = "Non-Breaking Hyphen"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label28, "U+2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Non-Breaking Hyphen")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(65, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 27)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "Hyphen"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label27, "U+2010 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen")
        '
        'ButtonEx_2015
        '
        Me.ButtonEx_2015.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2015.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2015.Location = New System.Drawing.Point(189, 85)
        Me.ButtonEx_2015.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2015.Name = "ButtonEx_2015"
        Me.ButtonEx_2015.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2015.TabIndex = 63
        Me.ButtonEx_2015.Text = "―"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2015, "U+2015 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horizontal Bar")
        Me.ButtonEx_2015.UseVisualStyleBackColor = True
        '
        'ButtonEx_2014
        '
        Me.ButtonEx_2014.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2014.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2014.Location = New System.Drawing.Point(189, 57)
        Me.ButtonEx_2014.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2014.Name = "ButtonEx_2014"
        Me.ButtonEx_2014.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2014.TabIndex = 62
        Me.ButtonEx_2014.Text = "—"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2014, "U+2014 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Em Dash")
        Me.ButtonEx_2014.UseVisualStyleBackColor = True
        '
        'ButtonEx_2013
        '
        Me.ButtonEx_2013.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2013.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2013.Location = New System.Drawing.Point(189, 29)
        Me.ButtonEx_2013.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2013.Name = "ButtonEx_2013"
        Me.ButtonEx_2013.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2013.TabIndex = 61
        Me.ButtonEx_2013.Text = "–"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2013, "U+2013 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En Dash")
        Me.ButtonEx_2013.UseVisualStyleBackColor = True
        '
        'ButtonEx_2011
        '
        Me.ButtonEx_2011.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2011.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2011.Location = New System.Drawing.Point(1, 85)
        Me.ButtonEx_2011.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2011.Name = "ButtonEx_2011"
        Me.ButtonEx_2011.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2011.TabIndex = 58
        Me.ButtonEx_2011.Text = "‑"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2011, "U+2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Non-Breaking Hyphen")
        Me.ButtonEx_2011.UseVisualStyleBackColor = True
        '
        'ButtonEx_2010
        '
        Me.ButtonEx_2010.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2010.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2010.Location = New System.Drawing.Point(1, 57)
        Me.ButtonEx_2010.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2010.Name = "ButtonEx_2010"
        Me.ButtonEx_2010.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2010.TabIndex = 57
        Me.ButtonEx_2010.Text = "‐"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2010, "U+2010 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen")
        Me.ButtonEx_2010.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(65, 1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 27)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "Hyphen-Minus"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label26, "U+002D　ハイフンマイナス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen-Minus")
        '
        'ButtonEx_002D
        '
        Me.ButtonEx_002D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_002D.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_002D.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEx_002D.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_002D.Name = "ButtonEx_002D"
        Me.ButtonEx_002D.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_002D.TabIndex = 44
        Me.ButtonEx_002D.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_002D, "U+002D　ハイフンマイナス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphen-Minus")
        Me.ButtonEx_002D.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(253, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 27)
        Me.Label29.TabIndex = 66
        Me.Label29.Text = "Figure Dash"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label29, "U+2012 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Figure Dash")
        '
        'ButtonEx_2012
        '
        Me.ButtonEx_2012.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2012.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2012.Location = New System.Drawing.Point(189, 1)
        Me.ButtonEx_2012.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2012.Name = "ButtonEx_2012"
        Me.ButtonEx_2012.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_2012.TabIndex = 59
        Me.ButtonEx_2012.Text = "‒"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2012, "U+2012 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Figure Dash")
        Me.ButtonEx_2012.UseVisualStyleBackColor = True
        '
        'ButtonEx_00AD
        '
        Me.ButtonEx_00AD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_00AD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_00AD.Location = New System.Drawing.Point(1, 29)
        Me.ButtonEx_00AD.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_00AD.Name = "ButtonEx_00AD"
        Me.ButtonEx_00AD.Size = New System.Drawing.Size(60, 27)
        Me.ButtonEx_00AD.TabIndex = 60
        Me.ButtonEx_00AD.Text = Global.Microsoft.VisualBasic.ChrW(173)
        Me.ToolTip1.SetToolTip(Me.ButtonEx_00AD, "U+00AD " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Soft Hyphen")
        Me.ButtonEx_00AD.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(65, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 27)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "Soft Hyphen"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label30, "U+00AD " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Soft Hyphen")
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(753, 113)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "　ドット　"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 8
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label42, 7, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label43, 7, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label44, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label45, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_205E, 6, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_205D, 6, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_205C, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_205B, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label46, 5, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label47, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label48, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label49, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2056, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2058, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_205A, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2059, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label50, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label51, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label52, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label53, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label54, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_30FB, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2026, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2025, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2027, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2023, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label55, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_002E, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label56, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2024, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonEx_2022, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label57, 1, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Location = New System.Drawing.Point(619, 85)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(130, 27)
        Me.Label42.TabIndex = 86
        Me.Label42.Text = "Vertical Four Dots"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label42, "U+205E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vertical Four Dots")
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(619, 57)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(130, 27)
        Me.Label43.TabIndex = 85
        Me.Label43.Text = "Tricolon"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label43, "U+205D " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tricolon")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Location = New System.Drawing.Point(619, 29)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(130, 27)
        Me.Label44.TabIndex = 84
        Me.Label44.Text = "Dotted Cross"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label44, "U+205C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dotted Cross")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(619, 1)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(130, 27)
        Me.Label45.TabIndex = 83
        Me.Label45.Text = "Four Dot Mark"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label45, "U+205B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four Dot Mark")
        '
        'ButtonEx_205E
        '
        Me.ButtonEx_205E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_205E.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_205E.Location = New System.Drawing.Point(565, 85)
        Me.ButtonEx_205E.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_205E.Name = "ButtonEx_205E"
        Me.ButtonEx_205E.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_205E.TabIndex = 82
        Me.ButtonEx_205E.Text = "⁞"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_205E, "U+205E " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vertical Four Dots")
        Me.ButtonEx_205E.UseVisualStyleBackColor = True
        '
        'ButtonEx_205D
        '
        Me.ButtonEx_205D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_205D.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_205D.Location = New System.Drawing.Point(565, 57)
        Me.ButtonEx_205D.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_205D.Name = "ButtonEx_205D"
        Me.ButtonEx_205D.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_205D.TabIndex = 81
        Me.ButtonEx_205D.Text = "⁝"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_205D, "U+205D " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tricolon")
        Me.ButtonEx_205D.UseVisualStyleBackColor = True
        '
        'ButtonEx_205C
        '
        Me.ButtonEx_205C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_205C.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_205C.Location = New System.Drawing.Point(565, 29)
        Me.ButtonEx_205C.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_205C.Name = "ButtonEx_205C"
        Me.ButtonEx_205C.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_205C.TabIndex = 80
        Me.ButtonEx_205C.Text = "⁜"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_205C, "U+205C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dotted Cross")
        Me.ButtonEx_205C.UseVisualStyleBackColor = True
        '
        'ButtonEx_205B
        '
        Me.ButtonEx_205B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_205B.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_205B.Location = New System.Drawing.Point(565, 1)
        Me.ButtonEx_205B.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_205B.Name = "ButtonEx_205B"
        Me.ButtonEx_205B.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_205B.TabIndex = 79
        Me.ButtonEx_205B.Text = "⁛"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_205B, "U+205B " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four Dot Mark")
        Me.ButtonEx_205B.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Location = New System.Drawing.Point(431, 85)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(130, 27)
        Me.Label46.TabIndex = 78
        Me.Label46.Text = "Three Dot Punctuation"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label46, "U+2056 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three Dot Punctuation")
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Location = New System.Drawing.Point(431, 1)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(130, 27)
        Me.Label47.TabIndex = 77
        Me.Label47.Text = "Four Dot Punctuation"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label47, "U+2058 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four Dot Punctuation")
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Location = New System.Drawing.Point(431, 57)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 27)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "Two Dot Punctuation"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label48, "U+205A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two Dot Punctuation")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Location = New System.Drawing.Point(431, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(130, 27)
        Me.Label49.TabIndex = 75
        Me.Label49.Text = "Five Dot Punctuation"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label49, "U+2059 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Five Dot Punctuation")
        '
        'ButtonEx_2056
        '
        Me.ButtonEx_2056.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2056.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_2056.Location = New System.Drawing.Point(377, 85)
        Me.ButtonEx_2056.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2056.Name = "ButtonEx_2056"
        Me.ButtonEx_2056.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2056.TabIndex = 74
        Me.ButtonEx_2056.Text = "⁖"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2056, "U+2056 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three Dot Punctuation")
        Me.ButtonEx_2056.UseVisualStyleBackColor = True
        '
        'ButtonEx_2058
        '
        Me.ButtonEx_2058.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2058.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_2058.Location = New System.Drawing.Point(377, 1)
        Me.ButtonEx_2058.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2058.Name = "ButtonEx_2058"
        Me.ButtonEx_2058.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2058.TabIndex = 73
        Me.ButtonEx_2058.Text = "⁘"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2058, "U+2058 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Four Dot Punctuation")
        Me.ButtonEx_2058.UseVisualStyleBackColor = True
        '
        'ButtonEx_205A
        '
        Me.ButtonEx_205A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_205A.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_205A.Location = New System.Drawing.Point(377, 57)
        Me.ButtonEx_205A.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_205A.Name = "ButtonEx_205A"
        Me.ButtonEx_205A.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_205A.TabIndex = 72
        Me.ButtonEx_205A.Text = "⁚"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_205A, "U+205A " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two Dot Punctuation")
        Me.ButtonEx_205A.UseVisualStyleBackColor = True
        '
        'ButtonEx_2059
        '
        Me.ButtonEx_2059.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2059.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEx_2059.Location = New System.Drawing.Point(377, 29)
        Me.ButtonEx_2059.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2059.Name = "ButtonEx_2059"
        Me.ButtonEx_2059.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2059.TabIndex = 71
        Me.ButtonEx_2059.Text = "⁙"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2059, "U+2059 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Five Dot Punctuation")
        Me.ButtonEx_2059.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Location = New System.Drawing.Point(243, 85)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(130, 27)
        Me.Label50.TabIndex = 70
        Me.Label50.Text = "Katakana Middle Dot"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label50, "U+30FB　中点（中黒）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Katakana Middle Dot")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Location = New System.Drawing.Point(243, 57)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(130, 27)
        Me.Label51.TabIndex = 69
        Me.Label51.Text = "Horizontal Ellipsis"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label51, "U+2026　三点リーダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horizontal Ellipsis")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Location = New System.Drawing.Point(243, 29)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 27)
        Me.Label52.TabIndex = 68
        Me.Label52.Text = "Two Dot Leader"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label52, "U+2025　二点リーダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two Dot Leader")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Location = New System.Drawing.Point(55, 85)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 27)
        Me.Label53.TabIndex = 65
        Me.Label53.Text = "Hyphenation Point"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label53, "U+2027 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphenation Point")
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Location = New System.Drawing.Point(55, 57)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(130, 27)
        Me.Label54.TabIndex = 64
        Me.Label54.Text = "Triangular Bullet"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label54, "U+2023 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Triangular Bullet")
        '
        'ButtonEx_30FB
        '
        Me.ButtonEx_30FB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_30FB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_30FB.Location = New System.Drawing.Point(189, 85)
        Me.ButtonEx_30FB.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_30FB.Name = "ButtonEx_30FB"
        Me.ButtonEx_30FB.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_30FB.TabIndex = 63
        Me.ButtonEx_30FB.Text = "・"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_30FB, "U+30FB　中点（中黒）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Katakana Middle Dot")
        Me.ButtonEx_30FB.UseVisualStyleBackColor = True
        '
        'ButtonEx_2026
        '
        Me.ButtonEx_2026.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2026.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2026.Location = New System.Drawing.Point(189, 57)
        Me.ButtonEx_2026.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2026.Name = "ButtonEx_2026"
        Me.ButtonEx_2026.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2026.TabIndex = 62
        Me.ButtonEx_2026.Text = "…"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2026, "U+2026　三点リーダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horizontal Ellipsis")
        Me.ButtonEx_2026.UseVisualStyleBackColor = True
        '
        'ButtonEx_2025
        '
        Me.ButtonEx_2025.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2025.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2025.Location = New System.Drawing.Point(189, 29)
        Me.ButtonEx_2025.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2025.Name = "ButtonEx_2025"
        Me.ButtonEx_2025.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2025.TabIndex = 61
        Me.ButtonEx_2025.Text = "‥"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2025, "U+2025　二点リーダ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Two Dot Leader")
        Me.ButtonEx_2025.UseVisualStyleBackColor = True
        '
        'ButtonEx_2027
        '
        Me.ButtonEx_2027.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2027.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2027.Location = New System.Drawing.Point(1, 85)
        Me.ButtonEx_2027.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2027.Name = "ButtonEx_2027"
        Me.ButtonEx_2027.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2027.TabIndex = 58
        Me.ButtonEx_2027.Text = "‧"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2027, "U+2027 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hyphenation Point")
        Me.ButtonEx_2027.UseVisualStyleBackColor = True
        '
        'ButtonEx_2023
        '
        Me.ButtonEx_2023.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_2023.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_2023.Location = New System.Drawing.Point(1, 57)
        Me.ButtonEx_2023.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEx_2023.Name = "ButtonEx_2023"
        Me.ButtonEx_2023.Size = New System.Drawing.Size(50, 27)
        Me.ButtonEx_2023.TabIndex = 57
        Me.ButtonEx_2023.Text = "‣"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_2023, "U+2023 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Triangular Bullet")
        Me.ButtonEx_2023.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Location = New System.Drawing.Point(55, 1)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(130, 27)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "Full Stop"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label55, "U+002E　ピリオド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Full Stop")
        '
        'ButtonEx_002E
        '
        Me.ButtonEx_002E.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_002E.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_002E.Location = New System.Drawing.Point(1, 1)
    End Sub

End Class
