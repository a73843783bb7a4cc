Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart60()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))

        Me.TableLayoutPanel206.Controls.Add(Me.RBcf04, 4, 0)
        Me.TableLayoutPanel206.Controls.Add(Me.RBcf03, 3, 0)
        Me.TableLayoutPanel206.Controls.Add(Me.RBcf02, 2, 0)
        Me.TableLayoutPanel206.Controls.Add(Me.RBcf00, 0, 0)
        Me.TableLayoutPanel206.Controls.Add(Me.RBcf01, 1, 0)
        Me.TableLayoutPanel206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel206.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel206.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel206.Name = "TableLayoutPanel206"
        Me.TableLayoutPanel206.RowCount = 1
        Me.TableLayoutPanel206.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel206.Size = New System.Drawing.Size(149, 21)
        Me.TableLayoutPanel206.TabIndex = 484
        '
        'LabelCuneiforms1
        '
        Me.LabelCuneiforms1.BackColor = System.Drawing.Color.Beige
        Me.LabelCuneiforms1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCuneiforms1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCuneiforms1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCuneiforms1.Location = New System.Drawing.Point(1, 22)
        Me.LabelCuneiforms1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCuneiforms1.Name = "LabelCuneiforms1"
        Me.LabelCuneiforms1.Size = New System.Drawing.Size(60, 21)
        Me.LabelCuneiforms1.TabIndex = 483
        Me.LabelCuneiforms1.Text = "一の位"
        Me.LabelCuneiforms1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCuneiforms1, "「一の位」の表現に使う文字を（可能な場合は）縦型３種類、横型３種類の、計６種類から選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（選択可能な種類は、フォントや「様式」の選択により異なります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「" &
                "十の位」はオプションの１番目～３番目で選択します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "楔形数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel242
        '
        Me.TableLayoutPanel242.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel242.ColumnCount = 1
        Me.TableLayoutPanel204.SetColumnSpan(Me.TableLayoutPanel242, 2)
        Me.TableLayoutPanel242.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel242.Controls.Add(Me.CBcf05, 0, 0)
        Me.TableLayoutPanel242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel242.Location = New System.Drawing.Point(342, 1)
        Me.TableLayoutPanel242.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel242.Name = "TableLayoutPanel242"
        Me.TableLayoutPanel242.RowCount = 1
        Me.TableLayoutPanel242.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel242.Size = New System.Drawing.Size(21, 20)
        Me.TableLayoutPanel242.TabIndex = 493
        '
        'CBcf05
        '
        Me.CBcf05.AutoSize = True
        Me.CBcf05.BackColor = System.Drawing.Color.Khaki
        Me.CBcf05.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf05.Checked = True
        Me.CBcf05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBcf05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf05.Location = New System.Drawing.Point(1, 1)
        Me.CBcf05.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf05.Name = "CBcf05"
        Me.CBcf05.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf05.Size = New System.Drawing.Size(19, 18)
        Me.CBcf05.TabIndex = 494
        Me.CBcf05.Text = "　"
        Me.CBcf05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBcf05, resources.GetString("CBcf05.ToolTip"))
        Me.CBcf05.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel197
        '
        Me.TableLayoutPanel197.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel197.ColumnCount = 4
        Me.TableLayoutPanel197.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel197.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel197.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel197.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel197.Controls.Add(Me.TableLayoutPanel258, 1, 1)
        Me.TableLayoutPanel197.Controls.Add(Me.LabelHieroglyphs0, 0, 1)
        Me.TableLayoutPanel197.Controls.Add(Me.LabelHieroglyphs2, 0, 2)
        Me.TableLayoutPanel197.Controls.Add(Me.TableLayoutPanel208, 3, 2)
        Me.TableLayoutPanel197.Controls.Add(Me.LabelHieroglyphs1, 2, 2)
        Me.TableLayoutPanel197.Controls.Add(Me.TableLayoutPanel207, 1, 2)
        Me.TableLayoutPanel197.Controls.Add(Me.LabelHieroglyphs4, 2, 3)
        Me.TableLayoutPanel197.Controls.Add(Me.TableLayoutPanel203, 3, 3)
        Me.TableLayoutPanel197.Controls.Add(Me.TableLayoutPanel198, 1, 3)
        Me.TableLayoutPanel197.Controls.Add(Me.LabelHieroglyphs3, 0, 3)
        Me.TableLayoutPanel197.Controls.Add(Me.ButtonHieroglyphs, 0, 0)
        Me.TableLayoutPanel197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel197.Location = New System.Drawing.Point(0, 90)
        Me.TableLayoutPanel197.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel197.Name = "TableLayoutPanel197"
        Me.TableLayoutPanel197.RowCount = 4
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel197, 6)
        Me.TableLayoutPanel197.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel197.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel197.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel197.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel197.Size = New System.Drawing.Size(364, 134)
        Me.TableLayoutPanel197.TabIndex = 10
        '
        'TableLayoutPanel258
        '
        Me.TableLayoutPanel258.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel258.ColumnCount = 4
        Me.TableLayoutPanel197.SetColumnSpan(Me.TableLayoutPanel258, 3)
        Me.TableLayoutPanel258.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel258.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel258.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel258.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel258.Controls.Add(Me.RBhg43, 3, 0)
        Me.TableLayoutPanel258.Controls.Add(Me.RBhg42, 2, 0)
        Me.TableLayoutPanel258.Controls.Add(Me.RBhg41, 1, 0)
        Me.TableLayoutPanel258.Controls.Add(Me.RBhg40, 0, 0)
        Me.TableLayoutPanel258.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel258.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel258.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel258.Name = "TableLayoutPanel258"
        Me.TableLayoutPanel258.RowCount = 1
        Me.TableLayoutPanel258.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel258.Size = New System.Drawing.Size(301, 21)
        Me.TableLayoutPanel258.TabIndex = 492
        '
        'LabelHieroglyphs0
        '
        Me.LabelHieroglyphs0.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelHieroglyphs0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHieroglyphs0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHieroglyphs0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHieroglyphs0.Location = New System.Drawing.Point(1, 22)
        Me.LabelHieroglyphs0.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHieroglyphs0.Name = "LabelHieroglyphs0"
        Me.LabelHieroglyphs0.Size = New System.Drawing.Size(60, 21)
        Me.LabelHieroglyphs0.TabIndex = 491
        Me.LabelHieroglyphs0.Tag = ""
        Me.LabelHieroglyphs0.Text = "文字選択"
        Me.LabelHieroglyphs0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelHieroglyphs0, "エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelHieroglyphs2
        '
        Me.LabelHieroglyphs2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelHieroglyphs2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHieroglyphs2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHieroglyphs2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHieroglyphs2.Location = New System.Drawing.Point(1, 44)
        Me.LabelHieroglyphs2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHieroglyphs2.Name = "LabelHieroglyphs2"
        Me.LabelHieroglyphs2.Size = New System.Drawing.Size(60, 21)
        Me.LabelHieroglyphs2.TabIndex = 490
        Me.LabelHieroglyphs2.Tag = ""
        Me.LabelHieroglyphs2.Text = "[ 1 ]"
        Me.LabelHieroglyphs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelHieroglyphs2, "エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel208
        '
        Me.TableLayoutPanel208.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel208.ColumnCount = 2
        Me.TableLayoutPanel208.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel208.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel208.Controls.Add(Me.RBhg11, 1, 0)
        Me.TableLayoutPanel208.Controls.Add(Me.RBhg10, 0, 0)
        Me.TableLayoutPanel208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel208.Location = New System.Drawing.Point(272, 44)
        Me.TableLayoutPanel208.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel208.Name = "TableLayoutPanel208"
        Me.TableLayoutPanel208.RowCount = 1
        Me.TableLayoutPanel208.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel208.Size = New System.Drawing.Size(91, 21)
        Me.TableLayoutPanel208.TabIndex = 489
        '
        'LabelHieroglyphs1
        '
        Me.LabelHieroglyphs1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelHieroglyphs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHieroglyphs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHieroglyphs1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHieroglyphs1.Location = New System.Drawing.Point(212, 44)
        Me.LabelHieroglyphs1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHieroglyphs1.Name = "LabelHieroglyphs1"
        Me.LabelHieroglyphs1.Size = New System.Drawing.Size(59, 21)
        Me.LabelHieroglyphs1.TabIndex = 488
        Me.LabelHieroglyphs1.Tag = ""
        Me.LabelHieroglyphs1.Text = "[100,000]"
        Me.LabelHieroglyphs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelHieroglyphs1, "エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel207
        '
        Me.TableLayoutPanel207.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel207.ColumnCount = 3
        Me.TableLayoutPanel207.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel207.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel207.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel207.Controls.Add(Me.RBhg02, 2, 0)
        Me.TableLayoutPanel207.Controls.Add(Me.RBhg01, 1, 0)
        Me.TableLayoutPanel207.Controls.Add(Me.RBhg00, 0, 0)
        Me.TableLayoutPanel207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel207.Location = New System.Drawing.Point(62, 44)
        Me.TableLayoutPanel207.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel207.Name = "TableLayoutPanel207"
        Me.TableLayoutPanel207.RowCount = 1
        Me.TableLayoutPanel207.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel207.Size = New System.Drawing.Size(149, 21)
        Me.TableLayoutPanel207.TabIndex = 487
        '
        'LabelHieroglyphs4
        '
        Me.LabelHieroglyphs4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelHieroglyphs4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHieroglyphs4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHieroglyphs4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHieroglyphs4.Location = New System.Drawing.Point(212, 66)
        Me.LabelHieroglyphs4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHieroglyphs4.Name = "LabelHieroglyphs4"
        Me.LabelHieroglyphs4.Size = New System.Drawing.Size(59, 67)
        Me.LabelHieroglyphs4.TabIndex = 486
        Me.LabelHieroglyphs4.Tag = ""
        Me.LabelHieroglyphs4.Text = "並び順"
        Me.LabelHieroglyphs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelHieroglyphs4, resources.GetString("LabelHieroglyphs4.ToolTip"))
        '
        'TableLayoutPanel203
        '
        Me.TableLayoutPanel203.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel203.ColumnCount = 2
        Me.TableLayoutPanel203.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.76554!))
        Me.TableLayoutPanel203.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.76554!))
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg23, 1, 0)
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg22, 0, 0)
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg25, 1, 2)
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg20, 0, 2)
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg21, 0, 1)
        Me.TableLayoutPanel203.Controls.Add(Me.RBhg24, 1, 1)
        Me.TableLayoutPanel203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel203.Location = New System.Drawing.Point(272, 66)
        Me.TableLayoutPanel203.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel203.Name = "TableLayoutPanel203"
        Me.TableLayoutPanel203.RowCount = 3
        Me.TableLayoutPanel203.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel203.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel203.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel203.Size = New System.Drawing.Size(91, 67)
        Me.TableLayoutPanel203.TabIndex = 485
        '
        'RBhg23
        '
        Me.RBhg23.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg23.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBhg23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg23.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg23.Location = New System.Drawing.Point(46, 1)
        Me.RBhg23.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg23.Name = "RBhg23"
        Me.RBhg23.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RBhg23.Size = New System.Drawing.Size(44, 21)
        Me.RBhg23.TabIndex = 485
        Me.RBhg23.Text = "↓"
        Me.RBhg23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg23, "　　︻" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　︼" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上位桁から下位桁の順で、桁ごとに区切った縦書きにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicodeの標準フォント" &
                "は文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字にとっては自然な、ラテン文字などと同じ書字方向となります。")
        Me.RBhg23.UseVisualStyleBackColor = False
        '
        'RBhg22
        '
        Me.RBhg22.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg22.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg22.Location = New System.Drawing.Point(1, 1)
        Me.RBhg22.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg22.Name = "RBhg22"
        Me.RBhg22.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg22.Size = New System.Drawing.Size(44, 21)
        Me.RBhg22.TabIndex = 484
        Me.RBhg22.Text = "↓"
        Me.RBhg22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg22, "　　︻" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　︼" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上位桁から下位桁の順で、桁ごとに区切った縦書きにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicodeの標準フォント" &
                "は文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では文字の左右を反転して描画します。")
        Me.RBhg22.UseVisualStyleBackColor = False
        '
        'RBhg25
        '
        Me.RBhg25.BackColor = System.Drawing.Color.Gold
        Me.RBhg25.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBhg25.Checked = True
        Me.RBhg25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg25.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg25.Location = New System.Drawing.Point(46, 45)
        Me.RBhg25.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg25.Name = "RBhg25"
        Me.RBhg25.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RBhg25.Size = New System.Drawing.Size(44, 21)
        Me.RBhg25.TabIndex = 481
        Me.RBhg25.TabStop = True
        Me.RBhg25.Text = "→"
        Me.RBhg25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg25, "【左→右】（左横書き）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上位桁は左側、下位桁は右側になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Unicodeの標準フォントは文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字にとっては自然な、ラテン文字などと同じ書字方向となります。")
        Me.RBhg25.UseVisualStyleBackColor = False
        '
        'RBhg20
        '
        Me.RBhg20.BackColor = System.Drawing.Color.Gold
        Me.RBhg20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg20.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg20.Location = New System.Drawing.Point(1, 45)
        Me.RBhg20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg20.Name = "RBhg20"
        Me.RBhg20.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg20.Size = New System.Drawing.Size(44, 21)
        Me.RBhg20.TabIndex = 479
        Me.RBhg20.Text = "←"
        Me.RBhg20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg20, "【左←右】（右横書き）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上位桁は右側、下位桁は左側になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Unicodeの標準フォントは文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では文字の左右を反転して描画します。")
        Me.RBhg20.UseVisualStyleBackColor = False
        '
        'RBhg21
        '
        Me.RBhg21.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.RBhg21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg21.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg21.Location = New System.Drawing.Point(1, 23)
        Me.RBhg21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg21.Name = "RBhg21"
        Me.RBhg21.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg21.Size = New System.Drawing.Size(44, 21)
        Me.RBhg21.TabIndex = 482
        Me.RBhg21.Text = "↲"
        Me.RBhg21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg21, "　　︻" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　←　（縦書き後、右横書き）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　︼" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本的には縦書きで、" &
                "最下位の一の位と十の位だけを横に並べて書きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下位の行では、上位桁は右側、下位桁は左側になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicodeの標準フォントは文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では文字の左右を反転して描画します。")
        Me.RBhg21.UseVisualStyleBackColor = False
        '
        'RBhg24
        '
        Me.RBhg24.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.RBhg24.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBhg24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg24.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg24.Location = New System.Drawing.Point(46, 23)
        Me.RBhg24.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg24.Name = "RBhg24"
        Me.RBhg24.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RBhg24.Size = New System.Drawing.Size(44, 21)
        Me.RBhg24.TabIndex = 483
        Me.RBhg24.Text = "↳"
        Me.RBhg24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg24, "　　︻" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　↓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　→　（縦書き後、左横書き）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　︼" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本的には縦書きで、" & _
                "最下位の一の位と十の位だけを横に並べて書きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下位の行では、上位桁は左側、下位桁は右側になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicodeの標準フォントは文字が左向きになっているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字にとっては" & _
                "自然な、ラテン文字などと同じ書字方向となります。")
        Me.RBhg24.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel198
        '
        Me.TableLayoutPanel198.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel198.ColumnCount = 1
        Me.TableLayoutPanel198.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel198.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel198.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel198.Controls.Add(Me.RBhg32, 0, 2)
        Me.TableLayoutPanel198.Controls.Add(Me.RBhg30, 0, 0)
        Me.TableLayoutPanel198.Controls.Add(Me.RBhg31, 0, 1)
        Me.TableLayoutPanel198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel198.Location = New System.Drawing.Point(62, 66)
        Me.TableLayoutPanel198.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel198.Name = "TableLayoutPanel198"
        Me.TableLayoutPanel198.RowCount = 3
        Me.TableLayoutPanel198.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel198.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel198.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel198.Size = New System.Drawing.Size(149, 67)
        Me.TableLayoutPanel198.TabIndex = 484
        '
        'LabelHieroglyphs3
        '
        Me.LabelHieroglyphs3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelHieroglyphs3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHieroglyphs3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHieroglyphs3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHieroglyphs3.Location = New System.Drawing.Point(1, 66)
        Me.LabelHieroglyphs3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHieroglyphs3.Name = "LabelHieroglyphs3"
        Me.LabelHieroglyphs3.Size = New System.Drawing.Size(60, 67)
        Me.LabelHieroglyphs3.TabIndex = 483
        Me.LabelHieroglyphs3.Tag = ""
        Me.LabelHieroglyphs3.Text = "文字種"
        Me.LabelHieroglyphs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelHieroglyphs3, "合成済みの「組文字」を使うかどうかを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各フォントの組文字はすべての組み合わせが網羅されているわけではないようです。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "おそらく発見されたものだけが文字として登録されたと思われますが、ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使えるものはできるだけ使う、というスタンスで利用できるようにしています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel129
        '
        Me.TableLayoutPanel129.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel129.ColumnCount = 2
        Me.TableLayoutPanel129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel129.Controls.Add(Me.LabelAryabhata5, 0, 5)
        Me.TableLayoutPanel129.Controls.Add(Me.TableLayoutPanel171, 1, 5)
        Me.TableLayoutPanel129.Controls.Add(Me.TableLayoutPanel122, 1, 4)
        Me.TableLayoutPanel129.Controls.Add(Me.LabelAryabhata1, 0, 4)
        Me.TableLayoutPanel129.Controls.Add(Me.TableLayoutPanel121, 1, 1)
        Me.TableLayoutPanel129.Controls.Add(Me.LabelAryabhata2, 0, 1)
        Me.TableLayoutPanel129.Controls.Add(Me.TableLayoutPanel132, 1, 2)
        Me.TableLayoutPanel129.Controls.Add(Me.LabelAryabhata3, 0, 2)
        Me.TableLayoutPanel129.Controls.Add(Me.LabelAryabhata4, 0, 3)
        Me.TableLayoutPanel129.Controls.Add(Me.ButtonAryabhata, 0, 0)
        Me.TableLayoutPanel129.Controls.Add(Me.TableLayoutPanel130, 1, 3)
        Me.TableLayoutPanel129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel129.Location = New System.Drawing.Point(368, 0)
        Me.TableLayoutPanel129.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel129.Name = "TableLayoutPanel129"
        Me.TableLayoutPanel129.RowCount = 6
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel129, 6)
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel129.Size = New System.Drawing.Size(323, 155)
        Me.TableLayoutPanel129.TabIndex = 8
        '
        'LabelAryabhata5
        '
        Me.LabelAryabhata5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelAryabhata5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAryabhata5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAryabhata5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAryabhata5.Location = New System.Drawing.Point(1, 110)
        Me.LabelAryabhata5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAryabhata5.Name = "LabelAryabhata5"
        Me.LabelAryabhata5.Size = New System.Drawing.Size(60, 44)
        Me.LabelAryabhata5.TabIndex = 486
        Me.LabelAryabhata5.Text = "並び順"
        Me.LabelAryabhata5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelAryabhata5, resources.GetString("LabelAryabhata5.ToolTip"))
        '
        'TableLayoutPanel171
        '
        Me.TableLayoutPanel171.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel171.ColumnCount = 2
        Me.TableLayoutPanel171.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel171.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel171.Controls.Add(Me.RBays3, 1, 1)
        Me.TableLayoutPanel171.Controls.Add(Me.RBays2, 1, 0)
        Me.TableLayoutPanel171.Controls.Add(Me.RBays0, 0, 0)
        Me.TableLayoutPanel171.Controls.Add(Me.RBays1, 0, 1)
        Me.TableLayoutPanel171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel171.Location = New System.Drawing.Point(62, 110)
        Me.TableLayoutPanel171.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel171.Name = "TableLayoutPanel171"
        Me.TableLayoutPanel171.RowCount = 2
        Me.TableLayoutPanel171.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel171.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel171.Size = New System.Drawing.Size(260, 44)
        Me.TableLayoutPanel171.TabIndex = 485
        '
        'RBays3
        '
        Me.RBays3.BackColor = System.Drawing.Color.Yellow
        Me.RBays3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBays3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBays3.Location = New System.Drawing.Point(130, 22)
        Me.RBays3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBays3.Name = "RBays3"
        Me.RBays3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBays3.Size = New System.Drawing.Size(129, 21)
        Me.RBays3.TabIndex = 482
        Me.RBays3.Text = "[FE-DC-BA]"
        Me.RBays3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBays3, "[FE DC BA]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（逆順・すべて左←右）")
        Me.RBays3.UseVisualStyleBackColor = False
        '
        'RBays2
        '
        Me.RBays2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBays2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBays2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBays2.Location = New System.Drawing.Point(130, 1)
        Me.RBays2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBays2.Name = "RBays2"
        Me.RBays2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBays2.Size = New System.Drawing.Size(129, 20)
        Me.RBays2.TabIndex = 481
        Me.RBays2.Text = "[EF-CD-AB]"
        Me.RBays2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBays2, "[EF CD AB]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（２桁ずつの正順のペアを、逆順の左←右で並べる）")
        Me.RBays2.UseVisualStyleBackColor = False
        '
        'RBays0
        '
        Me.RBays0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBays0.Checked = True
        Me.RBays0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBays0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBays0.Location = New System.Drawing.Point(1, 1)
        Me.RBays0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBays0.Name = "RBays0"
        Me.RBays0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBays0.Size = New System.Drawing.Size(128, 20)
        Me.RBays0.TabIndex = 479
        Me.RBays0.TabStop = True
        Me.RBays0.Text = "[AB-CD-EF]"
        Me.RBays0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBays0, "[AB CD EF]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（正順・すべて左→右）")
        Me.RBays0.UseVisualStyleBackColor = False
        '
        'RBays1
        '
        Me.RBays1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RBays1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBays1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBays1.Location = New System.Drawing.Point(1, 22)
        Me.RBays1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBays1.Name = "RBays1"
        Me.RBays1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBays1.Size = New System.Drawing.Size(128, 21)
        Me.RBays1.TabIndex = 480
        Me.RBays1.Text = "[BA-DC-FE]"
        Me.RBays1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBays1, "[BA DC FE]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（２桁内が左←右の逆順としたペアを、正順で並べる）")
        Me.RBays1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel122
        '
        Me.TableLayoutPanel122.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel122.ColumnCount = 2
        Me.TableLayoutPanel122.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel122.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel122.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel122.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel122.Controls.Add(Me.RBay30, 0, 0)
        Me.TableLayoutPanel122.Controls.Add(Me.RBay31, 1, 0)
        Me.TableLayoutPanel122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel122.Location = New System.Drawing.Point(62, 88)
        Me.TableLayoutPanel122.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel122.Name = "TableLayoutPanel122"
        Me.TableLayoutPanel122.RowCount = 1
        Me.TableLayoutPanel122.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel122.Size = New System.Drawing.Size(260, 21)
        Me.TableLayoutPanel122.TabIndex = 483
        '
        'RBay30
        '
        Me.RBay30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBay30.Checked = True
        Me.RBay30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay30.Location = New System.Drawing.Point(1, 1)
        Me.RBay30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay30.Name = "RBay30"
        Me.RBay30.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay30.Size = New System.Drawing.Size(128, 19)
        Me.RBay30.TabIndex = 479
        Me.RBay30.TabStop = True
        Me.RBay30.Text = "使う (２文字結合)"
        Me.RBay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBay30, "２文字ずつのあいだに結合記号のヴィラーマを入れて、結合文字にする。")
        Me.RBay30.UseVisualStyleBackColor = False
        '
        'RBay31
        '
        Me.RBay31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBay31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay31.Location = New System.Drawing.Point(130, 1)
        Me.RBay31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay31.Name = "RBay31"
        Me.RBay31.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay31.Size = New System.Drawing.Size(129, 19)
        Me.RBay31.TabIndex = 480
        Me.RBay31.Text = "使わない (結合なし)"
        Me.RBay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBay31, "２文字ずつのあいだに結合記号のヴィラーマは入れず、結合文字にしない。")
        Me.RBay31.UseVisualStyleBackColor = False
        '
        'LabelAryabhata1
        '
        Me.LabelAryabhata1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelAryabhata1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAryabhata1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAryabhata1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAryabhata1.Location = New System.Drawing.Point(1, 88)
        Me.LabelAryabhata1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAryabhata1.Name = "LabelAryabhata1"
        Me.LabelAryabhata1.Size = New System.Drawing.Size(60, 21)
        Me.LabelAryabhata1.TabIndex = 484
        Me.LabelAryabhata1.Text = "ヴィラーマ"
        Me.LabelAryabhata1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelAryabhata1, "２文字ずつのあいだに結合記号のヴィラーマを入れて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "結合文字にするかどうかを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータ数字のフォントは、ここを右クリックしても" &
                "変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanel121
        '
        Me.TableLayoutPanel121.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel121.ColumnCount = 2
        Me.TableLayoutPanel121.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel121.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel121.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel121.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel121.Controls.Add(Me.RBay20, 0, 0)
        Me.TableLayoutPanel121.Controls.Add(Me.RBay21, 1, 0)
        Me.TableLayoutPanel121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel121.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel121.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel121.Name = "TableLayoutPanel121"
        Me.TableLayoutPanel121.RowCount = 1
        Me.TableLayoutPanel121.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel121.Size = New System.Drawing.Size(260, 21)
        Me.TableLayoutPanel121.TabIndex = 482
        '
        'RBay20
        '
        Me.RBay20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBay20.Checked = True
        Me.RBay20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay20.Location = New System.Drawing.Point(1, 1)
        Me.RBay20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay20.Name = "RBay20"
        Me.RBay20.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay20.Size = New System.Drawing.Size(128, 19)
        Me.RBay20.TabIndex = 479
        Me.RBay20.TabStop = True
        Me.RBay20.Text = "１文字 (標準)"
        Me.RBay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBay20, "数値[11]～[25]の表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータ数字の特徴である、固有の値を持つ１文字(合字) を使う。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[11]= [ ट ]、[25]= [ म ]" &
                " ）　（[Varga]を仕様どおりに使う）")
        Me.RBay20.UseVisualStyleBackColor = False
        '
        'RBay21
        '
        Me.RBay21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBay21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay21.Location = New System.Drawing.Point(130, 1)
        Me.RBay21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay21.Name = "RBay21"
        Me.RBay21.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay21.Size = New System.Drawing.Size(129, 19)
        Me.RBay21.TabIndex = 480
        Me.RBay21.Text = "２文字 (応用)"
        Me.RBay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBay21, "数値[11]～[25]の表現。（ゼロの文字は無いため[20]は除く）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[26]～[99]の範囲と同じように、アラビア数字の十進法を模して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各桁ごとに割り当てるこ" &
                "とのできる２文字を組み合わせて使う。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[11]=[10]+[1]、[25]=[20]+[5]）　（[Varga]の文字を応用的に利用）")
        Me.RBay21.UseVisualStyleBackColor = False
        '
        'LabelAryabhata2
        '
        Me.LabelAryabhata2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelAryabhata2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAryabhata2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAryabhata2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAryabhata2.Location = New System.Drawing.Point(1, 22)
        Me.LabelAryabhata2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAryabhata2.Name = "LabelAryabhata2"
        Me.LabelAryabhata2.Size = New System.Drawing.Size(60, 21)
        Me.LabelAryabhata2.TabIndex = 483
        Me.LabelAryabhata2.Text = "[11]～[25]"
        Me.LabelAryabhata2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelAryabhata2, "[11]～[25]の数値（[Varga]の後半部分、[20]は除く）の表現に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータ数字の特徴で" &
                "ある、固有の値を持つ１文字(合字) を使うのか、あるいは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "十進法の各桁ごとに割り当てることのできる２文字を組み合わせて使うのか、を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤ" &
                "バータ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel132
        '
        Me.TableLayoutPanel132.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel132.ColumnCount = 2
        Me.TableLayoutPanel132.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel132.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel132.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel132.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel132.Controls.Add(Me.RBay00, 0, 0)
        Me.TableLayoutPanel132.Controls.Add(Me.RBay01, 1, 0)
        Me.TableLayoutPanel132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel132.Location = New System.Drawing.Point(62, 44)
        Me.TableLayoutPanel132.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel132.Name = "TableLayoutPanel132"
        Me.TableLayoutPanel132.RowCount = 1
        Me.TableLayoutPanel132.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel132.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel132.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel132.Size = New System.Drawing.Size(260, 21)
        Me.TableLayoutPanel132.TabIndex = 482
        '
        'LabelAryabhata3
        '
        Me.LabelAryabhata3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelAryabhata3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAryabhata3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAryabhata3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAryabhata3.Location = New System.Drawing.Point(1, 44)
        Me.LabelAryabhata3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAryabhata3.Name = "LabelAryabhata3"
        Me.LabelAryabhata3.Size = New System.Drawing.Size(60, 21)
        Me.LabelAryabhata3.TabIndex = 482
        Me.LabelAryabhata3.Text = "[37]"
        Me.LabelAryabhata3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelAryabhata3, "[37]の数値の表現に、標準的な手順に基づいて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[30](य)＋[7](छ)と捉えて、[य्छ]（合字の場合）となる方法をとるのか、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "あるいは、アリヤバータの正弦表で表現され" &
                "ている具体例のとおりに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[21](प)＋[16](त)と捉えて、[प्त]（合字の場合）となる方法をとるのか、を選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータ数字" &
                "のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelAryabhata4
        '
        Me.LabelAryabhata4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.LabelAryabhata4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAryabhata4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAryabhata4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAryabhata4.Location = New System.Drawing.Point(1, 66)
        Me.LabelAryabhata4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAryabhata4.Name = "LabelAryabhata4"
        Me.LabelAryabhata4.Size = New System.Drawing.Size(60, 21)
        Me.LabelAryabhata4.TabIndex = 478
        Me.LabelAryabhata4.Text = "[100]"
        Me.LabelAryabhata4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelAryabhata4, "[100]の数値の表現に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "繰り上げずに最後の子音 (子音 h - )「ह हि हु हृ हॢ हे है हो हौ」を使うのか、あるいは、繰り上げて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "次の母音の最初の子音 " &
                "(子音 k - )「(क) कि कु कृ कॢ के कै को कौ」を使うのか、を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータ数字のフォントは、ここを右クリ" &
                "ックしても変更できます。")
        '
        'TableLayoutPanel130
        '
        Me.TableLayoutPanel130.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel130.ColumnCount = 2
        Me.TableLayoutPanel130.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel130.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel130.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel130.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel130.Controls.Add(Me.RBay11, 1, 0)
    End Sub

End Class
