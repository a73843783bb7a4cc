Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart50()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.ButtonKanji.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKanji.Name = "ButtonKanji"
        Me.ButtonKanji.Size = New System.Drawing.Size(689, 20)
        Me.ButtonKanji.TabIndex = 473
        Me.ButtonKanji.Text = "漢字文化圏　Sinosphere"
        Me.ToolTip2.SetToolTip(Me.ButtonKanji, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonKanji.UseVisualStyleBackColor = False
        '
        'LBk2
        '
        Me.LBk2.BackColor = System.Drawing.Color.Goldenrod
        Me.LBk2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk2.Location = New System.Drawing.Point(139, 43)
        Me.LBk2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk2.Name = "LBk2"
        Me.LBk2.Size = New System.Drawing.Size(137, 21)
        Me.LBk2.TabIndex = 470
        Me.LBk2.Text = "12万3456"
        Me.LBk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBk4
        '
        Me.LBk4.BackColor = System.Drawing.Color.Goldenrod
        Me.LBk4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBk4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk4.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk4.Location = New System.Drawing.Point(415, 43)
        Me.LBk4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk4.Name = "LBk4"
        Me.LBk4.Size = New System.Drawing.Size(137, 21)
        Me.LBk4.TabIndex = 469
        Me.LBk4.Text = "拾貮萬參阡肆陌伍拾陸"
        Me.LBk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBk3
        '
        Me.LBk3.BackColor = System.Drawing.Color.Goldenrod
        Me.LBk3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk3.Location = New System.Drawing.Point(277, 43)
        Me.LBk3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk3.Name = "LBk3"
        Me.LBk3.Size = New System.Drawing.Size(137, 21)
        Me.LBk3.TabIndex = 468
        Me.LBk3.Text = "拾弐万参千四百五拾六"
        Me.LBk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBk5
        '
        Me.LBk5.BackColor = System.Drawing.Color.Goldenrod
        Me.LBk5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBk5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk5.Location = New System.Drawing.Point(553, 43)
        Me.LBk5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk5.Name = "LBk5"
        Me.LBk5.Size = New System.Drawing.Size(137, 21)
        Me.LBk5.TabIndex = 467
        Me.LBk5.Text = "拾貳萬參仟肆佰伍拾陸"
        Me.LBk5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBk1
        '
        Me.LBk1.BackColor = System.Drawing.Color.Gold
        Me.LBk1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBk1.Location = New System.Drawing.Point(1, 43)
        Me.LBk1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBk1.Name = "LBk1"
        Me.LBk1.Size = New System.Drawing.Size(137, 21)
        Me.LBk1.TabIndex = 466
        Me.LBk1.Text = "十二万三千四百五十六"
        Me.LBk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBk5
        '
        Me.RBk5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBk5.BackColor = System.Drawing.Color.Goldenrod
        Me.RBk5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBk5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBk5.Location = New System.Drawing.Point(553, 22)
        Me.RBk5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk5.Name = "RBk5"
        Me.RBk5.Size = New System.Drawing.Size(137, 20)
        Me.RBk5.TabIndex = 4
        Me.RBk5.Text = "漢字文化圏・５"
        Me.RBk5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBk5, "クリックで１～５の切替")
        Me.RBk5.UseVisualStyleBackColor = False
        '
        'RBk4
        '
        Me.RBk4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBk4.BackColor = System.Drawing.Color.Goldenrod
        Me.RBk4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBk4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBk4.Location = New System.Drawing.Point(415, 22)
        Me.RBk4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk4.Name = "RBk4"
        Me.RBk4.Size = New System.Drawing.Size(137, 20)
        Me.RBk4.TabIndex = 3
        Me.RBk4.Text = "漢字文化圏・４"
        Me.RBk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBk4, "クリックで１～５の切替")
        Me.RBk4.UseVisualStyleBackColor = False
        '
        'RBk3
        '
        Me.RBk3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBk3.BackColor = System.Drawing.Color.Goldenrod
        Me.RBk3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBk3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBk3.Location = New System.Drawing.Point(277, 22)
        Me.RBk3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk3.Name = "RBk3"
        Me.RBk3.Size = New System.Drawing.Size(137, 20)
        Me.RBk3.TabIndex = 2
        Me.RBk3.Text = "漢字文化圏・３"
        Me.RBk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBk3, "クリックで１～５の切替")
        Me.RBk3.UseVisualStyleBackColor = False
        '
        'RBk2
        '
        Me.RBk2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBk2.BackColor = System.Drawing.Color.Goldenrod
        Me.RBk2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBk2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBk2.Location = New System.Drawing.Point(139, 22)
        Me.RBk2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk2.Name = "RBk2"
        Me.RBk2.Size = New System.Drawing.Size(137, 20)
        Me.RBk2.TabIndex = 1
        Me.RBk2.Text = "漢字文化圏・２"
        Me.RBk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBk2, "クリックで１～５の切替")
        Me.RBk2.UseVisualStyleBackColor = False
        '
        'RBk1
        '
        Me.RBk1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBk1.BackColor = System.Drawing.Color.Gold
        Me.RBk1.Checked = True
        Me.RBk1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBk1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBk1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBk1.Location = New System.Drawing.Point(1, 22)
        Me.RBk1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBk1.Name = "RBk1"
        Me.RBk1.Size = New System.Drawing.Size(137, 20)
        Me.RBk1.TabIndex = 0
        Me.RBk1.TabStop = True
        Me.RBk1.Text = "漢字文化圏・１"
        Me.RBk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBk1, "クリックで１～５の切替")
        Me.RBk1.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 80)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel54)
        Me.SplitContainer1.Panel1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 3)
        Me.SplitContainer1.Panel1MinSize = 20
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer1.Panel2MinSize = 20
        Me.SplitContainer1.Size = New System.Drawing.Size(711, 548)
        Me.SplitContainer1.SplitterDistance = 131
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel69)
        Me.SplitContainer3.Panel1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 3)
        Me.SplitContainer3.Panel1MinSize = 20
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel55)
        Me.SplitContainer3.Panel2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 3)
        Me.SplitContainer3.Panel2MinSize = 20
        Me.SplitContainer3.Size = New System.Drawing.Size(711, 413)
        Me.SplitContainer3.SplitterDistance = 131
        Me.SplitContainer3.TabIndex = 0
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel69.ColumnCount = 2
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 409.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.ButtonKanji2, 0, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.TableLayoutPanel123, 1, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Panel8, 0, 1)
        Me.TableLayoutPanel69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(10, 0)
        Me.TableLayoutPanel69.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 2
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(691, 128)
        Me.TableLayoutPanel69.TabIndex = 8
        '
        'ButtonKanji2
        '
        Me.ButtonKanji2.BackColor = System.Drawing.Color.Gold
        Me.ButtonKanji2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKanji2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKanji2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKanji2.Location = New System.Drawing.Point(1, 1)
        Me.ButtonKanji2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKanji2.Name = "ButtonKanji2"
        Me.ButtonKanji2.Size = New System.Drawing.Size(409, 20)
        Me.ButtonKanji2.TabIndex = 474
        Me.ButtonKanji2.Text = "書式規則　　　　"
        Me.ButtonKanji2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButtonKanji2, "このすぐ上には、上下に動かせる境界線があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新し" & _
                "て表示されます。）")
        Me.ButtonKanji2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel123
        '
        Me.TableLayoutPanel123.ColumnCount = 4
        Me.TableLayoutPanel123.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel123.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel123.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel123.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel123.Controls.Add(Me.RBky2, 2, 0)
        Me.TableLayoutPanel123.Controls.Add(Me.Label413, 0, 0)
        Me.TableLayoutPanel123.Controls.Add(Me.RBky0, 3, 0)
        Me.TableLayoutPanel123.Controls.Add(Me.RBky1, 1, 0)
        Me.TableLayoutPanel123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel123.Location = New System.Drawing.Point(411, 1)
        Me.TableLayoutPanel123.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel123.Name = "TableLayoutPanel123"
        Me.TableLayoutPanel123.RowCount = 1
        Me.TableLayoutPanel123.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel123.Size = New System.Drawing.Size(279, 20)
        Me.TableLayoutPanel123.TabIndex = 57
        '
        'RBky2
        '
        Me.RBky2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBky2.BackColor = System.Drawing.Color.Goldenrod
        Me.RBky2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBky2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBky2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBky2.Location = New System.Drawing.Point(126, 0)
        Me.RBky2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBky2.Name = "RBky2"
        Me.RBky2.Size = New System.Drawing.Size(76, 20)
        Me.RBky2.TabIndex = 98
        Me.RBky2.Text = "単位"
        Me.RBky2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBky2, "小数点の位置に、下段の「小数点」で指定できる記号を常に明記します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下段の「小数点」の右端から表示できる別画面の選択肢で、単位の記号を指定すれば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「千二百五十六メートル」などの定型的な表現も簡単に常用できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小数点以下も用いる場合は「追加」ペ" & _
                "ージにて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "補助単位の記号などを設定すれば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「百三十八メートル五十四センチ」などの表現も可能となります。")
        Me.RBky2.UseVisualStyleBackColor = False
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Orange
        Me.Label413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label413.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.Location = New System.Drawing.Point(0, 0)
        Me.Label413.Margin = New System.Windows.Forms.Padding(0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(50, 20)
        Me.Label413.TabIndex = 97
        Me.Label413.Text = "スタイル"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label413, resources.GetString("Label413.ToolTip"))
        '
        'RBky0
        '
        Me.RBky0.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBky0.BackColor = System.Drawing.Color.Peru
        Me.RBky0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBky0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBky0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBky0.Location = New System.Drawing.Point(202, 0)
        Me.RBky0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBky0.Name = "RBky0"
        Me.RBky0.Size = New System.Drawing.Size(77, 20)
        Me.RBky0.TabIndex = 96
        Me.RBky0.Text = "通貨"
        Me.RBky0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBky0, resources.GetString("RBky0.ToolTip"))
        Me.RBky0.UseVisualStyleBackColor = False
        '
        'RBky1
        '
        Me.RBky1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBky1.BackColor = System.Drawing.Color.Gold
        Me.RBky1.Checked = True
        Me.RBky1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBky1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBky1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBky1.Location = New System.Drawing.Point(50, 0)
        Me.RBky1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBky1.Name = "RBky1"
        Me.RBky1.Size = New System.Drawing.Size(76, 20)
        Me.RBky1.TabIndex = 93
        Me.RBky1.TabStop = True
        Me.RBky1.Text = "数値"
        Me.RBky1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBky1, "もっとも汎用性の高い、数値用のスタイルです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小数部を伴う場合は、小数点の位置に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下段の「小数点」で指定した文字が入ります。")
        Me.RBky1.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.TableLayoutPanel69.SetColumnSpan(Me.Panel8, 2)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel59)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 22)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(689, 105)
        Me.Panel8.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel33)
        Me.TabPage4.Location = New System.Drawing.Point(4, 39)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(10)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(711, 628)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "記数法１"
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 2
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel214, 0, 7)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel183, 0, 6)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel181, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel102, 0, 9)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel40, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel249, 1, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel41, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel192, 1, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel209, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel101, 0, 10)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel42, 1, 5)
        Me.TableLayoutPanel33.Controls.Add(Me.TableLayoutPanel95, 1, 8)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.Padding = New System.Windows.Forms.Padding(10, 10, 10, 2)
        Me.TableLayoutPanel33.RowCount = 11
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 108.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(711, 628)
        Me.TableLayoutPanel33.TabIndex = 0
        '
        'TableLayoutPanel214
        '
        Me.TableLayoutPanel214.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel214.ColumnCount = 2
        Me.TableLayoutPanel214.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel214.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel214.Controls.Add(Me.LabelGothic1, 0, 1)
        Me.TableLayoutPanel214.Controls.Add(Me.TableLayoutPanel219, 1, 1)
        Me.TableLayoutPanel214.Controls.Add(Me.ButtonGothic, 0, 0)
        Me.TableLayoutPanel214.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel214.Location = New System.Drawing.Point(10, 447)
        Me.TableLayoutPanel214.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel214.Name = "TableLayoutPanel214"
        Me.TableLayoutPanel214.RowCount = 2
        Me.TableLayoutPanel33.SetRowSpan(Me.TableLayoutPanel214, 2)
        Me.TableLayoutPanel214.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel214.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel214.Size = New System.Drawing.Size(364, 43)
        Me.TableLayoutPanel214.TabIndex = 488
        '
        'LabelGothic1
        '
        Me.LabelGothic1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelGothic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGothic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGothic1.Location = New System.Drawing.Point(1, 22)
        Me.LabelGothic1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGothic1.Name = "LabelGothic1"
        Me.LabelGothic1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelGothic1.Size = New System.Drawing.Size(118, 20)
        Me.LabelGothic1.TabIndex = 486
        Me.LabelGothic1.Text = "線　または　点"
        Me.LabelGothic1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGothic1, "ゴート数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel219
        '
        Me.TableLayoutPanel219.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel219.ColumnCount = 5
        Me.TableLayoutPanel219.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel219.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel219.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel219.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel219.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel219.Controls.Add(Me.RBgtg4, 4, 0)
        Me.TableLayoutPanel219.Controls.Add(Me.RBgtg3, 3, 0)
        Me.TableLayoutPanel219.Controls.Add(Me.RBgtg2, 2, 0)
        Me.TableLayoutPanel219.Controls.Add(Me.RBgtg0, 0, 0)
        Me.TableLayoutPanel219.Controls.Add(Me.RBgtg1, 1, 0)
        Me.TableLayoutPanel219.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel219.Location = New System.Drawing.Point(120, 22)
        Me.TableLayoutPanel219.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel219.Name = "TableLayoutPanel219"
        Me.TableLayoutPanel219.RowCount = 1
        Me.TableLayoutPanel219.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel219.Size = New System.Drawing.Size(243, 20)
        Me.TableLayoutPanel219.TabIndex = 485
        '
        'RBgtg4
        '
        Me.RBgtg4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RBgtg4.Checked = True
        Me.RBgtg4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgtg4.Location = New System.Drawing.Point(182, 1)
        Me.RBgtg4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgtg4.Name = "RBgtg4"
        Me.RBgtg4.Size = New System.Drawing.Size(60, 18)
        Me.RBgtg4.TabIndex = 85
        Me.RBgtg4.TabStop = True
        Me.RBgtg4.Text = "前後点"
        Me.RBgtg4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgtg4, "【前後点】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　数値を、コピー可能な２個の点により、左右から挟みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(between two dots (bullets) by text)")
        Me.RBgtg4.UseVisualStyleBackColor = False
        '
        'RBgtg3
        '
        Me.RBgtg3.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RBgtg3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgtg3.Location = New System.Drawing.Point(133, 1)
        Me.RBgtg3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgtg3.Name = "RBgtg3"
        Me.RBgtg3.Size = New System.Drawing.Size(48, 18)
        Me.RBgtg3.TabIndex = 84
        Me.RBgtg3.Text = "上点"
        Me.RBgtg3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgtg3, "【上点】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　文字の上に、コピー可能なUnicodeの結合文字の記号(" & _
                "ダイアクリティカルマーク)の点を重ねます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(dot abobe by Unicode text conbining)")
        Me.RBgtg3.UseVisualStyleBackColor = False
        '
        'RBgtg2
        '
        Me.RBgtg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RBgtg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgtg2.Location = New System.Drawing.Point(106, 1)
        Me.RBgtg2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgtg2.Name = "RBgtg2"
        Me.RBgtg2.Size = New System.Drawing.Size(26, 18)
        Me.RBgtg2.TabIndex = 83
        Me.RBgtg2.Text = "2"
        Me.RBgtg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgtg2, "【上線記号２】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、コピー可能なUnicodeの結合文字の記号(" & _
                "ダイアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unicode text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２文字以" & _
                "上では隣り合う線がつながるように、上線を引きます。")
        Me.RBgtg2.UseVisualStyleBackColor = False
        '
        'RBgtg0
        '
        Me.RBgtg0.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RBgtg0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgtg0.Location = New System.Drawing.Point(1, 1)
        Me.RBgtg0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgtg0.Name = "RBgtg0"
        Me.RBgtg0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgtg0.Size = New System.Drawing.Size(50, 18)
        Me.RBgtg0.TabIndex = 81
        Me.RBgtg0.Text = "描画"
        Me.RBgtg0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgtg0, "【上線描画】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、結合文字ではなく表示上だけのグラフィクスで描画します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by graphics)")
        Me.RBgtg0.UseVisualStyleBackColor = False
        '
        'RBgtg1
        '
        Me.RBgtg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RBgtg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgtg1.Location = New System.Drawing.Point(52, 1)
        Me.RBgtg1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgtg1.Name = "RBgtg1"
        Me.RBgtg1.Size = New System.Drawing.Size(53, 18)
        Me.RBgtg1.TabIndex = 82
        Me.RBgtg1.Text = "記号1"
        Me.RBgtg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgtg1, "【上線記号１】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、コピー可能なUnicodeの結合文字の記号(ダ" & _
                "イアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unicode text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対象と" & _
                "なる文字の真上に、上線を引きます。")
        Me.RBgtg1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel183
        '
        Me.TableLayoutPanel183.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel183.ColumnCount = 2
        Me.TableLayoutPanel183.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel183.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel183.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel183.Controls.Add(Me.TableLayoutPanel186, 1, 2)
        Me.TableLayoutPanel183.Controls.Add(Me.LabelCopticC1, 0, 2)
        Me.TableLayoutPanel183.Controls.Add(Me.TableLayoutPanel185, 1, 1)
        Me.TableLayoutPanel183.Controls.Add(Me.ButtonCoptic, 0, 0)
        Me.TableLayoutPanel183.Controls.Add(Me.LabelCopticC2, 0, 1)
        Me.TableLayoutPanel183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel183.Location = New System.Drawing.Point(10, 381)
        Me.TableLayoutPanel183.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel183.Name = "TableLayoutPanel183"
        Me.TableLayoutPanel183.RowCount = 3
        Me.TableLayoutPanel183.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel183.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel183.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel183.Size = New System.Drawing.Size(364, 64)
        Me.TableLayoutPanel183.TabIndex = 10
        '
        'TableLayoutPanel186
        '
        Me.TableLayoutPanel186.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel186.ColumnCount = 4
        Me.TableLayoutPanel186.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel186.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel186.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel186.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel186.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel186.Controls.Add(Me.RBcp13, 3, 0)
        Me.TableLayoutPanel186.Controls.Add(Me.RBcp12, 2, 0)
        Me.TableLayoutPanel186.Controls.Add(Me.RBcp10, 0, 0)
        Me.TableLayoutPanel186.Controls.Add(Me.RBcp11, 1, 0)
        Me.TableLayoutPanel186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel186.Location = New System.Drawing.Point(119, 43)
        Me.TableLayoutPanel186.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel186.Name = "TableLayoutPanel186"
        Me.TableLayoutPanel186.RowCount = 1
        Me.TableLayoutPanel186.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel186.Size = New System.Drawing.Size(244, 20)
        Me.TableLayoutPanel186.TabIndex = 483
        '
        'RBcp13
        '
        Me.RBcp13.BackColor = System.Drawing.Color.SandyBrown
        Me.RBcp13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp13.Location = New System.Drawing.Point(181, 1)
        Me.RBcp13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp13.Name = "RBcp13"
        Me.RBcp13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcp13.Size = New System.Drawing.Size(62, 18)
        Me.RBcp13.TabIndex = 84
        Me.RBcp13.Text = "記号3"
        Me.RBcp13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcp13, "【上線記号３】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、コピー可能なUnicodeの結合文字の記号(ダ" & _
                "イアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unicode text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１" & _
                "本線・２本線とも、対象となる文字の真上に、上線を引きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　記号の上線は２本までです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上１本線の部分の表現では、試験的に「コプト語用連続マクロン」の結合記号を利用します。")
        Me.RBcp13.UseVisualStyleBackColor = False
        '
        'RBcp12
        '
        Me.RBcp12.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.RBcp12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp12.Location = New System.Drawing.Point(121, 1)
        Me.RBcp12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp12.Name = "RBcp12"
        Me.RBcp12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcp12.Size = New System.Drawing.Size(59, 18)
        Me.RBcp12.TabIndex = 83
        Me.RBcp12.Text = "記号2"
        Me.RBcp12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcp12, "【上線記号２】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、コピー可能なUnicodeの結合文字の記号(ダ" & _
                "イアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unicode text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　２本" & _
                "線では、対象となる文字の真上に、上線を引きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１本線では、２文字以上では隣り合う線がつながるように、上線を引きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　記号の上線は２本までです。")
        Me.RBcp12.UseVisualStyleBackColor = False
        '
        'RBcp10
        '
        Me.RBcp10.BackColor = System.Drawing.Color.Wheat
        Me.RBcp10.Checked = True
        Me.RBcp10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp10.Location = New System.Drawing.Point(1, 1)
        Me.RBcp10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp10.Name = "RBcp10"
        Me.RBcp10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcp10.Size = New System.Drawing.Size(59, 18)
        Me.RBcp10.TabIndex = 81
        Me.RBcp10.TabStop = True
        Me.RBcp10.Text = "描画"
        Me.RBcp10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcp10, "【上線描画】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、結合文字ではなく表示上だけのグラフィク" & _
                "スで描画します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by graphics)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　描画での上線は３本まで引かれます。")
        Me.RBcp10.UseVisualStyleBackColor = False
        '
        'RBcp11
        '
        Me.RBcp11.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.RBcp11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp11.Location = New System.Drawing.Point(61, 1)
        Me.RBcp11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp11.Name = "RBcp11"
        Me.RBcp11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcp11.Size = New System.Drawing.Size(59, 18)
        Me.RBcp11.TabIndex = 82
        Me.RBcp11.Text = "記号1"
        Me.RBcp11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcp11, "【上線記号１】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線を、コピー可能なUnicodeの結合文字の記号(ダ" & _
                "イアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unicode text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１本" & _
                "線・２本線とも、対象となる文字の真上に、上線を引きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　記号の上線は２本までです。")
        Me.RBcp11.UseVisualStyleBackColor = False
        '
        'LabelCopticC1
        '
        Me.LabelCopticC1.BackColor = System.Drawing.Color.Wheat
        Me.LabelCopticC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCopticC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCopticC1.Location = New System.Drawing.Point(1, 43)
        Me.LabelCopticC1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCopticC1.Name = "LabelCopticC1"
        Me.LabelCopticC1.Size = New System.Drawing.Size(117, 20)
        Me.LabelCopticC1.TabIndex = 483
        Me.LabelCopticC1.Text = "上線"
        Me.LabelCopticC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCopticC1, "コプト数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel185
        '
        Me.TableLayoutPanel185.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel185.ColumnCount = 4
        Me.TableLayoutPanel185.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel185.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel185.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel185.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel185.Controls.Add(Me.RBcp03, 3, 0)
        Me.TableLayoutPanel185.Controls.Add(Me.RBcp02, 2, 0)
        Me.TableLayoutPanel185.Controls.Add(Me.RBcp00, 0, 0)
        Me.TableLayoutPanel185.Controls.Add(Me.RBcp01, 1, 0)
        Me.TableLayoutPanel185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel185.Location = New System.Drawing.Point(119, 22)
        Me.TableLayoutPanel185.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel185.Name = "TableLayoutPanel185"
        Me.TableLayoutPanel185.RowCount = 1
        Me.TableLayoutPanel185.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel185.Size = New System.Drawing.Size(244, 20)
        Me.TableLayoutPanel185.TabIndex = 482
        '
        'LabelCopticC2
        '
        Me.LabelCopticC2.BackColor = System.Drawing.Color.Wheat
        Me.LabelCopticC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCopticC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCopticC2.Location = New System.Drawing.Point(1, 22)
        Me.LabelCopticC2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCopticC2.Name = "LabelCopticC2"
        Me.LabelCopticC2.Size = New System.Drawing.Size(117, 20)
        Me.LabelCopticC2.TabIndex = 28
        Me.LabelCopticC2.Text = "文字種"
        Me.LabelCopticC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCopticC2, "コプト数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel181
        '
        Me.TableLayoutPanel181.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel181.ColumnCount = 3
        Me.TableLayoutPanel181.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel181.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel181.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel235, 2, 3)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel234, 2, 2)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel233, 2, 1)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel232, 1, 3)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel231, 1, 2)
        Me.TableLayoutPanel181.Controls.Add(Me.LabelCyrillic4, 0, 6)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel187, 1, 4)
        Me.TableLayoutPanel181.Controls.Add(Me.ButtonCyrillic, 0, 0)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel182, 1, 5)
        Me.TableLayoutPanel181.Controls.Add(Me.LabelCyrillic3, 0, 4)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel184, 1, 1)
        Me.TableLayoutPanel181.Controls.Add(Me.LabelCyrillic1, 0, 5)
        Me.TableLayoutPanel181.Controls.Add(Me.LabelCyrillic2, 0, 1)
        Me.TableLayoutPanel181.Controls.Add(Me.TableLayoutPanel190, 1, 6)
        Me.TableLayoutPanel181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel181.Location = New System.Drawing.Point(378, 118)
        Me.TableLayoutPanel181.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel181.Name = "TableLayoutPanel181"
        Me.TableLayoutPanel181.RowCount = 7
        Me.TableLayoutPanel33.SetRowSpan(Me.TableLayoutPanel181, 2)
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel181.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel181.Size = New System.Drawing.Size(323, 151)
        Me.TableLayoutPanel181.TabIndex = 8
        '
        'TableLayoutPanel235
        '
        Me.TableLayoutPanel235.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel235.ColumnCount = 2
        Me.TableLayoutPanel235.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel235.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel235.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel235.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel235.Controls.Add(Me.RBc60, 0, 0)
        Me.TableLayoutPanel235.Controls.Add(Me.RBc61, 1, 0)
        Me.TableLayoutPanel235.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel235.Location = New System.Drawing.Point(203, 64)
        Me.TableLayoutPanel235.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel235.Name = "TableLayoutPanel235"
        Me.TableLayoutPanel235.RowCount = 1
        Me.TableLayoutPanel235.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel235.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel235.TabIndex = 490
        '
        'TableLayoutPanel234
        '
        Me.TableLayoutPanel234.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel234.ColumnCount = 2
        Me.TableLayoutPanel234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel234.Controls.Add(Me.RBc50, 0, 0)
        Me.TableLayoutPanel234.Controls.Add(Me.RBc51, 1, 0)
        Me.TableLayoutPanel234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel234.Location = New System.Drawing.Point(203, 43)
        Me.TableLayoutPanel234.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel234.Name = "TableLayoutPanel234"
        Me.TableLayoutPanel234.RowCount = 1
        Me.TableLayoutPanel234.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel234.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel234.TabIndex = 489
        '
        'TableLayoutPanel233
        '
        Me.TableLayoutPanel233.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel233.ColumnCount = 2
        Me.TableLayoutPanel233.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel233.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel233.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel233.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel233.Controls.Add(Me.RBc40, 0, 0)
        Me.TableLayoutPanel233.Controls.Add(Me.RBc41, 1, 0)
        Me.TableLayoutPanel233.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
