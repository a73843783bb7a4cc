Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcP, 0, 4)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcO, 1, 19)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcO, 0, 19)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcN, 1, 18)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcN, 0, 18)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcM, 1, 9)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcM, 0, 9)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcL, 1, 17)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcL, 0, 17)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcK, 1, 15)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcJ, 1, 14)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcI, 1, 13)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcK, 0, 15)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcJ, 0, 14)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcI, 0, 13)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcH, 1, 12)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcH, 0, 12)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcG, 1, 7)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcG, 0, 7)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcF, 1, 11)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcF, 0, 11)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcE, 1, 10)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcE, 0, 10)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcD, 1, 8)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcD, 0, 8)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcX, 1, 28)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcX, 0, 28)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcB, 1, 30)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcA, 1, 29)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcB, 0, 30)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcA, 0, 29)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkcC, 1, 26)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkcC, 0, 26)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc9, 1, 37)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc9, 0, 37)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc7, 1, 27)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc8, 1, 31)
        Me.TableLayoutPanel59.Controls.Add(Me.TableLayoutPanel115, 2, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc8, 0, 31)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc7, 0, 27)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc6, 1, 16)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc6, 0, 16)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc0, 0, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc1, 1, 1)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc0, 1, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc2, 1, 2)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc5, 0, 25)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc5, 1, 25)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc3, 1, 3)
        Me.TableLayoutPanel59.Controls.Add(Me.LBkc4, 1, 6)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc4, 0, 6)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc2, 0, 2)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc3, 0, 3)
        Me.TableLayoutPanel59.Controls.Add(Me.CBkc1, 0, 1)
        Me.TableLayoutPanel59.Controls.Add(Me.TableLayoutPanel93, 2, 1)
        Me.TableLayoutPanel59.Location = New System.Drawing.Point(0, -1)
        Me.TableLayoutPanel59.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        Me.TableLayoutPanel59.RowCount = 44
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel59.Size = New System.Drawing.Size(672, 925)
        Me.TableLayoutPanel59.TabIndex = 8
        '
        'TableLayoutPanel191
        '
        Me.TableLayoutPanel191.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel191.ColumnCount = 1
        Me.TableLayoutPanel191.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel191.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel191.Controls.Add(Me.CBkcP2, 0, 0)
        Me.TableLayoutPanel191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel191.Location = New System.Drawing.Point(410, 85)
        Me.TableLayoutPanel191.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel191.Name = "TableLayoutPanel191"
        Me.TableLayoutPanel191.RowCount = 1
        Me.TableLayoutPanel191.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel191.Size = New System.Drawing.Size(261, 20)
        Me.TableLayoutPanel191.TabIndex = 173
        '
        'CBkcP2
        '
        Me.CBkcP2.AutoSize = True
        Me.CBkcP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.CBkcP2.Checked = True
        Me.CBkcP2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBkcP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcP2.Location = New System.Drawing.Point(1, 1)
        Me.CBkcP2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcP2.Name = "CBkcP2"
        Me.CBkcP2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CBkcP2.Size = New System.Drawing.Size(259, 18)
        Me.CBkcP2.TabIndex = 98
        Me.CBkcP2.Text = "万未満では [1,000]→[千] とし １ は明記しない"
        Me.ToolTip2.SetToolTip(Me.CBkcP2, resources.GetString("CBkcP2.ToolTip"))
        Me.CBkcP2.UseVisualStyleBackColor = False
        '
        'LBkcZZ
        '
        Me.LBkcZZ.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZZ, 2)
        Me.LBkcZZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcZZ.Location = New System.Drawing.Point(181, 904)
        Me.LBkcZZ.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZZ.Name = "LBkcZZ"
        Me.LBkcZZ.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZZ.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZZ.TabIndex = 172
        Me.LBkcZZ.Text = "（一文字ずつでの改行を繰り返して、表示上での縦書きをシミュレートします）"
        Me.LBkcZZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZZ
        '
        Me.CBkcZZ.AutoSize = True
        Me.CBkcZZ.BackColor = System.Drawing.Color.Yellow
        Me.CBkcZZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZZ.Location = New System.Drawing.Point(1, 904)
        Me.CBkcZZ.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZZ.Name = "CBkcZZ"
        Me.CBkcZZ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZZ.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZZ.TabIndex = 171
        Me.CBkcZZ.Text = "[横書き] を [縦書き] にする"
        Me.CBkcZZ.UseVisualStyleBackColor = False
        '
        'LBkcZ6
        '
        Me.LBkcZ6.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ6, 2)
        Me.LBkcZ6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ6.Location = New System.Drawing.Point(181, 484)
        Me.LBkcZ6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ6.Name = "LBkcZ6"
        Me.LBkcZ6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ6.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ6.TabIndex = 170
        Me.LBkcZ6.Text = "1:첫　   2:두  3:세  4:네     5:다섯  6:여섯  7:일곱  8:여덟  9:아홉  10:열     1" &
    "1:열한　   20:스무"
        Me.LBkcZ6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcZ5
        '
        Me.LBkcZ5.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ5, 2)
        Me.LBkcZ5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ5.Location = New System.Drawing.Point(181, 463)
        Me.LBkcZ5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ5.Name = "LBkcZ5"
        Me.LBkcZ5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ5.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ5.TabIndex = 169
        Me.LBkcZ5.Text = "1:첫　   2:둘  3:셋  4:넷     5:다섯  6:여섯  7:일곱  8:여덟  9:아홉  10:열     1" &
    "1:열한　   20:스무"
        Me.LBkcZ5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ6
        '
        Me.CBkcZ6.AutoSize = True
        Me.CBkcZ6.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ6.Location = New System.Drawing.Point(1, 484)
        Me.CBkcZ6.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ6.Name = "CBkcZ6"
        Me.CBkcZ6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ6.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ6.TabIndex = 168
        Me.CBkcZ6.Text = "ハングル固有数詞・序 [-번째]"
        Me.CBkcZ6.UseVisualStyleBackColor = False
        '
        'CBkcZ5
        '
        Me.CBkcZ5.AutoSize = True
        Me.CBkcZ5.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ5.Location = New System.Drawing.Point(1, 463)
        Me.CBkcZ5.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ5.Name = "CBkcZ5"
        Me.CBkcZ5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ5.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ5.TabIndex = 167
        Me.CBkcZ5.Text = "ハングル固有数詞・序 [-째]"
        Me.CBkcZ5.UseVisualStyleBackColor = False
        '
        'LBkcZ4
        '
        Me.LBkcZ4.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ4, 2)
        Me.LBkcZ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ4.Location = New System.Drawing.Point(181, 442)
        Me.LBkcZ4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ4.Name = "LBkcZ4"
        Me.LBkcZ4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ4.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ4.TabIndex = 166
        Me.LBkcZ4.Text = "1:한　   2:두  3:세  4:네     5:다섯  6:여섯  7:일곱  8:여덟  9:아홉  10:열     1" &
    "1:열한　   20:스무"
        Me.LBkcZ4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ4
        '
        Me.CBkcZ4.AutoSize = True
        Me.CBkcZ4.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ4.Location = New System.Drawing.Point(1, 442)
        Me.CBkcZ4.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ4.Name = "CBkcZ4"
        Me.CBkcZ4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ4.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ4.TabIndex = 165
        Me.CBkcZ4.Text = "ハングル固有数詞・基 (連用)"
        Me.CBkcZ4.UseVisualStyleBackColor = False
        '
        'LBkcZ3
        '
        Me.LBkcZ3.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ3, 2)
        Me.LBkcZ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ3.Location = New System.Drawing.Point(181, 421)
        Me.LBkcZ3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ3.Name = "LBkcZ3"
        Me.LBkcZ3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ3.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ3.TabIndex = 164
        Me.LBkcZ3.Text = "1:하나  2:둘  3:셋  4:넷     5:다섯  6:여섯  7:일곱  8:여덟  9:아홉  10:열     1" &
    "1:열하나  20:스물"
        Me.LBkcZ3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcZ2
        '
        Me.LBkcZ2.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ2, 2)
        Me.LBkcZ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcZ2.Location = New System.Drawing.Point(181, 505)
        Me.LBkcZ2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ2.Name = "LBkcZ2"
        Me.LBkcZ2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ2.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ2.TabIndex = 163
        Me.LBkcZ2.Text = "（先頭以外の６[육]を[륙]にする）"
        Me.LBkcZ2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ3
        '
        Me.CBkcZ3.AutoSize = True
        Me.CBkcZ3.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ3.Location = New System.Drawing.Point(1, 421)
        Me.CBkcZ3.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ3.Name = "CBkcZ3"
        Me.CBkcZ3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ3.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ3.TabIndex = 162
        Me.CBkcZ3.Text = "ハングル固有数詞・基 (単独)"
        Me.CBkcZ3.UseVisualStyleBackColor = False
        '
        'CBkcZ2
        '
        Me.CBkcZ2.AutoSize = True
        Me.CBkcZ2.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ2.Location = New System.Drawing.Point(1, 505)
        Me.CBkcZ2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ2.Name = "CBkcZ2"
        Me.CBkcZ2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ2.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ2.TabIndex = 161
        Me.CBkcZ2.Text = "ハングルで６[륙]のルールを適用"
        Me.CBkcZ2.UseVisualStyleBackColor = False
        '
        'LBkcZ1
        '
        Me.LBkcZ1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ1, 2)
        Me.LBkcZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ1.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ1.Location = New System.Drawing.Point(181, 820)
        Me.LBkcZ1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ1.Name = "LBkcZ1"
        Me.LBkcZ1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ1.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ1.TabIndex = 160
        Me.LBkcZ1.Text = "[3.14](三緡一分四厘)→[三緡一毫四分]　（中国 広東語）（中国 普通話 毛の旧字）"
        Me.LBkcZ1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ1
        '
        Me.CBkcZ1.AutoSize = True
        Me.CBkcZ1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CBkcZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ1.Location = New System.Drawing.Point(1, 820)
        Me.CBkcZ1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ1.Name = "CBkcZ1"
        Me.CBkcZ1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ1.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ1.TabIndex = 159
        Me.CBkcZ1.Text = "小数第一位として[毫]を挿入"
        Me.CBkcZ1.UseVisualStyleBackColor = False
        '
        'LBkcZ0
        '
        Me.LBkcZ0.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ0, 2)
        Me.LBkcZ0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ0.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ0.Location = New System.Drawing.Point(181, 757)
        Me.LBkcZ0.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ0.Name = "LBkcZ0"
        Me.LBkcZ0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ0.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ0.TabIndex = 158
        Me.LBkcZ0.Text = "[3.04](三円〇四銭 | 參圓零肆錢 | 삼원영사전)→[三円四銭 | 參圓肆錢 | 삼원사전]"
        Me.LBkcZ0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ0
        '
        Me.CBkcZ0.AutoSize = True
        Me.CBkcZ0.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBkcZ0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ0.Location = New System.Drawing.Point(1, 757)
        Me.CBkcZ0.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ0.Name = "CBkcZ0"
        Me.CBkcZ0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ0.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ0.TabIndex = 157
        Me.CBkcZ0.Text = "[銭][錢][전]での 0n は ｎ のみ"
        Me.CBkcZ0.UseVisualStyleBackColor = False
        '
        'LBkcZ
        '
        Me.LBkcZ.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcZ, 2)
        Me.LBkcZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcZ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcZ.Location = New System.Drawing.Point(181, 736)
        Me.LBkcZ.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcZ.Name = "LBkcZ"
        Me.LBkcZ.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcZ.Size = New System.Drawing.Size(490, 20)
        Me.LBkcZ.TabIndex = 156
        Me.LBkcZ.Text = "[3.14](삼원일푼사리)→[삼원십사전]　（韓国・朝鮮式）"
        Me.LBkcZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcZ
        '
        Me.CBkcZ.AutoSize = True
        Me.CBkcZ.BackColor = System.Drawing.Color.YellowGreen
        Me.CBkcZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcZ.Location = New System.Drawing.Point(1, 736)
        Me.CBkcZ.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcZ.Name = "CBkcZ"
        Me.CBkcZ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcZ.Size = New System.Drawing.Size(179, 20)
        Me.CBkcZ.TabIndex = 155
        Me.CBkcZ.Text = "小数一・二位として[전]を挿入"
        Me.CBkcZ.UseVisualStyleBackColor = False
        '
        'LBkcY
        '
        Me.LBkcY.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcY, 2)
        Me.LBkcY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcY.Location = New System.Drawing.Point(181, 715)
        Me.LBkcY.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcY.Name = "LBkcY"
        Me.LBkcY.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcY.Size = New System.Drawing.Size(490, 20)
        Me.LBkcY.TabIndex = 154
        Me.LBkcY.Text = "[3.14](參圓壹分肆釐)→[參圓拾肆錢]　（日本式・大字・旧字体）"
        Me.LBkcY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcY
        '
        Me.CBkcY.AutoSize = True
        Me.CBkcY.BackColor = System.Drawing.Color.DarkKhaki
        Me.CBkcY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcY.Location = New System.Drawing.Point(1, 715)
        Me.CBkcY.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcY.Name = "CBkcY"
        Me.CBkcY.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcY.Size = New System.Drawing.Size(179, 20)
        Me.CBkcY.TabIndex = 153
        Me.CBkcY.Text = "小数一・二位として[錢]を挿入"
        Me.CBkcY.UseVisualStyleBackColor = False
        '
        'LBkcW
        '
        Me.LBkcW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcW, 2)
        Me.LBkcW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcW.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcW.Location = New System.Drawing.Point(181, 694)
        Me.LBkcW.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcW.Name = "LBkcW"
        Me.LBkcW.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcW.Size = New System.Drawing.Size(490, 20)
        Me.LBkcW.TabIndex = 152
        Me.LBkcW.Text = "[3.14](三円一分四厘)→[三円十四銭]　（日本式）"
        Me.LBkcW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcW
        '
        Me.CBkcW.AutoSize = True
        Me.CBkcW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CBkcW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcW.Location = New System.Drawing.Point(1, 694)
        Me.CBkcW.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcW.Name = "CBkcW"
        Me.CBkcW.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcW.Size = New System.Drawing.Size(179, 20)
        Me.CBkcW.TabIndex = 151
        Me.CBkcW.Text = "小数一・二位として[銭]を挿入"
        Me.CBkcW.UseVisualStyleBackColor = False
        '
        'LBkcV
        '
        Me.LBkcV.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcV, 2)
        Me.LBkcV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcV.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcV.Location = New System.Drawing.Point(181, 673)
        Me.LBkcV.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcV.Name = "LBkcV"
        Me.LBkcV.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcV.Size = New System.Drawing.Size(490, 20)
        Me.LBkcV.TabIndex = 150
        Me.LBkcV.Text = "[0.123](〇・一分二厘三毛)→[一分二厘三毛]　　　（命数の併記を推奨）"
        Me.LBkcV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcV
        '
        Me.CBkcV.AutoSize = True
        Me.CBkcV.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.CBkcV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcV.Location = New System.Drawing.Point(1, 673)
        Me.CBkcV.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcV.Name = "CBkcV"
        Me.CBkcV.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcV.Size = New System.Drawing.Size(179, 20)
        Me.CBkcV.TabIndex = 149
        Me.CBkcV.Text = "整数部が無ければ小数部のみ"
        Me.CBkcV.UseVisualStyleBackColor = False
        '
        'CBkcU
        '
        Me.CBkcU.AutoSize = True
        Me.CBkcU.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CBkcU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcU.Location = New System.Drawing.Point(1, 106)
        Me.CBkcU.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcU.Name = "CBkcU"
        Me.CBkcU.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcU.Size = New System.Drawing.Size(179, 20)
        Me.CBkcU.TabIndex = 148
        Me.CBkcU.Text = "[0.5] は [半] にする"
        Me.CBkcU.UseVisualStyleBackColor = False
        '
        'LBkcU
        '
        Me.LBkcU.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcU, 2)
        Me.LBkcU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcU.Location = New System.Drawing.Point(181, 106)
        Me.LBkcU.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcU.Name = "LBkcU"
        Me.LBkcU.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcU.Size = New System.Drawing.Size(490, 20)
        Me.LBkcU.TabIndex = 147
        Me.LBkcU.Text = "[2.5](二・五)→[二個半]　（単位スタイル・口語体の表現）"
        Me.LBkcU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcT
        '
        Me.CBkcT.AutoSize = True
        Me.CBkcT.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CBkcT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcT.Location = New System.Drawing.Point(1, 862)
        Me.CBkcT.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcT.Name = "CBkcT"
        Me.CBkcT.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcT.Size = New System.Drawing.Size(179, 20)
        Me.CBkcT.TabIndex = 146
        Me.CBkcT.Text = "小数一・二位に[毫][先]を挿入"
        Me.CBkcT.UseVisualStyleBackColor = False
        '
        'CBkcS
        '
        Me.CBkcS.AutoSize = True
        Me.CBkcS.BackColor = System.Drawing.Color.LightCyan
        Me.CBkcS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcS.Location = New System.Drawing.Point(1, 841)
        Me.CBkcS.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcS.Name = "CBkcS"
        Me.CBkcS.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcS.Size = New System.Drawing.Size(179, 20)
        Me.CBkcS.TabIndex = 145
        Me.CBkcS.Text = "小数一・二位に[毫][仙]を挿入"
        Me.CBkcS.UseVisualStyleBackColor = False
        '
        'LBkcT
        '
        Me.LBkcT.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcT, 2)
        Me.LBkcT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcT.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcT.Location = New System.Drawing.Point(181, 862)
        Me.LBkcT.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcT.Name = "LBkcT"
        Me.LBkcT.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcT.Size = New System.Drawing.Size(490, 20)
        Me.LBkcT.TabIndex = 144
        Me.LBkcT.Text = "[3.14](三圓一分四厘)→[三圓一毫四先]　（中国 広東語 香港,マカオ）"
        Me.LBkcT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcS
        '
        Me.LBkcS.BackColor = System.Drawing.Color.LightCyan
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcS, 2)
        Me.LBkcS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcS.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcS.Location = New System.Drawing.Point(181, 841)
        Me.LBkcS.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcS.Name = "LBkcS"
        Me.LBkcS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcS.Size = New System.Drawing.Size(490, 20)
        Me.LBkcS.TabIndex = 143
        Me.LBkcS.Text = "[3.14](三圓一分四厘)→[三圓一毫四仙]　（中国 広東語 香港,マカオ）"
        Me.LBkcS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcR
        '
        Me.CBkcR.AutoSize = True
        Me.CBkcR.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CBkcR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcR.Location = New System.Drawing.Point(1, 883)
        Me.CBkcR.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcR.Name = "CBkcR"
        Me.CBkcR.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcR.Size = New System.Drawing.Size(179, 20)
        Me.CBkcR.TabIndex = 142
        Me.CBkcR.Text = "小数一・二位に[毫][樞]を挿入"
        Me.CBkcR.UseVisualStyleBackColor = False
        '
        'CBkcQ
        '
        Me.CBkcQ.AutoSize = True
        Me.CBkcQ.BackColor = System.Drawing.Color.Pink
        Me.CBkcQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcQ.Location = New System.Drawing.Point(1, 799)
        Me.CBkcQ.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcQ.Name = "CBkcQ"
        Me.CBkcQ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcQ.Size = New System.Drawing.Size(179, 20)
        Me.CBkcQ.TabIndex = 141
        Me.CBkcQ.Text = "小数第一位として[毛]を挿入"
        Me.CBkcQ.UseVisualStyleBackColor = False
        '
        'LBkcR
        '
        Me.LBkcR.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcR, 2)
        Me.LBkcR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcR.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcR.Location = New System.Drawing.Point(181, 883)
        Me.LBkcR.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcR.Name = "LBkcR"
        Me.LBkcR.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcR.Size = New System.Drawing.Size(490, 20)
        Me.LBkcR.TabIndex = 140
        Me.LBkcR.Text = "[3.14](三銅一分四厘)→[三銅一毫四樞] [叄銅壹毫肆樞] [𠀧銅𠬠毫𦊚樞]　（ベトナム）"
        Me.LBkcR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcQ
        '
        Me.LBkcQ.BackColor = System.Drawing.Color.Pink
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcQ, 2)
        Me.LBkcQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcQ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcQ.Location = New System.Drawing.Point(181, 799)
        Me.LBkcQ.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcQ.Name = "LBkcQ"
        Me.LBkcQ.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcQ.Size = New System.Drawing.Size(490, 20)
        Me.LBkcQ.TabIndex = 139
        Me.LBkcQ.Text = "[3.14](三塊一分四厘)→[三塊一毛四分]　（中国 普通話 北京語 口語体）"
        Me.LBkcQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcP
        '
        Me.LBkcP.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LBkcP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcP.Location = New System.Drawing.Point(181, 85)
        Me.LBkcP.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcP.Name = "LBkcP"
        Me.LBkcP.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcP.Size = New System.Drawing.Size(228, 20)
        Me.LBkcP.TabIndex = 138
        Me.LBkcP.Text = "[一億千万]→[一億一千万] （日本語）"
        Me.LBkcP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcP
        '
        Me.CBkcP.AutoSize = True
        Me.CBkcP.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CBkcP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcP.Location = New System.Drawing.Point(1, 85)
        Me.CBkcP.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcP.Name = "CBkcP"
        Me.CBkcP.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcP.Size = New System.Drawing.Size(179, 20)
        Me.CBkcP.TabIndex = 137
        Me.CBkcP.Text = "[千]の位で １ を明記"
        Me.CBkcP.UseVisualStyleBackColor = False
        '
        'LBkcO
        '
        Me.LBkcO.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcO, 2)
        Me.LBkcO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcO.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcO.Location = New System.Drawing.Point(181, 400)
        Me.LBkcO.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcO.Name = "LBkcO"
        Me.LBkcO.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcO.Size = New System.Drawing.Size(490, 20)
        Me.LBkcO.TabIndex = 136
        Me.LBkcO.Text = "[101](𠬠𤾓零𠬠)→[𠬠𤾓𥘶𠬠] [1,001](𠬠𠦳空𤾓零𠬠)→[𠬠𠦳空𤾓𥘶𠬠] （ベトナム語）"
        Me.LBkcO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcO
        '
        Me.CBkcO.AutoSize = True
        Me.CBkcO.BackColor = System.Drawing.Color.DodgerBlue
        Me.CBkcO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcO.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcO.Location = New System.Drawing.Point(1, 400)
        Me.CBkcO.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcO.Name = "CBkcO"
        Me.CBkcO.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcO.Size = New System.Drawing.Size(179, 20)
        Me.CBkcO.TabIndex = 135
        Me.CBkcO.Text = "チュノム(𡨸喃)で [零] を [𥘶]"
        Me.CBkcO.UseVisualStyleBackColor = False
        '
        'LBkcN
        '
        Me.LBkcN.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcN, 2)
        Me.LBkcN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcN.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcN.Location = New System.Drawing.Point(181, 379)
        Me.LBkcN.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcN.Name = "LBkcN"
        Me.LBkcN.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcN.Size = New System.Drawing.Size(490, 20)
        Me.LBkcN.TabIndex = 134
        Me.LBkcN.Text = "[20](𠄩𨒒)→[𠄩𨔿] / [10]→[𨒒] [21]→[𠄩𨒒𠬠]　（ベトナム語）"
        Me.LBkcN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcN
        '
        Me.CBkcN.AutoSize = True
        Me.CBkcN.BackColor = System.Drawing.Color.DodgerBlue
        Me.CBkcN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcN.Location = New System.Drawing.Point(1, 379)
        Me.CBkcN.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcN.Name = "CBkcN"
        Me.CBkcN.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcN.Size = New System.Drawing.Size(179, 20)
        Me.CBkcN.TabIndex = 133
        Me.CBkcN.Text = "チュノム(𡨸喃)の20以上に [𨔿]"
        Me.CBkcN.UseVisualStyleBackColor = False
        '
        'LBkcM
        '
        Me.LBkcM.BackColor = System.Drawing.Color.Salmon
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcM, 2)
        Me.LBkcM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcM.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcM.Location = New System.Drawing.Point(181, 190)
        Me.LBkcM.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcM.Name = "LBkcM"
        Me.LBkcM.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcM.Size = New System.Drawing.Size(490, 20)
        Me.LBkcM.TabIndex = 132
        Me.LBkcM.Text = "[2200](两千两)→[两千二]（200で上の桁があるときは[二]を使う）　（中国語）"
        Me.LBkcM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcM
        '
        Me.CBkcM.AutoSize = True
        Me.CBkcM.BackColor = System.Drawing.Color.Salmon
        Me.CBkcM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcM.Location = New System.Drawing.Point(1, 190)
        Me.CBkcM.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcM.Name = "CBkcM"
        Me.CBkcM.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcM.Size = New System.Drawing.Size(179, 20)
        Me.CBkcM.TabIndex = 131
        Me.CBkcM.Text = "[兩]([两])で途中の200は[二]"
        Me.CBkcM.UseVisualStyleBackColor = False
        '
        'LBkcL
        '
        Me.LBkcL.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcL, 2)
        Me.LBkcL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcL.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcL.Location = New System.Drawing.Point(181, 358)
        Me.LBkcL.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcL.Name = "LBkcL"
        Me.LBkcL.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcL.Size = New System.Drawing.Size(490, 20)
        Me.LBkcL.TabIndex = 130
        Me.LBkcL.Text = "[𤾓]→[𠬠𤾓] [𠦳]→[𠬠𠦳] [兆]→[𠬠兆] [秭]→[𠬠秭]　（ベトナム語）"
        Me.LBkcL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcL
        '
        Me.CBkcL.AutoSize = True
        Me.CBkcL.BackColor = System.Drawing.Color.DodgerBlue
        Me.CBkcL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcL.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcL.Location = New System.Drawing.Point(1, 358)
        Me.CBkcL.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcL.Name = "CBkcL"
        Me.CBkcL.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcL.Size = New System.Drawing.Size(179, 20)
        Me.CBkcL.TabIndex = 129
        Me.CBkcL.Text = "チュノム(𡨸喃)で １ (𠬠)を明記"
        Me.CBkcL.UseVisualStyleBackColor = False
        '
        'LBkcK
        '
        Me.LBkcK.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcK, 2)
        Me.LBkcK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcK.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcK.Location = New System.Drawing.Point(181, 316)
        Me.LBkcK.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcK.Name = "LBkcK"
        Me.LBkcK.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcK.Size = New System.Drawing.Size(490, 20)
        Me.LBkcK.TabIndex = 128
    End Sub
End Class
