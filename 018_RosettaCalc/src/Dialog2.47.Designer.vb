Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart61()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'TableLayoutPanel130
        '
        Me.TableLayoutPanel130.Controls.Add(Me.RBay10, 0, 0)
        Me.TableLayoutPanel130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel130.Location = New System.Drawing.Point(62, 66)
        Me.TableLayoutPanel130.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel130.Name = "TableLayoutPanel130"
        Me.TableLayoutPanel130.RowCount = 1
        Me.TableLayoutPanel130.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel130.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel130.Size = New System.Drawing.Size(260, 21)
        Me.TableLayoutPanel130.TabIndex = 481
        '
        'TableLayoutPanel199
        '
        Me.TableLayoutPanel199.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel199.ColumnCount = 2
        Me.TableLayoutPanel199.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel199.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel199.Controls.Add(Me.TableLayoutPanel202, 1, 3)
        Me.TableLayoutPanel199.Controls.Add(Me.TableLayoutPanel201, 1, 1)
        Me.TableLayoutPanel199.Controls.Add(Me.LabelBraille1, 0, 1)
        Me.TableLayoutPanel199.Controls.Add(Me.LabelBraille3, 0, 3)
        Me.TableLayoutPanel199.Controls.Add(Me.TableLayoutPanel200, 1, 2)
        Me.TableLayoutPanel199.Controls.Add(Me.LabelBraille2, 0, 2)
        Me.TableLayoutPanel199.Controls.Add(Me.ButtonBraille, 0, 0)
        Me.TableLayoutPanel199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel199.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel199.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel199.Name = "TableLayoutPanel199"
        Me.TableLayoutPanel199.RowCount = 4
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel199, 3)
        Me.TableLayoutPanel199.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel199.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel199.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel199.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel199.Size = New System.Drawing.Size(364, 88)
        Me.TableLayoutPanel199.TabIndex = 485
        '
        'TableLayoutPanel202
        '
        Me.TableLayoutPanel202.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel202.ColumnCount = 4
        Me.TableLayoutPanel202.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel202.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel202.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel202.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel202.Controls.Add(Me.RBbr11, 1, 0)
        Me.TableLayoutPanel202.Controls.Add(Me.RBbr13, 3, 0)
        Me.TableLayoutPanel202.Controls.Add(Me.RBbr12, 2, 0)
        Me.TableLayoutPanel202.Controls.Add(Me.RBbr10, 0, 0)
        Me.TableLayoutPanel202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel202.Location = New System.Drawing.Point(62, 66)
        Me.TableLayoutPanel202.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel202.Name = "TableLayoutPanel202"
        Me.TableLayoutPanel202.RowCount = 1
        Me.TableLayoutPanel202.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel202.Size = New System.Drawing.Size(301, 21)
        Me.TableLayoutPanel202.TabIndex = 488
        '
        'RBbr11
        '
        Me.RBbr11.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBbr11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr11.Location = New System.Drawing.Point(76, 1)
        Me.RBbr11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr11.Name = "RBbr11"
        Me.RBbr11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr11.Size = New System.Drawing.Size(74, 19)
        Me.RBbr11.TabIndex = 483
        Me.RBbr11.Text = "万・全長"
        Me.RBbr11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr11, resources.GetString("RBbr11.ToolTip"))
        Me.RBbr11.UseVisualStyleBackColor = False
        '
        'RBbr13
        '
        Me.RBbr13.BackColor = System.Drawing.Color.CadetBlue
        Me.RBbr13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr13.Location = New System.Drawing.Point(226, 1)
        Me.RBbr13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr13.Name = "RBbr13"
        Me.RBbr13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr13.Size = New System.Drawing.Size(74, 19)
        Me.RBbr13.TabIndex = 482
        Me.RBbr13.Text = "なし"
        Me.RBbr13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr13, "桁区切りをしない、数字だけの表現になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[1234567890]（先頭には数符が付きます）")
        Me.RBbr13.UseVisualStyleBackColor = False
        '
        'RBbr10
        '
        Me.RBbr10.BackColor = System.Drawing.Color.LightCyan
        Me.RBbr10.Checked = True
        Me.RBbr10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr10.Location = New System.Drawing.Point(1, 1)
        Me.RBbr10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr10.Name = "RBbr10"
        Me.RBbr10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr10.Size = New System.Drawing.Size(74, 19)
        Me.RBbr10.TabIndex = 479
        Me.RBbr10.TabStop = True
        Me.RBbr10.Text = "万・短縮"
        Me.RBbr10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr10, resources.GetString("RBbr10.ToolTip"))
        Me.RBbr10.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel201
        '
        Me.TableLayoutPanel201.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel201.ColumnCount = 2
        Me.TableLayoutPanel201.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel201.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel201.Controls.Add(Me.CbxBrailleReadWrite, 0, 0)
        Me.TableLayoutPanel201.Controls.Add(Me.CbxBrailleLanguage, 1, 0)
        Me.TableLayoutPanel201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel201.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel201.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel201.Name = "TableLayoutPanel201"
        Me.TableLayoutPanel201.RowCount = 1
        Me.TableLayoutPanel201.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel201.Size = New System.Drawing.Size(301, 21)
        Me.TableLayoutPanel201.TabIndex = 487
        '
        'CbxBrailleReadWrite
        '
        Me.CbxBrailleReadWrite.AutoSize = True
        Me.CbxBrailleReadWrite.BackColor = System.Drawing.Color.LightCyan
        Me.CbxBrailleReadWrite.Checked = True
        Me.CbxBrailleReadWrite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxBrailleReadWrite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxBrailleReadWrite.Location = New System.Drawing.Point(1, 1)
        Me.CbxBrailleReadWrite.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxBrailleReadWrite.Name = "CbxBrailleReadWrite"
        Me.CbxBrailleReadWrite.Padding = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.CbxBrailleReadWrite.Size = New System.Drawing.Size(149, 19)
        Me.CbxBrailleReadWrite.TabIndex = 481
        Me.CbxBrailleReadWrite.Text = "読み （凸面）"
        Me.CbxBrailleReadWrite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxBrailleReadWrite, resources.GetString("CbxBrailleReadWrite.ToolTip"))
        Me.CbxBrailleReadWrite.UseVisualStyleBackColor = False
        '
        'CbxBrailleLanguage
        '
        Me.CbxBrailleLanguage.AutoSize = True
        Me.CbxBrailleLanguage.BackColor = System.Drawing.Color.RoyalBlue
        Me.CbxBrailleLanguage.Checked = True
        Me.CbxBrailleLanguage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxBrailleLanguage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxBrailleLanguage.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CbxBrailleLanguage.Location = New System.Drawing.Point(151, 1)
        Me.CbxBrailleLanguage.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxBrailleLanguage.Name = "CbxBrailleLanguage"
        Me.CbxBrailleLanguage.Padding = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.CbxBrailleLanguage.Size = New System.Drawing.Size(149, 19)
        Me.CbxBrailleLanguage.TabIndex = 482
        Me.CbxBrailleLanguage.Text = "日本語 Japanese"
        Me.CbxBrailleLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxBrailleLanguage, resources.GetString("CbxBrailleLanguage.ToolTip"))
        Me.CbxBrailleLanguage.UseVisualStyleBackColor = False
        '
        'LabelBraille1
        '
        Me.LabelBraille1.BackColor = System.Drawing.Color.LightCyan
        Me.LabelBraille1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBraille1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBraille1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBraille1.Location = New System.Drawing.Point(1, 22)
        Me.LabelBraille1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBraille1.Name = "LabelBraille1"
        Me.LabelBraille1.Size = New System.Drawing.Size(60, 21)
        Me.LabelBraille1.TabIndex = 486
        Me.LabelBraille1.Text = "用途"
        Me.LabelBraille1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBraille1, "点字数字のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelBraille3
        '
        Me.LabelBraille3.BackColor = System.Drawing.Color.LightCyan
        Me.LabelBraille3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBraille3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBraille3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBraille3.Location = New System.Drawing.Point(1, 66)
        Me.LabelBraille3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBraille3.Name = "LabelBraille3"
        Me.LabelBraille3.Size = New System.Drawing.Size(60, 21)
        Me.LabelBraille3.TabIndex = 485
        Me.LabelBraille3.Text = "桁区切り"
        Me.LabelBraille3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBraille3, "点字数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel200
        '
        Me.TableLayoutPanel200.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel200.ColumnCount = 4
        Me.TableLayoutPanel200.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel200.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel200.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel200.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel200.Controls.Add(Me.ButtonBrailleMan1, 2, 0)
        Me.TableLayoutPanel200.Controls.Add(Me.ButtonBrailleAdd1, 3, 0)
        Me.TableLayoutPanel200.Controls.Add(Me.RBbr01, 1, 0)
        Me.TableLayoutPanel200.Controls.Add(Me.RBbr00, 0, 0)
        Me.TableLayoutPanel200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel200.Location = New System.Drawing.Point(62, 44)
        Me.TableLayoutPanel200.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel200.Name = "TableLayoutPanel200"
        Me.TableLayoutPanel200.RowCount = 1
        Me.TableLayoutPanel200.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel200.Size = New System.Drawing.Size(301, 21)
        Me.TableLayoutPanel200.TabIndex = 484
        '
        'ButtonBrailleMan1
        '
        Me.ButtonBrailleMan1.BackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonBrailleMan1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBrailleMan1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBrailleMan1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonBrailleMan1.Location = New System.Drawing.Point(151, 1)
        Me.ButtonBrailleMan1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBrailleMan1.Name = "ButtonBrailleMan1"
        Me.ButtonBrailleMan1.Size = New System.Drawing.Size(74, 19)
        Me.ButtonBrailleMan1.TabIndex = 490
        Me.ButtonBrailleMan1.Text = "万進法命数"
        Me.ToolTip2.SetToolTip(Me.ButtonBrailleMan1, "【点字数字・万進法命数】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると、別画面が開いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日本語の点字数字における、万進法の" & _
                "命数を調整できます。")
        Me.ButtonBrailleMan1.UseVisualStyleBackColor = False
        '
        'ButtonBrailleAdd1
        '
        Me.ButtonBrailleAdd1.BackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonBrailleAdd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBrailleAdd1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBrailleAdd1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonBrailleAdd1.Location = New System.Drawing.Point(226, 1)
        Me.ButtonBrailleAdd1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBrailleAdd1.Name = "ButtonBrailleAdd1"
        Me.ButtonBrailleAdd1.Size = New System.Drawing.Size(74, 19)
        Me.ButtonBrailleAdd1.TabIndex = 489
        Me.ButtonBrailleAdd1.Text = "日本語音節"
        Me.ToolTip2.SetToolTip(Me.ButtonBrailleAdd1, "【点字数字・日本語音節】…後続語の音節変化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると、別画面が開いて、詳細を設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日本語の点字数字における、数字の後に追加す" & _
                "る助数詞などの語については" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先行する数値に伴う発音の変化に関して、濁音符と半濁音符の対応表を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「～本」(ホン)" & Global.Microsoft.VisualBasic.ChrW(12288) & "→" & Global.Microsoft.VisualBasic.ChrW(12288) & "「１ポン」「２ホン」「３ボン」「６ポン」「1000ボン」")
        Me.ButtonBrailleAdd1.UseVisualStyleBackColor = False
        '
        'RBbr01
        '
        Me.RBbr01.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBbr01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr01.Location = New System.Drawing.Point(76, 1)
        Me.RBbr01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr01.Name = "RBbr01"
        Me.RBbr01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr01.Size = New System.Drawing.Size(74, 19)
        Me.RBbr01.TabIndex = 481
        Me.RBbr01.Text = "記号"
        Me.RBbr01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr01, "負の数の場合は、数符の前に、マイナス(-)の点字記号が入ります。")
        Me.RBbr01.UseVisualStyleBackColor = False
        '
        'RBbr00
        '
        Me.RBbr00.BackColor = System.Drawing.Color.LightCyan
        Me.RBbr00.Checked = True
        Me.RBbr00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr00.Location = New System.Drawing.Point(1, 1)
        Me.RBbr00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr00.Name = "RBbr00"
        Me.RBbr00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr00.Size = New System.Drawing.Size(74, 19)
        Me.RBbr00.TabIndex = 479
        Me.RBbr00.TabStop = True
        Me.RBbr00.Text = "文字"
        Me.RBbr00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr00, "負の数の場合は、数符の前に「マイナス」の語が点字で入ります。")
        Me.RBbr00.UseVisualStyleBackColor = False
        '
        'LabelBraille2
        '
        Me.LabelBraille2.BackColor = System.Drawing.Color.LightCyan
        Me.LabelBraille2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBraille2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBraille2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBraille2.Location = New System.Drawing.Point(1, 44)
        Me.LabelBraille2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBraille2.Name = "LabelBraille2"
        Me.LabelBraille2.Size = New System.Drawing.Size(60, 21)
        Me.LabelBraille2.TabIndex = 483
        Me.LabelBraille2.Text = "負数表現"
        Me.LabelBraille2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBraille2, "点字数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel238
        '
        Me.TableLayoutPanel238.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel238.ColumnCount = 2
        Me.TableLayoutPanel238.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel238.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel238.Controls.Add(Me.LabelEtruscans, 0, 1)
        Me.TableLayoutPanel238.Controls.Add(Me.TableLayoutPanel240, 1, 1)
        Me.TableLayoutPanel238.Controls.Add(Me.ButtonEtruscans, 0, 0)
        Me.TableLayoutPanel238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel238.Location = New System.Drawing.Point(368, 502)
        Me.TableLayoutPanel238.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel238.Name = "TableLayoutPanel238"
        Me.TableLayoutPanel238.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel238, 2)
        Me.TableLayoutPanel238.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel238.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel238.Size = New System.Drawing.Size(323, 44)
        Me.TableLayoutPanel238.TabIndex = 496
        '
        'LabelEtruscans
        '
        Me.LabelEtruscans.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelEtruscans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEtruscans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEtruscans.Location = New System.Drawing.Point(1, 22)
        Me.LabelEtruscans.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEtruscans.Name = "LabelEtruscans"
        Me.LabelEtruscans.Size = New System.Drawing.Size(60, 21)
        Me.LabelEtruscans.TabIndex = 485
        Me.LabelEtruscans.Tag = ""
        Me.LabelEtruscans.Text = "種類"
        Me.LabelEtruscans.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelEtruscans, "エトルリア系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel240
        '
        Me.TableLayoutPanel240.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel240.ColumnCount = 8
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel240.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel240.Controls.Add(Me.RBet20, 6, 0)
        Me.TableLayoutPanel240.Controls.Add(Me.RBet10, 3, 0)
        Me.TableLayoutPanel240.Controls.Add(Me.RBet21, 7, 0)
        Me.TableLayoutPanel240.Controls.Add(Me.RBet11, 4, 0)
        Me.TableLayoutPanel240.Controls.Add(Me.RBet01, 1, 0)
        Me.TableLayoutPanel240.Controls.Add(Me.RBet00, 0, 0)
        Me.TableLayoutPanel240.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel240.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel240.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel240.Name = "TableLayoutPanel240"
        Me.TableLayoutPanel240.RowCount = 1
        Me.TableLayoutPanel240.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel240.Size = New System.Drawing.Size(260, 21)
        Me.TableLayoutPanel240.TabIndex = 479
        '
        'RBet20
        '
        Me.RBet20.AutoSize = True
        Me.RBet20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet20.Enabled = False
        Me.RBet20.Location = New System.Drawing.Point(171, 1)
        Me.RBet20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet20.Name = "RBet20"
        Me.RBet20.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.RBet20.Size = New System.Drawing.Size(41, 19)
        Me.RBet20.TabIndex = 5
        Me.RBet20.Text = "Ｃ"
        Me.RBet20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBet20.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel257
        '
        Me.TableLayoutPanel257.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel257.ColumnCount = 2
        Me.TableLayoutPanel257.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel257.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel257.Controls.Add(Me.ButtonCopticEpact, 0, 0)
        Me.TableLayoutPanel257.Controls.Add(Me.LabelCopticEpact, 0, 1)
        Me.TableLayoutPanel257.Controls.Add(Me.TableLayoutPanel255, 1, 1)
        Me.TableLayoutPanel257.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel257.Location = New System.Drawing.Point(0, 273)
        Me.TableLayoutPanel257.Margin = New System.Windows.Forms.Padding(0, 1, 2, 1)
        Me.TableLayoutPanel257.Name = "TableLayoutPanel257"
        Me.TableLayoutPanel257.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel257, 2)
        Me.TableLayoutPanel257.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel257.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel257.Size = New System.Drawing.Size(364, 44)
        Me.TableLayoutPanel257.TabIndex = 503
        '
        'TableLayoutPanel255
        '
        Me.TableLayoutPanel255.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel255.ColumnCount = 4
        Me.TableLayoutPanel255.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel255.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel255.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel255.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel255.Controls.Add(Me.RBep03, 1, 0)
        Me.TableLayoutPanel255.Controls.Add(Me.RBep02, 3, 0)
        Me.TableLayoutPanel255.Controls.Add(Me.RBep01, 2, 0)
        Me.TableLayoutPanel255.Controls.Add(Me.RBep00, 0, 0)
        Me.TableLayoutPanel255.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel255.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel255.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel255.Name = "TableLayoutPanel255"
        Me.TableLayoutPanel255.RowCount = 1
        Me.TableLayoutPanel255.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel255.Size = New System.Drawing.Size(301, 21)
        Me.TableLayoutPanel255.TabIndex = 487
        '
        'RBep03
        '
        Me.RBep03.AutoSize = True
        Me.RBep03.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.RBep03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBep03.Location = New System.Drawing.Point(55, 1)
        Me.RBep03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBep03.Name = "RBep03"
        Me.RBep03.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBep03.Size = New System.Drawing.Size(59, 19)
        Me.RBep03.TabIndex = 4
        Me.RBep03.Text = "描画"
        Me.RBep03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBep03, "【上曲線】　描画" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「結合用チルダ」をグラフィクス処理により横へ伸ばして" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　曲線記号が数値表現の全体の上にかかるよう" & _
                "にします。")
        Me.RBep03.UseVisualStyleBackColor = False
        '
        'RBep02
        '
        Me.RBep02.AutoSize = True
        Me.RBep02.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBep02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBep02.Location = New System.Drawing.Point(204, 1)
        Me.RBep02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBep02.Name = "RBep02"
        Me.RBep02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBep02.Size = New System.Drawing.Size(96, 19)
        Me.RBep02.TabIndex = 3
        Me.RBep02.Text = "記号（すべて）"
        Me.RBep02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBep02, "【上曲線】　記号（すべて）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「結合用チルダ」を、すべての文字に対して個別に用いま" & _
                "す。")
        Me.RBep02.UseVisualStyleBackColor = False
        '
        'RBep01
        '
        Me.RBep01.AutoSize = True
        Me.RBep01.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.RBep01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBep01.Location = New System.Drawing.Point(115, 1)
        Me.RBep01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBep01.Name = "RBep01"
        Me.RBep01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBep01.Size = New System.Drawing.Size(88, 19)
        Me.RBep01.TabIndex = 2
        Me.RBep01.Text = "記号（先頭）"
        Me.RBep01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBep01, "【上曲線】　記号（先頭）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「結合用チルダ」" & _
                "を、先頭の１文字に対して１つだけ用います。")
        Me.RBep01.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel243)
        Me.TabPage6.Location = New System.Drawing.Point(4, 39)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(10, 10, 10, 4)
        Me.TabPage6.Size = New System.Drawing.Size(711, 628)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "進法"
        '
        'TableLayoutPanel243
        '
        Me.TableLayoutPanel243.ColumnCount = 1
        Me.TableLayoutPanel243.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel243.Controls.Add(Me.TableLayoutPanel155, 0, 0)
        Me.TableLayoutPanel243.Controls.Add(Me.TableLayoutPanel246, 0, 2)
        Me.TableLayoutPanel243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel243.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel243.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel243.Name = "TableLayoutPanel243"
        Me.TableLayoutPanel243.RowCount = 4
        Me.TableLayoutPanel243.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel243.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel243.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel243.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel243.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel243.Size = New System.Drawing.Size(691, 614)
        Me.TableLayoutPanel243.TabIndex = 3
        '
        'TableLayoutPanel155
        '
        Me.TableLayoutPanel155.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel155.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel155.ColumnCount = 5
        Me.TableLayoutPanel155.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel155.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel155.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel155.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel155.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel155.Controls.Add(Me.TableLayoutPanel117, 0, 2)
        Me.TableLayoutPanel155.Controls.Add(Me.ButtonRadix, 0, 0)
        Me.TableLayoutPanel155.Controls.Add(Me.TableLayoutPanel156, 1, 1)
        Me.TableLayoutPanel155.Controls.Add(Me.TableLayoutPanel161, 2, 1)
        Me.TableLayoutPanel155.Controls.Add(Me.TableLayoutPanelRadix, 0, 1)
        Me.TableLayoutPanel155.Controls.Add(Me.TableLayoutPanel118, 1, 2)
        Me.TableLayoutPanel155.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel155.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel155.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel155.Name = "TableLayoutPanel155"
        Me.TableLayoutPanel155.RowCount = 3
        Me.TableLayoutPanel155.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel155.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel155.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel155.Size = New System.Drawing.Size(691, 230)
        Me.TableLayoutPanel155.TabIndex = 2
        '
        'TableLayoutPanel117
        '
        Me.TableLayoutPanel117.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel117.ColumnCount = 2
        Me.TableLayoutPanel117.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel117.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel117.Controls.Add(Me.LabelRadix03, 0, 0)
        Me.TableLayoutPanel117.Controls.Add(Me.CheckBoxRdixALL, 0, 1)
        Me.TableLayoutPanel117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel117.Location = New System.Drawing.Point(1, 185)
        Me.TableLayoutPanel117.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel117.Name = "TableLayoutPanel117"
        Me.TableLayoutPanel117.RowCount = 2
        Me.TableLayoutPanel117.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel117.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel117.Size = New System.Drawing.Size(85, 44)
        Me.TableLayoutPanel117.TabIndex = 504
        '
        'LabelRadix03
        '
        Me.LabelRadix03.AutoSize = True
        Me.LabelRadix03.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.LabelRadix03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel117.SetColumnSpan(Me.LabelRadix03, 2)
        Me.LabelRadix03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRadix03.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelRadix03.Location = New System.Drawing.Point(1, 1)
        Me.LabelRadix03.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRadix03.Name = "LabelRadix03"
        Me.LabelRadix03.Size = New System.Drawing.Size(83, 23)
        Me.LabelRadix03.TabIndex = 499
        Me.LabelRadix03.Text = "個別設定"
        Me.LabelRadix03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRadix03, resources.GetString("LabelRadix03.ToolTip"))
        '
        'CheckBoxRdixALL
        '
        Me.CheckBoxRdixALL.AutoSize = True
        Me.CheckBoxRdixALL.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.TableLayoutPanel117.SetColumnSpan(Me.CheckBoxRdixALL, 2)
        Me.CheckBoxRdixALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxRdixALL.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxRdixALL.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxRdixALL.Location = New System.Drawing.Point(1, 25)
        Me.CheckBoxRdixALL.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxRdixALL.Name = "CheckBoxRdixALL"
        Me.CheckBoxRdixALL.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.CheckBoxRdixALL.Size = New System.Drawing.Size(83, 18)
        Me.CheckBoxRdixALL.TabIndex = 506
        Me.CheckBoxRdixALL.Text = "一括設定"
        Me.CheckBoxRdixALL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxRdixALL, "一括設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここにチェックが入ると、２・８・１０・１６進数のうち、現在選択中の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「個別設定」の状況を用いて、すべて一律に、同じ設定にします。")
        Me.CheckBoxRdixALL.UseVisualStyleBackColor = False
        '
        'ButtonRadix
        '
        Me.ButtonRadix.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.TableLayoutPanel155.SetColumnSpan(Me.ButtonRadix, 5)
        Me.ButtonRadix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRadix.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRadix.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRadix.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonRadix.Location = New System.Drawing.Point(1, 1)
        Me.ButtonRadix.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRadix.Name = "ButtonRadix"
        Me.ButtonRadix.Size = New System.Drawing.Size(689, 20)
        Me.ButtonRadix.TabIndex = 477
        Me.ButtonRadix.Text = "基数法（ｎ進数）・１～５　Radix"
        Me.ToolTip2.SetToolTip(Me.ButtonRadix, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonRadix.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel156
        '
        Me.TableLayoutPanel156.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel156.ColumnCount = 2
        Me.TableLayoutPanel156.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel156.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel156.Controls.Add(Me.TableLayoutPanel157, 0, 2)
        Me.TableLayoutPanel156.Controls.Add(Me.LbsRdix, 0, 0)
        Me.TableLayoutPanel156.Controls.Add(Me.TableLayoutPanel159, 1, 2)
        Me.TableLayoutPanel156.Controls.Add(Me.TableLayoutPanel163, 0, 1)
        Me.TableLayoutPanel156.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel156.Location = New System.Drawing.Point(87, 22)
        Me.TableLayoutPanel156.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel156.Name = "TableLayoutPanel156"
        Me.TableLayoutPanel156.RowCount = 3
        Me.TableLayoutPanel156.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel156.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel156.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel156.Size = New System.Drawing.Size(290, 162)
        Me.TableLayoutPanel156.TabIndex = 483
        '
        'TableLayoutPanel157
        '
        Me.TableLayoutPanel157.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.TableLayoutPanel157.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel157.ColumnCount = 2
        Me.TableLayoutPanel157.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel157.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel157.Controls.Add(Me.LabelRadix01, 0, 0)
        Me.TableLayoutPanel157.Controls.Add(Me.rbkRdix1, 1, 1)
        Me.TableLayoutPanel157.Controls.Add(Me.rbkRdix0, 0, 1)
        Me.TableLayoutPanel157.Controls.Add(Me.TableLayoutPanel158, 0, 2)
        Me.TableLayoutPanel157.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel157.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel157.Location = New System.Drawing.Point(1, 84)
        Me.TableLayoutPanel157.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel157.Name = "TableLayoutPanel157"
        Me.TableLayoutPanel157.RowCount = 3
        Me.TableLayoutPanel157.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel157.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel157.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel157.Size = New System.Drawing.Size(172, 77)
        Me.TableLayoutPanel157.TabIndex = 494
        '
        'LabelRadix01
        '
        Me.LabelRadix01.AutoSize = True
        Me.TableLayoutPanel157.SetColumnSpan(Me.LabelRadix01, 2)
        Me.LabelRadix01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRadix01.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelRadix01.Location = New System.Drawing.Point(1, 1)
        Me.LabelRadix01.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRadix01.Name = "LabelRadix01"
        Me.LabelRadix01.Size = New System.Drawing.Size(170, 20)
        Me.LabelRadix01.TabIndex = 491
        Me.LabelRadix01.Text = "桁区切り"
        Me.LabelRadix01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRadix01, "桁区切り (分かち書き)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここで「する」を選ぶと、表現された数値の「整数部」お" & _
                "よび「小数部」が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下段スライダを用いて [0]～[10] の範" & _
                "囲で変更可能な「桁区切り桁数」により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　小数点の位置を基準に、等間隔に分割されます。")
        '
        'rbkRdix1
        '
        Me.rbkRdix1.AutoCheck = False
        Me.rbkRdix1.AutoSize = True
        Me.rbkRdix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbkRdix1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbkRdix1.Location = New System.Drawing.Point(86, 22)
        Me.rbkRdix1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbkRdix1.Name = "rbkRdix1"
        Me.rbkRdix1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbkRdix1.Size = New System.Drawing.Size(85, 20)
        Me.rbkRdix1.TabIndex = 2
        Me.rbkRdix1.Text = "する"
        Me.rbkRdix1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbkRdix1.UseVisualStyleBackColor = False
        '
        'rbkRdix0
        '
        Me.rbkRdix0.AutoCheck = False
        Me.rbkRdix0.AutoSize = True
        Me.rbkRdix0.Checked = True
        Me.rbkRdix0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbkRdix0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbkRdix0.Location = New System.Drawing.Point(1, 22)
        Me.rbkRdix0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbkRdix0.Name = "rbkRdix0"
        Me.rbkRdix0.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbkRdix0.Size = New System.Drawing.Size(84, 20)
        Me.rbkRdix0.TabIndex = 1
        Me.rbkRdix0.TabStop = True
        Me.rbkRdix0.Text = "しない"
        Me.rbkRdix0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbkRdix0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel158
        '
        Me.TableLayoutPanel158.ColumnCount = 2
        Me.TableLayoutPanel157.SetColumnSpan(Me.TableLayoutPanel158, 2)
        Me.TableLayoutPanel158.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel158.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel158.Controls.Add(Me.TbkRdix, 0, 0)
        Me.TableLayoutPanel158.Controls.Add(Me.LbkRdix, 1, 0)
        Me.TableLayoutPanel158.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel158.Location = New System.Drawing.Point(1, 43)
        Me.TableLayoutPanel158.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel158.Name = "TableLayoutPanel158"
        Me.TableLayoutPanel158.RowCount = 1
        Me.TableLayoutPanel158.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel158.Size = New System.Drawing.Size(170, 33)
        Me.TableLayoutPanel158.TabIndex = 492
        '
        'TbkRdix
        '
        Me.TbkRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TbkRdix.LargeChange = 1
        Me.TbkRdix.Location = New System.Drawing.Point(0, 0)
        Me.TbkRdix.Margin = New System.Windows.Forms.Padding(0)
        Me.TbkRdix.Name = "TbkRdix"
        Me.TbkRdix.Size = New System.Drawing.Size(135, 33)
        Me.TbkRdix.TabIndex = 487
        Me.TbkRdix.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip2.SetToolTip(Me.TbkRdix, "等間隔に分割する「桁区切りの桁数」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[0]～[10] の範囲で指定できます。")
        Me.TbkRdix.Value = 4
        '
        'LbkRdix
        '
        Me.LbkRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbkRdix.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbkRdix.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LbkRdix.Location = New System.Drawing.Point(135, 0)
        Me.LbkRdix.Margin = New System.Windows.Forms.Padding(0)
        Me.LbkRdix.Name = "LbkRdix"
        Me.LbkRdix.Size = New System.Drawing.Size(35, 33)
        Me.LbkRdix.TabIndex = 488
        Me.LbkRdix.Text = "4"
        Me.LbkRdix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbkRdix, "等間隔に分割する「桁区切りの桁数」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[0]～[10] の範囲で指定できます。")
        '
        'LbsRdix
        '
        Me.LbsRdix.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel156.SetColumnSpan(Me.LbsRdix, 2)
        Me.LbsRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbsRdix.Location = New System.Drawing.Point(1, 1)
        Me.LbsRdix.Margin = New System.Windows.Forms.Padding(0)
        Me.LbsRdix.Name = "LbsRdix"
        Me.LbsRdix.Size = New System.Drawing.Size(288, 59)
        Me.LbsRdix.TabIndex = 486
        Me.LbsRdix.Text = "11011.010101"
        Me.LbsRdix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbsRdix, resources.GetString("LbsRdix.ToolTip"))
        '
        'TableLayoutPanel159
        '
        Me.TableLayoutPanel159.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.TableLayoutPanel159.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel159.ColumnCount = 2
        Me.TableLayoutPanel159.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel159.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel159.Controls.Add(Me.LabelRadix02, 0, 0)
    End Sub

End Class
