Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart56()
        '
        'RBkp72
        '
        Me.RBkp72.UseVisualStyleBackColor = False
        '
        'RBkp71
        '
        Me.RBkp71.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.RBkp71.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel269.SetColumnSpan(Me.RBkp71, 2)
        Me.RBkp71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp71.Location = New System.Drawing.Point(1, 62)
        Me.RBkp71.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp71.Name = "RBkp71"
        Me.RBkp71.Size = New System.Drawing.Size(19, 16)
        Me.RBkp71.TabIndex = 480
        Me.RBkp71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp71, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tha (7:ṭa)")
        Me.RBkp71.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel298
        '
        Me.TableLayoutPanel298.ColumnCount = 1
        Me.TableLayoutPanel298.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel298.Controls.Add(Me.CBXkp7, 0, 0)
        Me.TableLayoutPanel298.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel298.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel298.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel298.Name = "TableLayoutPanel298"
        Me.TableLayoutPanel298.RowCount = 1
        Me.TableLayoutPanel298.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel298.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel298.TabIndex = 479
        '
        'CBXkp7
        '
        Me.CBXkp7.BackColor = System.Drawing.Color.Orange
        Me.CBXkp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp7.DropDownWidth = 140
        Me.CBXkp7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp7.FormattingEnabled = True
        Me.CBXkp7.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp7.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp7.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp7.Name = "CBXkp7"
        Me.CBXkp7.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp7.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.CBXkp7, "7+")
        '
        'TableLayoutPanel288
        '
        Me.TableLayoutPanel288.ColumnCount = 1
        Me.TableLayoutPanel288.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel288.Controls.Add(Me.CBXkt7, 0, 0)
        Me.TableLayoutPanel288.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel288.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel288.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel288.Name = "TableLayoutPanel288"
        Me.TableLayoutPanel288.RowCount = 1
        Me.TableLayoutPanel288.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel288.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel288.TabIndex = 479
        '
        'CBXkt7
        '
        Me.CBXkt7.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt7.DropDownWidth = 95
        Me.CBXkt7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt7.FormattingEnabled = True
        Me.CBXkt7.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt7.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt7.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt7.Name = "CBXkt7"
        Me.CBXkt7.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt7.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.CBXkt7, "+7")
        '
        'RBkp73
        '
        Me.RBkp73.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.RBkp73.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel269.SetColumnSpan(Me.RBkp73, 2)
        Me.RBkp73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp73.Location = New System.Drawing.Point(1, 96)
        Me.RBkp73.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp73.Name = "RBkp73"
        Me.RBkp73.Size = New System.Drawing.Size(19, 16)
        Me.RBkp73.TabIndex = 483
        Me.RBkp73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp73, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa (7:ya)")
        Me.RBkp73.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel268
        '
        Me.TableLayoutPanel268.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel268.ColumnCount = 2
        Me.TableLayoutPanel268.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel268.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel268.Controls.Add(Me.LBkt6, 0, 0)
        Me.TableLayoutPanel268.Controls.Add(Me.RBkp60, 0, 4)
        Me.TableLayoutPanel268.Controls.Add(Me.RBkp62, 0, 6)
        Me.TableLayoutPanel268.Controls.Add(Me.RBkp61, 0, 5)
        Me.TableLayoutPanel268.Controls.Add(Me.RBkp63, 0, 7)
        Me.TableLayoutPanel268.Controls.Add(Me.TableLayoutPanel287, 0, 2)
        Me.TableLayoutPanel268.Controls.Add(Me.TableLayoutPanel297, 1, 2)
        Me.TableLayoutPanel268.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel268.Location = New System.Drawing.Point(105, 0)
        Me.TableLayoutPanel268.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel268.Name = "TableLayoutPanel268"
        Me.TableLayoutPanel268.RowCount = 8
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel268.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel268.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel268.TabIndex = 489
        '
        'LBkt6
        '
        Me.LBkt6.AutoSize = True
        Me.LBkt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel268.SetColumnSpan(Me.LBkt6, 2)
        Me.LBkt6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt6.Location = New System.Drawing.Point(1, 1)
        Me.LBkt6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt6.Name = "LBkt6"
        Me.LBkt6.Size = New System.Drawing.Size(19, 20)
        Me.LBkt6.TabIndex = 485
        Me.LBkt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt6, "[6]の表現字形")
        '
        'RBkp60
        '
        Me.RBkp60.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkp60.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp60.Checked = True
        Me.TableLayoutPanel268.SetColumnSpan(Me.RBkp60, 2)
        Me.RBkp60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp60.Location = New System.Drawing.Point(1, 45)
        Me.RBkp60.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp60.Name = "RBkp60"
        Me.RBkp60.Size = New System.Drawing.Size(19, 16)
        Me.RBkp60.TabIndex = 481
        Me.RBkp60.TabStop = True
        Me.RBkp60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp60, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ca (6:ka)")
        Me.RBkp60.UseVisualStyleBackColor = False
        '
        'RBkp62
        '
        Me.RBkp62.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp62.BackColor = System.Drawing.Color.White
        Me.RBkp62.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel268.SetColumnSpan(Me.RBkp62, 2)
        Me.RBkp62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp62.FlatAppearance.BorderSize = 0
        Me.RBkp62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp62.Location = New System.Drawing.Point(1, 79)
        Me.RBkp62.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp62.Name = "RBkp62"
        Me.RBkp62.Size = New System.Drawing.Size(19, 16)
        Me.RBkp62.TabIndex = 482
        Me.RBkp62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp62, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - (6:pa)")
        Me.RBkp62.UseVisualStyleBackColor = False
        '
        'RBkp61
        '
        Me.RBkp61.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.RBkp61.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel268.SetColumnSpan(Me.RBkp61, 2)
        Me.RBkp61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp61.Location = New System.Drawing.Point(1, 62)
        Me.RBkp61.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp61.Name = "RBkp61"
        Me.RBkp61.Size = New System.Drawing.Size(19, 16)
        Me.RBkp61.TabIndex = 480
        Me.RBkp61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp61, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ta (6:ṭa)")
        Me.RBkp61.UseVisualStyleBackColor = False
        '
        'RBkp63
        '
        Me.RBkp63.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.RBkp63.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel268.SetColumnSpan(Me.RBkp63, 2)
        Me.RBkp63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp63.Location = New System.Drawing.Point(1, 96)
        Me.RBkp63.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp63.Name = "RBkp63"
        Me.RBkp63.Size = New System.Drawing.Size(19, 16)
        Me.RBkp63.TabIndex = 483
        Me.RBkp63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp63, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sha (6:ya)")
        Me.RBkp63.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel287
        '
        Me.TableLayoutPanel287.ColumnCount = 1
        Me.TableLayoutPanel287.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel287.Controls.Add(Me.CBXkt6, 0, 0)
        Me.TableLayoutPanel287.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel287.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel287.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel287.Name = "TableLayoutPanel287"
        Me.TableLayoutPanel287.RowCount = 1
        Me.TableLayoutPanel287.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel287.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel287.TabIndex = 478
        '
        'CBXkt6
        '
        Me.CBXkt6.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt6.DropDownWidth = 95
        Me.CBXkt6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt6.FormattingEnabled = True
        Me.CBXkt6.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt6.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt6.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt6.Name = "CBXkt6"
        Me.CBXkt6.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt6.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.CBXkt6, "+6")
        '
        'TableLayoutPanel297
        '
        Me.TableLayoutPanel297.ColumnCount = 1
        Me.TableLayoutPanel297.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel297.Controls.Add(Me.CBXkp6, 0, 0)
        Me.TableLayoutPanel297.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel297.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel297.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel297.Name = "TableLayoutPanel297"
        Me.TableLayoutPanel297.RowCount = 1
        Me.TableLayoutPanel297.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel297.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel297.TabIndex = 478
        '
        'CBXkp6
        '
        Me.CBXkp6.BackColor = System.Drawing.Color.Orange
        Me.CBXkp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp6.DropDownWidth = 140
        Me.CBXkp6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp6.FormattingEnabled = True
        Me.CBXkp6.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp6.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp6.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp6.Name = "CBXkp6"
        Me.CBXkp6.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp6.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.CBXkp6, "6+")
        '
        'TableLayoutPanel267
        '
        Me.TableLayoutPanel267.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel267.ColumnCount = 2
        Me.TableLayoutPanel267.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel267.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel267.Controls.Add(Me.LBkt5, 0, 0)
        Me.TableLayoutPanel267.Controls.Add(Me.TableLayoutPanel296, 1, 2)
        Me.TableLayoutPanel267.Controls.Add(Me.TableLayoutPanel286, 0, 2)
        Me.TableLayoutPanel267.Controls.Add(Me.RBkp50, 0, 4)
        Me.TableLayoutPanel267.Controls.Add(Me.RBkp52, 0, 6)
        Me.TableLayoutPanel267.Controls.Add(Me.RBkp51, 0, 5)
        Me.TableLayoutPanel267.Controls.Add(Me.RBkp53, 0, 7)
        Me.TableLayoutPanel267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel267.Location = New System.Drawing.Point(84, 0)
        Me.TableLayoutPanel267.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel267.Name = "TableLayoutPanel267"
        Me.TableLayoutPanel267.RowCount = 8
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel267.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel267.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel267.TabIndex = 488
        '
        'LBkt5
        '
        Me.LBkt5.AutoSize = True
        Me.LBkt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TableLayoutPanel267.SetColumnSpan(Me.LBkt5, 2)
        Me.LBkt5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt5.Location = New System.Drawing.Point(1, 1)
        Me.LBkt5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt5.Name = "LBkt5"
        Me.LBkt5.Size = New System.Drawing.Size(19, 20)
        Me.LBkt5.TabIndex = 485
        Me.LBkt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt5, "[5]の表現字形")
        '
        'TableLayoutPanel296
        '
        Me.TableLayoutPanel296.ColumnCount = 1
        Me.TableLayoutPanel296.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel296.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel296.Controls.Add(Me.CBXkp5, 0, 0)
        Me.TableLayoutPanel296.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel296.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel296.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel296.Name = "TableLayoutPanel296"
        Me.TableLayoutPanel296.RowCount = 1
        Me.TableLayoutPanel296.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel296.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel296.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel296.TabIndex = 482
        '
        'CBXkp5
        '
        Me.CBXkp5.BackColor = System.Drawing.Color.Orange
        Me.CBXkp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp5.DropDownWidth = 140
        Me.CBXkp5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp5.FormattingEnabled = True
        Me.CBXkp5.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp5.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp5.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp5.Name = "CBXkp5"
        Me.CBXkp5.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp5.TabIndex = 4
        Me.ToolTip2.SetToolTip(Me.CBXkp5, "5+")
        '
        'TableLayoutPanel286
        '
        Me.TableLayoutPanel286.ColumnCount = 1
        Me.TableLayoutPanel286.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel286.Controls.Add(Me.CBXkt5, 0, 0)
        Me.TableLayoutPanel286.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel286.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel286.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel286.Name = "TableLayoutPanel286"
        Me.TableLayoutPanel286.RowCount = 1
        Me.TableLayoutPanel286.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel286.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel286.TabIndex = 481
        '
        'CBXkt5
        '
        Me.CBXkt5.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt5.DropDownWidth = 95
        Me.CBXkt5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt5.FormattingEnabled = True
        Me.CBXkt5.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt5.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt5.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt5.Name = "CBXkt5"
        Me.CBXkt5.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt5.TabIndex = 3
        Me.ToolTip2.SetToolTip(Me.CBXkt5, "+5")
        '
        'RBkp50
        '
        Me.RBkp50.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.RBkp50.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp50.Checked = True
        Me.TableLayoutPanel267.SetColumnSpan(Me.RBkp50, 2)
        Me.RBkp50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp50.Location = New System.Drawing.Point(1, 45)
        Me.RBkp50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp50.Name = "RBkp50"
        Me.RBkp50.Size = New System.Drawing.Size(19, 16)
        Me.RBkp50.TabIndex = 481
        Me.RBkp50.TabStop = True
        Me.RBkp50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp50, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nga (5:ka)")
        Me.RBkp50.UseVisualStyleBackColor = False
        '
        'RBkp52
        '
        Me.RBkp52.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBkp52.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel267.SetColumnSpan(Me.RBkp52, 2)
        Me.RBkp52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp52.Location = New System.Drawing.Point(1, 79)
        Me.RBkp52.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp52.Name = "RBkp52"
        Me.RBkp52.Size = New System.Drawing.Size(19, 16)
        Me.RBkp52.TabIndex = 482
        Me.RBkp52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp52, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ma (5:pa)")
        Me.RBkp52.UseVisualStyleBackColor = False
        '
        'RBkp51
        '
        Me.RBkp51.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.RBkp51.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel267.SetColumnSpan(Me.RBkp51, 2)
        Me.RBkp51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp51.Location = New System.Drawing.Point(1, 62)
        Me.RBkp51.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp51.Name = "RBkp51"
        Me.RBkp51.Size = New System.Drawing.Size(19, 16)
        Me.RBkp51.TabIndex = 480
        Me.RBkp51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp51, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ṇa (5:ṭa)")
        Me.RBkp51.UseVisualStyleBackColor = False
        '
        'RBkp53
        '
        Me.RBkp53.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.RBkp53.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel267.SetColumnSpan(Me.RBkp53, 2)
        Me.RBkp53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp53.Location = New System.Drawing.Point(1, 96)
        Me.RBkp53.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp53.Name = "RBkp53"
        Me.RBkp53.Size = New System.Drawing.Size(19, 16)
        Me.RBkp53.TabIndex = 483
        Me.RBkp53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp53, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "śha (5:ya)")
        Me.RBkp53.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel266
        '
        Me.TableLayoutPanel266.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel266.ColumnCount = 2
        Me.TableLayoutPanel266.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel266.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel266.Controls.Add(Me.LBkt4, 0, 0)
        Me.TableLayoutPanel266.Controls.Add(Me.RBkp40, 0, 4)
        Me.TableLayoutPanel266.Controls.Add(Me.TableLayoutPanel295, 1, 2)
        Me.TableLayoutPanel266.Controls.Add(Me.TableLayoutPanel285, 0, 2)
        Me.TableLayoutPanel266.Controls.Add(Me.RBkp42, 0, 6)
        Me.TableLayoutPanel266.Controls.Add(Me.RBkp41, 0, 5)
        Me.TableLayoutPanel266.Controls.Add(Me.RBkp43, 0, 7)
        Me.TableLayoutPanel266.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel266.Location = New System.Drawing.Point(63, 0)
        Me.TableLayoutPanel266.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel266.Name = "TableLayoutPanel266"
        Me.TableLayoutPanel266.RowCount = 8
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel266.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel266.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel266.TabIndex = 487
        '
        'LBkt4
        '
        Me.LBkt4.AutoSize = True
        Me.LBkt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TableLayoutPanel266.SetColumnSpan(Me.LBkt4, 2)
        Me.LBkt4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt4.Location = New System.Drawing.Point(1, 1)
        Me.LBkt4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt4.Name = "LBkt4"
        Me.LBkt4.Size = New System.Drawing.Size(19, 20)
        Me.LBkt4.TabIndex = 485
        Me.LBkt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt4, "[4]の表現字形")
        '
        'RBkp40
        '
        Me.RBkp40.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.RBkp40.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp40.Checked = True
        Me.TableLayoutPanel266.SetColumnSpan(Me.RBkp40, 2)
        Me.RBkp40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp40.Location = New System.Drawing.Point(1, 45)
        Me.RBkp40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp40.Name = "RBkp40"
        Me.RBkp40.Size = New System.Drawing.Size(19, 16)
        Me.RBkp40.TabIndex = 481
        Me.RBkp40.TabStop = True
        Me.RBkp40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp40, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gha (4:ka)")
        Me.RBkp40.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel295
        '
        Me.TableLayoutPanel295.ColumnCount = 1
        Me.TableLayoutPanel295.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel295.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel295.Controls.Add(Me.CBXkp4, 0, 0)
        Me.TableLayoutPanel295.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel295.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel295.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel295.Name = "TableLayoutPanel295"
        Me.TableLayoutPanel295.RowCount = 1
        Me.TableLayoutPanel295.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel295.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel295.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel295.TabIndex = 481
        '
        'CBXkp4
        '
        Me.CBXkp4.BackColor = System.Drawing.Color.Orange
        Me.CBXkp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp4.DropDownWidth = 140
        Me.CBXkp4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp4.FormattingEnabled = True
        Me.CBXkp4.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp4.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp4.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp4.Name = "CBXkp4"
        Me.CBXkp4.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp4.TabIndex = 3
        Me.ToolTip2.SetToolTip(Me.CBXkp4, "4+")
        '
        'TableLayoutPanel285
        '
        Me.TableLayoutPanel285.ColumnCount = 1
        Me.TableLayoutPanel285.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel285.Controls.Add(Me.CBXkt4, 0, 0)
        Me.TableLayoutPanel285.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel285.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel285.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel285.Name = "TableLayoutPanel285"
        Me.TableLayoutPanel285.RowCount = 1
        Me.TableLayoutPanel285.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel285.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel285.TabIndex = 480
        '
        'CBXkt4
        '
        Me.CBXkt4.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt4.DropDownWidth = 95
        Me.CBXkt4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt4.FormattingEnabled = True
        Me.CBXkt4.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt4.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt4.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt4.Name = "CBXkt4"
        Me.CBXkt4.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt4.TabIndex = 6
        Me.ToolTip2.SetToolTip(Me.CBXkt4, "+4")
        '
        'RBkp42
        '
        Me.RBkp42.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBkp42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel266.SetColumnSpan(Me.RBkp42, 2)
        Me.RBkp42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp42.Location = New System.Drawing.Point(1, 79)
        Me.RBkp42.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp42.Name = "RBkp42"
        Me.RBkp42.Size = New System.Drawing.Size(19, 16)
        Me.RBkp42.TabIndex = 482
        Me.RBkp42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp42, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bha (4:pa)")
        Me.RBkp42.UseVisualStyleBackColor = False
        '
        'RBkp41
        '
        Me.RBkp41.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.RBkp41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel266.SetColumnSpan(Me.RBkp41, 2)
        Me.RBkp41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp41.Location = New System.Drawing.Point(1, 62)
        Me.RBkp41.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp41.Name = "RBkp41"
        Me.RBkp41.Size = New System.Drawing.Size(19, 16)
        Me.RBkp41.TabIndex = 480
        Me.RBkp41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp41, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ḍha (4:ṭa)")
        Me.RBkp41.UseVisualStyleBackColor = False
        '
        'RBkp43
        '
        Me.RBkp43.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp43.BackColor = System.Drawing.Color.PapayaWhip
        Me.RBkp43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel266.SetColumnSpan(Me.RBkp43, 2)
        Me.RBkp43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp43.Location = New System.Drawing.Point(1, 96)
        Me.RBkp43.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp43.Name = "RBkp43"
        Me.RBkp43.Size = New System.Drawing.Size(19, 16)
        Me.RBkp43.TabIndex = 483
        Me.RBkp43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp43, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "va (4:ya)")
        Me.RBkp43.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel265
        '
        Me.TableLayoutPanel265.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel265.ColumnCount = 2
        Me.TableLayoutPanel265.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel265.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel265.Controls.Add(Me.LBkt3, 0, 0)
        Me.TableLayoutPanel265.Controls.Add(Me.RBkp30, 0, 4)
        Me.TableLayoutPanel265.Controls.Add(Me.RBkp32, 0, 6)
        Me.TableLayoutPanel265.Controls.Add(Me.TableLayoutPanel294, 1, 2)
        Me.TableLayoutPanel265.Controls.Add(Me.TableLayoutPanel284, 0, 2)
        Me.TableLayoutPanel265.Controls.Add(Me.RBkp31, 0, 5)
        Me.TableLayoutPanel265.Controls.Add(Me.RBkp33, 0, 7)
        Me.TableLayoutPanel265.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel265.Location = New System.Drawing.Point(42, 0)
        Me.TableLayoutPanel265.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel265.Name = "TableLayoutPanel265"
        Me.TableLayoutPanel265.RowCount = 8
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel265.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel265.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel265.TabIndex = 486
        '
        'LBkt3
        '
        Me.LBkt3.AutoSize = True
        Me.LBkt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TableLayoutPanel265.SetColumnSpan(Me.LBkt3, 2)
        Me.LBkt3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt3.Location = New System.Drawing.Point(1, 1)
        Me.LBkt3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt3.Name = "LBkt3"
    End Sub

End Class
