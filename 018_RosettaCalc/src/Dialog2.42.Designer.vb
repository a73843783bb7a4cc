Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart55()
        '
        'RBkp0q
        '
        Me.RBkp0q.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0q.Name = "RBkp0q"
        Me.RBkp0q.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0q.TabIndex = 500
        Me.RBkp0q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0q, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R")
        Me.RBkp0q.UseVisualStyleBackColor = False
        '
        'RBkp0p
        '
        Me.RBkp0p.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0p.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0p.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0p.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0p.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0p.Location = New System.Drawing.Point(40, 96)
        Me.RBkp0p.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0p.Name = "RBkp0p"
        Me.RBkp0p.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0p.TabIndex = 499
        Me.RBkp0p.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0p, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ḥ")
        Me.RBkp0p.UseVisualStyleBackColor = False
        '
        'RBkp0o
        '
        Me.RBkp0o.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0o.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0o.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0o.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0o.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0o.Location = New System.Drawing.Point(40, 79)
        Me.RBkp0o.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0o.Name = "RBkp0o"
        Me.RBkp0o.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0o.TabIndex = 498
        Me.RBkp0o.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0o, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ṁ")
        Me.RBkp0o.UseVisualStyleBackColor = False
        '
        'RBkp0n
        '
        Me.RBkp0n.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0n.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0n.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0n.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0n.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0n.Location = New System.Drawing.Point(31, 96)
        Me.RBkp0n.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0n.Name = "RBkp0n"
        Me.RBkp0n.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0n.TabIndex = 497
        Me.RBkp0n.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0n, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ǣ")
        Me.RBkp0n.UseVisualStyleBackColor = False
        '
        'RBkp0m
        '
        Me.RBkp0m.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0m.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0m.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0m.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0m.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0m.Location = New System.Drawing.Point(31, 79)
        Me.RBkp0m.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0m.Name = "RBkp0m"
        Me.RBkp0m.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0m.TabIndex = 496
        Me.RBkp0m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0m, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "æ")
        Me.RBkp0m.UseVisualStyleBackColor = False
        '
        'RBkp0l
        '
        Me.RBkp0l.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0l.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0l.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0l.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0l.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0l.Location = New System.Drawing.Point(22, 96)
        Me.RBkp0l.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0l.Name = "RBkp0l"
        Me.RBkp0l.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0l.TabIndex = 495
        Me.RBkp0l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0l, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "au")
        Me.RBkp0l.UseVisualStyleBackColor = False
        '
        'RBkp0k
        '
        Me.RBkp0k.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0k.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0k.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0k.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0k.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0k.Location = New System.Drawing.Point(22, 79)
        Me.RBkp0k.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0k.Name = "RBkp0k"
        Me.RBkp0k.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0k.TabIndex = 494
        Me.RBkp0k.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0k, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ai")
        Me.RBkp0k.UseVisualStyleBackColor = False
        '
        'RBkp0j
        '
        Me.RBkp0j.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0j.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0j.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0j.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0j.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0j.Location = New System.Drawing.Point(58, 62)
        Me.RBkp0j.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0j.Name = "RBkp0j"
        Me.RBkp0j.Size = New System.Drawing.Size(11, 16)
        Me.RBkp0j.TabIndex = 493
        Me.RBkp0j.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0j, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OO")
        Me.RBkp0j.UseVisualStyleBackColor = False
        '
        'RBkp0h
        '
        Me.RBkp0h.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0h.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0h.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0h.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0h.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0h.Location = New System.Drawing.Point(49, 62)
        Me.RBkp0h.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0h.Name = "RBkp0h"
        Me.RBkp0h.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0h.TabIndex = 491
        Me.RBkp0h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0h, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EE")
        Me.RBkp0h.UseVisualStyleBackColor = False
        '
        'RBkp0d
        '
        Me.RBkp0d.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0d.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0d.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0d.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0d.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0d.Location = New System.Drawing.Point(31, 62)
        Me.RBkp0d.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0d.Name = "RBkp0d"
        Me.RBkp0d.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0d.TabIndex = 487
        Me.RBkp0d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0d, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "II")
        Me.RBkp0d.UseVisualStyleBackColor = False
        '
        'RBkp0i
        '
        Me.RBkp0i.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0i.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0i.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0i.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0i.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0i.Location = New System.Drawing.Point(58, 45)
        Me.RBkp0i.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0i.Name = "RBkp0i"
        Me.RBkp0i.Size = New System.Drawing.Size(11, 16)
        Me.RBkp0i.TabIndex = 492
        Me.RBkp0i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0i, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O")
        Me.RBkp0i.UseVisualStyleBackColor = False
        '
        'RBkp0c
        '
        Me.RBkp0c.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0c.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0c.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0c.Location = New System.Drawing.Point(31, 45)
        Me.RBkp0c.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0c.Name = "RBkp0c"
        Me.RBkp0c.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0c.TabIndex = 486
        Me.RBkp0c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0c, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I")
        Me.RBkp0c.UseVisualStyleBackColor = False
        '
        'RBkp0g
        '
        Me.RBkp0g.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0g.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0g.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0g.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0g.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0g.Location = New System.Drawing.Point(49, 45)
        Me.RBkp0g.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0g.Name = "RBkp0g"
        Me.RBkp0g.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0g.TabIndex = 490
        Me.RBkp0g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0g, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E")
        Me.RBkp0g.UseVisualStyleBackColor = False
        '
        'RBkp0b
        '
        Me.RBkp0b.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0b.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0b.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0b.Location = New System.Drawing.Point(22, 62)
        Me.RBkp0b.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0b.Name = "RBkp0b"
        Me.RBkp0b.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0b.TabIndex = 485
        Me.RBkp0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0b, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AA")
        Me.RBkp0b.UseVisualStyleBackColor = False
        '
        'RBkp0a
        '
        Me.RBkp0a.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0a.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0a.Location = New System.Drawing.Point(22, 45)
        Me.RBkp0a.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0a.Name = "RBkp0a"
        Me.RBkp0a.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0a.TabIndex = 484
        Me.RBkp0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0a, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A")
        Me.RBkp0a.UseVisualStyleBackColor = False
        '
        'RBkp0f
        '
        Me.RBkp0f.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0f.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0f.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0f.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0f.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0f.Location = New System.Drawing.Point(40, 62)
        Me.RBkp0f.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0f.Name = "RBkp0f"
        Me.RBkp0f.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0f.TabIndex = 489
        Me.RBkp0f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0f, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UU")
        Me.RBkp0f.UseVisualStyleBackColor = False
        '
        'RBkp00
        '
        Me.RBkp00.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkp00.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp00.Checked = True
        Me.TableLayoutPanel272.SetColumnSpan(Me.RBkp00, 2)
        Me.RBkp00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp00.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp00.Location = New System.Drawing.Point(1, 45)
        Me.RBkp00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp00.Name = "RBkp00"
        Me.RBkp00.Size = New System.Drawing.Size(19, 16)
        Me.RBkp00.TabIndex = 481
        Me.RBkp00.TabStop = True
        Me.RBkp00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp00, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nya (0:ka)")
        Me.RBkp00.UseVisualStyleBackColor = False
        '
        'RBkp02
        '
        Me.RBkp02.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp02.BackColor = System.Drawing.Color.Peru
        Me.RBkp02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel272.SetColumnSpan(Me.RBkp02, 2)
        Me.RBkp02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp02.Location = New System.Drawing.Point(1, 79)
        Me.RBkp02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp02.Name = "RBkp02"
        Me.RBkp02.Size = New System.Drawing.Size(19, 16)
        Me.RBkp02.TabIndex = 482
        Me.RBkp02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp02, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ṟ ] (0:pa)")
        Me.RBkp02.UseVisualStyleBackColor = False
        '
        'RBkp0e
        '
        Me.RBkp0e.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0e.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0e.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0e.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0e.Location = New System.Drawing.Point(40, 45)
        Me.RBkp0e.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0e.Name = "RBkp0e"
        Me.RBkp0e.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0e.TabIndex = 488
        Me.RBkp0e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0e, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U")
        Me.RBkp0e.UseVisualStyleBackColor = False
        '
        'RBkp01
        '
        Me.RBkp01.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.RBkp01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel272.SetColumnSpan(Me.RBkp01, 2)
        Me.RBkp01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp01.Location = New System.Drawing.Point(1, 62)
        Me.RBkp01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp01.Name = "RBkp01"
        Me.RBkp01.Size = New System.Drawing.Size(19, 16)
        Me.RBkp01.TabIndex = 480
        Me.RBkp01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp01, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na (0:ṭa)")
        Me.RBkp01.UseVisualStyleBackColor = False
        '
        'RBkp03
        '
        Me.RBkp03.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp03.BackColor = System.Drawing.Color.Chocolate
        Me.RBkp03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel272.SetColumnSpan(Me.RBkp03, 2)
        Me.RBkp03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp03.Location = New System.Drawing.Point(1, 96)
        Me.RBkp03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp03.Name = "RBkp03"
        Me.RBkp03.Size = New System.Drawing.Size(19, 16)
        Me.RBkp03.TabIndex = 483
        Me.RBkp03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp03, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ḻ ] (0:ya)")
        Me.RBkp03.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel271
        '
        Me.TableLayoutPanel271.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel271.ColumnCount = 2
        Me.TableLayoutPanel271.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel271.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel271.Controls.Add(Me.LBkt9, 0, 0)
        Me.TableLayoutPanel271.Controls.Add(Me.RBkp90, 0, 4)
        Me.TableLayoutPanel271.Controls.Add(Me.TableLayoutPanel300, 1, 2)
        Me.TableLayoutPanel271.Controls.Add(Me.TableLayoutPanel290, 0, 2)
        Me.TableLayoutPanel271.Controls.Add(Me.RBkp92, 0, 6)
        Me.TableLayoutPanel271.Controls.Add(Me.RBkp91, 0, 5)
        Me.TableLayoutPanel271.Controls.Add(Me.RBkp93, 0, 7)
        Me.TableLayoutPanel271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel271.Location = New System.Drawing.Point(168, 0)
        Me.TableLayoutPanel271.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel271.Name = "TableLayoutPanel271"
        Me.TableLayoutPanel271.RowCount = 8
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel271.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel271.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel271.TabIndex = 492
        '
        'LBkt9
        '
        Me.LBkt9.AutoSize = True
        Me.LBkt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel271.SetColumnSpan(Me.LBkt9, 2)
        Me.LBkt9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt9.Location = New System.Drawing.Point(1, 1)
        Me.LBkt9.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt9.Name = "LBkt9"
        Me.LBkt9.Size = New System.Drawing.Size(19, 20)
        Me.LBkt9.TabIndex = 485
        Me.LBkt9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt9, "[9]の表現字形")
        '
        'RBkp90
        '
        Me.RBkp90.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkp90.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp90.Checked = True
        Me.TableLayoutPanel271.SetColumnSpan(Me.RBkp90, 2)
        Me.RBkp90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp90.Location = New System.Drawing.Point(1, 45)
        Me.RBkp90.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp90.Name = "RBkp90"
        Me.RBkp90.Size = New System.Drawing.Size(19, 16)
        Me.RBkp90.TabIndex = 481
        Me.RBkp90.TabStop = True
        Me.RBkp90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp90, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jha (9:ka)")
        Me.RBkp90.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel300
        '
        Me.TableLayoutPanel300.ColumnCount = 1
        Me.TableLayoutPanel300.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel300.Controls.Add(Me.CBXkp9, 0, 0)
        Me.TableLayoutPanel300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel300.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel300.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel300.Name = "TableLayoutPanel300"
        Me.TableLayoutPanel300.RowCount = 1
        Me.TableLayoutPanel300.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel300.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel300.TabIndex = 481
        '
        'CBXkp9
        '
        Me.CBXkp9.BackColor = System.Drawing.Color.Orange
        Me.CBXkp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp9.DropDownWidth = 140
        Me.CBXkp9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp9.FormattingEnabled = True
        Me.CBXkp9.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp9.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp9.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp9.Name = "CBXkp9"
        Me.CBXkp9.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp9.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.CBXkp9, "9+")
        '
        'TableLayoutPanel290
        '
        Me.TableLayoutPanel290.ColumnCount = 1
        Me.TableLayoutPanel290.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel290.Controls.Add(Me.CBXkt9, 0, 0)
        Me.TableLayoutPanel290.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel290.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel290.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel290.Name = "TableLayoutPanel290"
        Me.TableLayoutPanel290.RowCount = 1
        Me.TableLayoutPanel290.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel290.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel290.TabIndex = 481
        '
        'CBXkt9
        '
        Me.CBXkt9.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt9.DropDownWidth = 95
        Me.CBXkt9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt9.FormattingEnabled = True
        Me.CBXkt9.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt9.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt9.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt9.Name = "CBXkt9"
        Me.CBXkt9.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt9.TabIndex = 9
        Me.ToolTip2.SetToolTip(Me.CBXkt9, "+9")
        '
        'RBkp92
        '
        Me.RBkp92.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp92.BackColor = System.Drawing.Color.Peru
        Me.RBkp92.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel271.SetColumnSpan(Me.RBkp92, 2)
        Me.RBkp92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp92.FlatAppearance.BorderSize = 0
        Me.RBkp92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp92.Location = New System.Drawing.Point(1, 79)
        Me.RBkp92.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp92.Name = "RBkp92"
        Me.RBkp92.Size = New System.Drawing.Size(19, 16)
        Me.RBkp92.TabIndex = 482
        Me.RBkp92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp92, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ṉ ] (9:pa)")
        Me.RBkp92.UseVisualStyleBackColor = False
        '
        'RBkp91
        '
        Me.RBkp91.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.RBkp91.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel271.SetColumnSpan(Me.RBkp91, 2)
        Me.RBkp91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp91.Location = New System.Drawing.Point(1, 62)
        Me.RBkp91.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp91.Name = "RBkp91"
        Me.RBkp91.Size = New System.Drawing.Size(19, 16)
        Me.RBkp91.TabIndex = 480
        Me.RBkp91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp91, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dha (9:ṭa)")
        Me.RBkp91.UseVisualStyleBackColor = False
        '
        'RBkp93
        '
        Me.RBkp93.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp93.BackColor = System.Drawing.Color.Chocolate
        Me.RBkp93.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel271.SetColumnSpan(Me.RBkp93, 2)
        Me.RBkp93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp93.FlatAppearance.BorderSize = 0
        Me.RBkp93.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp93.Location = New System.Drawing.Point(1, 96)
        Me.RBkp93.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp93.Name = "RBkp93"
        Me.RBkp93.Size = New System.Drawing.Size(19, 16)
        Me.RBkp93.TabIndex = 483
        Me.RBkp93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp93, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ ḷ ] (9:ya)")
        Me.RBkp93.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel270
        '
        Me.TableLayoutPanel270.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel270.ColumnCount = 2
        Me.TableLayoutPanel270.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel270.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel270.Controls.Add(Me.LBkt8, 0, 0)
        Me.TableLayoutPanel270.Controls.Add(Me.RBkp80, 0, 4)
        Me.TableLayoutPanel270.Controls.Add(Me.RBkp82, 0, 6)
        Me.TableLayoutPanel270.Controls.Add(Me.TableLayoutPanel299, 1, 2)
        Me.TableLayoutPanel270.Controls.Add(Me.TableLayoutPanel289, 0, 2)
        Me.TableLayoutPanel270.Controls.Add(Me.RBkp81, 0, 5)
        Me.TableLayoutPanel270.Controls.Add(Me.RBkp83, 0, 7)
        Me.TableLayoutPanel270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel270.Location = New System.Drawing.Point(147, 0)
        Me.TableLayoutPanel270.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel270.Name = "TableLayoutPanel270"
        Me.TableLayoutPanel270.RowCount = 8
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel270.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel270.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel270.TabIndex = 491
        '
        'LBkt8
        '
        Me.LBkt8.AutoSize = True
        Me.LBkt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel270.SetColumnSpan(Me.LBkt8, 2)
        Me.LBkt8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt8.Location = New System.Drawing.Point(1, 1)
        Me.LBkt8.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt8.Name = "LBkt8"
        Me.LBkt8.Size = New System.Drawing.Size(19, 20)
        Me.LBkt8.TabIndex = 485
        Me.LBkt8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt8, "[8]の表現字形")
        '
        'RBkp80
        '
        Me.RBkp80.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkp80.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp80.Checked = True
        Me.TableLayoutPanel270.SetColumnSpan(Me.RBkp80, 2)
        Me.RBkp80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp80.Location = New System.Drawing.Point(1, 45)
        Me.RBkp80.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp80.Name = "RBkp80"
        Me.RBkp80.Size = New System.Drawing.Size(19, 16)
        Me.RBkp80.TabIndex = 481
        Me.RBkp80.TabStop = True
        Me.RBkp80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp80, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ja (8:ka)")
        Me.RBkp80.UseVisualStyleBackColor = False
        '
        'RBkp82
        '
        Me.RBkp82.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp82.BackColor = System.Drawing.Color.White
        Me.RBkp82.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel270.SetColumnSpan(Me.RBkp82, 2)
        Me.RBkp82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp82.FlatAppearance.BorderSize = 0
        Me.RBkp82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp82.Location = New System.Drawing.Point(1, 79)
        Me.RBkp82.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp82.Name = "RBkp82"
        Me.RBkp82.Size = New System.Drawing.Size(19, 16)
        Me.RBkp82.TabIndex = 482
        Me.RBkp82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp82, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - (8:pa)")
        Me.RBkp82.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel299
        '
        Me.TableLayoutPanel299.ColumnCount = 1
        Me.TableLayoutPanel299.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel299.Controls.Add(Me.CBXkp8, 0, 0)
        Me.TableLayoutPanel299.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel299.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel299.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel299.Name = "TableLayoutPanel299"
        Me.TableLayoutPanel299.RowCount = 1
        Me.TableLayoutPanel299.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel299.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel299.TabIndex = 480
        '
        'CBXkp8
        '
        Me.CBXkp8.BackColor = System.Drawing.Color.Orange
        Me.CBXkp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp8.DropDownWidth = 140
        Me.CBXkp8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp8.FormattingEnabled = True
        Me.CBXkp8.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp8.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp8.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp8.Name = "CBXkp8"
        Me.CBXkp8.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp8.TabIndex = 7
        Me.ToolTip2.SetToolTip(Me.CBXkp8, "8+")
        '
        'TableLayoutPanel289
        '
        Me.TableLayoutPanel289.ColumnCount = 1
        Me.TableLayoutPanel289.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel289.Controls.Add(Me.CBXkt8, 0, 0)
        Me.TableLayoutPanel289.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel289.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel289.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel289.Name = "TableLayoutPanel289"
        Me.TableLayoutPanel289.RowCount = 1
        Me.TableLayoutPanel289.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel289.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel289.TabIndex = 480
        '
        'CBXkt8
        '
        Me.CBXkt8.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt8.DropDownWidth = 95
        Me.CBXkt8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt8.FormattingEnabled = True
        Me.CBXkt8.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt8.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt8.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt8.Name = "CBXkt8"
        Me.CBXkt8.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt8.TabIndex = 7
        Me.ToolTip2.SetToolTip(Me.CBXkt8, "+8")
        '
        'RBkp81
        '
        Me.RBkp81.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp81.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.RBkp81.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel270.SetColumnSpan(Me.RBkp81, 2)
        Me.RBkp81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp81.Location = New System.Drawing.Point(1, 62)
        Me.RBkp81.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp81.Name = "RBkp81"
        Me.RBkp81.Size = New System.Drawing.Size(19, 16)
        Me.RBkp81.TabIndex = 480
        Me.RBkp81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp81, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "da (8:ṭa)")
        Me.RBkp81.UseVisualStyleBackColor = False
        '
        'RBkp83
        '
        Me.RBkp83.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.RBkp83.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel270.SetColumnSpan(Me.RBkp83, 2)
        Me.RBkp83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp83.Location = New System.Drawing.Point(1, 96)
        Me.RBkp83.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp83.Name = "RBkp83"
        Me.RBkp83.Size = New System.Drawing.Size(19, 16)
        Me.RBkp83.TabIndex = 483
        Me.RBkp83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp83, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ha (8:ya)")
        Me.RBkp83.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel269
        '
        Me.TableLayoutPanel269.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel269.ColumnCount = 2
        Me.TableLayoutPanel269.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel269.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel269.Controls.Add(Me.LBkt7, 0, 0)
        Me.TableLayoutPanel269.Controls.Add(Me.RBkp70, 0, 4)
        Me.TableLayoutPanel269.Controls.Add(Me.RBkp72, 0, 6)
        Me.TableLayoutPanel269.Controls.Add(Me.RBkp71, 0, 5)
        Me.TableLayoutPanel269.Controls.Add(Me.TableLayoutPanel298, 1, 2)
        Me.TableLayoutPanel269.Controls.Add(Me.TableLayoutPanel288, 0, 2)
        Me.TableLayoutPanel269.Controls.Add(Me.RBkp73, 0, 7)
        Me.TableLayoutPanel269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel269.Location = New System.Drawing.Point(126, 0)
        Me.TableLayoutPanel269.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel269.Name = "TableLayoutPanel269"
        Me.TableLayoutPanel269.RowCount = 8
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel269.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel269.Size = New System.Drawing.Size(21, 113)
        Me.TableLayoutPanel269.TabIndex = 490
        '
        'LBkt7
        '
        Me.LBkt7.AutoSize = True
        Me.LBkt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel269.SetColumnSpan(Me.LBkt7, 2)
        Me.LBkt7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt7.Location = New System.Drawing.Point(1, 1)
        Me.LBkt7.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt7.Name = "LBkt7"
        Me.LBkt7.Size = New System.Drawing.Size(19, 20)
        Me.LBkt7.TabIndex = 485
        Me.LBkt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt7, "[7]の表現字形")
        '
        'RBkp70
        '
        Me.RBkp70.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkp70.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp70.Checked = True
        Me.TableLayoutPanel269.SetColumnSpan(Me.RBkp70, 2)
        Me.RBkp70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp70.Location = New System.Drawing.Point(1, 45)
        Me.RBkp70.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp70.Name = "RBkp70"
        Me.RBkp70.Size = New System.Drawing.Size(19, 16)
        Me.RBkp70.TabIndex = 481
        Me.RBkp70.TabStop = True
        Me.RBkp70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp70, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cha (7:ka)")
        Me.RBkp70.UseVisualStyleBackColor = False
        '
        'RBkp72
        '
        Me.RBkp72.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp72.BackColor = System.Drawing.Color.White
        Me.RBkp72.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel269.SetColumnSpan(Me.RBkp72, 2)
        Me.RBkp72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp72.FlatAppearance.BorderSize = 0
        Me.RBkp72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp72.Location = New System.Drawing.Point(1, 79)
        Me.RBkp72.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp72.Name = "RBkp72"
        Me.RBkp72.Size = New System.Drawing.Size(19, 16)
        Me.RBkp72.TabIndex = 482
        Me.RBkp72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp72, "子音字 Consonants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - (7:pa)")
    End Sub
End Class
