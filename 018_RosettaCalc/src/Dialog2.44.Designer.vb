Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart57()
        '
        'LBkt3
        '
        Me.LBkt3.Size = New System.Drawing.Size(19, 20)
        Me.LBkt3.TabIndex = 485
        Me.LBkt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt3, "[3]の表現字形")
        '
        'RBkp30
        '
        Me.RBkp30.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.RBkp30.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp30.Checked = True
        Me.TableLayoutPanel265.SetColumnSpan(Me.RBkp30, 2)
        Me.RBkp30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp30.Location = New System.Drawing.Point(1, 45)
        Me.RBkp30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp30.Name = "RBkp30"
        Me.RBkp30.Size = New System.Drawing.Size(19, 16)
        Me.RBkp30.TabIndex = 481
        Me.RBkp30.TabStop = True
        Me.RBkp30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp30, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ga (3:ka)")
        Me.RBkp30.UseVisualStyleBackColor = False
        '
        'RBkp32
        '
        Me.RBkp32.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBkp32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel265.SetColumnSpan(Me.RBkp32, 2)
        Me.RBkp32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp32.Location = New System.Drawing.Point(1, 79)
        Me.RBkp32.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp32.Name = "RBkp32"
        Me.RBkp32.Size = New System.Drawing.Size(19, 16)
        Me.RBkp32.TabIndex = 482
        Me.RBkp32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp32, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ba (3:pa)")
        Me.RBkp32.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel294
        '
        Me.TableLayoutPanel294.ColumnCount = 1
        Me.TableLayoutPanel294.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel294.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel294.Controls.Add(Me.CBXkp3, 0, 0)
        Me.TableLayoutPanel294.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel294.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel294.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel294.Name = "TableLayoutPanel294"
        Me.TableLayoutPanel294.RowCount = 1
        Me.TableLayoutPanel294.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel294.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel294.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel294.TabIndex = 480
        '
        'CBXkp3
        '
        Me.CBXkp3.BackColor = System.Drawing.Color.Orange
        Me.CBXkp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp3.DropDownWidth = 140
        Me.CBXkp3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp3.FormattingEnabled = True
        Me.CBXkp3.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp3.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp3.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp3.Name = "CBXkp3"
        Me.CBXkp3.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp3.TabIndex = 2
        Me.ToolTip2.SetToolTip(Me.CBXkp3, "3+")
        '
        'TableLayoutPanel284
        '
        Me.TableLayoutPanel284.ColumnCount = 1
        Me.TableLayoutPanel284.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel284.Controls.Add(Me.CBXkt3, 0, 0)
        Me.TableLayoutPanel284.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel284.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel284.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel284.Name = "TableLayoutPanel284"
        Me.TableLayoutPanel284.RowCount = 1
        Me.TableLayoutPanel284.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel284.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel284.TabIndex = 479
        '
        'CBXkt3
        '
        Me.CBXkt3.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt3.DropDownWidth = 95
        Me.CBXkt3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt3.FormattingEnabled = True
        Me.CBXkt3.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt3.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt3.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt3.Name = "CBXkt3"
        Me.CBXkt3.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt3.TabIndex = 4
        Me.ToolTip2.SetToolTip(Me.CBXkt3, "+3")
        '
        'RBkp31
        '
        Me.RBkp31.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.RBkp31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel265.SetColumnSpan(Me.RBkp31, 2)
        Me.RBkp31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp31.Location = New System.Drawing.Point(1, 62)
        Me.RBkp31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp31.Name = "RBkp31"
        Me.RBkp31.Size = New System.Drawing.Size(19, 16)
        Me.RBkp31.TabIndex = 480
        Me.RBkp31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp31, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ḍa (3:ṭa)")
        Me.RBkp31.UseVisualStyleBackColor = False
        '
        'RBkp33
        '
        Me.RBkp33.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp33.BackColor = System.Drawing.Color.PapayaWhip
        Me.RBkp33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel265.SetColumnSpan(Me.RBkp33, 2)
        Me.RBkp33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp33.Location = New System.Drawing.Point(1, 96)
        Me.RBkp33.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp33.Name = "RBkp33"
        Me.RBkp33.Size = New System.Drawing.Size(19, 16)
        Me.RBkp33.TabIndex = 483
        Me.RBkp33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp33, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la (3:ya)")
        Me.RBkp33.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel264
        '
        Me.TableLayoutPanel264.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel264.ColumnCount = 2
        Me.TableLayoutPanel264.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel264.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel264.Controls.Add(Me.LBkt2, 0, 0)
        Me.TableLayoutPanel264.Controls.Add(Me.RBkp20, 0, 4)
        Me.TableLayoutPanel264.Controls.Add(Me.RBkp22, 0, 6)
        Me.TableLayoutPanel264.Controls.Add(Me.RBkp21, 0, 5)
        Me.TableLayoutPanel264.Controls.Add(Me.TableLayoutPanel293, 1, 2)
        Me.TableLayoutPanel264.Controls.Add(Me.TableLayoutPanel273, 0, 2)
        Me.TableLayoutPanel264.Controls.Add(Me.RBkp23, 0, 7)
        Me.TableLayoutPanel264.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel264.Location = New System.Drawing.Point(21, 0)
        Me.TableLayoutPanel264.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel264.Name = "TableLayoutPanel264"
        Me.TableLayoutPanel264.RowCount = 8
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel264.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel264.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel264.TabIndex = 485
        '
        'LBkt2
        '
        Me.LBkt2.AutoSize = True
        Me.LBkt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TableLayoutPanel264.SetColumnSpan(Me.LBkt2, 2)
        Me.LBkt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt2.Location = New System.Drawing.Point(1, 1)
        Me.LBkt2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt2.Name = "LBkt2"
        Me.LBkt2.Size = New System.Drawing.Size(19, 20)
        Me.LBkt2.TabIndex = 485
        Me.LBkt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt2, "[2]の表現字形")
        '
        'RBkp20
        '
        Me.RBkp20.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.RBkp20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp20.Checked = True
        Me.TableLayoutPanel264.SetColumnSpan(Me.RBkp20, 2)
        Me.RBkp20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp20.Location = New System.Drawing.Point(1, 45)
        Me.RBkp20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp20.Name = "RBkp20"
        Me.RBkp20.Size = New System.Drawing.Size(19, 16)
        Me.RBkp20.TabIndex = 481
        Me.RBkp20.TabStop = True
        Me.RBkp20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp20, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kha (2:ka)")
        Me.RBkp20.UseVisualStyleBackColor = False
        '
        'RBkp22
        '
        Me.RBkp22.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBkp22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel264.SetColumnSpan(Me.RBkp22, 2)
        Me.RBkp22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp22.Location = New System.Drawing.Point(1, 79)
        Me.RBkp22.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp22.Name = "RBkp22"
        Me.RBkp22.Size = New System.Drawing.Size(19, 16)
        Me.RBkp22.TabIndex = 482
        Me.RBkp22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp22, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pha (2:pa)")
        Me.RBkp22.UseVisualStyleBackColor = False
        '
        'RBkp21
        '
        Me.RBkp21.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.RBkp21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel264.SetColumnSpan(Me.RBkp21, 2)
        Me.RBkp21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp21.Location = New System.Drawing.Point(1, 62)
        Me.RBkp21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp21.Name = "RBkp21"
        Me.RBkp21.Size = New System.Drawing.Size(19, 16)
        Me.RBkp21.TabIndex = 480
        Me.RBkp21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp21, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ṭha (2:ṭa)")
        Me.RBkp21.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel293
        '
        Me.TableLayoutPanel293.ColumnCount = 1
        Me.TableLayoutPanel293.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel293.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel293.Controls.Add(Me.CBXkp2, 0, 0)
        Me.TableLayoutPanel293.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel293.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel293.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel293.Name = "TableLayoutPanel293"
        Me.TableLayoutPanel293.RowCount = 1
        Me.TableLayoutPanel293.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel293.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel293.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel293.TabIndex = 479
        '
        'CBXkp2
        '
        Me.CBXkp2.BackColor = System.Drawing.Color.Orange
        Me.CBXkp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp2.DropDownWidth = 140
        Me.CBXkp2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp2.FormattingEnabled = True
        Me.CBXkp2.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp2.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp2.Name = "CBXkp2"
        Me.CBXkp2.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp2.TabIndex = 1
        Me.ToolTip2.SetToolTip(Me.CBXkp2, "2+")
        '
        'TableLayoutPanel273
        '
        Me.TableLayoutPanel273.ColumnCount = 1
        Me.TableLayoutPanel273.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel273.Controls.Add(Me.CBXkt2, 0, 0)
        Me.TableLayoutPanel273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel273.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel273.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel273.Name = "TableLayoutPanel273"
        Me.TableLayoutPanel273.RowCount = 1
        Me.TableLayoutPanel273.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel273.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel273.TabIndex = 479
        '
        'CBXkt2
        '
        Me.CBXkt2.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt2.DropDownWidth = 95
        Me.CBXkt2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt2.FormattingEnabled = True
        Me.CBXkt2.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt2.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt2.Name = "CBXkt2"
        Me.CBXkt2.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt2.TabIndex = 5
        Me.ToolTip2.SetToolTip(Me.CBXkt2, "+2")
        '
        'RBkp23
        '
        Me.RBkp23.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp23.BackColor = System.Drawing.Color.PapayaWhip
        Me.RBkp23.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel264.SetColumnSpan(Me.RBkp23, 2)
        Me.RBkp23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp23.Location = New System.Drawing.Point(1, 96)
        Me.RBkp23.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp23.Name = "RBkp23"
        Me.RBkp23.Size = New System.Drawing.Size(19, 16)
        Me.RBkp23.TabIndex = 483
        Me.RBkp23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp23, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ra (2:ya)")
        Me.RBkp23.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel263
        '
        Me.TableLayoutPanel263.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel263.ColumnCount = 2
        Me.TableLayoutPanel263.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel263.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel263.Controls.Add(Me.RBkp10, 0, 4)
        Me.TableLayoutPanel263.Controls.Add(Me.RBkp12, 0, 6)
        Me.TableLayoutPanel263.Controls.Add(Me.RBkp11, 0, 5)
        Me.TableLayoutPanel263.Controls.Add(Me.RBkp13, 0, 7)
        Me.TableLayoutPanel263.Controls.Add(Me.TableLayoutPanel259, 0, 2)
        Me.TableLayoutPanel263.Controls.Add(Me.TableLayoutPanel292, 1, 2)
        Me.TableLayoutPanel263.Controls.Add(Me.LBkt1, 0, 0)
        Me.TableLayoutPanel263.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel263.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel263.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel263.Name = "TableLayoutPanel263"
        Me.TableLayoutPanel263.RowCount = 8
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel263.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel263.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel263.TabIndex = 484
        '
        'RBkp10
        '
        Me.RBkp10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.RBkp10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp10.Checked = True
        Me.TableLayoutPanel263.SetColumnSpan(Me.RBkp10, 2)
        Me.RBkp10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp10.Location = New System.Drawing.Point(1, 45)
        Me.RBkp10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp10.Name = "RBkp10"
        Me.RBkp10.Size = New System.Drawing.Size(19, 16)
        Me.RBkp10.TabIndex = 481
        Me.RBkp10.TabStop = True
        Me.RBkp10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp10, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ka (1:ka)")
        Me.RBkp10.UseVisualStyleBackColor = False
        '
        'RBkp12
        '
        Me.RBkp12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBkp12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel263.SetColumnSpan(Me.RBkp12, 2)
        Me.RBkp12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp12.Location = New System.Drawing.Point(1, 79)
        Me.RBkp12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp12.Name = "RBkp12"
        Me.RBkp12.Size = New System.Drawing.Size(19, 16)
        Me.RBkp12.TabIndex = 482
        Me.RBkp12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp12, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pa (1:pa)")
        Me.RBkp12.UseVisualStyleBackColor = False
        '
        'RBkp11
        '
        Me.RBkp11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.RBkp11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel263.SetColumnSpan(Me.RBkp11, 2)
        Me.RBkp11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp11.Location = New System.Drawing.Point(1, 62)
        Me.RBkp11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp11.Name = "RBkp11"
        Me.RBkp11.Size = New System.Drawing.Size(19, 16)
        Me.RBkp11.TabIndex = 480
        Me.RBkp11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp11, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ṭa (1:ṭa)")
        Me.RBkp11.UseVisualStyleBackColor = False
        '
        'RBkp13
        '
        Me.RBkp13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp13.BackColor = System.Drawing.Color.PapayaWhip
        Me.RBkp13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel263.SetColumnSpan(Me.RBkp13, 2)
        Me.RBkp13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp13.Location = New System.Drawing.Point(1, 96)
        Me.RBkp13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp13.Name = "RBkp13"
        Me.RBkp13.Size = New System.Drawing.Size(19, 16)
        Me.RBkp13.TabIndex = 483
        Me.RBkp13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp13, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ya (1:ya)")
        Me.RBkp13.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel259
        '
        Me.TableLayoutPanel259.ColumnCount = 1
        Me.TableLayoutPanel259.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel259.Controls.Add(Me.CBXkt1, 0, 0)
        Me.TableLayoutPanel259.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel259.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel259.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel259.Name = "TableLayoutPanel259"
        Me.TableLayoutPanel259.RowCount = 1
        Me.TableLayoutPanel259.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel259.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel259.TabIndex = 478
        '
        'CBXkt1
        '
        Me.CBXkt1.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt1.DropDownWidth = 95
        Me.CBXkt1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt1.FormattingEnabled = True
        Me.CBXkt1.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt1.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt1.Name = "CBXkt1"
        Me.CBXkt1.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt1.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.CBXkt1, "+1")
        '
        'TableLayoutPanel292
        '
        Me.TableLayoutPanel292.ColumnCount = 1
        Me.TableLayoutPanel292.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel292.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel292.Controls.Add(Me.CBXkp1, 0, 0)
        Me.TableLayoutPanel292.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel292.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel292.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel292.Name = "TableLayoutPanel292"
        Me.TableLayoutPanel292.RowCount = 1
        Me.TableLayoutPanel292.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel292.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel292.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel292.TabIndex = 478
        '
        'CBXkp1
        '
        Me.CBXkp1.BackColor = System.Drawing.Color.Orange
        Me.CBXkp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp1.DropDownWidth = 140
        Me.CBXkp1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp1.FormattingEnabled = True
        Me.CBXkp1.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp1.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp1.Name = "CBXkp1"
        Me.CBXkp1.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp1.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.CBXkp1, "1+")
        '
        'LBkt1
        '
        Me.LBkt1.AutoSize = True
        Me.LBkt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.TableLayoutPanel263.SetColumnSpan(Me.LBkt1, 2)
        Me.LBkt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt1.Location = New System.Drawing.Point(1, 1)
        Me.LBkt1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt1.Name = "LBkt1"
        Me.LBkt1.Size = New System.Drawing.Size(19, 20)
        Me.LBkt1.TabIndex = 484
        Me.LBkt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt1, "[1]の表現字形")
        '
        'TableLayoutPanel282
        '
        Me.TableLayoutPanel282.ColumnCount = 1
        Me.TableLayoutPanel244.SetColumnSpan(Me.TableLayoutPanel282, 3)
        Me.TableLayoutPanel282.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel282.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel282.Controls.Add(Me.ComboKatapaya, 0, 0)
        Me.TableLayoutPanel282.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel282.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel282.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel282.Name = "TableLayoutPanel282"
        Me.TableLayoutPanel282.RowCount = 1
        Me.TableLayoutPanel282.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel282.Size = New System.Drawing.Size(60, 21)
        Me.TableLayoutPanel282.TabIndex = 478
        '
        'ComboKatapaya
        '
        Me.ComboKatapaya.BackColor = System.Drawing.Color.Moccasin
        Me.ComboKatapaya.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboKatapaya.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKatapaya.DropDownWidth = 290
        Me.ComboKatapaya.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboKatapaya.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboKatapaya.FormattingEnabled = True
        Me.ComboKatapaya.Items.AddRange(New Object() {"Devanagari　デーヴァナーガリー文字", "Devanagari-2　デーヴァナーガリー文字-2", "Bengali　ベンガル文字", "Assamese (Bengali)　アッサム語（ベンガル文字）", "Gurmukhi　グルムキー文字", "Gujarati　グジャラーティー文字", "Oriya　オリヤー文字", "Oriya-2　オリヤー文字-2", "Tamil　タミル文字　（文字数：少）", "Telugu　テルグ文字", "Kannada　カンナダ文字", "Malayalam　マラヤーラム文字", "Sinhala　シンハラ文字", "Saurashtra　サウラーシュトラ文字", "Brahmi　ブラーフミー文字", "Kaithi　カイティー文字", "Sharada　シャーラダー文字", "Siddham　悉曇文字"})
        Me.ComboKatapaya.Location = New System.Drawing.Point(1, 0)
        Me.ComboKatapaya.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.ComboKatapaya.Name = "ComboKatapaya"
        Me.ComboKatapaya.Size = New System.Drawing.Size(59, 24)
        Me.ComboKatapaya.TabIndex = 497
        '
        'TableLayoutPanel253
        '
        Me.TableLayoutPanel253.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel253.ColumnCount = 4
        Me.TableLayoutPanel253.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel253.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel253.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel253.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel253.Controls.Add(Me.LabelOldArabians2, 2, 1)
        Me.TableLayoutPanel253.Controls.Add(Me.TableLayoutPanel248, 1, 1)
        Me.TableLayoutPanel253.Controls.Add(Me.LabelOldArabians1, 0, 1)
        Me.TableLayoutPanel253.Controls.Add(Me.ButtonOldArabians, 0, 0)
        Me.TableLayoutPanel253.Controls.Add(Me.TableLayoutPanel256, 3, 1)
        Me.TableLayoutPanel253.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel253.Location = New System.Drawing.Point(0, 456)
        Me.TableLayoutPanel253.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel253.Name = "TableLayoutPanel253"
        Me.TableLayoutPanel253.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel253, 2)
        Me.TableLayoutPanel253.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel253.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel253.Size = New System.Drawing.Size(364, 44)
        Me.TableLayoutPanel253.TabIndex = 500
        '
        'LabelOldArabians2
        '
        Me.LabelOldArabians2.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelOldArabians2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOldArabians2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOldArabians2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelOldArabians2.Location = New System.Drawing.Point(212, 22)
        Me.LabelOldArabians2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOldArabians2.Name = "LabelOldArabians2"
        Me.LabelOldArabians2.Size = New System.Drawing.Size(59, 21)
        Me.LabelOldArabians2.TabIndex = 493
        Me.LabelOldArabians2.Text = "選択肢"
        Me.LabelOldArabians2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelOldArabians2, "古代アラビア系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel248
        '
        Me.TableLayoutPanel248.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel248.ColumnCount = 2
        Me.TableLayoutPanel248.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel248.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel248.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel248.Controls.Add(Me.RBoa10, 1, 0)
        Me.TableLayoutPanel248.Controls.Add(Me.RBoa00, 0, 0)
        Me.TableLayoutPanel248.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel248.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel248.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel248.Name = "TableLayoutPanel248"
        Me.TableLayoutPanel248.RowCount = 1
        Me.TableLayoutPanel248.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel248.Size = New System.Drawing.Size(149, 21)
        Me.TableLayoutPanel248.TabIndex = 492
        '
        'LabelOldArabians1
        '
        Me.LabelOldArabians1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelOldArabians1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOldArabians1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOldArabians1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelOldArabians1.Location = New System.Drawing.Point(1, 22)
        Me.LabelOldArabians1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOldArabians1.Name = "LabelOldArabians1"
        Me.LabelOldArabians1.Size = New System.Drawing.Size(60, 21)
        Me.LabelOldArabians1.TabIndex = 491
        Me.LabelOldArabians1.Text = "種類"
        Me.LabelOldArabians1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelOldArabians1, "古代アラビア系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel256
        '
        Me.TableLayoutPanel256.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel256.ColumnCount = 5
        Me.TableLayoutPanel256.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel256.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel256.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel256.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel256.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel256.Controls.Add(Me.CbxOldSouthArabian4, 3, 0)
        Me.TableLayoutPanel256.Controls.Add(Me.CbxOldSouthArabian3, 2, 0)
        Me.TableLayoutPanel256.Controls.Add(Me.CbxOldSouthArabian2, 1, 0)
        Me.TableLayoutPanel256.Controls.Add(Me.CbxOldNorthArabian, 4, 0)
        Me.TableLayoutPanel256.Controls.Add(Me.CbxOldSouthArabian1, 0, 0)
        Me.TableLayoutPanel256.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel256.Location = New System.Drawing.Point(272, 22)
        Me.TableLayoutPanel256.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel256.Name = "TableLayoutPanel256"
        Me.TableLayoutPanel256.RowCount = 1
        Me.TableLayoutPanel256.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel256.Size = New System.Drawing.Size(91, 21)
        Me.TableLayoutPanel256.TabIndex = 494
        '
        'CbxOldSouthArabian4
        '
        Me.CbxOldSouthArabian4.AutoSize = True
        Me.CbxOldSouthArabian4.BackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.CbxOldSouthArabian4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxOldSouthArabian4.Checked = True
        Me.CbxOldSouthArabian4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxOldSouthArabian4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxOldSouthArabian4.Location = New System.Drawing.Point(55, 1)
        Me.CbxOldSouthArabian4.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxOldSouthArabian4.Name = "CbxOldSouthArabian4"
        Me.CbxOldSouthArabian4.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxOldSouthArabian4.Size = New System.Drawing.Size(17, 19)
        Me.CbxOldSouthArabian4.TabIndex = 491
        Me.CbxOldSouthArabian4.Text = "　"
        Me.CbxOldSouthArabian4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxOldSouthArabian4, "(南)　10,000の表現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(✓) チェックあり　【複合表現】[10]の数字と[1000]の数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(□) チェックなし　【" &
                "字数表現】[1000]の数字を10個")
        Me.CbxOldSouthArabian4.UseVisualStyleBackColor = False
        '
        'CbxOldSouthArabian3
        '
        Me.CbxOldSouthArabian3.AutoSize = True
        Me.CbxOldSouthArabian3.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.CbxOldSouthArabian3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxOldSouthArabian3.Checked = True
        Me.CbxOldSouthArabian3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxOldSouthArabian3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxOldSouthArabian3.Location = New System.Drawing.Point(37, 1)
        Me.CbxOldSouthArabian3.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxOldSouthArabian3.Name = "CbxOldSouthArabian3"
        Me.CbxOldSouthArabian3.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxOldSouthArabian3.Size = New System.Drawing.Size(17, 19)
        Me.CbxOldSouthArabian3.TabIndex = 490
        Me.CbxOldSouthArabian3.Text = "　"
        Me.CbxOldSouthArabian3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxOldSouthArabian3, "(南)　千の位の連結方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(✓) チェックあり　【標準】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(□) チェックなし　【反転】")
        Me.CbxOldSouthArabian3.UseVisualStyleBackColor = False
        '
        'CbxOldSouthArabian2
        '
        Me.CbxOldSouthArabian2.AutoSize = True
        Me.CbxOldSouthArabian2.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.CbxOldSouthArabian2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxOldSouthArabian2.Checked = True
        Me.CbxOldSouthArabian2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxOldSouthArabian2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxOldSouthArabian2.Location = New System.Drawing.Point(19, 1)
        Me.CbxOldSouthArabian2.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxOldSouthArabian2.Name = "CbxOldSouthArabian2"
        Me.CbxOldSouthArabian2.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxOldSouthArabian2.Size = New System.Drawing.Size(17, 19)
        Me.CbxOldSouthArabian2.TabIndex = 489
        Me.CbxOldSouthArabian2.Text = "　"
    End Sub

End Class
