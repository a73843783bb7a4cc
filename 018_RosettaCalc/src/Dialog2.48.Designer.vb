Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart62()
        Me.TableLayoutPanel159.Controls.Add(Me.rbiRdix0, 0, 1)
        Me.TableLayoutPanel159.Controls.Add(Me.rbiRdix1, 1, 1)
        Me.TableLayoutPanel159.Controls.Add(Me.TableLayoutPanel_IntRdix, 0, 2)
        Me.TableLayoutPanel159.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel159.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel159.Location = New System.Drawing.Point(174, 84)
        Me.TableLayoutPanel159.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel159.Name = "TableLayoutPanel159"
        Me.TableLayoutPanel159.RowCount = 3
        Me.TableLayoutPanel159.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel159.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel159.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel159.Size = New System.Drawing.Size(115, 77)
        Me.TableLayoutPanel159.TabIndex = 495
        '
        'LabelRadix02
        '
        Me.LabelRadix02.AutoSize = True
        Me.TableLayoutPanel159.SetColumnSpan(Me.LabelRadix02, 2)
        Me.LabelRadix02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRadix02.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelRadix02.Location = New System.Drawing.Point(1, 1)
        Me.LabelRadix02.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRadix02.Name = "LabelRadix02"
        Me.LabelRadix02.Size = New System.Drawing.Size(113, 20)
        Me.LabelRadix02.TabIndex = 494
        Me.LabelRadix02.Text = "桁数一定化"
        Me.LabelRadix02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRadix02, "桁数一定化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここで「する」を選ぶと、表現された数値の整数部が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下段の「整数部桁数」で指定した桁数となるよう、先頭をゼロで埋めます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　桁区切りも「する」となっている場合は、桁区切りで指定した桁数に揃えるため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　小数部では(桁区切り桁数に満たなければ)末尾にゼロを追加して整形します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(桁区切りで整数部が中途半端になる場合は「整数部桁数」で調節してください。)")
        '
        'rbiRdix0
        '
        Me.rbiRdix0.AutoCheck = False
        Me.rbiRdix0.AutoSize = True
        Me.rbiRdix0.Checked = True
        Me.rbiRdix0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbiRdix0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbiRdix0.Location = New System.Drawing.Point(1, 22)
        Me.rbiRdix0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbiRdix0.Name = "rbiRdix0"
        Me.rbiRdix0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbiRdix0.Size = New System.Drawing.Size(61, 20)
        Me.rbiRdix0.TabIndex = 491
        Me.rbiRdix0.TabStop = True
        Me.rbiRdix0.Text = "しない"
        Me.rbiRdix0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbiRdix0.UseVisualStyleBackColor = True
        '
        'rbiRdix1
        '
        Me.rbiRdix1.AutoCheck = False
        Me.rbiRdix1.AutoSize = True
        Me.rbiRdix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbiRdix1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbiRdix1.Location = New System.Drawing.Point(63, 22)
        Me.rbiRdix1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbiRdix1.Name = "rbiRdix1"
        Me.rbiRdix1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbiRdix1.Size = New System.Drawing.Size(51, 20)
        Me.rbiRdix1.TabIndex = 493
        Me.rbiRdix1.Text = "する"
        Me.rbiRdix1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbiRdix1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_IntRdix
        '
        Me.TableLayoutPanel_IntRdix.ColumnCount = 2
        Me.TableLayoutPanel159.SetColumnSpan(Me.TableLayoutPanel_IntRdix, 2)
        Me.TableLayoutPanel_IntRdix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_IntRdix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_IntRdix.Controls.Add(Me.LBLUpDnRdix, 0, 0)
        Me.TableLayoutPanel_IntRdix.Controls.Add(Me.NumUpDnRdix, 1, 0)
        Me.TableLayoutPanel_IntRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_IntRdix.Location = New System.Drawing.Point(1, 43)
        Me.TableLayoutPanel_IntRdix.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IntRdix.Name = "TableLayoutPanel_IntRdix"
        Me.TableLayoutPanel_IntRdix.RowCount = 1
        Me.TableLayoutPanel_IntRdix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IntRdix.Size = New System.Drawing.Size(113, 33)
        Me.TableLayoutPanel_IntRdix.TabIndex = 495
        '
        'LBLUpDnRdix
        '
        Me.LBLUpDnRdix.AutoSize = True
        Me.LBLUpDnRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLUpDnRdix.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LBLUpDnRdix.Location = New System.Drawing.Point(0, 0)
        Me.LBLUpDnRdix.Margin = New System.Windows.Forms.Padding(0)
        Me.LBLUpDnRdix.Name = "LBLUpDnRdix"
        Me.LBLUpDnRdix.Size = New System.Drawing.Size(45, 33)
        Me.LBLUpDnRdix.TabIndex = 493
        Me.LBLUpDnRdix.Text = "整数部桁数"
        Me.LBLUpDnRdix.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.LBLUpDnRdix, "桁数を一定化する場合に用いる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整数部の桁数を指定できます。")
        '
        'NumUpDnRdix
        '
        Me.NumUpDnRdix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRdix.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnRdix.Location = New System.Drawing.Point(48, 3)
        Me.NumUpDnRdix.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUpDnRdix.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUpDnRdix.Name = "NumUpDnRdix"
        Me.NumUpDnRdix.Size = New System.Drawing.Size(62, 28)
        Me.NumUpDnRdix.TabIndex = 492
        Me.NumUpDnRdix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.NumUpDnRdix, "桁数を一定化する場合に用いる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整数部の桁数を指定できます。")
        Me.NumUpDnRdix.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'TableLayoutPanel163
        '
        Me.TableLayoutPanel163.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TableLayoutPanel163.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel163.ColumnCount = 2
        Me.TableLayoutPanel156.SetColumnSpan(Me.TableLayoutPanel163, 2)
        Me.TableLayoutPanel163.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel163.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel163.Controls.Add(Me.rbsRdix1, 1, 0)
        Me.TableLayoutPanel163.Controls.Add(Me.rbsRdix0, 0, 0)
        Me.TableLayoutPanel163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel163.Location = New System.Drawing.Point(1, 61)
        Me.TableLayoutPanel163.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel163.Name = "TableLayoutPanel163"
        Me.TableLayoutPanel163.RowCount = 1
        Me.TableLayoutPanel163.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel163.Size = New System.Drawing.Size(288, 22)
        Me.TableLayoutPanel163.TabIndex = 496
        '
        'rbsRdix1
        '
        Me.rbsRdix1.AutoCheck = False
        Me.rbsRdix1.AutoSize = True
        Me.rbsRdix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbsRdix1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbsRdix1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbsRdix1.Location = New System.Drawing.Point(144, 1)
        Me.rbsRdix1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbsRdix1.Name = "rbsRdix1"
        Me.rbsRdix1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbsRdix1.Size = New System.Drawing.Size(143, 20)
        Me.rbsRdix1.TabIndex = 3
        Me.rbsRdix1.Text = "小文字"
        Me.rbsRdix1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbsRdix1, "一般的な十進法でいう [ 10 ] 以上の値を１桁で表現するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では英小文字の [ a ] 以降を優先して用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(10進数までなら、この選択は一" & _
                "般的には無意味です。)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最終的な表現は、下記「桁文字」との組み合わせ方によります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでの「大文字」「小文字」の表現は、下記「桁文字」の左上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「数字→英大文字→英小文字」の場合に準じています。")
        Me.rbsRdix1.UseVisualStyleBackColor = False
        '
        'rbsRdix0
        '
        Me.rbsRdix0.AutoCheck = False
        Me.rbsRdix0.AutoSize = True
        Me.rbsRdix0.Checked = True
        Me.rbsRdix0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbsRdix0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbsRdix0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbsRdix0.Location = New System.Drawing.Point(1, 1)
        Me.rbsRdix0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbsRdix0.Name = "rbsRdix0"
        Me.rbsRdix0.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbsRdix0.Size = New System.Drawing.Size(142, 20)
        Me.rbsRdix0.TabIndex = 2
        Me.rbsRdix0.TabStop = True
        Me.rbsRdix0.Text = "大文字"
        Me.rbsRdix0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbsRdix0, "一般的な十進法でいう [ 10 ] 以上の値を１桁で表現するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示上では英大文字の [ A ] 以降を優先して用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(10進数までなら、この選択は一" & _
                "般的には無意味です。)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最終的な表現は、下記「桁文字」との組み合わせ方によります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでの「大文字」「小文字」の表現は、下記「桁文字」の左上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「数字→英大文字→英小文字」の場合に準じています。")
        Me.rbsRdix0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel161
        '
        Me.TableLayoutPanel161.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TableLayoutPanel161.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel161.ColumnCount = 1
        Me.TableLayoutPanel155.SetColumnSpan(Me.TableLayoutPanel161, 3)
        Me.TableLayoutPanel161.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix5, 0, 5)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix0, 0, 0)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix6, 0, 6)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix2, 0, 2)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix3, 0, 3)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix1, 0, 1)
        Me.TableLayoutPanel161.Controls.Add(Me.rbdRadix4, 0, 4)
        Me.TableLayoutPanel161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel161.Location = New System.Drawing.Point(378, 22)
        Me.TableLayoutPanel161.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel161.Name = "TableLayoutPanel161"
        Me.TableLayoutPanel161.RowCount = 7
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel161.Size = New System.Drawing.Size(312, 162)
        Me.TableLayoutPanel161.TabIndex = 495
        '
        'TableLayoutPanelRadix
        '
        Me.TableLayoutPanelRadix.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TableLayoutPanelRadix.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelRadix.ColumnCount = 4
        Me.TableLayoutPanelRadix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelRadix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelRadix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanelRadix.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanelRadix.Controls.Add(Me.LBsmlRadix5, 2, 4)
        Me.TableLayoutPanelRadix.Controls.Add(Me.LBsmlRadix4, 2, 3)
        Me.TableLayoutPanelRadix.Controls.Add(Me.LBsmlRadix3, 2, 2)
        Me.TableLayoutPanelRadix.Controls.Add(Me.LBsmlRadix2, 2, 1)
        Me.TableLayoutPanelRadix.Controls.Add(Me.rbRadix4, 0, 3)
        Me.TableLayoutPanelRadix.Controls.Add(Me.rbRadix3, 0, 2)
        Me.TableLayoutPanelRadix.Controls.Add(Me.rbRadix2, 0, 1)
        Me.TableLayoutPanelRadix.Controls.Add(Me.rbRadix5, 0, 4)
        Me.TableLayoutPanelRadix.Controls.Add(Me.rbRadix1, 0, 0)
        Me.TableLayoutPanelRadix.Controls.Add(Me.NumUpDnRadix5, 1, 4)
        Me.TableLayoutPanelRadix.Controls.Add(Me.NumUpDnRadix1, 1, 0)
        Me.TableLayoutPanelRadix.Controls.Add(Me.NumUpDnRadix2, 1, 1)
        Me.TableLayoutPanelRadix.Controls.Add(Me.NumUpDnRadix3, 1, 2)
        Me.TableLayoutPanelRadix.Controls.Add(Me.NumUpDnRadix4, 1, 3)
        Me.TableLayoutPanelRadix.Controls.Add(Me.LBsmlRadix1, 2, 0)
        Me.TableLayoutPanelRadix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelRadix.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanelRadix.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelRadix.Name = "TableLayoutPanelRadix"
        Me.TableLayoutPanelRadix.RowCount = 5
        Me.TableLayoutPanelRadix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelRadix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelRadix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelRadix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelRadix.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelRadix.Size = New System.Drawing.Size(85, 162)
        Me.TableLayoutPanelRadix.TabIndex = 496
        '
        'LBsmlRadix5
        '
        Me.LBsmlRadix5.AutoSize = True
        Me.LBsmlRadix5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBsmlRadix5.Location = New System.Drawing.Point(80, 129)
        Me.LBsmlRadix5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBsmlRadix5.Name = "LBsmlRadix5"
        Me.LBsmlRadix5.Size = New System.Drawing.Size(3, 32)
        Me.LBsmlRadix5.TabIndex = 517
        Me.LBsmlRadix5.Text = "Label60"
        Me.ToolTip2.SetToolTip(Me.LBsmlRadix5, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        '
        'LBsmlRadix4
        '
        Me.LBsmlRadix4.AutoSize = True
        Me.LBsmlRadix4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBsmlRadix4.Location = New System.Drawing.Point(80, 97)
        Me.LBsmlRadix4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBsmlRadix4.Name = "LBsmlRadix4"
        Me.LBsmlRadix4.Size = New System.Drawing.Size(3, 31)
        Me.LBsmlRadix4.TabIndex = 516
        Me.LBsmlRadix4.Text = "Label60"
        Me.ToolTip2.SetToolTip(Me.LBsmlRadix4, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        '
        'LBsmlRadix3
        '
        Me.LBsmlRadix3.AutoSize = True
        Me.LBsmlRadix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBsmlRadix3.Location = New System.Drawing.Point(80, 65)
        Me.LBsmlRadix3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBsmlRadix3.Name = "LBsmlRadix3"
        Me.LBsmlRadix3.Size = New System.Drawing.Size(3, 31)
        Me.LBsmlRadix3.TabIndex = 515
        Me.LBsmlRadix3.Text = "Label60"
        Me.ToolTip2.SetToolTip(Me.LBsmlRadix3, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        '
        'LBsmlRadix2
        '
        Me.LBsmlRadix2.AutoSize = True
        Me.LBsmlRadix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBsmlRadix2.Location = New System.Drawing.Point(80, 33)
        Me.LBsmlRadix2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBsmlRadix2.Name = "LBsmlRadix2"
        Me.LBsmlRadix2.Size = New System.Drawing.Size(3, 31)
        Me.LBsmlRadix2.TabIndex = 514
        Me.LBsmlRadix2.Text = "Label60"
        Me.ToolTip2.SetToolTip(Me.LBsmlRadix2, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        '
        'rbRadix4
        '
        Me.rbRadix4.AutoSize = True
        Me.rbRadix4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRadix4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRadix4.Location = New System.Drawing.Point(2, 98)
        Me.rbRadix4.Margin = New System.Windows.Forms.Padding(1)
        Me.rbRadix4.Name = "rbRadix4"
        Me.rbRadix4.Size = New System.Drawing.Size(23, 29)
        Me.rbRadix4.TabIndex = 511
        Me.rbRadix4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbRadix4, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        Me.rbRadix4.UseVisualStyleBackColor = False
        '
        'rbRadix3
        '
        Me.rbRadix3.AutoSize = True
        Me.rbRadix3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRadix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRadix3.Location = New System.Drawing.Point(2, 66)
        Me.rbRadix3.Margin = New System.Windows.Forms.Padding(1)
        Me.rbRadix3.Name = "rbRadix3"
        Me.rbRadix3.Size = New System.Drawing.Size(23, 29)
        Me.rbRadix3.TabIndex = 510
        Me.ToolTip2.SetToolTip(Me.rbRadix3, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        Me.rbRadix3.UseVisualStyleBackColor = False
        '
        'rbRadix2
        '
        Me.rbRadix2.AutoSize = True
        Me.rbRadix2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRadix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRadix2.Location = New System.Drawing.Point(2, 34)
        Me.rbRadix2.Margin = New System.Windows.Forms.Padding(1)
        Me.rbRadix2.Name = "rbRadix2"
        Me.rbRadix2.Size = New System.Drawing.Size(23, 29)
        Me.rbRadix2.TabIndex = 509
        Me.rbRadix2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbRadix2, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        Me.rbRadix2.UseVisualStyleBackColor = False
        '
        'rbRadix5
        '
        Me.rbRadix5.AutoSize = True
        Me.rbRadix5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRadix5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRadix5.Location = New System.Drawing.Point(2, 130)
        Me.rbRadix5.Margin = New System.Windows.Forms.Padding(1)
        Me.rbRadix5.Name = "rbRadix5"
        Me.rbRadix5.Size = New System.Drawing.Size(23, 30)
        Me.rbRadix5.TabIndex = 508
        Me.rbRadix5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbRadix5, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        Me.rbRadix5.UseVisualStyleBackColor = False
        '
        'rbRadix1
        '
        Me.rbRadix1.AutoSize = True
        Me.rbRadix1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRadix1.Checked = True
        Me.rbRadix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRadix1.Location = New System.Drawing.Point(2, 2)
        Me.rbRadix1.Margin = New System.Windows.Forms.Padding(1)
        Me.rbRadix1.Name = "rbRadix1"
        Me.rbRadix1.Size = New System.Drawing.Size(23, 29)
        Me.rbRadix1.TabIndex = 507
        Me.rbRadix1.TabStop = True
        Me.rbRadix1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbRadix1, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        Me.rbRadix1.UseVisualStyleBackColor = False
        '
        'NumUpDnRadix5
        '
        Me.NumUpDnRadix5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRadix5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnRadix5.Location = New System.Drawing.Point(27, 129)
        Me.NumUpDnRadix5.Margin = New System.Windows.Forms.Padding(0)
        Me.NumUpDnRadix5.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumUpDnRadix5.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDnRadix5.Name = "NumUpDnRadix5"
        Me.NumUpDnRadix5.Size = New System.Drawing.Size(52, 31)
        Me.NumUpDnRadix5.TabIndex = 506
        Me.NumUpDnRadix5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUpDnRadix5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumUpDnRadix1
        '
        Me.NumUpDnRadix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRadix1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUpDnRadix1.Location = New System.Drawing.Point(27, 1)
        Me.NumUpDnRadix1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumUpDnRadix1.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumUpDnRadix1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDnRadix1.Name = "NumUpDnRadix1"
        Me.NumUpDnRadix1.Size = New System.Drawing.Size(52, 31)
        Me.NumUpDnRadix1.TabIndex = 502
        Me.NumUpDnRadix1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUpDnRadix1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumUpDnRadix2
        '
        Me.NumUpDnRadix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRadix2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnRadix2.Location = New System.Drawing.Point(27, 33)
        Me.NumUpDnRadix2.Margin = New System.Windows.Forms.Padding(0)
        Me.NumUpDnRadix2.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumUpDnRadix2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDnRadix2.Name = "NumUpDnRadix2"
        Me.NumUpDnRadix2.Size = New System.Drawing.Size(52, 31)
        Me.NumUpDnRadix2.TabIndex = 503
        Me.NumUpDnRadix2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUpDnRadix2.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NumUpDnRadix3
        '
        Me.NumUpDnRadix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRadix3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnRadix3.Location = New System.Drawing.Point(27, 65)
        Me.NumUpDnRadix3.Margin = New System.Windows.Forms.Padding(0)
        Me.NumUpDnRadix3.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumUpDnRadix3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDnRadix3.Name = "NumUpDnRadix3"
        Me.NumUpDnRadix3.Size = New System.Drawing.Size(52, 31)
        Me.NumUpDnRadix3.TabIndex = 504
        Me.NumUpDnRadix3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUpDnRadix3.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumUpDnRadix4
        '
        Me.NumUpDnRadix4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDnRadix4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDnRadix4.Location = New System.Drawing.Point(27, 97)
        Me.NumUpDnRadix4.Margin = New System.Windows.Forms.Padding(0)
        Me.NumUpDnRadix4.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumUpDnRadix4.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumUpDnRadix4.Name = "NumUpDnRadix4"
        Me.NumUpDnRadix4.Size = New System.Drawing.Size(52, 31)
        Me.NumUpDnRadix4.TabIndex = 505
        Me.NumUpDnRadix4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUpDnRadix4.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'LBsmlRadix1
        '
        Me.LBsmlRadix1.AutoSize = True
        Me.LBsmlRadix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBsmlRadix1.Location = New System.Drawing.Point(80, 1)
        Me.LBsmlRadix1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBsmlRadix1.Name = "LBsmlRadix1"
        Me.LBsmlRadix1.Size = New System.Drawing.Size(3, 31)
        Me.LBsmlRadix1.TabIndex = 512
        Me.LBsmlRadix1.Text = "Label60"
        Me.ToolTip2.SetToolTip(Me.LBsmlRadix1, "基数法（ｎ進数）を、５種類まで設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定の際、「基数」以外については設定項目を共用しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで１～５を選んでから、個別に設定し" & _
                "てください。")
        '
        'TableLayoutPanel118
        '
        Me.TableLayoutPanel118.ColumnCount = 2
        Me.TableLayoutPanel155.SetColumnSpan(Me.TableLayoutPanel118, 4)
        Me.TableLayoutPanel118.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 79.27032!))
        Me.TableLayoutPanel118.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.72968!))
        Me.TableLayoutPanel118.Controls.Add(Me.TableLayoutPanel174, 0, 0)
        Me.TableLayoutPanel118.Controls.Add(Me.TableLayoutPanel136, 1, 0)
        Me.TableLayoutPanel118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel118.Location = New System.Drawing.Point(87, 185)
        Me.TableLayoutPanel118.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel118.Name = "TableLayoutPanel118"
        Me.TableLayoutPanel118.RowCount = 1
        Me.TableLayoutPanel118.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel118.Size = New System.Drawing.Size(603, 44)
        Me.TableLayoutPanel118.TabIndex = 505
        '
        'TableLayoutPanel174
        '
        Me.TableLayoutPanel174.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel174.ColumnCount = 4
        Me.TableLayoutPanel174.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel174.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel174.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.TableLayoutPanel174.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel174.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel174.Controls.Add(Me.LabelRadix05, 0, 0)
        Me.TableLayoutPanel174.Controls.Add(Me.rbcRdix0, 2, 0)
        Me.TableLayoutPanel174.Controls.Add(Me.rbcRdix1, 2, 1)
        Me.TableLayoutPanel174.Controls.Add(Me.rbcRdix2, 3, 0)
        Me.TableLayoutPanel174.Controls.Add(Me.rbcRdix3, 3, 1)
        Me.TableLayoutPanel174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel174.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel174.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel174.Name = "TableLayoutPanel174"
        Me.TableLayoutPanel174.RowCount = 2
        Me.TableLayoutPanel174.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel174.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel174.Size = New System.Drawing.Size(478, 44)
        Me.TableLayoutPanel174.TabIndex = 497
        '
        'LabelRadix05
        '
        Me.LabelRadix05.AutoSize = True
        Me.LabelRadix05.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelRadix05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRadix05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRadix05.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelRadix05.Location = New System.Drawing.Point(1, 1)
        Me.LabelRadix05.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRadix05.Name = "LabelRadix05"
        Me.TableLayoutPanel174.SetRowSpan(Me.LabelRadix05, 2)
        Me.LabelRadix05.Size = New System.Drawing.Size(85, 42)
        Me.LabelRadix05.TabIndex = 498
        Me.LabelRadix05.Text = "桁文字"
        Me.LabelRadix05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRadix05, "桁文字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各桁の数字として用いる文字の並びを選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(一般的には、ア" & _
                "ラビア数字と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　十進法よりも基数が大きい場合に用いるラテン文字との扱い方が想定されます。)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆こ" & _
                "の変更は特殊な用法となります。混乱することの無いようご注意ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常は左上の「数字→英大文字→英小文字」を選びます。")
        '
        'TableLayoutPanel136
        '
        Me.TableLayoutPanel136.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel136.ColumnCount = 3
        Me.TableLayoutPanel136.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel136.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel136.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel136.Controls.Add(Me.rbdpRdixNEGATIVE, 2, 0)
        Me.TableLayoutPanel136.Controls.Add(Me.rbdpRdixPOSITIVE, 1, 0)
        Me.TableLayoutPanel136.Controls.Add(Me.cbdpRdixSyousu, 1, 1)
        Me.TableLayoutPanel136.Controls.Add(Me.LabelRadix04, 0, 0)
        Me.TableLayoutPanel136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel136.Location = New System.Drawing.Point(478, 0)
        Me.TableLayoutPanel136.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel136.Name = "TableLayoutPanel136"
        Me.TableLayoutPanel136.RowCount = 2
        Me.TableLayoutPanel136.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel136.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel136.Size = New System.Drawing.Size(125, 44)
        Me.TableLayoutPanel136.TabIndex = 498
        '
        'rbdpRdixNEGATIVE
        '
        Me.rbdpRdixNEGATIVE.AutoCheck = False
        Me.rbdpRdixNEGATIVE.AutoSize = True
        Me.rbdpRdixNEGATIVE.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.rbdpRdixNEGATIVE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdpRdixNEGATIVE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbdpRdixNEGATIVE.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbdpRdixNEGATIVE.Location = New System.Drawing.Point(83, 1)
        Me.rbdpRdixNEGATIVE.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdpRdixNEGATIVE.Name = "rbdpRdixNEGATIVE"
        Me.rbdpRdixNEGATIVE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdpRdixNEGATIVE.Size = New System.Drawing.Size(41, 20)
        Me.rbdpRdixNEGATIVE.TabIndex = 510
        Me.rbdpRdixNEGATIVE.Text = "負"
        Me.rbdpRdixNEGATIVE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbdpRdixNEGATIVE, "負 (マイナス)　　　　　negative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左上の「表現シミュレーションウインド" & _
                "ウ」に例示する数値を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[-11011.010101] にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ [ - ] の表現は「追加」ページの指定符号となります。）")
        Me.rbdpRdixNEGATIVE.UseVisualStyleBackColor = False
        '
        'rbdpRdixPOSITIVE
        '
        Me.rbdpRdixPOSITIVE.AutoCheck = False
        Me.rbdpRdixPOSITIVE.AutoSize = True
        Me.rbdpRdixPOSITIVE.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.rbdpRdixPOSITIVE.Checked = True
        Me.rbdpRdixPOSITIVE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdpRdixPOSITIVE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbdpRdixPOSITIVE.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbdpRdixPOSITIVE.Location = New System.Drawing.Point(42, 1)
        Me.rbdpRdixPOSITIVE.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdpRdixPOSITIVE.Name = "rbdpRdixPOSITIVE"
        Me.rbdpRdixPOSITIVE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdpRdixPOSITIVE.Size = New System.Drawing.Size(40, 20)
        Me.rbdpRdixPOSITIVE.TabIndex = 509
        Me.rbdpRdixPOSITIVE.TabStop = True
        Me.rbdpRdixPOSITIVE.Text = "正"
        Me.rbdpRdixPOSITIVE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbdpRdixPOSITIVE, "正 (プラス)　　　　　positive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左上の「表現シミュレーションウインド" & _
                "ウ」に例示する数値を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[11011.010101] にします。")
        Me.rbdpRdixPOSITIVE.UseVisualStyleBackColor = False
        '
        'cbdpRdixSyousu
        '
        Me.cbdpRdixSyousu.AutoSize = True
        Me.cbdpRdixSyousu.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.cbdpRdixSyousu.Checked = True
        Me.cbdpRdixSyousu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel136.SetColumnSpan(Me.cbdpRdixSyousu, 2)
        Me.cbdpRdixSyousu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbdpRdixSyousu.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbdpRdixSyousu.Location = New System.Drawing.Point(42, 22)
        Me.cbdpRdixSyousu.Margin = New System.Windows.Forms.Padding(0)
        Me.cbdpRdixSyousu.Name = "cbdpRdixSyousu"
        Me.cbdpRdixSyousu.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cbdpRdixSyousu.Size = New System.Drawing.Size(82, 21)
        Me.cbdpRdixSyousu.TabIndex = 508
        Me.cbdpRdixSyousu.Text = "小数部"
        Me.cbdpRdixSyousu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.cbdpRdixSyousu, "小数部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　例示の数値の、小数部を持たない場合の表現も、試すことができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　小数部を含んだ状態では わかりにくい などの場合はお試しください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "こ" & _
                "のチェックを外すと、小数部のない整数だけの値となり、[11011] になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここにチェックが入っていると、例示の数値は [11011.010101] となります。")
        Me.cbdpRdixSyousu.UseVisualStyleBackColor = False
        '
        'LabelRadix04
        '
        Me.LabelRadix04.AutoSize = True
        Me.LabelRadix04.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelRadix04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRadix04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRadix04.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelRadix04.Location = New System.Drawing.Point(1, 1)
        Me.LabelRadix04.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRadix04.Name = "LabelRadix04"
        Me.TableLayoutPanel136.SetRowSpan(Me.LabelRadix04, 2)
        Me.LabelRadix04.Size = New System.Drawing.Size(40, 42)
        Me.LabelRadix04.TabIndex = 499
        Me.LabelRadix04.Text = "例示切替"
        Me.LabelRadix04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRadix04, "例示切替" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左上の「表現シミュレーションウインドウ」にて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　例示する数値 (基数とは無関係に[11011.0" & _
                "10101]の正/負) の表現形式を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(この選択は、電卓向けの設定ではなく、あくまで例示表現の切替用です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ここで選択した表現形式を、電卓画面で" & _
                "実際に利用するかどうかの設定は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「基本」ページでおこなってください。)")
        '
        'TableLayoutPanel246
        '
        Me.TableLayoutPanel246.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel246.ColumnCount = 1
        Me.TableLayoutPanel246.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel246.Controls.Add(Me.TableLayoutPanel116, 0, 1)
        Me.TableLayoutPanel246.Controls.Add(Me.ButtonBinOctHex, 0, 0)
        Me.TableLayoutPanel246.Controls.Add(Me.TableLayoutPanel283, 0, 2)
        Me.TableLayoutPanel246.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel246.Location = New System.Drawing.Point(0, 235)
        Me.TableLayoutPanel246.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel246.Name = "TableLayoutPanel246"
        Me.TableLayoutPanel246.RowCount = 3
        Me.TableLayoutPanel246.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel246.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel246.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel246.Size = New System.Drawing.Size(691, 379)
        Me.TableLayoutPanel246.TabIndex = 3
        '
        'TableLayoutPanel116
        '
        Me.TableLayoutPanel116.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TableLayoutPanel116.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel116.ColumnCount = 6
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel116.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel116.Controls.Add(Me.rbCmplH, 0, 6)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel311, 1, 6)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel247, 1, 7)
        Me.TableLayoutPanel116.Controls.Add(Me.rbCmplB, 0, 0)
        Me.TableLayoutPanel116.Controls.Add(Me.rbCmplD, 0, 4)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel310, 1, 4)
        Me.TableLayoutPanel116.Controls.Add(Me.rbCmplO, 0, 2)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel309, 1, 2)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel172, 3, 4)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel139, 3, 0)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel141, 3, 2)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel142, 3, 6)
        Me.TableLayoutPanel116.Controls.Add(Me.TableLayoutPanel308, 1, 0)
        Me.TableLayoutPanel116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel116.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel116.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel116.Name = "TableLayoutPanel116"
        Me.TableLayoutPanel116.RowCount = 8
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel116.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel116.Size = New System.Drawing.Size(689, 275)
        Me.TableLayoutPanel116.TabIndex = 0
        '
        'rbCmplH
        '
        Me.rbCmplH.AutoSize = True
        Me.rbCmplH.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rbCmplH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbCmplH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbCmplH.Location = New System.Drawing.Point(2, 191)
        Me.rbCmplH.Margin = New System.Windows.Forms.Padding(1)
        Me.rbCmplH.Name = "rbCmplH"
        Me.rbCmplH.Padding = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.TableLayoutPanel116.SetRowSpan(Me.rbCmplH, 2)
        Me.rbCmplH.Size = New System.Drawing.Size(83, 82)
        Me.rbCmplH.TabIndex = 508
        Me.rbCmplH.Text = "１６進数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hexa-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decimal"
        Me.rbCmplH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.rbCmplH, "設定の際、設定項目の共用部分については下段で設定しますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで ２・８・１０・１６進数を選んでか" & _
                "ら、個別に設定してください。")
        Me.rbCmplH.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel311
        '
        Me.TableLayoutPanel311.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel311.ColumnCount = 1
        Me.TableLayoutPanel116.SetColumnSpan(Me.TableLayoutPanel311, 2)
        Me.TableLayoutPanel311.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel311.Controls.Add(Me.LbsHexa, 0, 0)
        Me.TableLayoutPanel311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel311.Location = New System.Drawing.Point(87, 190)
        Me.TableLayoutPanel311.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel311.Name = "TableLayoutPanel311"
        Me.TableLayoutPanel311.RowCount = 1
        Me.TableLayoutPanel311.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel311.Size = New System.Drawing.Size(289, 61)
        Me.TableLayoutPanel311.TabIndex = 504
        '
        'LbsHexa
        '
        Me.LbsHexa.BackColor = System.Drawing.Color.GhostWhite
        Me.LbsHexa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LbsHexa.Location = New System.Drawing.Point(1, 1)
        Me.LbsHexa.Margin = New System.Windows.Forms.Padding(0)
        Me.LbsHexa.Name = "LbsHexa"
        Me.LbsHexa.Size = New System.Drawing.Size(287, 59)
        Me.LbsHexa.TabIndex = 486
        Me.LbsHexa.Text = "5C.D8"
        Me.LbsHexa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
