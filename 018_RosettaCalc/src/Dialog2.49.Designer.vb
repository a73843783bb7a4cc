Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart64()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Dim DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'LbkCmpl
        '
        Me.LbkCmpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LbkCmpl, "等間隔に分割する「桁区切りの桁数」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[0]～[10] の範囲" & _
        "で指定できます。")
        '
        'TableLayoutPanel144
        '
        Me.TableLayoutPanel144.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanel144.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel144.ColumnCount = 2
        Me.TableLayoutPanel144.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel144.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel144.Controls.Add(Me.LabelBODH02, 0, 0)
        Me.TableLayoutPanel144.Controls.Add(Me.rbiCmpl0, 0, 1)
        Me.TableLayoutPanel144.Controls.Add(Me.rbiCmpl1, 1, 1)
        Me.TableLayoutPanel144.Controls.Add(Me.TableLayoutPanel_IntCmpl, 0, 2)
        Me.TableLayoutPanel144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel144.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel144.Location = New System.Drawing.Point(174, 1)
        Me.TableLayoutPanel144.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel144.Name = "TableLayoutPanel144"
        Me.TableLayoutPanel144.RowCount = 3
        Me.TableLayoutPanel144.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel144.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel144.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel144.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel144.Size = New System.Drawing.Size(115, 78)
        Me.TableLayoutPanel144.TabIndex = 495
        '
        'LabelBODH02
        '
        Me.LabelBODH02.AutoSize = True
        Me.TableLayoutPanel144.SetColumnSpan(Me.LabelBODH02, 2)
        Me.LabelBODH02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBODH02.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelBODH02.Location = New System.Drawing.Point(1, 1)
        Me.LabelBODH02.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBODH02.Name = "LabelBODH02"
        Me.LabelBODH02.Size = New System.Drawing.Size(113, 20)
        Me.LabelBODH02.TabIndex = 494
        Me.LabelBODH02.Text = "桁数一定化"
        Me.LabelBODH02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBODH02, resources.GetString("LabelBODH02.ToolTip"))
        '
        'rbiCmpl0
        '
        Me.rbiCmpl0.AutoCheck = False
        Me.rbiCmpl0.AutoSize = True
        Me.rbiCmpl0.Checked = True
        Me.rbiCmpl0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbiCmpl0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbiCmpl0.Location = New System.Drawing.Point(1, 22)
        Me.rbiCmpl0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbiCmpl0.Name = "rbiCmpl0"
        Me.rbiCmpl0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbiCmpl0.Size = New System.Drawing.Size(61, 20)
        Me.rbiCmpl0.TabIndex = 491
        Me.rbiCmpl0.TabStop = True
        Me.rbiCmpl0.Text = "しない"
        Me.rbiCmpl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbiCmpl0.UseVisualStyleBackColor = True
        '
        'rbiCmpl1
        '
        Me.rbiCmpl1.AutoCheck = False
        Me.rbiCmpl1.AutoSize = True
        Me.rbiCmpl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbiCmpl1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbiCmpl1.Location = New System.Drawing.Point(63, 22)
        Me.rbiCmpl1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbiCmpl1.Name = "rbiCmpl1"
        Me.rbiCmpl1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbiCmpl1.Size = New System.Drawing.Size(51, 20)
        Me.rbiCmpl1.TabIndex = 493
        Me.rbiCmpl1.Text = "する"
        Me.rbiCmpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbiCmpl1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_IntCmpl
        '
        Me.TableLayoutPanel_IntCmpl.ColumnCount = 2
        Me.TableLayoutPanel144.SetColumnSpan(Me.TableLayoutPanel_IntCmpl, 2)
        Me.TableLayoutPanel_IntCmpl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_IntCmpl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_IntCmpl.Controls.Add(Me.LBLUpDnCmpl, 0, 0)
        Me.TableLayoutPanel_IntCmpl.Controls.Add(Me.NumUpDnCmpl, 1, 0)
        Me.TableLayoutPanel_IntCmpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_IntCmpl.Location = New System.Drawing.Point(1, 43)
        Me.TableLayoutPanel_IntCmpl.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IntCmpl.Name = "TableLayoutPanel_IntCmpl"
        Me.TableLayoutPanel_IntCmpl.RowCount = 1
        Me.TableLayoutPanel_IntCmpl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IntCmpl.Size = New System.Drawing.Size(113, 34)
        Me.TableLayoutPanel_IntCmpl.TabIndex = 495
        '
        'LBLUpDnCmpl
        '
        Me.LBLUpDnCmpl.AutoSize = True
        Me.LBLUpDnCmpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLUpDnCmpl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBLUpDnCmpl.Location = New System.Drawing.Point(0, 0)
        Me.LBLUpDnCmpl.Margin = New System.Windows.Forms.Padding(0)
        Me.LBLUpDnCmpl.Name = "LBLUpDnCmpl"
        Me.LBLUpDnCmpl.Size = New System.Drawing.Size(45, 34)
        Me.LBLUpDnCmpl.TabIndex = 493
        Me.LBLUpDnCmpl.Text = "整数部桁数"
        Me.LBLUpDnCmpl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.LBLUpDnCmpl, "桁数を一定化する場合に用いる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整数部の桁数を指定で" & _
        "きます。")
        '
        'NumUpDnCmpl
        '
        Me.NumUpDnCmpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnCmpl.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnCmpl.Location = New System.Drawing.Point(48, 3)
        Me.NumUpDnCmpl.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUpDnCmpl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUpDnCmpl.Name = "NumUpDnCmpl"
        Me.NumUpDnCmpl.Size = New System.Drawing.Size(62, 28)
        Me.NumUpDnCmpl.TabIndex = 492
        Me.NumUpDnCmpl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.NumUpDnCmpl, "桁数を一定化する場合に用いる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整数部の桁数を指定で" & _
        "きます。")
        Me.NumUpDnCmpl.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel22.ColumnCount = 2
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonCmplQword, 1, 3)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonCmplDword, 1, 2)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonCmplWord, 0, 3)
        Me.TableLayoutPanel22.Controls.Add(Me.LabelBODH03, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.CheckBoxCmplALL, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.ButtonCmplByte, 0, 2)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 4
        Me.TableLayoutPanel283.SetRowSpan(Me.TableLayoutPanel22, 3)
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(85, 80)
        Me.TableLayoutPanel22.TabIndex = 503
        '
        'ButtonCmplQword
        '
        Me.ButtonCmplQword.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonCmplQword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCmplQword.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCmplQword.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCmplQword.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonCmplQword.Location = New System.Drawing.Point(41, 61)
        Me.ButtonCmplQword.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCmplQword.Name = "ButtonCmplQword"
        Me.ButtonCmplQword.Size = New System.Drawing.Size(43, 18)
        Me.ButtonCmplQword.TabIndex = 510
        Me.ButtonCmplQword.Text = "Qword"
        Me.ToolTip2.SetToolTip(Me.ButtonCmplQword, resources.GetString("ButtonCmplQword.ToolTip"))
        Me.ButtonCmplQword.UseVisualStyleBackColor = False
        '
        'ButtonCmplDword
        '
        Me.ButtonCmplDword.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonCmplDword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCmplDword.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCmplDword.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCmplDword.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonCmplDword.Location = New System.Drawing.Point(41, 42)
        Me.ButtonCmplDword.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCmplDword.Name = "ButtonCmplDword"
        Me.ButtonCmplDword.Size = New System.Drawing.Size(43, 18)
        Me.ButtonCmplDword.TabIndex = 509
        Me.ButtonCmplDword.Text = "Dword"
        Me.ToolTip2.SetToolTip(Me.ButtonCmplDword, resources.GetString("ButtonCmplDword.ToolTip"))
        Me.ButtonCmplDword.UseVisualStyleBackColor = False
        '
        'ButtonCmplWord
        '
        Me.ButtonCmplWord.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonCmplWord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCmplWord.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCmplWord.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCmplWord.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonCmplWord.Location = New System.Drawing.Point(1, 61)
        Me.ButtonCmplWord.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCmplWord.Name = "ButtonCmplWord"
        Me.ButtonCmplWord.Size = New System.Drawing.Size(39, 18)
        Me.ButtonCmplWord.TabIndex = 508
        Me.ButtonCmplWord.Text = "Word"
        Me.ToolTip2.SetToolTip(Me.ButtonCmplWord, resources.GetString("ButtonCmplWord.ToolTip"))
        Me.ButtonCmplWord.UseVisualStyleBackColor = False
        '
        'LabelBODH03
        '
        Me.LabelBODH03.AutoSize = True
        Me.LabelBODH03.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelBODH03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel22.SetColumnSpan(Me.LabelBODH03, 2)
        Me.LabelBODH03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBODH03.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelBODH03.Location = New System.Drawing.Point(1, 1)
        Me.LabelBODH03.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBODH03.Name = "LabelBODH03"
        Me.LabelBODH03.Size = New System.Drawing.Size(83, 21)
        Me.LabelBODH03.TabIndex = 499
        Me.LabelBODH03.Text = "個別設定"
        Me.LabelBODH03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelBODH03, resources.GetString("LabelBODH03.ToolTip"))
        '
        'CheckBoxCmplALL
        '
        Me.CheckBoxCmplALL.AutoSize = True
        Me.CheckBoxCmplALL.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.TableLayoutPanel22.SetColumnSpan(Me.CheckBoxCmplALL, 2)
        Me.CheckBoxCmplALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCmplALL.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCmplALL.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxCmplALL.Location = New System.Drawing.Point(1, 23)
        Me.CheckBoxCmplALL.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxCmplALL.Name = "CheckBoxCmplALL"
        Me.CheckBoxCmplALL.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.CheckBoxCmplALL.Size = New System.Drawing.Size(83, 18)
        Me.CheckBoxCmplALL.TabIndex = 506
        Me.CheckBoxCmplALL.Text = "一括設定"
        Me.CheckBoxCmplALL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxCmplALL, "一括設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここにチェックが入ると、２・８・１０・１" & _
        "６進数のうち、現在選択中の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「個別設定」の状況を用いて、すべて一律に、同じ設定にします。")
        Me.CheckBoxCmplALL.UseVisualStyleBackColor = False
        '
        'ButtonCmplByte
        '
        Me.ButtonCmplByte.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonCmplByte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCmplByte.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCmplByte.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCmplByte.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonCmplByte.Location = New System.Drawing.Point(1, 42)
        Me.ButtonCmplByte.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCmplByte.Name = "ButtonCmplByte"
        Me.ButtonCmplByte.Size = New System.Drawing.Size(39, 18)
        Me.ButtonCmplByte.TabIndex = 507
        Me.ButtonCmplByte.Text = "Byte"
        Me.ToolTip2.SetToolTip(Me.ButtonCmplByte, resources.GetString("ButtonCmplByte.ToolTip"))
        Me.ButtonCmplByte.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage7.Controls.Add(Me.SplitContainer2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 39)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(10, 10, 10, 4)
        Me.TabPage7.Size = New System.Drawing.Size(711, 628)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "追加"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(10, 10)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel124)
        Me.SplitContainer2.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.SplitContainer2.Panel1MinSize = 80
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(691, 614)
        Me.SplitContainer2.SplitterDistance = 305
        Me.SplitContainer2.TabIndex = 53
        '
        'TableLayoutPanel124
        '
        Me.TableLayoutPanel124.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel124.ColumnCount = 6
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonAddRecovery, 1, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonMinusReset, 0, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonAddDeleteAll, 3, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.DataGridView2, 0, 2)
        Me.TableLayoutPanel124.Controls.Add(Me.CheckBoxAllAdd2, 4, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonADD, 2, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.LabelAdd, 2, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.ComboBoxUserAddFont, 3, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonBrailleAdd2, 0, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.BTN3WP3, 1, 0)
        Me.TableLayoutPanel124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel124.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel124.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel124.Name = "TableLayoutPanel124"
        Me.TableLayoutPanel124.RowCount = 3
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel124.Size = New System.Drawing.Size(691, 302)
        Me.TableLayoutPanel124.TabIndex = 47
        '
        'ButtonAddRecovery
        '
        Me.ButtonAddRecovery.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonAddRecovery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAddRecovery.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAddRecovery.ForeColor = System.Drawing.Color.Cyan
        Me.ButtonAddRecovery.Location = New System.Drawing.Point(87, 22)
        Me.ButtonAddRecovery.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAddRecovery.Name = "ButtonAddRecovery"
        Me.ButtonAddRecovery.Size = New System.Drawing.Size(85, 20)
        Me.ButtonAddRecovery.TabIndex = 480
        Me.ButtonAddRecovery.Text = "今回分リセット"
        Me.ToolTip2.SetToolTip(Me.ButtonAddRecovery, "マイナス符号と追加文字列に関する設定を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "今回最初の時点に戻し" & _
        "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "直近でＯＫボタンが押された時点の状況に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リセットされます。")
        Me.ButtonAddRecovery.UseVisualStyleBackColor = False
        '
        'ButtonMinusReset
        '
        Me.ButtonMinusReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMinusReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMinusReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMinusReset.ForeColor = System.Drawing.Color.LimeGreen
        Me.ButtonMinusReset.Location = New System.Drawing.Point(1, 22)
        Me.ButtonMinusReset.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMinusReset.Name = "ButtonMinusReset"
        Me.ButtonMinusReset.Size = New System.Drawing.Size(85, 20)
        Me.ButtonMinusReset.TabIndex = 56
        Me.ButtonMinusReset.Text = "符号全初期化"
        Me.ToolTip2.SetToolTip(Me.ButtonMinusReset, "マイナス符号に関する設定をすべて初期化します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　符号：[ - ]　　　（ハイフ" & _
        "ンマイナス。一般的なマイナス記号。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　位置：[左１内]　（追加文字列「左１」の内側。数値表現の左端。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & _
        "あき：[なし]　　（数値表現とマイナス符号との間に空白を置かない。）")
        Me.ButtonMinusReset.UseVisualStyleBackColor = False
        '
        'ButtonAddDeleteAll
        '
        Me.ButtonAddDeleteAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonAddDeleteAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAddDeleteAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAddDeleteAll.ForeColor = System.Drawing.Color.Red
        Me.ButtonAddDeleteAll.Location = New System.Drawing.Point(518, 22)
        Me.ButtonAddDeleteAll.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAddDeleteAll.Name = "ButtonAddDeleteAll"
        Me.ButtonAddDeleteAll.Size = New System.Drawing.Size(85, 20)
        Me.ButtonAddDeleteAll.TabIndex = 54
        Me.ButtonAddDeleteAll.Text = "文字列全消去"
        Me.ToolTip2.SetToolTip(Me.ButtonAddDeleteAll, "設定済みの追加文字列をすべて消去（クリア）します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "すべてイ" & _
        "ンストール直後の初期状態に戻す場合は、当アプリ付属の「リサイクラー」が便利で" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「リサイクラー」は、電卓の「説明」ボタンで開く画面からも起動できます。）")
        Me.ButtonAddDeleteAll.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowDrop = True
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel124.SetColumnSpan(Me.DataGridView2, 5)
        Me.DataGridView2.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(1, 43)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2.Size = New System.Drawing.Size(688, 258)
        Me.DataGridView2.TabIndex = 20
        '
        'CheckBoxAllAdd2
        '
        Me.CheckBoxAllAdd2.AutoSize = True
        Me.CheckBoxAllAdd2.BackColor = System.Drawing.Color.Gainsboro
        Me.CheckBoxAllAdd2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxAllAdd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxAllAdd2.Location = New System.Drawing.Point(604, 22)
        Me.CheckBoxAllAdd2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxAllAdd2.Name = "CheckBoxAllAdd2"
        Me.CheckBoxAllAdd2.Padding = New System.Windows.Forms.Padding(0, 0, 31, 0)
        Me.CheckBoxAllAdd2.Size = New System.Drawing.Size(85, 20)
        Me.CheckBoxAllAdd2.TabIndex = 55
        Me.CheckBoxAllAdd2.Text = "すべて"
        Me.CheckBoxAllAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.CheckBoxAllAdd2, "追加する／しないの指定を一括変更できます。")
        Me.CheckBoxAllAdd2.UseVisualStyleBackColor = False
        '
        'LabelAdd
        '
        Me.LabelAdd.AutoSize = True
        Me.LabelAdd.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAdd.Location = New System.Drawing.Point(173, 22)
        Me.LabelAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelAdd.Name = "LabelAdd"
        Me.LabelAdd.Size = New System.Drawing.Size(344, 20)
        Me.LabelAdd.TabIndex = 57
        Me.LabelAdd.Text = "数値の前後につける　マイナス符号  および  追加文字列"
        Me.LabelAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxUserAddFont
        '
        Me.TableLayoutPanel124.SetColumnSpan(Me.ComboBoxUserAddFont, 2)
        Me.ComboBoxUserAddFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxUserAddFont.DropDownHeight = 280
        Me.ComboBoxUserAddFont.DropDownWidth = 200
        Me.ComboBoxUserAddFont.FormattingEnabled = True
        Me.ComboBoxUserAddFont.IntegralHeight = False
        Me.ComboBoxUserAddFont.Location = New System.Drawing.Point(518, 1)
        Me.ComboBoxUserAddFont.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxUserAddFont.Name = "ComboBoxUserAddFont"
        Me.ComboBoxUserAddFont.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxUserAddFont.TabIndex = 63
        Me.ToolTip2.SetToolTip(Me.ComboBoxUserAddFont, "表示フォントを変更できます。")
        '
        'ButtonBrailleAdd2
        '
        Me.ButtonBrailleAdd2.BackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonBrailleAdd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBrailleAdd2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBrailleAdd2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonBrailleAdd2.Location = New System.Drawing.Point(1, 1)
        Me.ButtonBrailleAdd2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBrailleAdd2.Name = "ButtonBrailleAdd2"
        Me.ButtonBrailleAdd2.Size = New System.Drawing.Size(85, 20)
        Me.ButtonBrailleAdd2.TabIndex = 58
        Me.ButtonBrailleAdd2.Text = "日本語音節"
        Me.ToolTip2.SetToolTip(Me.ButtonBrailleAdd2, "ここをクリックすると、「点字数字・日本語音節」の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面が開いて、詳細を設定" & _
        "できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【点字数字・日本語音節】…後続語の音節変化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日本語の点字数字に" & _
        "おける、数字の後に追加する助数詞などの語については" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先行する数値に伴う発音の変化に関して、濁音符と半濁音符の対応表を変更" & _
        "できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「～本」(ホン)　→　「１ポン」「２ホン」「３ボン」「６ポン」「1000ボン」")
        Me.ButtonBrailleAdd2.UseVisualStyleBackColor = False
        '
        'BTN3WP3
        '
        Me.BTN3WP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.BTN3WP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN3WP3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTN3WP3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTN3WP3.Location = New System.Drawing.Point(87, 1)
        Me.BTN3WP3.Margin = New System.Windows.Forms.Padding(0)
        Me.BTN3WP3.Name = "BTN3WP3"
        Me.BTN3WP3.Size = New System.Drawing.Size(85, 20)
        Me.BTN3WP3.TabIndex = 479
        Me.BTN3WP3.Text = "３桁 マッピング"
        Me.ToolTip2.SetToolTip(Me.BTN3WP3, "ここをクリックすると「マッピング（３桁入力）」の設定画面が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各項目を、入力" & _
        "番号の区画ごとに編集します。")
        Me.BTN3WP3.UseVisualStyleBackColor = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 30000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 100
        '
        'ButtonAryabh
        '
        Me.ButtonAryabh.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonAryabh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAryabh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAryabh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAryabh.Location = New System.Drawing.Point(1, 1)
        Me.ButtonAryabh.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAryabh.Name = "ButtonAryabh"
        Me.ButtonAryabh.Size = New System.Drawing.Size(311, 20)
        Me.ButtonAryabh.TabIndex = 477
        Me.ButtonAryabh.Text = "アリヤバータ数字　Āryabhaṭa"
        Me.ToolTip2.SetToolTip(Me.ButtonAryabh, "クリックすると説明が表示されます。")
        Me.ButtonAryabh.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.ColumnCount = 1
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 2
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(719, 706)
        Me.TableLayoutPanel44.TabIndex = 48
        '
        'Dialog2
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 706)
        Me.Controls.Add(Me.TableLayoutPanel44)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Dialog2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RosettaCalc・設定"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel57.ResumeLayout(False)
        Me.TableLayoutPanel72.ResumeLayout(False)
        Me.TableLayoutPanel72.PerformLayout()
        Me.TableLayoutPanel71.ResumeLayout(False)
        Me.TableLayoutPanel71.PerformLayout()
        Me.TableLayoutPanel70.ResumeLayout(False)
        Me.TableLayoutPanel70.PerformLayout()
        Me.TableLayoutPanel63.ResumeLayout(False)
        Me.TableLayoutPanel63.PerformLayout()
        Me.TableLayoutPanel74.ResumeLayout(False)
        Me.TableLayoutPanel74.PerformLayout()
        Me.TableLayoutPanel62.ResumeLayout(False)
        Me.TableLayoutPanel62.PerformLayout()
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.TableLayoutPanel60.PerformLayout()
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.TableLayoutPanel50.PerformLayout()
        Me.TableLayoutPanel58.ResumeLayout(False)
        Me.TableLayoutPanel58.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel34.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.TableLayoutPanel61.ResumeLayout(False)
        Me.TableLayoutPanel86.ResumeLayout(False)
        Me.TableLayoutPanel86.PerformLayout()
        Me.TableLayoutPanel64.ResumeLayout(False)
        Me.TableLayoutPanel64.PerformLayout()
        Me.TableLayoutPanel78.ResumeLayout(False)
        Me.TableLayoutPanel78.PerformLayout()
        Me.TableLayoutPanel76.ResumeLayout(False)
        Me.TableLayoutPanel76.PerformLayout()
        Me.TableLayoutPanel79.ResumeLayout(False)
        Me.TableLayoutPanel79.PerformLayout()
        Me.TableLayoutPanel82.ResumeLayout(False)
        Me.TableLayoutPanel82.PerformLayout()
        Me.TableLayoutPanel75.ResumeLayout(False)
        Me.TableLayoutPanel75.PerformLayout()
        Me.TableLayoutPanel81.ResumeLayout(False)
        Me.TableLayoutPanel98.ResumeLayout(False)
        Me.TableLayoutPanel98.PerformLayout()
        Me.TableLayoutPanel97.ResumeLayout(False)
        Me.TableLayoutPanel97.PerformLayout()
        Me.TableLayoutPanel96.ResumeLayout(False)
        Me.TableLayoutPanel96.PerformLayout()
        Me.TableLayoutPanel85.ResumeLayout(False)
        Me.TableLayoutPanel85.PerformLayout()
        Me.TableLayoutPanel77.ResumeLayout(False)
        Me.TableLayoutPanel77.PerformLayout()
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.TableLayoutPanel80.ResumeLayout(False)
        Me.TableLayoutPanel80.PerformLayout()
        Me.TableLayoutPanel83.ResumeLayout(False)
        Me.TableLayoutPanel83.PerformLayout()
        Me.TableLayoutPanel73.ResumeLayout(False)
        Me.TableLayoutPanel73.PerformLayout()
        Me.TableLayoutPanel84.ResumeLayout(False)
        Me.TableLayoutPanel84.PerformLayout()
        Me.TableLayoutPanel100.ResumeLayout(False)
        Me.TableLayoutPanel88.ResumeLayout(False)
        Me.TableLayoutPanel88.PerformLayout()
        Me.TableLayoutPanel99.ResumeLayout(False)
        Me.TableLayoutPanel99.PerformLayout()
        Me.TableLayoutPanel87.ResumeLayout(False)
        Me.TableLayoutPanel87.PerformLayout()
        Me.TableLayoutPanel89.ResumeLayout(False)
        Me.TableLayoutPanel89.PerformLayout()
        Me.TableLayoutPanel90.ResumeLayout(False)
        Me.TableLayoutPanel90.PerformLayout()
        Me.TableLayoutPanel91.ResumeLayout(False)
        Me.TableLayoutPanel91.PerformLayout()
        Me.TableLayoutPanel92.ResumeLayout(False)
        Me.TableLayoutPanel92.PerformLayout()
        Me.TableLayoutPanel94.ResumeLayout(False)
        Me.TableLayoutPanel94.PerformLayout()
        Me.TableLayoutPanel152.ResumeLayout(False)
        Me.TableLayoutPanel104.ResumeLayout(False)
        Me.TableLayoutPanel104.PerformLayout()
        Me.TableLayoutPanel105.ResumeLayout(False)
        Me.TableLayoutPanel105.PerformLayout()
        Me.TableLayoutPanel106.ResumeLayout(False)
        Me.TableLayoutPanel106.PerformLayout()
        Me.TableLayoutPanel109.ResumeLayout(False)
        Me.TableLayoutPanel109.PerformLayout()
        Me.TableLayoutPanel229.ResumeLayout(False)
        Me.TableLayoutPanel114.ResumeLayout(False)
        Me.TableLayoutPanel114.PerformLayout()
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.TableLayoutPanel224.ResumeLayout(False)
        Me.TableLayoutPanel224.PerformLayout()
        Me.TableLayoutPanel223.ResumeLayout(False)
        Me.TableLayoutPanel223.PerformLayout()
        Me.TableLayoutPanel222.ResumeLayout(False)
        Me.TableLayoutPanel222.PerformLayout()
        Me.TableLayoutPanel221.ResumeLayout(False)
        Me.TableLayoutPanel221.PerformLayout()
        Me.TableLayoutPanel220.ResumeLayout(False)
        Me.TableLayoutPanel220.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TableLayoutPanel59.ResumeLayout(False)
        Me.TableLayoutPanel59.PerformLayout()
        Me.TableLayoutPanel191.ResumeLayout(False)
        Me.TableLayoutPanel191.PerformLayout()
        Me.TableLayoutPanel115.ResumeLayout(False)
        Me.TableLayoutPanel115.PerformLayout()
        Me.TableLayoutPanel93.ResumeLayout(False)
        Me.TableLayoutPanel93.PerformLayout()
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.TableLayoutPanel55.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanelKihon.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.TableLayoutPanel_UDtax.ResumeLayout(False)
        CType(Me.NumUDtax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel146.ResumeLayout(False)
        Me.TableLayoutPanel146.PerformLayout()
        Me.TableLayoutPanel179.ResumeLayout(False)
        Me.TableLayoutPanel179.PerformLayout()
        Me.TableLayoutPanel189.ResumeLayout(False)
        Me.TableLayoutPanel189.PerformLayout()
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel43.PerformLayout()
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel128.ResumeLayout(False)
        Me.TableLayoutPanel_UDdecimal.ResumeLayout(False)
        CType(Me.NumUDdecimal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel169.ResumeLayout(False)
        Me.TableLayoutPanel169.PerformLayout()
        Me.TableLayoutPanel135.ResumeLayout(False)
        Me.TableLayoutPanel135.PerformLayout()
        Me.TableLayoutPanel180.ResumeLayout(False)
        Me.TableLayoutPanel180.PerformLayout()
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanelImitateFlame.ResumeLayout(False)
        Me.TableLayoutPanelImitateBase.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.TableLayoutPanel51.PerformLayout()
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel46.PerformLayout()
        Me.TableLayoutPanel143.ResumeLayout(False)
        Me.TableLayoutPanel145.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel225.ResumeLayout(False)
        Me.TableLayoutPanel225.PerformLayout()
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel37.PerformLayout()
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel65.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel69.ResumeLayout(False)
        Me.TableLayoutPanel123.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
    End Sub

End Class
