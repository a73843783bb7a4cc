Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        '
        'CBmk2
        '
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBmk2, 3)
        Me.CBmk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBmk2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CBmk2.Location = New System.Drawing.Point(52, 967)
        Me.CBmk2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBmk2.Name = "CBmk2"
        Me.CBmk2.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBmk2.Size = New System.Drawing.Size(172, 20)
        Me.CBmk2.TabIndex = 425
        Me.CBmk2.Text = "マッピング　（３桁入力）・１"
        Me.ToolTip2.SetToolTip(Me.CBmk2, "three-digits mapping (pt.1)")
        Me.CBmk2.UseVisualStyleBackColor = False
        '
        'BAnN2
        '
        Me.BAnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.BAnN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAnN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAnN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BAnN2.Location = New System.Drawing.Point(625, 1030)
        Me.BAnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.BAnN2.Name = "BAnN2"
        Me.BAnN2.Size = New System.Drawing.Size(46, 20)
        Me.BAnN2.TabIndex = 424
        Me.BAnN2.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAnN2, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAnN2.UseVisualStyleBackColor = False
        '
        'CAnN2
        '
        Me.CAnN2.AutoSize = True
        Me.CAnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CAnN2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAnN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAnN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CAnN2.Location = New System.Drawing.Point(574, 1030)
        Me.CAnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.CAnN2.Name = "CAnN2"
        Me.CAnN2.Size = New System.Drawing.Size(50, 20)
        Me.CAnN2.TabIndex = 423
        Me.CAnN2.UseVisualStyleBackColor = False
        '
        'RBnN2
        '
        Me.RBnN2.AutoSize = True
        Me.RBnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.RBnN2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBnN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBnN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBnN2.Location = New System.Drawing.Point(1, 1030)
        Me.RBnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBnN2.Name = "RBnN2"
        Me.RBnN2.Size = New System.Drawing.Size(50, 20)
        Me.RBnN2.TabIndex = 41
        Me.RBnN2.TabStop = True
        Me.RBnN2.UseVisualStyleBackColor = False
        '
        'BTNbodh3
        '
        Me.BTNbodh3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BTNbodh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNbodh3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNbodh3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNbodh3.Location = New System.Drawing.Point(523, 1156)
        Me.BTNbodh3.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNbodh3.Name = "BTNbodh3"
        Me.BTNbodh3.Size = New System.Drawing.Size(50, 20)
        Me.BTNbodh3.TabIndex = 421
        Me.BTNbodh3.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNbodh3, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNbodh3.UseVisualStyleBackColor = False
        '
        'BTNmrk
        '
        Me.BTNmrk.BackColor = System.Drawing.Color.DarkOrchid
        Me.BTNmrk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNmrk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNmrk.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNmrk.Location = New System.Drawing.Point(523, 925)
        Me.BTNmrk.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNmrk.Name = "BTNmrk"
        Me.TableLayoutPanel23.SetRowSpan(Me.BTNmrk, 2)
        Me.BTNmrk.Size = New System.Drawing.Size(50, 41)
        Me.BTNmrk.TabIndex = 420
        Me.BTNmrk.Text = "(説明)"
        Me.ToolTip2.SetToolTip(Me.BTNmrk, "ここには設定項目は特にありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックすると説明が表示されます。")
        Me.BTNmrk.UseVisualStyleBackColor = False
        '
        'BAnN1
        '
        Me.BAnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.BAnN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAnN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAnN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BAnN1.Location = New System.Drawing.Point(625, 1009)
        Me.BAnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.BAnN1.Name = "BAnN1"
        Me.BAnN1.Size = New System.Drawing.Size(46, 20)
        Me.BAnN1.TabIndex = 418
        Me.BAnN1.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAnN1, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAnN1.UseVisualStyleBackColor = False
        '
        'CAnN1
        '
        Me.CAnN1.AutoSize = True
        Me.CAnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CAnN1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAnN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAnN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CAnN1.Location = New System.Drawing.Point(574, 1009)
        Me.CAnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.CAnN1.Name = "CAnN1"
        Me.CAnN1.Size = New System.Drawing.Size(50, 20)
        Me.CAnN1.TabIndex = 417
        Me.CAnN1.UseVisualStyleBackColor = False
        '
        'CBmk1
        '
        Me.CBmk1.AutoSize = True
        Me.CBmk1.BackColor = System.Drawing.Color.MediumOrchid
        Me.CBmk1.Checked = True
        Me.CBmk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBmk1, 3)
        Me.CBmk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBmk1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CBmk1.Location = New System.Drawing.Point(52, 946)
        Me.CBmk1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBmk1.Name = "CBmk1"
        Me.CBmk1.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBmk1.Size = New System.Drawing.Size(172, 20)
        Me.CBmk1.TabIndex = 416
        Me.CBmk1.Text = "マッピング　（２桁入力）"
        Me.ToolTip2.SetToolTip(Me.CBmk1, "two-digits mapping")
        Me.CBmk1.UseVisualStyleBackColor = False
        '
        'RBnN1
        '
        Me.RBnN1.AutoSize = True
        Me.RBnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.RBnN1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBnN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBnN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBnN1.Location = New System.Drawing.Point(1, 1009)
        Me.RBnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBnN1.Name = "RBnN1"
        Me.RBnN1.Size = New System.Drawing.Size(50, 20)
        Me.RBnN1.TabIndex = 40
        Me.RBnN1.TabStop = True
        Me.RBnN1.UseVisualStyleBackColor = False
        '
        'BAmk3
        '
        Me.BAmk3.BackColor = System.Drawing.Color.MediumOrchid
        Me.BAmk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAmk3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAmk3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAmk3.Location = New System.Drawing.Point(625, 988)
        Me.BAmk3.Margin = New System.Windows.Forms.Padding(0)
        Me.BAmk3.Name = "BAmk3"
        Me.BAmk3.Size = New System.Drawing.Size(46, 20)
        Me.BAmk3.TabIndex = 414
        Me.BAmk3.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAmk3, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAmk3.UseVisualStyleBackColor = False
        '
        'CAmk3
        '
        Me.CAmk3.AutoSize = True
        Me.CAmk3.BackColor = System.Drawing.Color.MediumOrchid
        Me.CAmk3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAmk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAmk3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CAmk3.Location = New System.Drawing.Point(574, 988)
        Me.CAmk3.Margin = New System.Windows.Forms.Padding(0)
        Me.CAmk3.Name = "CAmk3"
        Me.CAmk3.Size = New System.Drawing.Size(50, 20)
        Me.CAmk3.TabIndex = 413
        Me.CAmk3.UseVisualStyleBackColor = False
        '
        'RBmk3
        '
        Me.RBmk3.AutoSize = True
        Me.RBmk3.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBmk3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBmk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmk3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBmk3.Location = New System.Drawing.Point(1, 988)
        Me.RBmk3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmk3.Name = "RBmk3"
        Me.RBmk3.Size = New System.Drawing.Size(50, 20)
        Me.RBmk3.TabIndex = 39
        Me.RBmk3.TabStop = True
        Me.RBmk3.UseVisualStyleBackColor = False
        '
        'BTNcpt
        '
        Me.BTNcpt.BackColor = System.Drawing.Color.Peru
        Me.BTNcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNcpt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNcpt.Location = New System.Drawing.Point(523, 295)
        Me.BTNcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNcpt.Name = "BTNcpt"
        Me.BTNcpt.Size = New System.Drawing.Size(50, 20)
        Me.BTNcpt.TabIndex = 411
        Me.BTNcpt.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNcpt, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNcpt.UseVisualStyleBackColor = False
        '
        'LBcpt
        '
        Me.LBcpt.BackColor = System.Drawing.Color.Wheat
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBcpt, 2)
        Me.LBcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBcpt.Font = New System.Drawing.Font("FreeSerif", 8.999999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBcpt.Location = New System.Drawing.Point(225, 295)
        Me.LBcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.LBcpt.Name = "LBcpt"
        Me.LBcpt.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBcpt.Size = New System.Drawing.Size(249, 20)
        Me.LBcpt.TabIndex = 410
        Me.LBcpt.Text = ""
        Me.LBcpt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBcpt
        '
        Me.CBcpt.AutoSize = True
        Me.CBcpt.BackColor = System.Drawing.Color.Wheat
        Me.CBcpt.Checked = True
        Me.CBcpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBcpt, 3)
        Me.CBcpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcpt.Location = New System.Drawing.Point(52, 295)
        Me.CBcpt.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcpt.Name = "CBcpt"
        Me.CBcpt.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBcpt.Size = New System.Drawing.Size(172, 20)
        Me.CBcpt.TabIndex = 409
        Me.CBcpt.Text = "コプト数字"
        Me.ToolTip2.SetToolTip(Me.CBcpt, "Coptic numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Coptic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Coptic-Greek substitution")
        Me.CBcpt.UseVisualStyleBackColor = False
        '
        'BAmk2
        '
        Me.BAmk2.BackColor = System.Drawing.Color.MediumOrchid
        Me.BAmk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAmk2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAmk2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAmk2.Location = New System.Drawing.Point(625, 967)
        Me.BAmk2.Margin = New System.Windows.Forms.Padding(0)
        Me.BAmk2.Name = "BAmk2"
        Me.BAmk2.Size = New System.Drawing.Size(46, 20)
        Me.BAmk2.TabIndex = 408
        Me.BAmk2.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAmk2, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAmk2.UseVisualStyleBackColor = False
        '
        'CAmk2
        '
        Me.CAmk2.AutoSize = True
        Me.CAmk2.BackColor = System.Drawing.Color.MediumOrchid
        Me.CAmk2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAmk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAmk2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CAmk2.Location = New System.Drawing.Point(574, 967)
        Me.CAmk2.Margin = New System.Windows.Forms.Padding(0)
        Me.CAmk2.Name = "CAmk2"
        Me.CAmk2.Size = New System.Drawing.Size(50, 20)
        Me.CAmk2.TabIndex = 407
        Me.CAmk2.UseVisualStyleBackColor = False
        '
        'RBmk2
        '
        Me.RBmk2.AutoSize = True
        Me.RBmk2.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBmk2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBmk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmk2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBmk2.Location = New System.Drawing.Point(1, 967)
        Me.RBmk2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmk2.Name = "RBmk2"
        Me.RBmk2.Size = New System.Drawing.Size(50, 20)
        Me.RBmk2.TabIndex = 38
        Me.RBmk2.TabStop = True
        Me.RBmk2.UseVisualStyleBackColor = False
        '
        'LBnN5
        '
        Me.LBnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBnN5, 4)
        Me.LBnN5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBnN5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBnN5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBnN5.Location = New System.Drawing.Point(143, 1093)
        Me.LBnN5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBnN5.Name = "LBnN5"
        Me.LBnN5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBnN5.Size = New System.Drawing.Size(331, 20)
        Me.LBnN5.TabIndex = 402
        Me.LBnN5.Text = "（２０進数）"
        Me.LBnN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBnN4
        '
        Me.LBnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBnN4, 4)
        Me.LBnN4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBnN4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBnN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBnN4.Location = New System.Drawing.Point(143, 1072)
        Me.LBnN4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBnN4.Name = "LBnN4"
        Me.LBnN4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBnN4.Size = New System.Drawing.Size(331, 20)
        Me.LBnN4.TabIndex = 401
        Me.LBnN4.Text = "（１６進数）"
        Me.LBnN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBnN3
        '
        Me.LBnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBnN3, 4)
        Me.LBnN3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBnN3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBnN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBnN3.Location = New System.Drawing.Point(143, 1051)
        Me.LBnN3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBnN3.Name = "LBnN3"
        Me.LBnN3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBnN3.Size = New System.Drawing.Size(331, 20)
        Me.LBnN3.TabIndex = 400
        Me.LBnN3.Text = "（１２進数）"
        Me.LBnN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBnN2
        '
        Me.LBnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBnN2, 4)
        Me.LBnN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBnN2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBnN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBnN2.Location = New System.Drawing.Point(143, 1030)
        Me.LBnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBnN2.Name = "LBnN2"
        Me.LBnN2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBnN2.Size = New System.Drawing.Size(331, 20)
        Me.LBnN2.TabIndex = 399
        Me.LBnN2.Text = "（８進数）"
        Me.LBnN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBnN5
        '
        Me.CBnN5.AutoSize = True
        Me.CBnN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CBnN5.Checked = True
        Me.CBnN5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBnN5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBnN5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBnN5.Location = New System.Drawing.Point(52, 1093)
        Me.CBnN5.Margin = New System.Windows.Forms.Padding(0)
        Me.CBnN5.Name = "CBnN5"
        Me.CBnN5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBnN5.Size = New System.Drawing.Size(90, 20)
        Me.CBnN5.TabIndex = 396
        Me.CBnN5.Text = "基数法・５"
        Me.CBnN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBnN5, "Radix-5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Positional systems by base)")
        Me.CBnN5.UseVisualStyleBackColor = False
        '
        'CBnN4
        '
        Me.CBnN4.AutoSize = True
        Me.CBnN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CBnN4.Checked = True
        Me.CBnN4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBnN4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBnN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBnN4.Location = New System.Drawing.Point(52, 1072)
        Me.CBnN4.Margin = New System.Windows.Forms.Padding(0)
        Me.CBnN4.Name = "CBnN4"
        Me.CBnN4.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBnN4.Size = New System.Drawing.Size(90, 20)
        Me.CBnN4.TabIndex = 391
        Me.CBnN4.Text = "基数法・４"
        Me.CBnN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBnN4, "Radix-4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Positional systems by base)")
        Me.CBnN4.UseVisualStyleBackColor = False
        '
        'CBnN3
        '
        Me.CBnN3.AutoSize = True
        Me.CBnN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CBnN3.Checked = True
        Me.CBnN3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBnN3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBnN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBnN3.Location = New System.Drawing.Point(52, 1051)
        Me.CBnN3.Margin = New System.Windows.Forms.Padding(0)
        Me.CBnN3.Name = "CBnN3"
        Me.CBnN3.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBnN3.Size = New System.Drawing.Size(90, 20)
        Me.CBnN3.TabIndex = 390
        Me.CBnN3.Text = "基数法・３"
        Me.CBnN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBnN3, "Radix-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Positional systems by base)")
        Me.CBnN3.UseVisualStyleBackColor = False
        '
        'CBnN2
        '
        Me.CBnN2.AutoSize = True
        Me.CBnN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CBnN2.Checked = True
        Me.CBnN2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBnN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBnN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBnN2.Location = New System.Drawing.Point(52, 1030)
        Me.CBnN2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBnN2.Name = "CBnN2"
        Me.CBnN2.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBnN2.Size = New System.Drawing.Size(90, 20)
        Me.CBnN2.TabIndex = 385
        Me.CBnN2.Text = "基数法・２"
        Me.CBnN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBnN2, "Radix-2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Positional systems by base)")
        Me.CBnN2.UseVisualStyleBackColor = False
        '
        'BTNrdx1
        '
        Me.BTNrdx1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.BTNrdx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNrdx1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNrdx1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNrdx1.Location = New System.Drawing.Point(523, 1009)
        Me.BTNrdx1.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNrdx1.Name = "BTNrdx1"
        Me.BTNrdx1.Size = New System.Drawing.Size(50, 20)
        Me.BTNrdx1.TabIndex = 381
        Me.BTNrdx1.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNrdx1, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNrdx1.UseVisualStyleBackColor = False
        '
        'CBnN1
        '
        Me.CBnN1.AutoSize = True
        Me.CBnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.CBnN1.Checked = True
        Me.CBnN1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBnN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBnN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBnN1.Location = New System.Drawing.Point(52, 1009)
        Me.CBnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBnN1.Name = "CBnN1"
        Me.CBnN1.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBnN1.Size = New System.Drawing.Size(90, 20)
        Me.CBnN1.TabIndex = 380
        Me.CBnN1.Text = "基数法・１"
        Me.CBnN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBnN1, "Radix-1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Positional systems by base)")
        Me.CBnN1.UseVisualStyleBackColor = False
        '
        'BTNbodh1
        '
        Me.BTNbodh1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BTNbodh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNbodh1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNbodh1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNbodh1.Location = New System.Drawing.Point(523, 1114)
        Me.BTNbodh1.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNbodh1.Name = "BTNbodh1"
        Me.BTNbodh1.Size = New System.Drawing.Size(50, 20)
        Me.BTNbodh1.TabIndex = 378
        Me.BTNbodh1.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNbodh1, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNbodh1.UseVisualStyleBackColor = False
        '
        'LBn100
        '
        Me.LBn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBn100, 4)
        Me.LBn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBn100.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LBn100.Location = New System.Drawing.Point(143, 1156)
        Me.LBn100.Margin = New System.Windows.Forms.Padding(0)
        Me.LBn100.Name = "LBn100"
        Me.LBn100.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBn100.Size = New System.Drawing.Size(331, 20)
        Me.LBn100.TabIndex = 366
        Me.LBn100.Tag = ""
        Me.LBn100.Text = "[92.84375]→ 92.84375"
        Me.LBn100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBn100
        '
        Me.CBn100.AutoSize = True
        Me.CBn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CBn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBn100.Location = New System.Drawing.Point(52, 1156)
        Me.CBn100.Margin = New System.Windows.Forms.Padding(0)
        Me.CBn100.Name = "CBn100"
        Me.CBn100.Padding = New System.Windows.Forms.Padding(15, 0, 7, 0)
        Me.CBn100.Size = New System.Drawing.Size(90, 20)
        Me.CBn100.TabIndex = 363
        Me.CBn100.Text = "１０進数"
        Me.CBn100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.CBn100, "Decimal number")
        Me.CBn100.UseVisualStyleBackColor = False
        '
        'BAmk1
        '
        Me.BAmk1.BackColor = System.Drawing.Color.MediumOrchid
        Me.BAmk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAmk1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAmk1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAmk1.Location = New System.Drawing.Point(625, 946)
        Me.BAmk1.Margin = New System.Windows.Forms.Padding(0)
        Me.BAmk1.Name = "BAmk1"
        Me.BAmk1.Size = New System.Drawing.Size(46, 20)
        Me.BAmk1.TabIndex = 336
        Me.BAmk1.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAmk1, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAmk1.UseVisualStyleBackColor = False
        '
        'BAmk0
        '
        Me.BAmk0.BackColor = System.Drawing.Color.MediumOrchid
        Me.BAmk0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAmk0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAmk0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAmk0.Location = New System.Drawing.Point(625, 925)
        Me.BAmk0.Margin = New System.Windows.Forms.Padding(0)
        Me.BAmk0.Name = "BAmk0"
        Me.BAmk0.Size = New System.Drawing.Size(46, 20)
        Me.BAmk0.TabIndex = 335
        Me.BAmk0.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAmk0, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAmk0.UseVisualStyleBackColor = False
        '
        'BAdra
        '
        Me.BAdra.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BAdra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAdra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAdra.Location = New System.Drawing.Point(625, 736)
        Me.BAdra.Margin = New System.Windows.Forms.Padding(0)
        Me.BAdra.Name = "BAdra"
        Me.BAdra.Size = New System.Drawing.Size(46, 20)
        Me.BAdra.TabIndex = 334
        Me.BAdra.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAdra, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAdra.UseVisualStyleBackColor = False
        '
        'CAmk1
        '
        Me.CAmk1.AutoSize = True
        Me.CAmk1.BackColor = System.Drawing.Color.MediumOrchid
        Me.CAmk1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAmk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAmk1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CAmk1.Location = New System.Drawing.Point(574, 946)
        Me.CAmk1.Margin = New System.Windows.Forms.Padding(0)
        Me.CAmk1.Name = "CAmk1"
        Me.CAmk1.Size = New System.Drawing.Size(50, 20)
        Me.CAmk1.TabIndex = 333
        Me.CAmk1.UseVisualStyleBackColor = False
        '
        'CAmk0
        '
        Me.CAmk0.AutoSize = True
        Me.CAmk0.BackColor = System.Drawing.Color.MediumOrchid
        Me.CAmk0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAmk0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAmk0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CAmk0.Location = New System.Drawing.Point(574, 925)
        Me.CAmk0.Margin = New System.Windows.Forms.Padding(0)
        Me.CAmk0.Name = "CAmk0"
        Me.CAmk0.Size = New System.Drawing.Size(50, 20)
        Me.CAmk0.TabIndex = 332
        Me.CAmk0.UseVisualStyleBackColor = False
        '
        'CAdra
        '
        Me.CAdra.AutoSize = True
        Me.CAdra.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CAdra.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAdra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAdra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CAdra.Location = New System.Drawing.Point(574, 736)
        Me.CAdra.Margin = New System.Windows.Forms.Padding(0)
        Me.CAdra.Name = "CAdra"
        Me.CAdra.Size = New System.Drawing.Size(50, 20)
        Me.CAdra.TabIndex = 331
        Me.CAdra.UseVisualStyleBackColor = False
        '
        'RBmk1
        '
        Me.RBmk1.AutoSize = True
        Me.RBmk1.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBmk1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBmk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmk1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBmk1.Location = New System.Drawing.Point(1, 946)
        Me.RBmk1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmk1.Name = "RBmk1"
        Me.RBmk1.Size = New System.Drawing.Size(50, 20)
        Me.RBmk1.TabIndex = 37
        Me.RBmk1.TabStop = True
        Me.RBmk1.UseVisualStyleBackColor = False
        '
        'RBmk0
        '
        Me.RBmk0.AutoSize = True
        Me.RBmk0.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBmk0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBmk0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmk0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBmk0.Location = New System.Drawing.Point(1, 925)
        Me.RBmk0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmk0.Name = "RBmk0"
        Me.RBmk0.Size = New System.Drawing.Size(50, 20)
        Me.RBmk0.TabIndex = 36
        Me.RBmk0.TabStop = True
        Me.RBmk0.UseVisualStyleBackColor = False
        '
        'RBdra
        '
        Me.RBdra.AutoSize = True
        Me.RBdra.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RBdra.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBdra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBdra.Location = New System.Drawing.Point(1, 736)
        Me.RBdra.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdra.Name = "RBdra"
        Me.RBdra.Size = New System.Drawing.Size(50, 20)
        Me.RBdra.TabIndex = 35
        Me.RBdra.TabStop = True
        Me.RBdra.UseVisualStyleBackColor = False
        '
        'BTNbodh2
        '
        Me.BTNbodh2.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.BTNbodh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNbodh2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNbodh2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNbodh2.Location = New System.Drawing.Point(523, 1135)
        Me.BTNbodh2.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNbodh2.Name = "BTNbodh2"
        Me.BTNbodh2.Size = New System.Drawing.Size(50, 20)
        Me.BTNbodh2.TabIndex = 327
        Me.BTNbodh2.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNbodh2, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNbodh2.UseVisualStyleBackColor = False
        '
        'BAary
        '
        Me.BAary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BAary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAary.Location = New System.Drawing.Point(625, 694)
        Me.BAary.Margin = New System.Windows.Forms.Padding(0)
        Me.BAary.Name = "BAary"
        Me.BAary.Size = New System.Drawing.Size(46, 20)
        Me.BAary.TabIndex = 321
        Me.BAary.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAary, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAary.UseVisualStyleBackColor = False
        '
        'CAary
        '
        Me.CAary.AutoSize = True
        Me.CAary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CAary.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CAary.Location = New System.Drawing.Point(574, 694)
        Me.CAary.Margin = New System.Windows.Forms.Padding(0)
        Me.CAary.Name = "CAary"
        Me.CAary.Size = New System.Drawing.Size(50, 20)
        Me.CAary.TabIndex = 320
        Me.CAary.UseVisualStyleBackColor = False
        '
        'RBary
        '
        Me.RBary.AutoSize = True
        Me.RBary.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBary.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBary.Location = New System.Drawing.Point(1, 694)
        Me.RBary.Margin = New System.Windows.Forms.Padding(0)
        Me.RBary.Name = "RBary"
        Me.RBary.Size = New System.Drawing.Size(50, 20)
        Me.RBary.TabIndex = 34
        Me.RBary.TabStop = True
        Me.RBary.UseVisualStyleBackColor = False
        '
        'BAmay
        '
        Me.BAmay.BackColor = System.Drawing.Color.GreenYellow
        Me.BAmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAmay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAmay.Location = New System.Drawing.Point(625, 841)
        Me.BAmay.Margin = New System.Windows.Forms.Padding(0)
        Me.BAmay.Name = "BAmay"
        Me.BAmay.Size = New System.Drawing.Size(46, 20)
        Me.BAmay.TabIndex = 315
        Me.BAmay.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAmay, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAmay.UseVisualStyleBackColor = False
        '
        'CAmay
        '
        Me.CAmay.AutoSize = True
        Me.CAmay.BackColor = System.Drawing.Color.GreenYellow
        Me.CAmay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAmay.Location = New System.Drawing.Point(574, 841)
        Me.CAmay.Margin = New System.Windows.Forms.Padding(0)
        Me.CAmay.Name = "CAmay"
        Me.CAmay.Size = New System.Drawing.Size(50, 20)
        Me.CAmay.TabIndex = 314
        Me.CAmay.UseVisualStyleBackColor = False
        '
        'LBcyr
        '
        Me.LBcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBcyr, 2)
        Me.LBcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBcyr.Font = New System.Drawing.Font("Code2000", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBcyr.Location = New System.Drawing.Point(225, 379)
        Me.LBcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.LBcyr.Name = "LBcyr"
        Me.LBcyr.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBcyr.Size = New System.Drawing.Size(249, 20)
        Me.LBcyr.TabIndex = 313
        Me.LBcyr.Text = "[1,987]→҂ацпз҃"
        Me.LBcyr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTNcyr
        '
        Me.BTNcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTNcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNcyr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNcyr.Location = New System.Drawing.Point(523, 379)
        Me.BTNcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNcyr.Name = "BTNcyr"
        Me.BTNcyr.Size = New System.Drawing.Size(50, 20)
        Me.BTNcyr.TabIndex = 312
        Me.BTNcyr.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNcyr, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNcyr.UseVisualStyleBackColor = False
        '
        'CBcyr
        '
        Me.CBcyr.AutoSize = True
        Me.CBcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CBcyr.Checked = True
        Me.CBcyr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBcyr, 3)
        Me.CBcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcyr.Location = New System.Drawing.Point(52, 379)
        Me.CBcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcyr.Name = "CBcyr"
        Me.CBcyr.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBcyr.Size = New System.Drawing.Size(172, 20)
        Me.CBcyr.TabIndex = 311
        Me.CBcyr.Text = "キリル数字"
        Me.ToolTip2.SetToolTip(Me.CBcyr, "Cyrillic numerals")
        Me.CBcyr.UseVisualStyleBackColor = False
        '
        'RBmay
        '
        Me.RBmay.AutoSize = True
        Me.RBmay.BackColor = System.Drawing.Color.GreenYellow
        Me.RBmay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay.Location = New System.Drawing.Point(1, 841)
        Me.RBmay.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay.Name = "RBmay"
        Me.RBmay.Size = New System.Drawing.Size(50, 20)
        Me.RBmay.TabIndex = 29
        Me.RBmay.TabStop = True
        Me.RBmay.UseVisualStyleBackColor = False
        '
        'BAbrh
        '
        Me.BAbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.BAbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAbrh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAbrh.Location = New System.Drawing.Point(625, 673)
        Me.BAbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.BAbrh.Name = "BAbrh"
        Me.BAbrh.Size = New System.Drawing.Size(46, 20)
        Me.BAbrh.TabIndex = 309
        Me.BAbrh.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAbrh, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAbrh.UseVisualStyleBackColor = False
        '
        'BArum
        '
        Me.BArum.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BArum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BArum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BArum.Location = New System.Drawing.Point(625, 568)
        Me.BArum.Margin = New System.Windows.Forms.Padding(0)
        Me.BArum.Name = "BArum"
        Me.BArum.Size = New System.Drawing.Size(46, 20)
        Me.BArum.TabIndex = 307
        Me.BArum.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BArum, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BArum.UseVisualStyleBackColor = False
        '
        'BAcun
        '
        Me.BAcun.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BAcun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAcun.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAcun.Location = New System.Drawing.Point(625, 589)
        Me.BAcun.Margin = New System.Windows.Forms.Padding(0)
        Me.BAcun.Name = "BAcun"
        Me.BAcun.Size = New System.Drawing.Size(46, 20)
        Me.BAcun.TabIndex = 305
        Me.BAcun.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAcun, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAcun.UseVisualStyleBackColor = False
        '
        'BAhie
        '
        Me.BAhie.BackColor = System.Drawing.Color.Gold
        Me.BAhie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAhie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAhie.Location = New System.Drawing.Point(625, 505)
        Me.BAhie.Margin = New System.Windows.Forms.Padding(0)
        Me.BAhie.Name = "BAhie"
        Me.BAhie.Size = New System.Drawing.Size(46, 20)
        Me.BAhie.TabIndex = 304
        Me.BAhie.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAhie, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAhie.UseVisualStyleBackColor = False
        '
        'BAbri
        '
        Me.BAbri.BackColor = System.Drawing.Color.RoyalBlue
        Me.BAbri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAbri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAbri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAbri.Location = New System.Drawing.Point(625, 484)
        Me.BAbri.Margin = New System.Windows.Forms.Padding(0)
        Me.BAbri.Name = "BAbri"
        Me.BAbri.Size = New System.Drawing.Size(46, 20)
        Me.BAbri.TabIndex = 303
        Me.BAbri.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAbri, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAbri.UseVisualStyleBackColor = False
        '
        'BAetr
        '
        Me.BAetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BAetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAetr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAetr.Location = New System.Drawing.Point(625, 862)
        Me.BAetr.Margin = New System.Windows.Forms.Padding(0)
        Me.BAetr.Name = "BAetr"
        Me.BAetr.Size = New System.Drawing.Size(46, 20)
        Me.BAetr.TabIndex = 302
        Me.BAetr.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAetr, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAetr.UseVisualStyleBackColor = False
        '
        'BAabj
        '
        Me.BAabj.BackColor = System.Drawing.Color.Khaki
        Me.BAabj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAabj.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAabj.Location = New System.Drawing.Point(625, 463)
        Me.BAabj.Margin = New System.Windows.Forms.Padding(0)
        Me.BAabj.Name = "BAabj"
        Me.BAabj.Size = New System.Drawing.Size(46, 20)
        Me.BAabj.TabIndex = 301
        Me.BAabj.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAabj, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAabj.UseVisualStyleBackColor = False
        '
        'BAegy
        '
        Me.BAegy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.BAegy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAegy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAegy.Location = New System.Drawing.Point(625, 526)
        Me.BAegy.Margin = New System.Windows.Forms.Padding(0)
        Me.BAegy.Name = "BAegy"
        Me.BAegy.Size = New System.Drawing.Size(46, 20)
        Me.BAegy.TabIndex = 300
        Me.BAegy.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAegy, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAegy.UseVisualStyleBackColor = False
        '
        'BAheb
        '
        Me.BAheb.BackColor = System.Drawing.Color.YellowGreen
        Me.BAheb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAheb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAheb.Location = New System.Drawing.Point(625, 442)
        Me.BAheb.Margin = New System.Windows.Forms.Padding(0)
        Me.BAheb.Name = "BAheb"
        Me.BAheb.Size = New System.Drawing.Size(46, 20)
        Me.BAheb.TabIndex = 299
        Me.BAheb.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAheb, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAheb.UseVisualStyleBackColor = False
        '
        'BAcyr
        '
        Me.BAcyr.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BAcyr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAcyr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAcyr.Location = New System.Drawing.Point(625, 379)
        Me.BAcyr.Margin = New System.Windows.Forms.Padding(0)
        Me.BAcyr.Name = "BAcyr"
        Me.BAcyr.Size = New System.Drawing.Size(46, 20)
        Me.BAcyr.TabIndex = 297
        Me.BAcyr.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAcyr, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAcyr.UseVisualStyleBackColor = False
        '
        'BAarm
        '
        Me.BAarm.BackColor = System.Drawing.Color.Gainsboro
        Me.BAarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAarm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAarm.Location = New System.Drawing.Point(625, 358)
        Me.BAarm.Margin = New System.Windows.Forms.Padding(0)
        Me.BAarm.Name = "BAarm"
        Me.BAarm.Size = New System.Drawing.Size(46, 20)
        Me.BAarm.TabIndex = 296
        Me.BAarm.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAarm, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
    End Sub
End Class
