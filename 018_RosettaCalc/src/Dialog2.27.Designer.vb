Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        'BTNgez
        Me.BTNgez.Location = New System.Drawing.Point(523, 421)
        Me.BTNgez.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNgez.Name = "BTNgez"
        Me.BTNgez.Size = New System.Drawing.Size(50, 20)
        Me.BTNgez.TabIndex = 247
        Me.BTNgez.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNgez, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNgez.UseVisualStyleBackColor = False
        'BFgez
        Me.BFgez.BackColor = System.Drawing.Color.Peru
        Me.BFgez.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFgez.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFgez.Location = New System.Drawing.Point(475, 421)
        Me.BFgez.Margin = New System.Windows.Forms.Padding(0)
        Me.BFgez.Name = "BFgez"
        Me.BFgez.Size = New System.Drawing.Size(47, 20)
        Me.BFgez.TabIndex = 469
        Me.BFgez.Text = "フォント"
        Me.BFgez.UseVisualStyleBackColor = False
        'LBgez
        Me.LBgez.BackColor = System.Drawing.Color.Peru
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgez, 2)
        Me.LBgez.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgez.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgez.Location = New System.Drawing.Point(225, 421)
        Me.LBgez.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgez.Name = "LBgez"
        Me.LBgez.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgez.Size = New System.Drawing.Size(249, 20)
        Me.LBgez.TabIndex = 245
        Me.LBgez.Text = "[1,987]→፲፱፻፹፯"
        Me.LBgez.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBgez
        Me.CBgez.AutoSize = True
        Me.CBgez.BackColor = System.Drawing.Color.Peru
        Me.CBgez.Checked = True
        Me.CBgez.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgez, 3)
        Me.CBgez.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgez.Location = New System.Drawing.Point(52, 421)
        Me.CBgez.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgez.Name = "CBgez"
        Me.CBgez.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgez.Size = New System.Drawing.Size(172, 20)
        Me.CBgez.TabIndex = 244
        Me.CBgez.Text = "ゲエズ数字（エチオピア）"
        Me.ToolTip2.SetToolTip(Me.CBgez, "Ge'ez numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Amharic, Ethiopic)")
        Me.CBgez.UseVisualStyleBackColor = False
        'RBgez
        Me.RBgez.AutoSize = True
        Me.RBgez.BackColor = System.Drawing.Color.Peru
        Me.RBgez.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgez.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgez.Location = New System.Drawing.Point(1, 421)
        Me.RBgez.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgez.Name = "RBgez"
        Me.RBgez.Size = New System.Drawing.Size(50, 20)
        Me.RBgez.TabIndex = 20
        Me.RBgez.TabStop = True
        Me.RBgez.UseVisualStyleBackColor = False
        'BAlev
        Me.BAlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BAlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAlev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAlev.Location = New System.Drawing.Point(625, 652)
        Me.BAlev.Margin = New System.Windows.Forms.Padding(0)
        Me.BAlev.Name = "BAlev"
        Me.BAlev.Size = New System.Drawing.Size(46, 20)
        Me.BAlev.TabIndex = 306
        Me.BAlev.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAlev, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAlev.UseVisualStyleBackColor = False
        'CAlev
        Me.CAlev.AutoSize = True
        Me.CAlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CAlev.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAlev.Location = New System.Drawing.Point(574, 652)
        Me.CAlev.Margin = New System.Windows.Forms.Padding(0)
        Me.CAlev.Name = "CAlev"
        Me.CAlev.Size = New System.Drawing.Size(50, 20)
        Me.CAlev.TabIndex = 265
        Me.CAlev.UseVisualStyleBackColor = False
        'BTNlev
        Me.BTNlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTNlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNlev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNlev.Location = New System.Drawing.Point(523, 652)
        Me.BTNlev.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNlev.Name = "BTNlev"
        Me.BTNlev.Size = New System.Drawing.Size(50, 20)
        Me.BTNlev.TabIndex = 555
        Me.BTNlev.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNlev, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNlev.UseVisualStyleBackColor = False
        'BFlev
        Me.BFlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BFlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFlev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFlev.Location = New System.Drawing.Point(475, 652)
        Me.BFlev.Margin = New System.Windows.Forms.Padding(0)
        Me.BFlev.Name = "BFlev"
        Me.BFlev.Size = New System.Drawing.Size(47, 20)
        Me.BFlev.TabIndex = 475
        Me.BFlev.Text = "フォント"
        Me.BFlev.UseVisualStyleBackColor = False
        'LBlev
        Me.LBlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBlev, 2)
        Me.LBlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBlev.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBlev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBlev.Location = New System.Drawing.Point(225, 652)
        Me.LBlev.Margin = New System.Windows.Forms.Padding(0)
        Me.LBlev.Name = "LBlev"
        Me.LBlev.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBlev.Size = New System.Drawing.Size(249, 20)
        Me.LBlev.TabIndex = 553
        Me.LBlev.Tag = "Levantine"
        Me.LBlev.Text = "[198]→𐤚𐤛𐤛𐤗𐤘𐤘𐤘𐤘𐤙𐤖"
        Me.LBlev.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBlev
        Me.CBlev.AutoSize = True
        Me.CBlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CBlev.Checked = True
        Me.CBlev.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBlev, 3)
        Me.CBlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBlev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBlev.Location = New System.Drawing.Point(52, 652)
        Me.CBlev.Margin = New System.Windows.Forms.Padding(0)
        Me.CBlev.Name = "CBlev"
        Me.CBlev.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBlev.Size = New System.Drawing.Size(172, 20)
        Me.CBlev.TabIndex = 551
        Me.CBlev.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.CBlev, resources.GetString("CBlev.ToolTip"))
        Me.CBlev.UseVisualStyleBackColor = False
        'RBlev
        Me.RBlev.AutoSize = True
        Me.RBlev.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlev.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBlev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlev.Location = New System.Drawing.Point(1, 652)
        Me.RBlev.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlev.Name = "RBlev"
        Me.RBlev.Size = New System.Drawing.Size(50, 20)
        Me.RBlev.TabIndex = 26
        Me.RBlev.TabStop = True
        Me.RBlev.UseVisualStyleBackColor = False
        'RBgla
        Me.RBgla.AutoSize = True
        Me.RBgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBgla.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBgla.Location = New System.Drawing.Point(1, 400)
        Me.RBgla.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgla.Name = "RBgla"
        Me.RBgla.Size = New System.Drawing.Size(50, 20)
        Me.RBgla.TabIndex = 599
        Me.RBgla.TabStop = True
        Me.RBgla.UseVisualStyleBackColor = False
        'CBgla
        Me.CBgla.AutoSize = True
        Me.CBgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CBgla.Checked = True
        Me.CBgla.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgla, 3)
        Me.CBgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CBgla.Location = New System.Drawing.Point(52, 400)
        Me.CBgla.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgla.Name = "CBgla"
        Me.CBgla.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgla.Size = New System.Drawing.Size(172, 20)
        Me.CBgla.TabIndex = 600
        Me.CBgla.Text = "グラゴル数字"
        Me.ToolTip2.SetToolTip(Me.CBgla, "Glagolitic numerals")
        Me.CBgla.UseVisualStyleBackColor = False
        'BAgla
        Me.BAgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BAgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAgla.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BAgla.Location = New System.Drawing.Point(625, 400)
        Me.BAgla.Margin = New System.Windows.Forms.Padding(0)
        Me.BAgla.Name = "BAgla"
        Me.BAgla.Size = New System.Drawing.Size(46, 20)
        Me.BAgla.TabIndex = 605
        Me.BAgla.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAgla, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAgla.UseVisualStyleBackColor = False
        'LBgla
        Me.LBgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgla, 2)
        Me.LBgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgla.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBgla.Location = New System.Drawing.Point(225, 400)
        Me.LBgla.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgla.Name = "LBgla"
        Me.LBgla.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgla.Size = New System.Drawing.Size(249, 20)
        Me.LBgla.TabIndex = 601
        Me.LBgla.Tag = ""
        Me.LBgla.Text = ""
        Me.LBgla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CAgla
        Me.CAgla.AutoSize = True
        Me.CAgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CAgla.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CAgla.Location = New System.Drawing.Point(574, 400)
        Me.CAgla.Margin = New System.Windows.Forms.Padding(0)
        Me.CAgla.Name = "CAgla"
        Me.CAgla.Size = New System.Drawing.Size(50, 20)
        Me.CAgla.TabIndex = 604
        Me.CAgla.UseVisualStyleBackColor = False
        'BFgla
        Me.BFgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BFgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFgla.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BFgla.Location = New System.Drawing.Point(475, 400)
        Me.BFgla.Margin = New System.Windows.Forms.Padding(0)
        Me.BFgla.Name = "BFgla"
        Me.BFgla.Size = New System.Drawing.Size(47, 20)
        Me.BFgla.TabIndex = 602
        Me.BFgla.Text = "フォント"
        Me.BFgla.UseVisualStyleBackColor = False
        'BTNgla
        Me.BTNgla.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BTNgla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNgla.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNgla.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTNgla.Location = New System.Drawing.Point(523, 400)
        Me.BTNgla.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNgla.Name = "BTNgla"
        Me.BTNgla.Size = New System.Drawing.Size(50, 20)
        Me.BTNgla.TabIndex = 603
        Me.BTNgla.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNgla, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNgla.UseVisualStyleBackColor = False
        'BAoab
        Me.BAoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BAoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAoab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAoab.Location = New System.Drawing.Point(625, 631)
        Me.BAoab.Margin = New System.Windows.Forms.Padding(0)
        Me.BAoab.Name = "BAoab"
        Me.BAoab.Size = New System.Drawing.Size(46, 20)
        Me.BAoab.TabIndex = 598
        Me.BAoab.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAoab, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAoab.UseVisualStyleBackColor = False
        'CAoab
        Me.CAoab.AutoSize = True
        Me.CAoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.CAoab.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAoab.Location = New System.Drawing.Point(574, 631)
        Me.CAoab.Margin = New System.Windows.Forms.Padding(0)
        Me.CAoab.Name = "CAoab"
        Me.CAoab.Size = New System.Drawing.Size(50, 20)
        Me.CAoab.TabIndex = 597
        Me.CAoab.UseVisualStyleBackColor = False
        'BTNoab
        Me.BTNoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.BTNoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNoab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNoab.Location = New System.Drawing.Point(523, 631)
        Me.BTNoab.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNoab.Name = "BTNoab"
        Me.BTNoab.Size = New System.Drawing.Size(50, 20)
        Me.BTNoab.TabIndex = 596
        Me.BTNoab.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNoab, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNoab.UseVisualStyleBackColor = False
        'BFoab
        Me.BFoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BFoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFoab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFoab.Location = New System.Drawing.Point(475, 631)
        Me.BFoab.Margin = New System.Windows.Forms.Padding(0)
        Me.BFoab.Name = "BFoab"
        Me.BFoab.Size = New System.Drawing.Size(47, 20)
        Me.BFoab.TabIndex = 595
        Me.BFoab.Text = "フォント"
        Me.BFoab.UseVisualStyleBackColor = False
        'LBoab
        Me.LBoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBoab, 2)
        Me.LBoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBoab.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBoab.Location = New System.Drawing.Point(225, 631)
        Me.LBoab.Margin = New System.Windows.Forms.Padding(0)
        Me.LBoab.Name = "LBoab"
        Me.LBoab.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBoab.Size = New System.Drawing.Size(249, 20)
        Me.LBoab.TabIndex = 594
        Me.LBoab.Tag = "OldArabians"
        Me.LBoab.Text = ""
        Me.LBoab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBoab
        Me.CBoab.AutoSize = True
        Me.CBoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.CBoab.Checked = True
        Me.CBoab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBoab, 3)
        Me.CBoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBoab.Location = New System.Drawing.Point(52, 631)
        Me.CBoab.Margin = New System.Windows.Forms.Padding(0)
        Me.CBoab.Name = "CBoab"
        Me.CBoab.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBoab.Size = New System.Drawing.Size(172, 20)
        Me.CBoab.TabIndex = 593
        Me.CBoab.Text = "古代アラビア系数字"
        Me.ToolTip2.SetToolTip(Me.CBoab, "Old Arabians : numerals of Old Arabian styles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Old South Arabian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Old North Arabian")
        Me.CBoab.UseVisualStyleBackColor = False
        'RBoab
        Me.RBoab.AutoSize = True
        Me.RBoab.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RBoab.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBoab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBoab.Location = New System.Drawing.Point(1, 631)
        Me.RBoab.Margin = New System.Windows.Forms.Padding(0)
        Me.RBoab.Name = "RBoab"
        Me.RBoab.Size = New System.Drawing.Size(50, 20)
        Me.RBoab.TabIndex = 592
        Me.RBoab.TabStop = True
        Me.RBoab.UseVisualStyleBackColor = False
        'BAopc
        Me.BAopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.BAopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAopc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAopc.Location = New System.Drawing.Point(625, 610)
        Me.BAopc.Margin = New System.Windows.Forms.Padding(0)
        Me.BAopc.Name = "BAopc"
        Me.BAopc.Size = New System.Drawing.Size(46, 20)
        Me.BAopc.TabIndex = 584
        Me.BAopc.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAopc, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAopc.UseVisualStyleBackColor = False
        'CAopc
        Me.CAopc.AutoSize = True
        Me.CAopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.CAopc.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAopc.Location = New System.Drawing.Point(574, 610)
        Me.CAopc.Margin = New System.Windows.Forms.Padding(0)
        Me.CAopc.Name = "CAopc"
        Me.CAopc.Size = New System.Drawing.Size(50, 20)
        Me.CAopc.TabIndex = 583
        Me.CAopc.UseVisualStyleBackColor = False
        'BTNopc
        Me.BTNopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.BTNopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNopc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNopc.Location = New System.Drawing.Point(523, 610)
        Me.BTNopc.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNopc.Name = "BTNopc"
        Me.BTNopc.Size = New System.Drawing.Size(50, 20)
        Me.BTNopc.TabIndex = 582
        Me.BTNopc.Text = "(設定)"
        Me.ToolTip2.SetToolTip(Me.BTNopc, "クリックすると、この項目の設定ページに飛びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この項目には、設定すべき内容は特にありません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BTNopc.UseVisualStyleBackColor = False
        'BFopc
        Me.BFopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.BFopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFopc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFopc.Location = New System.Drawing.Point(475, 610)
        Me.BFopc.Margin = New System.Windows.Forms.Padding(0)
        Me.BFopc.Name = "BFopc"
        Me.BFopc.Size = New System.Drawing.Size(47, 20)
        Me.BFopc.TabIndex = 581
        Me.BFopc.Text = "フォント"
        Me.BFopc.UseVisualStyleBackColor = False
        'LBopc
        Me.LBopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBopc, 2)
        Me.LBopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBopc.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBopc.Location = New System.Drawing.Point(225, 610)
        Me.LBopc.Margin = New System.Windows.Forms.Padding(0)
        Me.LBopc.Name = "LBopc"
        Me.LBopc.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBopc.Size = New System.Drawing.Size(249, 20)
        Me.LBopc.TabIndex = 580
        Me.LBopc.Tag = "OldPercian"
        Me.LBopc.Text = "[1,987]→𐏓𐏒𐏒𐏒𐏒𐏑𐏕𐏔𐏔𐏔𐏔𐏒𐏒𐏒𐏑"
        Me.LBopc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBopc
        Me.CBopc.AutoSize = True
        Me.CBopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.CBopc.Checked = True
        Me.CBopc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBopc, 3)
        Me.CBopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBopc.Location = New System.Drawing.Point(52, 610)
        Me.CBopc.Margin = New System.Windows.Forms.Padding(0)
        Me.CBopc.Name = "CBopc"
        Me.CBopc.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBopc.Size = New System.Drawing.Size(172, 20)
        Me.CBopc.TabIndex = 579
        Me.CBopc.Text = "古代ペルシア数字"
        Me.ToolTip2.SetToolTip(Me.CBopc, "Old Percian numerals")
        Me.CBopc.UseVisualStyleBackColor = False
        'RBopc
        Me.RBopc.AutoSize = True
        Me.RBopc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RBopc.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBopc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBopc.Location = New System.Drawing.Point(1, 610)
        Me.RBopc.Margin = New System.Windows.Forms.Padding(0)
        Me.RBopc.Name = "RBopc"
        Me.RBopc.Size = New System.Drawing.Size(50, 20)
        Me.RBopc.TabIndex = 578
        Me.RBopc.TabStop = True
        Me.RBopc.UseVisualStyleBackColor = False
        'BTNbrh
        Me.BTNbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTNbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNbrh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNbrh.Location = New System.Drawing.Point(523, 673)
        Me.BTNbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNbrh.Name = "BTNbrh"
        Me.BTNbrh.Size = New System.Drawing.Size(50, 20)
        Me.BTNbrh.TabIndex = 562
        Me.BTNbrh.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNbrh, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNbrh.UseVisualStyleBackColor = False
        'LBbrh
        Me.LBbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBbrh, 2)
        Me.LBbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBbrh.Font = New System.Drawing.Font("Noto Sans Brahmi", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBbrh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBbrh.Location = New System.Drawing.Point(225, 673)
        Me.LBbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.LBbrh.Name = "LBbrh"
        Me.LBbrh.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBbrh.Size = New System.Drawing.Size(249, 20)
        Me.LBbrh.TabIndex = 560
        Me.LBbrh.Tag = "Brahmi"
        Me.LBbrh.Text = "[1,987]→𑁥𑁤𑁚𑁢𑁘"
        Me.LBbrh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBbrh
        Me.CBbrh.AutoSize = True
        Me.CBbrh.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.CBbrh.Checked = True
        Me.CBbrh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBbrh, 3)
        Me.CBbrh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBbrh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBbrh.Location = New System.Drawing.Point(52, 673)
        Me.CBbrh.Margin = New System.Windows.Forms.Padding(0)
        Me.CBbrh.Name = "CBbrh"
        Me.CBbrh.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBbrh.Size = New System.Drawing.Size(172, 20)
        Me.CBbrh.TabIndex = 558
        Me.CBbrh.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.CBbrh, "Brahmis : numerals of Brahmi styles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Brahmi Numbers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Brahmi Digits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sinhala Illakkam (Numbers)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Sinhala Lith Illakkam (Digits)")
        Me.CBbrh.UseVisualStyleBackColor = False
        'BTNetr
        Me.BTNetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTNetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNetr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNetr.Location = New System.Drawing.Point(523, 862)
        Me.BTNetr.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNetr.Name = "BTNetr"
        Me.BTNetr.Size = New System.Drawing.Size(50, 20)
        Me.BTNetr.TabIndex = 556
        Me.BTNetr.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNetr, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNetr.UseVisualStyleBackColor = False
        'LBetr
        Me.LBetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBetr, 2)
        Me.LBetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBetr.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBetr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBetr.Location = New System.Drawing.Point(225, 862)
        Me.LBetr.Margin = New System.Windows.Forms.Padding(0)
        Me.LBetr.Name = "LBetr"
        Me.LBetr.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBetr.Size = New System.Drawing.Size(249, 20)
        Me.LBetr.TabIndex = 554
        Me.LBetr.Tag = "Etruscan"
        Me.LBetr.Text = ""
        Me.LBetr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBetr
        Me.CBetr.AutoSize = True
        Me.CBetr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CBetr.Checked = True
        Me.CBetr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBetr, 3)
        Me.CBetr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBetr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBetr.Location = New System.Drawing.Point(52, 862)
        Me.CBetr.Margin = New System.Windows.Forms.Padding(0)
        Me.CBetr.Name = "CBetr"
        Me.CBetr.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBetr.Size = New System.Drawing.Size(172, 20)
        Me.CBetr.TabIndex = 552
        Me.CBetr.Text = "エトルリア系数字"
        Me.ToolTip2.SetToolTip(Me.CBetr, "Etruscans : numerals of Etruscan styles" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Etruscan (Old Itarian)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Rovás (Magyar, Old Hungarian)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Chuvash")
        Me.CBetr.UseVisualStyleBackColor = False
        'LBcpE
        Me.LBcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBcpE, 2)
        Me.LBcpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBcpE.Font = New System.Drawing.Font("Aegyptus", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBcpE.Location = New System.Drawing.Point(225, 547)
        Me.LBcpE.Margin = New System.Windows.Forms.Padding(0)
        Me.LBcpE.Name = "LBcpE"
        Me.LBcpE.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBcpE.Size = New System.Drawing.Size(249, 20)
        Me.LBcpE.TabIndex = 546
        Me.LBcpE.Text = "[1,987]→𐋡𐋠𐋻𐋱𐋧"
        Me.LBcpE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBcpE
        Me.CBcpE.AutoSize = True
        Me.CBcpE.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.CBcpE.Checked = True
        Me.CBcpE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBcpE, 3)
        Me.CBcpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcpE.Location = New System.Drawing.Point(52, 547)
        Me.CBcpE.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcpE.Name = "CBcpE"
        Me.CBcpE.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBcpE.Size = New System.Drawing.Size(172, 20)
        Me.CBcpE.TabIndex = 545
        Me.CBcpE.Text = "コプト・エパクト数字"
        Me.ToolTip2.SetToolTip(Me.CBcpE, "Coptic Epact numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (Epakt)")
        Me.CBcpE.UseVisualStyleBackColor = False
        'LBmay
        Me.LBmay.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBmay, 2)
        Me.LBmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBmay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBmay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBmay.Location = New System.Drawing.Point(225, 841)
        Me.LBmay.Margin = New System.Windows.Forms.Padding(0)
        Me.LBmay.Name = "LBmay"
        Me.LBmay.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBmay.Size = New System.Drawing.Size(249, 20)
        Me.LBmay.TabIndex = 528
        Me.LBmay.Tag = "Nishiki-teki"
        Me.LBmay.Text = "[1,987]→" & Global.Microsoft.VisualBasic.ChrW(&HDB9A) & Global.Microsoft.VisualBasic.ChrW(&HDC25) & " " & Global.Microsoft.VisualBasic.ChrW(&HDB9A) & Global.Microsoft.VisualBasic.ChrW(&HDC34) & " " & Global.Microsoft.VisualBasic.ChrW(&HDB9A) & Global.Microsoft.VisualBasic.ChrW(&HDC28) & " "
        Me.LBmay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBmay
        Me.CBmay.AutoSize = True
        Me.CBmay.BackColor = System.Drawing.Color.GreenYellow
        Me.CBmay.Checked = True
        Me.CBmay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBmay, 3)
        Me.CBmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBmay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBmay.Location = New System.Drawing.Point(52, 841)
        Me.CBmay.Margin = New System.Windows.Forms.Padding(0)
        Me.CBmay.Name = "CBmay"
        Me.CBmay.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBmay.Size = New System.Drawing.Size(172, 20)
        Me.CBmay.TabIndex = 525
        Me.CBmay.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.CBmay, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• HV (Horizontal-Vertical) (x3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• VH (Vertical-Horizontal) (x2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Hieroglyph (x2)")
        Me.CBmay.UseVisualStyleBackColor = False
        'BTNmay
        Me.BTNmay.BackColor = System.Drawing.Color.YellowGreen
        Me.BTNmay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNmay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNmay.Location = New System.Drawing.Point(523, 841)
        Me.BTNmay.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNmay.Name = "BTNmay"
        Me.BTNmay.Size = New System.Drawing.Size(50, 20)
        Me.BTNmay.TabIndex = 524
        Me.BTNmay.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNmay, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNmay.UseVisualStyleBackColor = False
        'BTN3WP1
        Me.BTN3WP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.BTN3WP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN3WP1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTN3WP1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTN3WP1.Location = New System.Drawing.Point(523, 967)
        Me.BTN3WP1.Margin = New System.Windows.Forms.Padding(0)
        Me.BTN3WP1.Name = "BTN3WP1"
        Me.TableLayoutPanel23.SetRowSpan(Me.BTN3WP1, 2)
        Me.BTN3WP1.Size = New System.Drawing.Size(50, 41)
        Me.BTN3WP1.TabIndex = 523
        Me.BTN3WP1.Text = "３桁" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "〔設定〕"
        Me.ToolTip2.SetToolTip(Me.BTN3WP1, "ここをクリックすると「マッピング（３桁入力）」の設定画面が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各項目を、入力番号の区画ごとに編集します。")
        Me.BTN3WP1.UseVisualStyleBackColor = False
        'BTNgth
        Me.BTNgth.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BTNgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTNgth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTNgth.Location = New System.Drawing.Point(523, 316)
        Me.BTNgth.Margin = New System.Windows.Forms.Padding(0)
        Me.BTNgth.Name = "BTNgth"
        Me.BTNgth.Size = New System.Drawing.Size(50, 20)
        Me.BTNgth.TabIndex = 522
        Me.BTNgth.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BTNgth, "クリックすると、この項目の設定ページに飛びます。")
        Me.BTNgth.UseVisualStyleBackColor = False
        'LBgth
        Me.LBgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBgth, 2)
        Me.LBgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBgth.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBgth.Location = New System.Drawing.Point(225, 316)
        Me.LBgth.Margin = New System.Windows.Forms.Padding(0)
        Me.LBgth.Name = "LBgth"
        Me.LBgth.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBgth.Size = New System.Drawing.Size(249, 20)
        Me.LBgth.TabIndex = 521
        Me.LBgth.Text = "[198]→•𐍂𐍁𐌷•"
        Me.LBgth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'BAn160
        Me.BAn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BAn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAn160.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAn160.Location = New System.Drawing.Point(625, 1177)
        Me.BAn160.Margin = New System.Windows.Forms.Padding(0)
        Me.BAn160.Name = "BAn160"
        Me.BAn160.Size = New System.Drawing.Size(46, 20)
        Me.BAn160.TabIndex = 519
        Me.BAn160.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAn160, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAn160.UseVisualStyleBackColor = False
        'BAn100
        Me.BAn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BAn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAn100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAn100.Location = New System.Drawing.Point(625, 1156)
        Me.BAn100.Margin = New System.Windows.Forms.Padding(0)
        Me.BAn100.Name = "BAn100"
        Me.BAn100.Size = New System.Drawing.Size(46, 20)
        Me.BAn100.TabIndex = 518
        Me.BAn100.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAn100, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAn100.UseVisualStyleBackColor = False
        'BAn080
        Me.BAn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BAn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BAn080.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BAn080.Location = New System.Drawing.Point(625, 1135)
        Me.BAn080.Margin = New System.Windows.Forms.Padding(0)
        Me.BAn080.Name = "BAn080"
        Me.BAn080.Size = New System.Drawing.Size(46, 20)
        Me.BAn080.TabIndex = 517
        Me.BAn080.Text = "設定"
        Me.ToolTip2.SetToolTip(Me.BAn080, "クリックすると、この項目に対する追加文字列の設定ページに飛びます。")
        Me.BAn080.UseVisualStyleBackColor = False
        'CAn160
        Me.CAn160.AutoSize = True
        Me.CAn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CAn160.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAn160.Location = New System.Drawing.Point(574, 1177)
        Me.CAn160.Margin = New System.Windows.Forms.Padding(0)
        Me.CAn160.Name = "CAn160"
        Me.CAn160.Size = New System.Drawing.Size(50, 20)
        Me.CAn160.TabIndex = 515
        Me.CAn160.UseVisualStyleBackColor = False
        'CAn100
        Me.CAn100.AutoSize = True
        Me.CAn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CAn100.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAn100.Location = New System.Drawing.Point(574, 1156)
        Me.CAn100.Margin = New System.Windows.Forms.Padding(0)
        Me.CAn100.Name = "CAn100"
        Me.CAn100.Size = New System.Drawing.Size(50, 20)
        Me.CAn100.TabIndex = 514
        Me.CAn100.UseVisualStyleBackColor = False
        'CAn080
        Me.CAn080.AutoSize = True
        Me.CAn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CAn080.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CAn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CAn080.Location = New System.Drawing.Point(574, 1135)
        Me.CAn080.Margin = New System.Windows.Forms.Padding(0)
        Me.CAn080.Name = "CAn080"
        Me.CAn080.Size = New System.Drawing.Size(50, 20)
        Me.CAn080.TabIndex = 513
        Me.CAn080.UseVisualStyleBackColor = False
        'BFn160
        Me.BFn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BFn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFn160.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFn160.Location = New System.Drawing.Point(475, 1177)
        Me.BFn160.Margin = New System.Windows.Forms.Padding(0)
        Me.BFn160.Name = "BFn160"
        Me.BFn160.Size = New System.Drawing.Size(47, 20)
        Me.BFn160.TabIndex = 511
        Me.BFn160.Text = "フォント"
        Me.BFn160.UseVisualStyleBackColor = False
        'BFn100
        Me.BFn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BFn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFn100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFn100.Location = New System.Drawing.Point(475, 1156)
        Me.BFn100.Margin = New System.Windows.Forms.Padding(0)
        Me.BFn100.Name = "BFn100"
        Me.BFn100.Size = New System.Drawing.Size(47, 20)
        Me.BFn100.TabIndex = 510
        Me.BFn100.Text = "フォント"
        Me.BFn100.UseVisualStyleBackColor = False
        'BFn080
        Me.BFn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BFn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFn080.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BFn080.Location = New System.Drawing.Point(475, 1135)
        Me.BFn080.Margin = New System.Windows.Forms.Padding(0)
        Me.BFn080.Name = "BFn080"
        Me.BFn080.Size = New System.Drawing.Size(47, 20)
        Me.BFn080.TabIndex = 509
        Me.BFn080.Text = "フォント"
        Me.BFn080.UseVisualStyleBackColor = False
        'RBn160
        Me.RBn160.AutoSize = True
        Me.RBn160.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.RBn160.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBn160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBn160.Location = New System.Drawing.Point(1, 1177)
        Me.RBn160.Margin = New System.Windows.Forms.Padding(0)
        Me.RBn160.Name = "RBn160"
        Me.RBn160.Size = New System.Drawing.Size(50, 20)
        Me.RBn160.TabIndex = 507
        Me.RBn160.TabStop = True
        Me.RBn160.UseVisualStyleBackColor = False
        'RBn100
        Me.RBn100.AutoSize = True
        Me.RBn100.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.RBn100.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBn100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBn100.Location = New System.Drawing.Point(1, 1156)
        Me.RBn100.Margin = New System.Windows.Forms.Padding(0)
        Me.RBn100.Name = "RBn100"
        Me.RBn100.Size = New System.Drawing.Size(50, 20)
        Me.RBn100.TabIndex = 506
        Me.RBn100.TabStop = True
        Me.RBn100.UseVisualStyleBackColor = False
        'RBn080
        Me.RBn080.AutoSize = True
        Me.RBn080.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.RBn080.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBn080.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBn080.Location = New System.Drawing.Point(1, 1135)
        Me.RBn080.Margin = New System.Windows.Forms.Padding(0)
        Me.RBn080.Name = "RBn080"
        Me.RBn080.Size = New System.Drawing.Size(50, 20)
        Me.RBn080.TabIndex = 505
        Me.RBn080.TabStop = True
        Me.RBn080.UseVisualStyleBackColor = False
        'LBnN1
        Me.LBnN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanel23.SetColumnSpan(Me.LBnN1, 4)
        Me.LBnN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBnN1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBnN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBnN1.Location = New System.Drawing.Point(143, 1009)
        Me.LBnN1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBnN1.Name = "LBnN1"
        Me.LBnN1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LBnN1.Size = New System.Drawing.Size(331, 20)
        Me.LBnN1.TabIndex = 398
        Me.LBnN1.Text = "（２進数）"
        Me.LBnN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CBgth
        Me.CBgth.AutoSize = True
        Me.CBgth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CBgth.Checked = True
        Me.CBgth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBgth, 3)
        Me.CBgth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBgth.Location = New System.Drawing.Point(52, 316)
        Me.CBgth.Margin = New System.Windows.Forms.Padding(0)
        Me.CBgth.Name = "CBgth"
        Me.CBgth.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.CBgth.Size = New System.Drawing.Size(172, 20)
        Me.CBgth.TabIndex = 503
        Me.CBgth.Text = "ゴート数字"
        Me.ToolTip2.SetToolTip(Me.CBgth, "Gothic numerals")
        Me.CBgth.UseVisualStyleBackColor = False
        'CBmk0
        Me.CBmk0.AutoSize = True
        Me.CBmk0.BackColor = System.Drawing.Color.MediumOrchid
        Me.CBmk0.Checked = True
        Me.CBmk0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel23.SetColumnSpan(Me.CBmk0, 3)
        Me.CBmk0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBmk0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CBmk0.Location = New System.Drawing.Point(52, 925)
    End Sub

End Class
