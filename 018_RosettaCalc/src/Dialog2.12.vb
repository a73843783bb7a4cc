Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart54()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel241.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel241.Size = New System.Drawing.Size(63, 21)
        Me.TableLayoutPanel241.TabIndex = 494
        '
        'ComboEnglish2a
        '
        Me.ComboEnglish2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboEnglish2a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish2a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish2a.DropDownWidth = 445
        Me.ComboEnglish2a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish2a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ComboEnglish2a.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ComboEnglish2a.FormattingEnabled = True
        Me.ComboEnglish2a.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish2a.Location = New System.Drawing.Point(1, 1)
        Me.ComboEnglish2a.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish2a.Name = "ComboEnglish2a"
        Me.ComboEnglish2a.Size = New System.Drawing.Size(61, 24)
        Me.ComboEnglish2a.TabIndex = 498
        Me.ComboEnglish2a.TabStop = False
        '
        'LabelEnglish2
        '
        Me.LabelEnglish2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelEnglish2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEnglish2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnglish2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEnglish2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelEnglish2.Location = New System.Drawing.Point(165, 22)
        Me.LabelEnglish2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnglish2.Name = "LabelEnglish2"
        Me.LabelEnglish2.Size = New System.Drawing.Size(55, 21)
        Me.LabelEnglish2.TabIndex = 493
        Me.LabelEnglish2.Tag = ""
        Me.LabelEnglish2.Text = "英語・２"
        Me.LabelEnglish2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelEnglish2, "英語２のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelEnglish1
        '
        Me.LabelEnglish1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelEnglish1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEnglish1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnglish1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEnglish1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelEnglish1.Location = New System.Drawing.Point(1, 22)
        Me.LabelEnglish1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelEnglish1.Name = "LabelEnglish1"
        Me.LabelEnglish1.Size = New System.Drawing.Size(60, 21)
        Me.LabelEnglish1.TabIndex = 492
        Me.LabelEnglish1.Tag = ""
        Me.LabelEnglish1.Text = "英語・１"
        Me.LabelEnglish1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelEnglish1, "英語１のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel281
        '
        Me.TableLayoutPanel281.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel281.ColumnCount = 1
        Me.TableLayoutPanel281.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel281.Controls.Add(Me.ComboEnglish1a, 0, 0)
        Me.TableLayoutPanel281.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel281.Location = New System.Drawing.Point(62, 22)
        Me.TableLayoutPanel281.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel281.Name = "TableLayoutPanel281"
        Me.TableLayoutPanel281.RowCount = 1
        Me.TableLayoutPanel281.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel281.Size = New System.Drawing.Size(63, 21)
        Me.TableLayoutPanel281.TabIndex = 491
        '
        'ComboEnglish1a
        '
        Me.ComboEnglish1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboEnglish1a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboEnglish1a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEnglish1a.DropDownWidth = 445
        Me.ComboEnglish1a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboEnglish1a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ComboEnglish1a.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ComboEnglish1a.FormattingEnabled = True
        Me.ComboEnglish1a.Items.AddRange(New Object() {"Years ： ４桁までの西暦年などの、比較的くだけた表現", "Short Scale ： 一般的な数値表現・３桁区切り", "British Short Scale ： 英国風の数値表現・３桁区切り　（[ and ] あり）", "Traditional British Long Scale ： 伝統的な英国風の数値表現・６桁区切り", "European Long Scale ： 欧州風の数値表現・６桁区切り　（３桁毎 -lliard）", "Indian English ： インド英語での数値表現　（lakh, crore式）"})
        Me.ComboEnglish1a.Location = New System.Drawing.Point(1, 1)
        Me.ComboEnglish1a.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboEnglish1a.Name = "ComboEnglish1a"
        Me.ComboEnglish1a.Size = New System.Drawing.Size(61, 24)
        Me.ComboEnglish1a.TabIndex = 498
        Me.ComboEnglish1a.TabStop = False
        '
        'TableLayoutPanel278
        '
        Me.TableLayoutPanel278.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel278.ColumnCount = 5
        Me.TableLayoutPanel278.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel278.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel278.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel278.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel278.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel278.Controls.Add(Me.TableLayoutPanel137, 1, 0)
        Me.TableLayoutPanel278.Controls.Add(Me.TableLayoutPanel279, 3, 0)
        Me.TableLayoutPanel278.Controls.Add(Me.ButtonMendeKikakui, 0, 0)
        Me.TableLayoutPanel278.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel278.Location = New System.Drawing.Point(368, 387)
        Me.TableLayoutPanel278.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel278.Name = "TableLayoutPanel278"
        Me.TableLayoutPanel278.RowCount = 2
        Me.TableLayoutPanel278.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel278.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel278.Size = New System.Drawing.Size(323, 21)
        Me.TableLayoutPanel278.TabIndex = 507
        '
        'TableLayoutPanel137
        '
        Me.TableLayoutPanel137.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel137.ColumnCount = 1
        Me.TableLayoutPanel137.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel137.Controls.Add(Me.CbxMendeCombi, 0, 0)
        Me.TableLayoutPanel137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel137.Location = New System.Drawing.Point(282, 1)
        Me.TableLayoutPanel137.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel137.Name = "TableLayoutPanel137"
        Me.TableLayoutPanel137.RowCount = 1
        Me.TableLayoutPanel137.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel137.Size = New System.Drawing.Size(19, 20)
        Me.TableLayoutPanel137.TabIndex = 492
        '
        'CbxMendeCombi
        '
        Me.CbxMendeCombi.AutoSize = True
        Me.CbxMendeCombi.BackColor = System.Drawing.Color.Maroon
        Me.CbxMendeCombi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxMendeCombi.Checked = True
        Me.CbxMendeCombi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxMendeCombi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxMendeCombi.Location = New System.Drawing.Point(1, 1)
        Me.CbxMendeCombi.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxMendeCombi.Name = "CbxMendeCombi"
        Me.CbxMendeCombi.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxMendeCombi.Size = New System.Drawing.Size(17, 18)
        Me.CbxMendeCombi.TabIndex = 483
        Me.CbxMendeCombi.Text = "　"
        Me.CbxMendeCombi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxMendeCombi, "【上位前置】（結合文字フォントの仕様に対応するための選択肢。外字では合成済み字形としているため無関係）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (✓) チェックが入っていると、結合文字を構成する上位の数字は、下位の数字の[前]に置かれて合成されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (□) チェックを外した場合は、結合文字を構成する上位の数字は、下位の数字の[後]に置かれて" &
        "合成されます。")
        Me.CbxMendeCombi.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel279
        '
        Me.TableLayoutPanel279.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel279.ColumnCount = 1
        Me.TableLayoutPanel278.SetColumnSpan(Me.TableLayoutPanel279, 2)
        Me.TableLayoutPanel279.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel279.Controls.Add(Me.CbxMendeKikakui, 0, 0)
        Me.TableLayoutPanel279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel279.Location = New System.Drawing.Point(302, 1)
        Me.TableLayoutPanel279.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel279.Name = "TableLayoutPanel279"
        Me.TableLayoutPanel279.RowCount = 1
        Me.TableLayoutPanel279.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel279.Size = New System.Drawing.Size(20, 20)
        Me.TableLayoutPanel279.TabIndex = 491
        '
        'CbxMendeKikakui
        '
        Me.CbxMendeKikakui.AutoSize = True
        Me.CbxMendeKikakui.BackColor = System.Drawing.Color.Maroon
        Me.CbxMendeKikakui.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxMendeKikakui.Checked = True
        Me.CbxMendeKikakui.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxMendeKikakui.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxMendeKikakui.Location = New System.Drawing.Point(1, 1)
        Me.CbxMendeKikakui.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxMendeKikakui.Name = "CbxMendeKikakui"
        Me.CbxMendeKikakui.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxMendeKikakui.Size = New System.Drawing.Size(18, 18)
        Me.CbxMendeKikakui.TabIndex = 483
        Me.CbxMendeKikakui.Text = "　"
        Me.CbxMendeKikakui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxMendeKikakui, "【外字の利用】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (✓) チェックが入っていると、電卓専用に登録した「私用領域」区画の【特定外字】を用いま" &
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (□) チェックを外した場合は、Unicode標準に登録されている区画の文字を用います。")
        Me.CbxMendeKikakui.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel276
        '
        Me.TableLayoutPanel276.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel276.ColumnCount = 4
        Me.TableLayoutPanel276.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel276.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel276.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel276.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel276.Controls.Add(Me.TableLayoutPanel277, 2, 0)
        Me.TableLayoutPanel276.Controls.Add(Me.ButtonPahawhHmong, 0, 0)
        Me.TableLayoutPanel276.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel276.Location = New System.Drawing.Point(368, 364)
        Me.TableLayoutPanel276.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel276.Name = "TableLayoutPanel276"
        Me.TableLayoutPanel276.RowCount = 2
        Me.TableLayoutPanel276.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel276.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel276.Size = New System.Drawing.Size(323, 21)
        Me.TableLayoutPanel276.TabIndex = 506
        '
        'TableLayoutPanel277
        '
        Me.TableLayoutPanel277.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel277.ColumnCount = 1
        Me.TableLayoutPanel276.SetColumnSpan(Me.TableLayoutPanel277, 2)
        Me.TableLayoutPanel277.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel277.Controls.Add(Me.CbxPahawhHmong, 0, 0)
        Me.TableLayoutPanel277.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel277.Location = New System.Drawing.Point(302, 1)
        Me.TableLayoutPanel277.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel277.Name = "TableLayoutPanel277"
        Me.TableLayoutPanel277.RowCount = 1
        Me.TableLayoutPanel277.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel277.Size = New System.Drawing.Size(20, 20)
        Me.TableLayoutPanel277.TabIndex = 491
        '
        'CbxPahawhHmong
        '
        Me.CbxPahawhHmong.AutoSize = True
        Me.CbxPahawhHmong.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.CbxPahawhHmong.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxPahawhHmong.Checked = True
        Me.CbxPahawhHmong.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxPahawhHmong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxPahawhHmong.Location = New System.Drawing.Point(1, 1)
        Me.CbxPahawhHmong.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxPahawhHmong.Name = "CbxPahawhHmong"
        Me.CbxPahawhHmong.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxPahawhHmong.Size = New System.Drawing.Size(18, 18)
        Me.CbxPahawhHmong.TabIndex = 483
        Me.CbxPahawhHmong.Text = "　"
        Me.CbxPahawhHmong.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxPahawhHmong, "【外字の利用】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (✓) チェックが入っていると、電卓専用に登録した「私用領域」区画の【特定外字】を用いま" &
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (□) チェックを外した場合は、Unicode標準に登録されている区画の文字を用います。")
        Me.CbxPahawhHmong.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel274
        '
        Me.TableLayoutPanel274.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel274.ColumnCount = 4
        Me.TableLayoutPanel274.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel274.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel274.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel274.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel274.Controls.Add(Me.TableLayoutPanel275, 2, 0)
        Me.TableLayoutPanel274.Controls.Add(Me.ButtonWarangCiti, 0, 0)
        Me.TableLayoutPanel274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel274.Location = New System.Drawing.Point(368, 341)
        Me.TableLayoutPanel274.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel274.Name = "TableLayoutPanel274"
        Me.TableLayoutPanel274.RowCount = 2
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel274.Size = New System.Drawing.Size(323, 21)
        Me.TableLayoutPanel274.TabIndex = 505
        '
        'TableLayoutPanel275
        '
        Me.TableLayoutPanel275.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel275.ColumnCount = 1
        Me.TableLayoutPanel274.SetColumnSpan(Me.TableLayoutPanel275, 2)
        Me.TableLayoutPanel275.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel275.Controls.Add(Me.CbxWarangCiti, 0, 0)
        Me.TableLayoutPanel275.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel275.Location = New System.Drawing.Point(302, 1)
        Me.TableLayoutPanel275.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel275.Name = "TableLayoutPanel275"
        Me.TableLayoutPanel275.RowCount = 1
        Me.TableLayoutPanel275.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel275.Size = New System.Drawing.Size(20, 20)
        Me.TableLayoutPanel275.TabIndex = 491
        '
        'CbxWarangCiti
        '
        Me.CbxWarangCiti.AutoSize = True
        Me.CbxWarangCiti.BackColor = System.Drawing.Color.SlateBlue
        Me.CbxWarangCiti.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbxWarangCiti.Checked = True
        Me.CbxWarangCiti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxWarangCiti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxWarangCiti.Location = New System.Drawing.Point(1, 1)
        Me.CbxWarangCiti.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxWarangCiti.Name = "CbxWarangCiti"
        Me.CbxWarangCiti.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CbxWarangCiti.Size = New System.Drawing.Size(18, 18)
        Me.CbxWarangCiti.TabIndex = 483
        Me.CbxWarangCiti.Text = "　"
        Me.CbxWarangCiti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxWarangCiti, "【外字の利用】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (✓) チェックが入っていると、電卓専用に登録した「私用領域」区画の【特定外字】を用いま" &
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " • (□) チェックを外した場合は、Unicode標準に登録されている区画の文字を用います。")
        Me.CbxWarangCiti.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel244
        '
        Me.TableLayoutPanel244.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel244.ColumnCount = 6
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel244.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel244.Controls.Add(Me.LabelKatapayadi3, 2, 2)
        Me.TableLayoutPanel244.Controls.Add(Me.LabelKatapayadi1, 0, 2)
        Me.TableLayoutPanel244.Controls.Add(Me.ButtonKatapayadi, 0, 0)
        Me.TableLayoutPanel244.Controls.Add(Me.LabelKatapayadi2, 0, 3)
        Me.TableLayoutPanel244.Controls.Add(Me.TableLayoutPanel262, 4, 1)
        Me.TableLayoutPanel244.Controls.Add(Me.TableLayoutPanel282, 0, 1)
        Me.TableLayoutPanel244.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel244.Location = New System.Drawing.Point(368, 157)
        Me.TableLayoutPanel244.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel244.Name = "TableLayoutPanel244"
        Me.TableLayoutPanel244.RowCount = 4
        Me.TableLayoutPanel154.SetRowSpan(Me.TableLayoutPanel244, 6)
        Me.TableLayoutPanel244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel244.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel244.Size = New System.Drawing.Size(323, 136)
        Me.TableLayoutPanel244.TabIndex = 504
        '
        'LabelKatapayadi3
        '
        Me.LabelKatapayadi3.BackColor = System.Drawing.Color.Orange
        Me.LabelKatapayadi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel244.SetColumnSpan(Me.LabelKatapayadi3, 2)
        Me.LabelKatapayadi3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKatapayadi3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKatapayadi3.Location = New System.Drawing.Point(32, 44)
        Me.LabelKatapayadi3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKatapayadi3.Name = "LabelKatapayadi3"
        Me.LabelKatapayadi3.Size = New System.Drawing.Size(30, 21)
        Me.LabelKatapayadi3.TabIndex = 495
        Me.LabelKatapayadi3.Tag = ""
        Me.LabelKatapayadi3.Text = "後"
        Me.LabelKatapayadi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelKatapayadi3, "[後]【従属母音】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数値をあらわす子音字にの後につける、半体の母音記号を選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カタパヤーディ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelKatapayadi1
        '
        Me.LabelKatapayadi1.BackColor = System.Drawing.Color.FloralWhite
        Me.LabelKatapayadi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel244.SetColumnSpan(Me.LabelKatapayadi1, 2)
        Me.LabelKatapayadi1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKatapayadi1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKatapayadi1.Location = New System.Drawing.Point(1, 44)
        Me.LabelKatapayadi1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKatapayadi1.Name = "LabelKatapayadi1"
        Me.LabelKatapayadi1.Size = New System.Drawing.Size(30, 21)
        Me.LabelKatapayadi1.TabIndex = 489
        Me.LabelKatapayadi1.Tag = ""
        Me.LabelKatapayadi1.Text = "前"
        Me.LabelKatapayadi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelKatapayadi1, "[前]【先行子音】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数値をあらわす文字の前に置く、ヴィラーマ付きの先行子音を選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カタパヤーディ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'ButtonKatapayadi
        '
        Me.ButtonKatapayadi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel244.SetColumnSpan(Me.ButtonKatapayadi, 5)
        Me.ButtonKatapayadi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKatapayadi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKatapayadi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKatapayadi.Location = New System.Drawing.Point(1, 1)
        Me.ButtonKatapayadi.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKatapayadi.Name = "ButtonKatapayadi"
        Me.ButtonKatapayadi.Size = New System.Drawing.Size(320, 20)
        Me.ButtonKatapayadi.TabIndex = 477
        Me.ButtonKatapayadi.Text = "カタパヤーディ数字　Katapayadi"
        Me.ToolTip2.SetToolTip(Me.ButtonKatapayadi, resources.GetString("ButtonKatapayadi.ToolTip"))
        Me.ButtonKatapayadi.UseVisualStyleBackColor = False
        '
        'LabelKatapayadi2
        '
        Me.LabelKatapayadi2.BackColor = System.Drawing.Color.Moccasin
        Me.LabelKatapayadi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel244.SetColumnSpan(Me.LabelKatapayadi2, 4)
        Me.LabelKatapayadi2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKatapayadi2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKatapayadi2.Location = New System.Drawing.Point(1, 66)
        Me.LabelKatapayadi2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKatapayadi2.Name = "LabelKatapayadi2"
        Me.LabelKatapayadi2.Size = New System.Drawing.Size(61, 69)
        Me.LabelKatapayadi2.TabIndex = 492
        Me.LabelKatapayadi2.Tag = ""
        Me.LabelKatapayadi2.Text = "ka" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ṭa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ya"
        Me.LabelKatapayadi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelKatapayadi2, "【ka-ṭa-pa-ya】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数字の代わりに数値をあらわす文字を、最大４種類の選択肢から選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カタパヤーディ数字のフォントは、ここを右クリック" &
        "しても変更できます。")
        '
        'TableLayoutPanel262
        '
        Me.TableLayoutPanel262.ColumnCount = 12
        Me.TableLayoutPanel244.SetColumnSpan(Me.TableLayoutPanel262, 2)
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333334!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333334!))
        Me.TableLayoutPanel262.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel272, 9, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel271, 8, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel270, 7, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel269, 6, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel268, 5, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel267, 4, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel266, 3, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel265, 2, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel264, 1, 0)
        Me.TableLayoutPanel262.Controls.Add(Me.TableLayoutPanel263, 0, 0)
        Me.TableLayoutPanel262.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel262.Location = New System.Drawing.Point(63, 22)
        Me.TableLayoutPanel262.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel262.Name = "TableLayoutPanel262"
        Me.TableLayoutPanel262.RowCount = 1
        Me.TableLayoutPanel244.SetRowSpan(Me.TableLayoutPanel262, 3)
        Me.TableLayoutPanel262.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel262.Size = New System.Drawing.Size(259, 113)
        Me.TableLayoutPanel262.TabIndex = 493
        '
        'TableLayoutPanel272
        '
        Me.TableLayoutPanel272.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel272.ColumnCount = 8
        Me.TableLayoutPanel262.SetColumnSpan(Me.TableLayoutPanel272, 3)
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.46961!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.46961!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.81216!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.81216!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.81216!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.81216!))
        Me.TableLayoutPanel272.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.81216!))
        Me.TableLayoutPanel272.Controls.Add(Me.LBkt0, 0, 0)
        Me.TableLayoutPanel272.Controls.Add(Me.TableLayoutPanel254, 3, 0)
        Me.TableLayoutPanel272.Controls.Add(Me.BtnKatapayaReset, 3, 2)
        Me.TableLayoutPanel272.Controls.Add(Me.TableLayoutPanel301, 1, 2)
        Me.TableLayoutPanel272.Controls.Add(Me.TableLayoutPanel291, 0, 2)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0t, 7, 7)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0s, 7, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0r, 6, 7)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0q, 6, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0p, 5, 7)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0o, 5, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0n, 4, 7)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0m, 4, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0l, 3, 7)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0k, 3, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0j, 7, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0h, 6, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0d, 4, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0i, 7, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0c, 4, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0g, 6, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0b, 3, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0a, 3, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0f, 5, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp00, 0, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp02, 0, 6)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp0e, 5, 4)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp01, 0, 5)
        Me.TableLayoutPanel272.Controls.Add(Me.RBkp03, 0, 7)
        Me.TableLayoutPanel272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel272.Location = New System.Drawing.Point(189, 0)
        Me.TableLayoutPanel272.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel272.Name = "TableLayoutPanel272"
        Me.TableLayoutPanel272.RowCount = 8
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel272.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel272.Size = New System.Drawing.Size(70, 113)
        Me.TableLayoutPanel272.TabIndex = 493
        '
        'LBkt0
        '
        Me.LBkt0.AutoSize = True
        Me.LBkt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel272.SetColumnSpan(Me.LBkt0, 2)
        Me.LBkt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkt0.Location = New System.Drawing.Point(1, 1)
        Me.LBkt0.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkt0.Name = "LBkt0"
        Me.LBkt0.Size = New System.Drawing.Size(19, 20)
        Me.LBkt0.TabIndex = 505
        Me.LBkt0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LBkt0, "[0]の表現字形")
        '
        'TableLayoutPanel254
        '
        Me.TableLayoutPanel254.CellBorderStyle = TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel254.ColumnCount = 1
        Me.TableLayoutPanel272.SetColumnSpan(Me.TableLayoutPanel254, 5)
        Me.TableLayoutPanel254.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel254.Controls.Add(Me.CbxKatapayadi, 0, 0)
        Me.TableLayoutPanel254.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel254.Location = New System.Drawing.Point(22, 1)
        Me.TableLayoutPanel254.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel254.Name = "TableLayoutPanel254"
        Me.TableLayoutPanel254.RowCount = 1
        Me.TableLayoutPanel254.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel254.Size = New System.Drawing.Size(47, 20)
        Me.TableLayoutPanel254.TabIndex = 491
        '
        'CbxKatapayadi
        '
        Me.CbxKatapayadi.AutoSize = True
        Me.CbxKatapayadi.BackColor = System.Drawing.Color.Moccasin
        Me.CbxKatapayadi.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CbxKatapayadi.Checked = True
        Me.CbxKatapayadi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxKatapayadi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxKatapayadi.Location = New System.Drawing.Point(1, 1)
        Me.CbxKatapayadi.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxKatapayadi.Name = "CbxKatapayadi"
        Me.CbxKatapayadi.Padding = New System.Windows.Forms.Padding(3, 2, 3, 0)
        Me.CbxKatapayadi.Size = New System.Drawing.Size(45, 18)
        Me.CbxKatapayadi.TabIndex = 483
        Me.CbxKatapayadi.Text = "←"
        Me.ToolTip2.SetToolTip(Me.CbxKatapayadi, "【表現順序】　左右反転" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (✓) チェックが入っていると、【左 ← 右】の順になります。（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (□) チェックを外した場合は、【左 → 右】の順になります。")
        Me.CbxKatapayadi.UseVisualStyleBackColor = False
        '
        'BtnKatapayaReset
        '
        Me.BtnKatapayaReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TableLayoutPanel272.SetColumnSpan(Me.BtnKatapayaReset, 5)
        Me.BtnKatapayaReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnKatapayaReset.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnKatapayaReset.Location = New System.Drawing.Point(22, 23)
        Me.BtnKatapayaReset.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnKatapayaReset.Name = "BtnKatapayaReset"
        Me.BtnKatapayaReset.Size = New System.Drawing.Size(47, 20)
        Me.BtnKatapayaReset.TabIndex = 504
        Me.BtnKatapayaReset.Text = "reset"
        Me.ToolTip2.SetToolTip(Me.BtnKatapayaReset, "各桁の数値をあらわす文字についての選択状況（このボタンのある行から下）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "すべてリセットします。（言語別の文字種の選択や表現順序の指定はそのままです）")
        Me.BtnKatapayaReset.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel301
        '
        Me.TableLayoutPanel301.ColumnCount = 1
        Me.TableLayoutPanel301.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel301.Controls.Add(Me.CBXkp0, 0, 0)
        Me.TableLayoutPanel301.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel301.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel301.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel301.Name = "TableLayoutPanel301"
        Me.TableLayoutPanel301.RowCount = 1
        Me.TableLayoutPanel301.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel301.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel301.TabIndex = 482
        '
        'CBXkp0
        '
        Me.CBXkp0.BackColor = System.Drawing.Color.Orange
        Me.CBXkp0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkp0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkp0.DropDownWidth = 140
        Me.CBXkp0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkp0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkp0.FormattingEnabled = True
        Me.CBXkp0.Items.AddRange(New Object() {" -  (nothing : A)", "AA", "I", "II", "U", "UU", "R", "RR", "L", "LL", "candra E", "short E", "E", "EE", "AI", "candra O", "short O", "O", "OO", "AU", "length mark", "length AI", "length AU", "prishth. E", "AW", "AE", "AAE", "candra EE", "UE", "UUE", "OE", "OOE", "VISARGA", "ANUSVARA", "CANDRABINDU", "NUKTA", "AVAGRAHA", "VIRAMA", "DANDA", "DOUBLE DANDA", "OM", "MARKS-1", "MARKS-2"})
        Me.CBXkp0.Location = New System.Drawing.Point(0, 0)
        Me.CBXkp0.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkp0.Name = "CBXkp0"
        Me.CBXkp0.Size = New System.Drawing.Size(9, 25)
        Me.CBXkp0.TabIndex = 9
        Me.ToolTip2.SetToolTip(Me.CBXkp0, "0+")
        '
        'TableLayoutPanel291
        '
        Me.TableLayoutPanel291.ColumnCount = 1
        Me.TableLayoutPanel291.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel291.Controls.Add(Me.CBXkt0, 0, 0)
        Me.TableLayoutPanel291.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel291.Location = New System.Drawing.Point(1, 23)
        Me.TableLayoutPanel291.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel291.Name = "TableLayoutPanel291"
        Me.TableLayoutPanel291.RowCount = 1
        Me.TableLayoutPanel291.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel291.Size = New System.Drawing.Size(9, 20)
        Me.TableLayoutPanel291.TabIndex = 482
        '
        'CBXkt0
        '
        Me.CBXkt0.BackColor = System.Drawing.Color.FloralWhite
        Me.CBXkt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXkt0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXkt0.DropDownWidth = 95
        Me.CBXkt0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBXkt0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBXkt0.FormattingEnabled = True
        Me.CBXkt0.Items.AddRange(New Object() {" -  (none)", "k", "kh", "g", "gh", "ṅ", "c", "ch", "j", "jh", "ñ", "ṭ", "ṭh", "ḍ", "ḍh", "ṇ", "t", "th", "d", "dh", "n", "ṉ", "p", "ph", "b", "bh", "m", "y", "r", "ṟ", "l", "ḷ", "ḻ", "v", "ś", "ṣ", "s", "h"})
        Me.CBXkt0.Location = New System.Drawing.Point(0, 0)
        Me.CBXkt0.Margin = New System.Windows.Forms.Padding(0)
        Me.CBXkt0.Name = "CBXkt0"
        Me.CBXkt0.Size = New System.Drawing.Size(9, 25)
        Me.CBXkt0.TabIndex = 10
        Me.ToolTip2.SetToolTip(Me.CBXkt0, "+0")
        '
        'RBkp0t
        '
        Me.RBkp0t.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0t.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0t.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0t.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0t.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0t.Location = New System.Drawing.Point(58, 96)
        Me.RBkp0t.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0t.Name = "RBkp0t"
        Me.RBkp0t.Size = New System.Drawing.Size(11, 16)
        Me.RBkp0t.TabIndex = 503
        Me.RBkp0t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0t, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LL")
        Me.RBkp0t.UseVisualStyleBackColor = False
        '
        'RBkp0s
        '
        Me.RBkp0s.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0s.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0s.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0s.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0s.Location = New System.Drawing.Point(58, 79)
        Me.RBkp0s.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0s.Name = "RBkp0s"
        Me.RBkp0s.Size = New System.Drawing.Size(11, 16)
        Me.RBkp0s.TabIndex = 502
        Me.RBkp0s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0s, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L")
        Me.RBkp0s.UseVisualStyleBackColor = False
        '
        'RBkp0r
        '
        Me.RBkp0r.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0r.BackColor = System.Drawing.Color.FloralWhite
        Me.RBkp0r.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0r.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0r.Location = New System.Drawing.Point(49, 96)
        Me.RBkp0r.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkp0r.Name = "RBkp0r"
        Me.RBkp0r.Size = New System.Drawing.Size(8, 16)
        Me.RBkp0r.TabIndex = 501
        Me.RBkp0r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkp0r, "0: 母音字 Vowel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RR")
        Me.RBkp0r.UseVisualStyleBackColor = False
        '
        'RBkp0q
        '
        Me.RBkp0q.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkp0q.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBkp0q.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBkp0q.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkp0q.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkp0q.Location = New System.Drawing.Point(49, 79)
    End Sub
End Class
