Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart59()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'TableLayoutPanel140
        '
        Me.TableLayoutPanel140.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel140.Name = "TableLayoutPanel140"
        Me.TableLayoutPanel140.RowCount = 1
        Me.TableLayoutPanel140.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel140.Size = New System.Drawing.Size(20, 20)
        Me.TableLayoutPanel140.TabIndex = 486
        '
        'CbxCountingRods
        '
        Me.CbxCountingRods.AutoSize = True
        Me.CbxCountingRods.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CbxCountingRods.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxCountingRods.Checked = True
        Me.CbxCountingRods.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxCountingRods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxCountingRods.Location = New System.Drawing.Point(1, 1)
        Me.CbxCountingRods.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxCountingRods.Name = "CbxCountingRods"
        Me.CbxCountingRods.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxCountingRods.Size = New System.Drawing.Size(18, 18)
        Me.CbxCountingRods.TabIndex = 485
        Me.CbxCountingRods.Text = "　"
        Me.CbxCountingRods.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxCountingRods, "【正負例示切替】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (✓) チェックが入っていると、負の数 [-1,987] で例示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (□) チェックを外した場合は、正の数 [1," & _
                "987] で例示します。")
        Me.CbxCountingRods.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel227
        '
        Me.TableLayoutPanel227.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel227.ColumnCount = 4
        Me.TableLayoutPanel227.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel227.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel227.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel227.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel227.Controls.Add(Me.LabelEgyptians2, 2, 1)
        Me.TableLayoutPanel227.Controls.Add(Me.TableLayoutPanel213, 1, 1)
        Me.TableLayoutPanel227.Controls.Add(Me.LabelEgyptians1, 0, 1)
        Me.TableLayoutPanel227.Controls.Add(Me.ButtonEgyptians, 0, 0)
        Me.TableLayoutPanel227.Controls.Add(Me.TableLayoutPanel228, 3, 1)
        Me.TableLayoutPanel227.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel227.Location = New System.Drawing.Point(0, 226)
        Me.TableLayoutPanel227.Margin = New System.Windows.Forms.Padding(0, 0, 2, 1)
        Me.TableLayoutPanel227.Name = "TableLayoutPanel227"
        Me.TableLayoutPanel227.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel227, 2)
        Me.TableLayoutPanel227.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel227.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel227.Size = New System.Drawing.Size(364, 45)
        Me.TableLayoutPanel227.TabIndex = 492
        '
        'LabelEgyptians2
        '
        Me.LabelEgyptians2.BackColor = System.Drawing.Color.Gold
        Me.LabelEgyptians2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEgyptians2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEgyptians2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEgyptians2.Location = New System.Drawing.Point(212, 22)
        Me.LabelEgyptians2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEgyptians2.Name = "LabelEgyptians2"
        Me.LabelEgyptians2.Size = New System.Drawing.Size(59, 22)
        Me.LabelEgyptians2.TabIndex = 487
        Me.LabelEgyptians2.Tag = ""
        Me.LabelEgyptians2.Text = "書字方向"
        Me.LabelEgyptians2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelEgyptians2, "エジプト系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel213
        '
        Me.TableLayoutPanel213.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel213.ColumnCount = 5
        Me.TableLayoutPanel213.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel213.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel213.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel213.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel213.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel213.Controls.Add(Me.RBeg04, 4, 0)
        Me.TableLayoutPanel213.Controls.Add(Me.RBeg03, 3, 0)
        Me.TableLayoutPanel213.Controls.Add(Me.RBeg02, 2, 0)
        Me.TableLayoutPanel213.Controls.Add(Me.RBeg01, 1, 0)
        Me.TableLayoutPanel213.Controls.Add(Me.RBeg00, 0, 0)
        Me.TableLayoutPanel213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel213.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel213.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel213.Name = "TableLayoutPanel213"
        Me.TableLayoutPanel213.RowCount = 1
        Me.TableLayoutPanel213.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel213.Size = New System.Drawing.Size(149, 22)
        Me.TableLayoutPanel213.TabIndex = 486
        '
        'LabelEgyptians1
        '
        Me.LabelEgyptians1.BackColor = System.Drawing.Color.Gold
        Me.LabelEgyptians1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEgyptians1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEgyptians1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEgyptians1.Location = New System.Drawing.Point(1, 22)
        Me.LabelEgyptians1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEgyptians1.Name = "LabelEgyptians1"
        Me.LabelEgyptians1.Size = New System.Drawing.Size(60, 22)
        Me.LabelEgyptians1.TabIndex = 484
        Me.LabelEgyptians1.Tag = ""
        Me.LabelEgyptians1.Text = "種類"
        Me.LabelEgyptians1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelEgyptians1, "エジプト系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel228
        '
        Me.TableLayoutPanel228.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel228.ColumnCount = 2
        Me.TableLayoutPanel228.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel228.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel228.Controls.Add(Me.RBeg11, 0, 0)
        Me.TableLayoutPanel228.Controls.Add(Me.RBeg10, 0, 0)
        Me.TableLayoutPanel228.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel228.Location = New System.Drawing.Point(272, 22)
        Me.TableLayoutPanel228.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel228.Name = "TableLayoutPanel228"
        Me.TableLayoutPanel228.RowCount = 1
        Me.TableLayoutPanel228.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel228.Size = New System.Drawing.Size(91, 22)
        Me.TableLayoutPanel228.TabIndex = 478
        '
        'RBeg11
        '
        Me.RBeg11.BackColor = System.Drawing.Color.Orange
        Me.RBeg11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBeg11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg11.Location = New System.Drawing.Point(46, 1)
        Me.RBeg11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg11.Name = "RBeg11"
        Me.RBeg11.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.RBeg11.Size = New System.Drawing.Size(44, 20)
        Me.RBeg11.TabIndex = 482
        Me.RBeg11.Text = "→"
        Me.RBeg11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBeg11, "【左→右】")
        Me.RBeg11.UseVisualStyleBackColor = False
        '
        'RBeg10
        '
        Me.RBeg10.BackColor = System.Drawing.Color.Gold
        Me.RBeg10.Checked = True
        Me.RBeg10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg10.Location = New System.Drawing.Point(1, 1)
        Me.RBeg10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg10.Name = "RBeg10"
        Me.RBeg10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBeg10.Size = New System.Drawing.Size(44, 20)
        Me.RBeg10.TabIndex = 481
        Me.RBeg10.TabStop = True
        Me.RBeg10.Text = "←"
        Me.RBeg10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBeg10, "【左←右】")
        Me.RBeg10.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel211
        '
        Me.TableLayoutPanel211.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel211.ColumnCount = 3
        Me.TableLayoutPanel211.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel211.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel211.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel211.Controls.Add(Me.BTN3WP2, 1, 0)
        Me.TableLayoutPanel211.Controls.Add(Me.ButtonMarks, 0, 0)
        Me.TableLayoutPanel211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel211.Location = New System.Drawing.Point(368, 594)
        Me.TableLayoutPanel211.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.TableLayoutPanel211.Name = "TableLayoutPanel211"
        Me.TableLayoutPanel211.RowCount = 1
        Me.TableLayoutPanel211.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel211.Size = New System.Drawing.Size(323, 22)
        Me.TableLayoutPanel211.TabIndex = 489
        '
        'BTN3WP2
        '
        Me.BTN3WP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TableLayoutPanel211.SetColumnSpan(Me.BTN3WP2, 2)
        Me.BTN3WP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTN3WP2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BTN3WP2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BTN3WP2.Location = New System.Drawing.Point(246, 1)
        Me.BTN3WP2.Margin = New System.Windows.Forms.Padding(0)
        Me.BTN3WP2.Name = "BTN3WP2"
        Me.BTN3WP2.Size = New System.Drawing.Size(76, 20)
        Me.BTN3WP2.TabIndex = 478
        Me.BTN3WP2.Text = "３桁 〔設定〕"
        Me.ToolTip2.SetToolTip(Me.BTN3WP2, "【 3 digits mapping 】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると「マッピング（３桁入力）」の設定画面が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３桁入力用の各項目を、入力番号の区画ごと" & _
                "に編集(マッピング)します。")
        Me.BTN3WP2.UseVisualStyleBackColor = False
        '
        'ButtonMarks
        '
        Me.ButtonMarks.BackColor = System.Drawing.Color.DarkOrchid
        Me.ButtonMarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMarks.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMarks.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMarks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonMarks.Location = New System.Drawing.Point(1, 1)
        Me.ButtonMarks.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMarks.Name = "ButtonMarks"
        Me.ButtonMarks.Padding = New System.Windows.Forms.Padding(75, 0, 0, 0)
        Me.ButtonMarks.Size = New System.Drawing.Size(244, 20)
        Me.ButtonMarks.TabIndex = 477
        Me.ButtonMarks.Text = "マッピング　mapping"
        Me.ToolTip2.SetToolTip(Me.ButtonMarks, "（[Quivira] などの汎用フォント、または、電卓専用に登録した【特定外字】を利用します）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここ" & _
                "でクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonMarks.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel226
        '
        Me.TableLayoutPanel226.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel226.ColumnCount = 4
        Me.TableLayoutPanel226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel226.Controls.Add(Me.TableLayoutPanel245, 1, 1)
        Me.TableLayoutPanel226.Controls.Add(Me.LabelRumi1, 0, 1)
        Me.TableLayoutPanel226.Controls.Add(Me.LabelRumi2, 2, 1)
        Me.TableLayoutPanel226.Controls.Add(Me.ButtonRumi, 0, 0)
        Me.TableLayoutPanel226.Controls.Add(Me.TableLayoutPanel148, 3, 1)
        Me.TableLayoutPanel226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel226.Location = New System.Drawing.Point(0, 318)
        Me.TableLayoutPanel226.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel226.Name = "TableLayoutPanel226"
        Me.TableLayoutPanel226.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel226, 2)
        Me.TableLayoutPanel226.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel226.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel226.Size = New System.Drawing.Size(364, 44)
        Me.TableLayoutPanel226.TabIndex = 491
        '
        'TableLayoutPanel245
        '
        Me.TableLayoutPanel245.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel245.ColumnCount = 3
        Me.TableLayoutPanel245.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel245.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel245.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel245.Controls.Add(Me.RBrm02, 2, 0)
        Me.TableLayoutPanel245.Controls.Add(Me.RBrm01, 1, 0)
        Me.TableLayoutPanel245.Controls.Add(Me.RBrm00, 0, 0)
        Me.TableLayoutPanel245.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel245.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel245.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel245.Name = "TableLayoutPanel245"
        Me.TableLayoutPanel245.RowCount = 1
        Me.TableLayoutPanel245.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel245.Size = New System.Drawing.Size(149, 21)
        Me.TableLayoutPanel245.TabIndex = 486
        '
        'LabelRumi1
        '
        Me.LabelRumi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LabelRumi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRumi1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRumi1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRumi1.Location = New System.Drawing.Point(1, 22)
        Me.LabelRumi1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRumi1.Name = "LabelRumi1"
        Me.LabelRumi1.Size = New System.Drawing.Size(60, 21)
        Me.LabelRumi1.TabIndex = 485
        Me.LabelRumi1.Tag = ""
        Me.LabelRumi1.Text = "文字種"
        Me.LabelRumi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRumi1, "ルーミー数字記号のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelRumi2
        '
        Me.LabelRumi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.LabelRumi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRumi2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRumi2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRumi2.Location = New System.Drawing.Point(212, 22)
        Me.LabelRumi2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRumi2.Name = "LabelRumi2"
        Me.LabelRumi2.Size = New System.Drawing.Size(59, 21)
        Me.LabelRumi2.TabIndex = 484
        Me.LabelRumi2.Tag = ""
        Me.LabelRumi2.Text = "選択肢"
        Me.LabelRumi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRumi2, "ルーミー数字記号のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel148
        '
        Me.TableLayoutPanel148.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel148.ColumnCount = 3
        Me.TableLayoutPanel148.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel148.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel148.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel148.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel148.Controls.Add(Me.CbxRumi3, 2, 0)
        Me.TableLayoutPanel148.Controls.Add(Me.CbxRumi2, 1, 0)
        Me.TableLayoutPanel148.Controls.Add(Me.CbxRumi1, 0, 0)
        Me.TableLayoutPanel148.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel148.Location = New System.Drawing.Point(272, 22)
        Me.TableLayoutPanel148.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel148.Name = "TableLayoutPanel148"
        Me.TableLayoutPanel148.RowCount = 1
        Me.TableLayoutPanel148.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel148.Size = New System.Drawing.Size(91, 21)
        Me.TableLayoutPanel148.TabIndex = 479
        '
        'CbxRumi3
        '
        Me.CbxRumi3.AutoSize = True
        Me.CbxRumi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.CbxRumi3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxRumi3.Checked = True
        Me.CbxRumi3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxRumi3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRumi3.Location = New System.Drawing.Point(61, 1)
        Me.CbxRumi3.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRumi3.Name = "CbxRumi3"
        Me.CbxRumi3.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxRumi3.Size = New System.Drawing.Size(29, 19)
        Me.CbxRumi3.TabIndex = 486
        Me.CbxRumi3.Text = "　"
        Me.CbxRumi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxRumi3, resources.GetString("CbxRumi3.ToolTip"))
        Me.CbxRumi3.UseVisualStyleBackColor = False
        '
        'CbxRumi2
        '
        Me.CbxRumi2.AutoSize = True
        Me.CbxRumi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CbxRumi2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxRumi2.Checked = True
        Me.CbxRumi2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxRumi2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRumi2.Location = New System.Drawing.Point(31, 1)
        Me.CbxRumi2.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRumi2.Name = "CbxRumi2"
        Me.CbxRumi2.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxRumi2.Size = New System.Drawing.Size(29, 19)
        Me.CbxRumi2.TabIndex = 485
        Me.CbxRumi2.Text = "　"
        Me.CbxRumi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxRumi2, "【書字方向】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ルーミー数字記号は、基本的にはアラビア文字のように" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【左←右】の順序で書かれたようです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "• (✓) チェックが入っていれば、【左←右】で書きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (□) チェックを外した場合は、【左→右】で書きます。")
        Me.CbxRumi2.UseVisualStyleBackColor = False
        '
        'CbxRumi1
        '
        Me.CbxRumi1.AutoSize = True
        Me.CbxRumi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.CbxRumi1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxRumi1.Checked = True
        Me.CbxRumi1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxRumi1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRumi1.Location = New System.Drawing.Point(1, 1)
        Me.CbxRumi1.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRumi1.Name = "CbxRumi1"
        Me.CbxRumi1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxRumi1.Size = New System.Drawing.Size(29, 19)
        Me.CbxRumi1.TabIndex = 484
        Me.CbxRumi1.Text = "　"
        Me.CbxRumi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxRumi1, "【下線グラフィクス】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ルーミー数字記号では、[1,000]以上の数字には下線が引かれます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (✓) チェックが入" & _
                "っていると、下線はグラフィクスとして表示します。［推奨］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (□) チェックが無ければ、下線は Unicodeの結合文字で表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（対応フォントが少ないため、下線は結合文字では表示できない場合が多くな" & _
                "ります。）")
        Me.CbxRumi1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel210
        '
        Me.TableLayoutPanel210.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel210.ColumnCount = 4
        Me.TableLayoutPanel210.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel210.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel210.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel210.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel210.Controls.Add(Me.LabelDravidians1, 0, 1)
        Me.TableLayoutPanel210.Controls.Add(Me.TableLayoutPanel212, 1, 1)
        Me.TableLayoutPanel210.Controls.Add(Me.LabelDravidians2, 2, 1)
        Me.TableLayoutPanel210.Controls.Add(Me.TableLayoutPanel195, 3, 1)
        Me.TableLayoutPanel210.Controls.Add(Me.ButtonDravidians, 0, 0)
        Me.TableLayoutPanel210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel210.Location = New System.Drawing.Point(368, 295)
        Me.TableLayoutPanel210.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel210.Name = "TableLayoutPanel210"
        Me.TableLayoutPanel210.RowCount = 2
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel210, 2)
        Me.TableLayoutPanel210.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel210.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel210.Size = New System.Drawing.Size(323, 44)
        Me.TableLayoutPanel210.TabIndex = 488
        '
        'LabelDravidians1
        '
        Me.LabelDravidians1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDravidians1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDravidians1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDravidians1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDravidians1.Location = New System.Drawing.Point(1, 22)
        Me.LabelDravidians1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDravidians1.Name = "LabelDravidians1"
        Me.LabelDravidians1.Size = New System.Drawing.Size(60, 21)
        Me.LabelDravidians1.TabIndex = 485
        Me.LabelDravidians1.Text = "種類"
        Me.LabelDravidians1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelDravidians1, "ドラヴィダ系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel212
        '
        Me.TableLayoutPanel212.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel212.ColumnCount = 2
        Me.TableLayoutPanel212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel212.Controls.Add(Me.RBdv00, 0, 0)
        Me.TableLayoutPanel212.Controls.Add(Me.RBdv01, 1, 0)
        Me.TableLayoutPanel212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel212.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel212.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel212.Name = "TableLayoutPanel212"
        Me.TableLayoutPanel212.RowCount = 1
        Me.TableLayoutPanel212.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel212.Size = New System.Drawing.Size(154, 21)
        Me.TableLayoutPanel212.TabIndex = 484
        '
        'LabelDravidians2
        '
        Me.LabelDravidians2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelDravidians2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDravidians2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDravidians2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDravidians2.Location = New System.Drawing.Point(217, 22)
        Me.LabelDravidians2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDravidians2.Name = "LabelDravidians2"
        Me.LabelDravidians2.Size = New System.Drawing.Size(38, 21)
        Me.LabelDravidians2.TabIndex = 489
        Me.LabelDravidians2.Text = "書式"
        Me.LabelDravidians2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelDravidians2, "ドラヴィダ系数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel195
        '
        Me.TableLayoutPanel195.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel195.ColumnCount = 1
        Me.TableLayoutPanel195.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel195.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel195.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel195.Controls.Add(Me.CbxDravidians, 0, 0)
        Me.TableLayoutPanel195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel195.Location = New System.Drawing.Point(256, 22)
        Me.TableLayoutPanel195.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel195.Name = "TableLayoutPanel195"
        Me.TableLayoutPanel195.RowCount = 1
        Me.TableLayoutPanel195.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel195.Size = New System.Drawing.Size(66, 21)
        Me.TableLayoutPanel195.TabIndex = 490
        '
        'CbxDravidians
        '
        Me.CbxDravidians.AutoSize = True
        Me.CbxDravidians.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CbxDravidians.Checked = True
        Me.CbxDravidians.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxDravidians.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxDravidians.Location = New System.Drawing.Point(1, 1)
        Me.CbxDravidians.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxDravidians.Name = "CbxDravidians"
        Me.CbxDravidians.Padding = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.CbxDravidians.Size = New System.Drawing.Size(64, 19)
        Me.CbxDravidians.TabIndex = 484
        Me.CbxDravidians.Text = "現代風"
        Me.CbxDravidians.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxDravidians, resources.GetString("CbxDravidians.ToolTip"))
        Me.CbxDravidians.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel204
        '
        Me.TableLayoutPanel204.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel204.ColumnCount = 7
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel204.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel204.Controls.Add(Me.TableLayoutPanel160, 4, 2)
        Me.TableLayoutPanel204.Controls.Add(Me.LabelCuneiforms4, 3, 2)
        Me.TableLayoutPanel204.Controls.Add(Me.TableLayoutPanel205, 4, 1)
        Me.TableLayoutPanel204.Controls.Add(Me.LabelCuneiforms3, 3, 1)
        Me.TableLayoutPanel204.Controls.Add(Me.LabelCuneiforms2, 0, 2)
        Me.TableLayoutPanel204.Controls.Add(Me.TableLayoutPanel250, 1, 2)
        Me.TableLayoutPanel204.Controls.Add(Me.TableLayoutPanel206, 1, 1)
        Me.TableLayoutPanel204.Controls.Add(Me.LabelCuneiforms1, 0, 1)
        Me.TableLayoutPanel204.Controls.Add(Me.ButtonCuneiforms, 0, 0)
        Me.TableLayoutPanel204.Controls.Add(Me.TableLayoutPanel242, 5, 0)
        Me.TableLayoutPanel204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel204.Location = New System.Drawing.Point(0, 364)
        Me.TableLayoutPanel204.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel204.Name = "TableLayoutPanel204"
        Me.TableLayoutPanel204.RowCount = 3
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel204, 3)
        Me.TableLayoutPanel204.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel204.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel204.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel204.Size = New System.Drawing.Size(364, 67)
        Me.TableLayoutPanel204.TabIndex = 486
        '
        'TableLayoutPanel160
        '
        Me.TableLayoutPanel160.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel160.ColumnCount = 5
        Me.TableLayoutPanel204.SetColumnSpan(Me.TableLayoutPanel160, 3)
        Me.TableLayoutPanel160.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel160.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel160.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel160.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel160.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel160.Controls.Add(Me.CBcf04, 4, 0)
        Me.TableLayoutPanel160.Controls.Add(Me.CBcf03, 3, 0)
        Me.TableLayoutPanel160.Controls.Add(Me.CBcf02, 2, 0)
        Me.TableLayoutPanel160.Controls.Add(Me.CBcf01, 1, 0)
        Me.TableLayoutPanel160.Controls.Add(Me.CBcf00, 0, 0)
        Me.TableLayoutPanel160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel160.Location = New System.Drawing.Point(273, 44)
        Me.TableLayoutPanel160.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TableLayoutPanel160.Name = "TableLayoutPanel160"
        Me.TableLayoutPanel160.RowCount = 1
        Me.TableLayoutPanel160.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel160.Size = New System.Drawing.Size(90, 22)
        Me.TableLayoutPanel160.TabIndex = 492
        '
        'CBcf04
        '
        Me.CBcf04.AutoSize = True
        Me.CBcf04.BackColor = System.Drawing.Color.Khaki
        Me.CBcf04.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf04.Location = New System.Drawing.Point(69, 1)
        Me.CBcf04.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf04.Name = "CBcf04"
        Me.CBcf04.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf04.Size = New System.Drawing.Size(20, 20)
        Me.CBcf04.TabIndex = 493
        Me.CBcf04.Tag = "Cuneiform"
        Me.CBcf04.Text = "　"
        Me.CBcf04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBcf04, resources.GetString("CBcf04.ToolTip"))
        Me.CBcf04.UseVisualStyleBackColor = False
        '
        'CBcf03
        '
        Me.CBcf03.AutoSize = True
        Me.CBcf03.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.CBcf03.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf03.Location = New System.Drawing.Point(52, 1)
        Me.CBcf03.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf03.Name = "CBcf03"
        Me.CBcf03.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf03.Size = New System.Drawing.Size(16, 20)
        Me.CBcf03.TabIndex = 492
        Me.CBcf03.Tag = "Cuneiform"
        Me.CBcf03.Text = "　"
        Me.CBcf03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf03.ThreeState = True
        Me.ToolTip2.SetToolTip(Me.CBcf03, resources.GetString("CBcf03.ToolTip"))
        Me.CBcf03.UseVisualStyleBackColor = False
        '
        'CBcf02
        '
        Me.CBcf02.AutoSize = True
        Me.CBcf02.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.CBcf02.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf02.Location = New System.Drawing.Point(35, 1)
        Me.CBcf02.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf02.Name = "CBcf02"
        Me.CBcf02.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf02.Size = New System.Drawing.Size(16, 20)
        Me.CBcf02.TabIndex = 491
        Me.CBcf02.Tag = "Cuneiform"
        Me.CBcf02.Text = "　"
        Me.CBcf02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf02.ThreeState = True
        Me.ToolTip2.SetToolTip(Me.CBcf02, "[オプション３]　十の位Ｃ・[60] の表現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※このチェックボックスには３通りの状態があり" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（□→✓→■→□→✓→■）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(□) チェックなし　単純字形　（前項「十の位Ａ・" & _
                "Ｂ」の選択結果）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(✓) チェックあり　複雑字形Ａ　１文字（DIŠ＋ŠU）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(■) チェック埋め　複雑字形Ｂ　２文字以" & _
                "上の合字")
        Me.CBcf02.UseVisualStyleBackColor = False
        '
        'CBcf01
        '
        Me.CBcf01.AutoSize = True
        Me.CBcf01.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CBcf01.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf01.Location = New System.Drawing.Point(18, 1)
        Me.CBcf01.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf01.Name = "CBcf01"
        Me.CBcf01.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf01.Size = New System.Drawing.Size(16, 20)
        Me.CBcf01.TabIndex = 490
        Me.CBcf01.Tag = "Cuneiform"
        Me.CBcf01.Text = "　"
        Me.CBcf01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBcf01, resources.GetString("CBcf01.ToolTip"))
        Me.CBcf01.UseVisualStyleBackColor = False
        '
        'CBcf00
        '
        Me.CBcf00.AutoSize = True
        Me.CBcf00.BackColor = System.Drawing.Color.Beige
        Me.CBcf00.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBcf00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBcf00.Location = New System.Drawing.Point(1, 1)
        Me.CBcf00.Margin = New System.Windows.Forms.Padding(0)
        Me.CBcf00.Name = "CBcf00"
        Me.CBcf00.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CBcf00.Size = New System.Drawing.Size(16, 20)
        Me.CBcf00.TabIndex = 489
        Me.CBcf00.Tag = "Cuneiform"
        Me.CBcf00.Text = "　"
        Me.CBcf00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CBcf00, "[オプション１]　十の位Ａ・[40] 以降の文字種　（対応可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(□) チ" & _
                "ェックなし　２行並列式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(✓) チェックあり　三角まとめ式（バビロニア様式）")
        Me.CBcf00.UseVisualStyleBackColor = False
        '
        'LabelCuneiforms4
        '
        Me.LabelCuneiforms4.BackColor = System.Drawing.Color.Beige
        Me.LabelCuneiforms4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCuneiforms4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCuneiforms4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCuneiforms4.Location = New System.Drawing.Point(212, 44)
        Me.LabelCuneiforms4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCuneiforms4.Name = "LabelCuneiforms4"
        Me.LabelCuneiforms4.Size = New System.Drawing.Size(59, 22)
        Me.LabelCuneiforms4.TabIndex = 491
        Me.LabelCuneiforms4.Text = "オプション"
        Me.LabelCuneiforms4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCuneiforms4, "表現上の細かな差異はここで選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は選択肢で選ぶために端的に表示しているものです）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "楔形数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel205
        '
        Me.TableLayoutPanel205.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel205.ColumnCount = 5
        Me.TableLayoutPanel204.SetColumnSpan(Me.TableLayoutPanel205, 3)
        Me.TableLayoutPanel205.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel205.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel205.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel205.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel205.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel205.Controls.Add(Me.RBcf24, 4, 0)
        Me.TableLayoutPanel205.Controls.Add(Me.RBcf23, 3, 0)
        Me.TableLayoutPanel205.Controls.Add(Me.RBcf22, 2, 0)
        Me.TableLayoutPanel205.Controls.Add(Me.RBcf21, 1, 0)
        Me.TableLayoutPanel205.Controls.Add(Me.RBcf20, 0, 0)
        Me.TableLayoutPanel205.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel205.Location = New System.Drawing.Point(273, 22)
        Me.TableLayoutPanel205.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TableLayoutPanel205.Name = "TableLayoutPanel205"
        Me.TableLayoutPanel205.RowCount = 1
        Me.TableLayoutPanel205.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel205.Size = New System.Drawing.Size(90, 21)
        Me.TableLayoutPanel205.TabIndex = 485
        '
        'LabelCuneiforms3
        '
        Me.LabelCuneiforms3.BackColor = System.Drawing.Color.Beige
        Me.LabelCuneiforms3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCuneiforms3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCuneiforms3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCuneiforms3.Location = New System.Drawing.Point(212, 22)
        Me.LabelCuneiforms3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCuneiforms3.Name = "LabelCuneiforms3"
        Me.LabelCuneiforms3.Size = New System.Drawing.Size(59, 21)
        Me.LabelCuneiforms3.TabIndex = 486
        Me.LabelCuneiforms3.Text = "進法"
        Me.LabelCuneiforms3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCuneiforms3, "楔形数字・様式１～５　の表現には「六十進法」と「十進法」とがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここではその表現上のバ" & _
                "リエーションも含めて計５種類の中から選択できるようにしています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（当アプリは選択に応じて処理しますが、各時代の" & _
                "様式などによっては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　バリエーションが限定される場合も考えられます。適" & _
                "切な表現をお選びください。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "楔形数字のフォントは、ここを右クリックしても変更できま" & _
                "す。")
        '
        'LabelCuneiforms2
        '
        Me.LabelCuneiforms2.BackColor = System.Drawing.Color.Beige
        Me.LabelCuneiforms2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCuneiforms2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCuneiforms2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCuneiforms2.Location = New System.Drawing.Point(1, 44)
        Me.LabelCuneiforms2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCuneiforms2.Name = "LabelCuneiforms2"
        Me.LabelCuneiforms2.Size = New System.Drawing.Size(60, 22)
        Me.LabelCuneiforms2.TabIndex = 490
        Me.LabelCuneiforms2.Text = "様式"
        Me.LabelCuneiforms2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCuneiforms2, "各時代で変遷した様式に近づけた表現が簡単に選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は他の選択肢の状況の多くを反映してお" & _
                "り" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最終的に用いる表現の大まかな確認ができます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global. _
                Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "楔形数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel250
        '
        Me.TableLayoutPanel250.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel250.ColumnCount = 7
        Me.TableLayoutPanel204.SetColumnSpan(Me.TableLayoutPanel250, 2)
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel250.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf15, 5, 0)
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf14, 4, 0)
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf13, 3, 0)
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf12, 2, 0)
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf10, 0, 0)
        Me.TableLayoutPanel250.Controls.Add(Me.RBcf11, 1, 0)
        Me.TableLayoutPanel250.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel250.Location = New System.Drawing.Point(62, 44)
        Me.TableLayoutPanel250.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel250.Name = "TableLayoutPanel250"
        Me.TableLayoutPanel250.RowCount = 1
        Me.TableLayoutPanel250.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel250.Size = New System.Drawing.Size(149, 22)
        Me.TableLayoutPanel250.TabIndex = 489
        '
        'TableLayoutPanel206
        '
        Me.TableLayoutPanel206.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel206.ColumnCount = 7
        Me.TableLayoutPanel204.SetColumnSpan(Me.TableLayoutPanel206, 2)
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel206.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel206.Controls.Add(Me.RBcf05, 5, 0)
    End Sub
End Class
