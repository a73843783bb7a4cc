Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart52()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel251.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel251.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel251.Controls.Add(RBgl00, 0, 0)
        Me.TableLayoutPanel251.Controls.Add(RBgl01, 1, 0)
        Me.TableLayoutPanel251.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel251.Location = New System.Drawing.Point(83, 22)
        Me.TableLayoutPanel251.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel251.Name = "TableLayoutPanel251"
        Me.TableLayoutPanel251.RowCount = 1
        Me.TableLayoutPanel251.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel251.Size = New System.Drawing.Size(239, 21)
        Me.TableLayoutPanel251.TabIndex = 483
        '
        'LabelGlagolitic
        '
        Me.LabelGlagolitic.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelGlagolitic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGlagolitic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGlagolitic.Location = New System.Drawing.Point(1, 22)
        Me.LabelGlagolitic.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGlagolitic.Name = "LabelGlagolitic"
        Me.LabelGlagolitic.Size = New System.Drawing.Size(81, 21)
        Me.LabelGlagolitic.TabIndex = 478
        Me.LabelGlagolitic.Text = "文字種"
        Me.LabelGlagolitic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGlagolitic, "グラゴル数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel41.ColumnCount = 4
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel178, 2, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekAttic2, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel177, 2, 10)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel126, 3, 10)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel173, 2, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian1, 1, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.ButtonGreek, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian5, 1, 9)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel127, 2, 9)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian6, 1, 10)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel125, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekAttic1, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekAttic, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel68, 2, 8)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian2, 1, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian4, 1, 8)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian3, 1, 7)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelGreekIonian, 0, 4)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel48, 2, 5)
        Me.TableLayoutPanel41.Controls.Add(Me.TableLayoutPanel49, 2, 7)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(10, 141)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 11
        Me.TableLayoutPanel33.SetRowSpan(Me.TableLayoutPanel41, 4)
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(364, 238)
        Me.TableLayoutPanel41.TabIndex = 1
        '
        'TableLayoutPanel178
        '
        Me.TableLayoutPanel178.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel178.ColumnCount = 17
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel178, 2)
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAq, 16, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAp, 15, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAo, 14, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAn, 13, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAm, 12, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAl, 11, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAk, 10, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAj, 9, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAh, 7, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAg, 6, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAf, 5, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAe, 4, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAd, 3, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAc, 2, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAb, 1, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAi, 8, 0)
        Me.TableLayoutPanel178.Controls.Add(Me.RBgAa, 0, 0)
        Me.TableLayoutPanel178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel178.Location = New System.Drawing.Point(120, 44)
        Me.TableLayoutPanel178.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel178.Name = "TableLayoutPanel178"
        Me.TableLayoutPanel178.RowCount = 1
        Me.TableLayoutPanel178.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel178.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel178.TabIndex = 479
        '
        'LabelGreekAttic2
        '
        Me.LabelGreekAttic2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LabelGreekAttic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekAttic2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekAttic2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekAttic2.Location = New System.Drawing.Point(72, 44)
        Me.LabelGreekAttic2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekAttic2.Name = "LabelGreekAttic2"
        Me.LabelGreekAttic2.Size = New System.Drawing.Size(47, 21)
        Me.LabelGreekAttic2.TabIndex = 478
        Me.LabelGreekAttic2.Text = "種類"
        Me.LabelGreekAttic2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekAttic2, "アッティカ式では、地域や用途により、異なる文字が使われたようです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数字・アッティカ式のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel177
        '
        Me.TableLayoutPanel177.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel177.ColumnCount = 1
        Me.TableLayoutPanel177.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel177.Controls.Add(Me.RBg41, 0, 1)
        Me.TableLayoutPanel177.Controls.Add(Me.RBg40, 0, 0)
        Me.TableLayoutPanel177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel177.Location = New System.Drawing.Point(120, 196)
        Me.TableLayoutPanel177.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel177.Name = "TableLayoutPanel177"
        Me.TableLayoutPanel177.RowCount = 2
        Me.TableLayoutPanel177.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel177.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel177.Size = New System.Drawing.Size(121, 41)
        Me.TableLayoutPanel177.TabIndex = 3
        '
        'RBg41
        '
        Me.RBg41.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBg41.Checked = True
        Me.RBg41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg41.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg41.Location = New System.Drawing.Point(1, 21)
        Me.RBg41.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg41.Name = "RBg41"
        Me.RBg41.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBg41.Size = New System.Drawing.Size(119, 19)
        Me.RBg41.TabIndex = 2
        Me.RBg41.TabStop = True
        Me.RBg41.Text = "[ ͵    ] 左下"
        Me.RBg41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBg41, "1000=͵α" & Global.Microsoft.VisualBasic.ChrW(12288) & "2000=͵β" & Global.Microsoft.VisualBasic.ChrW(12288) & "3000=͵γ" & Global.Microsoft.VisualBasic.ChrW(12288) & "のように" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000以上を示す記号は[左下]に付きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この記号は省略できません）")
        Me.RBg41.UseVisualStyleBackColor = False
        '
        'RBg40
        '
        Me.RBg40.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RBg40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg40.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg40.Location = New System.Drawing.Point(1, 1)
        Me.RBg40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg40.Name = "RBg40"
        Me.RBg40.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBg40.Size = New System.Drawing.Size(119, 19)
        Me.RBg40.TabIndex = 1
        Me.RBg40.Text = "[ ʹ    ] 左上"
        Me.RBg40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBg40, "1000=ʹα" & Global.Microsoft.VisualBasic.ChrW(12288) & "2000=ʹβ" & Global.Microsoft.VisualBasic.ChrW(12288) & "3000=ʹγ" & Global.Microsoft.VisualBasic.ChrW(12288) & "のように" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000以上を示す記号は[左上]に付きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この記号は省略できません）")
        Me.RBg40.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel126
        '
        Me.TableLayoutPanel126.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel126.ColumnCount = 2
        Me.TableLayoutPanel126.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel126.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 73.0!))
        Me.TableLayoutPanel126.Controls.Add(Me.CbxIonianMark, 0, 0)
        Me.TableLayoutPanel126.Controls.Add(Me.RBg50, 1, 0)
        Me.TableLayoutPanel126.Controls.Add(Me.RBg51, 1, 1)
        Me.TableLayoutPanel126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel126.Location = New System.Drawing.Point(242, 196)
        Me.TableLayoutPanel126.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel126.Name = "TableLayoutPanel126"
        Me.TableLayoutPanel126.RowCount = 2
        Me.TableLayoutPanel126.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel126.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel126.Size = New System.Drawing.Size(121, 41)
        Me.TableLayoutPanel126.TabIndex = 14
        '
        'RBg50
        '
        Me.RBg50.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RBg50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg50.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg50.Location = New System.Drawing.Point(33, 1)
        Me.RBg50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg50.Name = "RBg50"
        Me.RBg50.Size = New System.Drawing.Size(87, 19)
        Me.RBg50.TabIndex = 1
        Me.RBg50.Text = "付加 [    ʹ ]"
        Me.ToolTip2.SetToolTip(Me.RBg50, resources.GetString("RBg50.ToolTip"))
        Me.RBg50.UseVisualStyleBackColor = False
        '
        'RBg51
        '
        Me.RBg51.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBg51.Checked = True
        Me.RBg51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg51.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg51.Location = New System.Drawing.Point(33, 21)
        Me.RBg51.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg51.Name = "RBg51"
        Me.RBg51.Size = New System.Drawing.Size(87, 19)
        Me.RBg51.TabIndex = 2
        Me.RBg51.TabStop = True
        Me.RBg51.Text = "省略 [" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & " ]"
        Me.ToolTip2.SetToolTip(Me.RBg51, resources.GetString("RBg51.ToolTip"))
        Me.RBg51.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel173
        '
        Me.TableLayoutPanel173.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel173.ColumnCount = 4
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel173, 2)
        Me.TableLayoutPanel173.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel173.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel173.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel173.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel173.Controls.Add(Me.RBgt1, 2, 0)
        Me.TableLayoutPanel173.Controls.Add(Me.RBgt0, 0, 0)
        Me.TableLayoutPanel173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel173.Location = New System.Drawing.Point(120, 67)
        Me.TableLayoutPanel173.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel173.Name = "TableLayoutPanel173"
        Me.TableLayoutPanel173.RowCount = 1
        Me.TableLayoutPanel173.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel173.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel173.TabIndex = 477
        '
        'LabelGreekIonian1
        '
        Me.LabelGreekIonian1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LabelGreekIonian1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian1.Location = New System.Drawing.Point(72, 67)
        Me.LabelGreekIonian1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian1.Name = "LabelGreekIonian1"
        Me.LabelGreekIonian1.Size = New System.Drawing.Size(47, 21)
        Me.LabelGreekIonian1.TabIndex = 476
        Me.LabelGreekIonian1.Text = "文字種"
        Me.LabelGreekIonian1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian1, "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelGreekIonian5
        '
        Me.LabelGreekIonian5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LabelGreekIonian5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian5.Location = New System.Drawing.Point(72, 175)
        Me.LabelGreekIonian5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian5.Name = "LabelGreekIonian5"
        Me.LabelGreekIonian5.Size = New System.Drawing.Size(47, 20)
        Me.LabelGreekIonian5.TabIndex = 16
        Me.LabelGreekIonian5.Text = "書式"
        Me.LabelGreekIonian5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian5, "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel127
        '
        Me.TableLayoutPanel127.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel127.ColumnCount = 5
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel127, 2)
        Me.TableLayoutPanel127.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel127.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel127.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel127.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel127.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel127.Controls.Add(Me.RBgI4, 4, 0)
        Me.TableLayoutPanel127.Controls.Add(Me.RBgI3, 3, 0)
        Me.TableLayoutPanel127.Controls.Add(Me.RBgI2, 2, 0)
        Me.TableLayoutPanel127.Controls.Add(Me.RBgI1, 1, 0)
        Me.TableLayoutPanel127.Controls.Add(Me.RBgI0, 0, 0)
        Me.TableLayoutPanel127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel127.Location = New System.Drawing.Point(120, 175)
        Me.TableLayoutPanel127.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel127.Name = "TableLayoutPanel127"
        Me.TableLayoutPanel127.RowCount = 1
        Me.TableLayoutPanel127.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel127.Size = New System.Drawing.Size(243, 20)
        Me.TableLayoutPanel127.TabIndex = 15
        '
        'RBgI4
        '
        Me.RBgI4.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBgI4.Checked = True
        Me.RBgI4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgI4.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgI4.Location = New System.Drawing.Point(193, 1)
        Me.RBgI4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgI4.Name = "RBgI4"
        Me.RBgI4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgI4.Size = New System.Drawing.Size(49, 18)
        Me.RBgI4.TabIndex = 5
        Me.RBgI4.TabStop = True
        Me.RBgI4.Text = "(５)"
        Me.RBgI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgI4, "書式(５)：現代的な様式。（Current Style）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本の書き方では再利用していない文字についても再利用することにより" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕組みとして表現可能な６桁[999,999]までの数値すべてを変換します。")
        Me.RBgI4.UseVisualStyleBackColor = False
        '
        'RBgI3
        '
        Me.RBgI3.BackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.RBgI3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgI3.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgI3.Location = New System.Drawing.Point(145, 1)
        Me.RBgI3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgI3.Name = "RBgI3"
        Me.RBgI3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgI3.Size = New System.Drawing.Size(47, 18)
        Me.RBgI3.TabIndex = 4
        Me.RBgI3.Text = "(４)"
        Me.RBgI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgI3, "書式(４)：ディオファントス様式" & Global.Microsoft.VisualBasic.ChrW(12288) & "(Diophantus Style)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "古代ギリシアの数学者・ディオファントスの表現スタイルに近づけており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕組みとして表現可能な８桁[99,999,999]までの数値すべてを変換します。")
        Me.RBgI3.UseVisualStyleBackColor = False
        '
        'RBgI2
        '
        Me.RBgI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.RBgI2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgI2.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgI2.Location = New System.Drawing.Point(97, 1)
        Me.RBgI2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgI2.Name = "RBgI2"
        Me.RBgI2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgI2.Size = New System.Drawing.Size(47, 18)
        Me.RBgI2.TabIndex = 3
        Me.RBgI2.Text = "(３)"
        Me.RBgI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgI2, "書式(３)：アポロニウス様式の簡略形" & Global.Microsoft.VisualBasic.ChrW(12288) & "(simplified Apollonius Style)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "古代ギリシアの数学者・アポロニウスの表現スタイルの簡略形です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕組みとして表現可能な[40桁](10の39乗)までの数値すべてを変換します。")
        Me.RBgI2.UseVisualStyleBackColor = False
        '
        'RBgI1
        '
        Me.RBgI1.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.RBgI1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgI1.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgI1.Location = New System.Drawing.Point(49, 1)
        Me.RBgI1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgI1.Name = "RBgI1"
        Me.RBgI1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgI1.Size = New System.Drawing.Size(47, 18)
        Me.RBgI1.TabIndex = 2
        Me.RBgI1.Text = "(２)"
        Me.RBgI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgI1, "書式(２)：アポロニウス様式" & Global.Microsoft.VisualBasic.ChrW(12288) & "（Apollonius Style）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "古代ギリシアの数学者・アポロニウスの表現スタイルに近づけており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕組みとして表現可能な[40桁](10の39乗)までの数値すべてを変換します。")
        Me.RBgI1.UseVisualStyleBackColor = False
        '
        'RBgI0
        '
        Me.RBgI0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RBgI0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgI0.Font = New System.Drawing.Font("DejaVu Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgI0.Location = New System.Drawing.Point(1, 1)
        Me.RBgI0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgI0.Name = "RBgI0"
        Me.RBgI0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgI0.Size = New System.Drawing.Size(47, 18)
        Me.RBgI0.TabIndex = 1
        Me.RBgI0.Text = "(１)"
        Me.RBgI0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgI0, "書式(１)：アリスタルコス様式" & Global.Microsoft.VisualBasic.ChrW(12288) & "（Aristarchus Style）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "古代ギリシアの数学者・アリスタルコスの表現スタイルに近づけており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕組みとして表現可能な８桁[99,999,999]までの数値すべてを変換します。")
        Me.RBgI0.UseVisualStyleBackColor = False
        '
        'LabelGreekIonian6
        '
        Me.LabelGreekIonian6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LabelGreekIonian6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian6.Location = New System.Drawing.Point(72, 196)
        Me.LabelGreekIonian6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian6.Name = "LabelGreekIonian6"
        Me.LabelGreekIonian6.Size = New System.Drawing.Size(47, 41)
        Me.LabelGreekIonian6.TabIndex = 13
        Me.LabelGreekIonian6.Text = "記号"
        Me.LabelGreekIonian6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian6, resources.GetString("LabelGreekIonian6.ToolTip"))
        '
        'TableLayoutPanel125
        '
        Me.TableLayoutPanel125.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel125.ColumnCount = 4
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel125, 2)
        Me.TableLayoutPanel125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel125.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel125.Controls.Add(Me.RBgA1, 2, 0)
        Me.TableLayoutPanel125.Controls.Add(Me.RBgA0, 0, 0)
        Me.TableLayoutPanel125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel125.Location = New System.Drawing.Point(120, 22)
        Me.TableLayoutPanel125.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel125.Name = "TableLayoutPanel125"
        Me.TableLayoutPanel125.RowCount = 1
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel125.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel125.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel125.TabIndex = 12
        '
        'LabelGreekAttic1
        '
        Me.LabelGreekAttic1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LabelGreekAttic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekAttic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekAttic1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekAttic1.Location = New System.Drawing.Point(72, 22)
        Me.LabelGreekAttic1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekAttic1.Name = "LabelGreekAttic1"
        Me.LabelGreekAttic1.Size = New System.Drawing.Size(47, 21)
        Me.LabelGreekAttic1.TabIndex = 11
        Me.LabelGreekAttic1.Text = "[ 5 ]"
        Me.LabelGreekAttic1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekAttic1, "標準の [ 5 ] の文字を選択できます。 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数字・アッティカ式のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel68.ColumnCount = 4
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel68, 2)
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.RBg31, 2, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.RBg30, 0, 0)
        Me.TableLayoutPanel68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(120, 153)
        Me.TableLayoutPanel68.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 1
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel68.TabIndex = 8
        '
        'LabelGreekIonian2
        '
        Me.LabelGreekIonian2.BackColor = System.Drawing.Color.LightCyan
        Me.LabelGreekIonian2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian2.Location = New System.Drawing.Point(72, 89)
        Me.LabelGreekIonian2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian2.Name = "LabelGreekIonian2"
        Me.TableLayoutPanel41.SetRowSpan(Me.LabelGreekIonian2, 2)
        Me.LabelGreekIonian2.Size = New System.Drawing.Size(47, 41)
        Me.LabelGreekIonian2.TabIndex = 4
        Me.LabelGreekIonian2.Text = "[ 6 ]"
        Me.LabelGreekIonian2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian2, "ディガンマ(digamma) / シグマとタウの合字 / スティグマ(stigma) / シグマの語末形" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelGreekIonian4
        '
        Me.LabelGreekIonian4.BackColor = System.Drawing.Color.LightCyan
        Me.LabelGreekIonian4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian4.Location = New System.Drawing.Point(72, 153)
        Me.LabelGreekIonian4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian4.Name = "LabelGreekIonian4"
        Me.LabelGreekIonian4.Size = New System.Drawing.Size(47, 21)
        Me.LabelGreekIonian4.TabIndex = 5
        Me.LabelGreekIonian4.Text = "[ 900 ]"
        Me.LabelGreekIonian4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian4, "サンピ(900)には新旧２通りの字形があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelGreekIonian3
        '
        Me.LabelGreekIonian3.BackColor = System.Drawing.Color.LightCyan
        Me.LabelGreekIonian3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian3.Location = New System.Drawing.Point(72, 131)
        Me.LabelGreekIonian3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian3.Name = "LabelGreekIonian3"
        Me.LabelGreekIonian3.Size = New System.Drawing.Size(47, 21)
        Me.LabelGreekIonian3.TabIndex = 3
        Me.LabelGreekIonian3.Text = "[ 90 ]"
        Me.LabelGreekIonian3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian3, "コッパ(90)には新旧２通りの字形があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel48.ColumnCount = 3
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel48, 2)
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.RBg14, 0, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.RBg10, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.RBg11, 1, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.RBg12, 1, 1)
        Me.TableLayoutPanel48.Controls.Add(Me.RBg13, 2, 1)
        Me.TableLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(120, 89)
        Me.TableLayoutPanel48.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 2
        Me.TableLayoutPanel41.SetRowSpan(Me.TableLayoutPanel48, 2)
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(243, 41)
        Me.TableLayoutPanel48.TabIndex = 6
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel49.ColumnCount = 4
        Me.TableLayoutPanel41.SetColumnSpan(Me.TableLayoutPanel49, 2)
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.RBg21, 2, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.RBg20, 0, 0)
        Me.TableLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(120, 131)
        Me.TableLayoutPanel49.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 1
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel49.TabIndex = 7
        '
        'TableLayoutPanel192
        '
        Me.TableLayoutPanel192.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel192.ColumnCount = 2
        Me.TableLayoutPanel192.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel192.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel192.Controls.Add(Me.TableLayoutPanel193, 1, 1)
        Me.TableLayoutPanel192.Controls.Add(Me.ButtonGeez, 0, 0)
        Me.TableLayoutPanel192.Controls.Add(Me.LabelGeez1, 0, 1)
        Me.TableLayoutPanel192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel192.Location = New System.Drawing.Point(378, 317)
        Me.TableLayoutPanel192.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel192.Name = "TableLayoutPanel192"
        Me.TableLayoutPanel192.RowCount = 2
        Me.TableLayoutPanel192.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel192.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel192.Size = New System.Drawing.Size(323, 43)
        Me.TableLayoutPanel192.TabIndex = 9
        '
        'TableLayoutPanel193
        '
        Me.TableLayoutPanel193.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel193.ColumnCount = 4
        Me.TableLayoutPanel193.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel193.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel193.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel193.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel193.Controls.Add(Me.RBgz3, 3, 0)
        Me.TableLayoutPanel193.Controls.Add(Me.RBgz2, 2, 0)
        Me.TableLayoutPanel193.Controls.Add(Me.RBgz0, 0, 0)
        Me.TableLayoutPanel193.Controls.Add(Me.RBgz1, 1, 0)
        Me.TableLayoutPanel193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel193.Location = New System.Drawing.Point(83, 22)
        Me.TableLayoutPanel193.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel193.Name = "TableLayoutPanel193"
        Me.TableLayoutPanel193.RowCount = 1
        Me.TableLayoutPanel193.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel193.Size = New System.Drawing.Size(239, 20)
        Me.TableLayoutPanel193.TabIndex = 482
        '
        'RBgz3
        '
        Me.RBgz3.BackColor = System.Drawing.Color.Chocolate
        Me.RBgz3.Checked = True
        Me.RBgz3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgz3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgz3.Location = New System.Drawing.Point(178, 1)
        Me.RBgz3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgz3.Name = "RBgz3"
        Me.RBgz3.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgz3.Size = New System.Drawing.Size(60, 18)
        Me.RBgz3.TabIndex = 84
        Me.RBgz3.TabStop = True
        Me.RBgz3.Text = "Ｄ"
        Me.RBgz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgz3, resources.GetString("RBgz3.ToolTip"))
        Me.RBgz3.UseVisualStyleBackColor = False
        '
        'RBgz2
        '
        Me.RBgz2.BackColor = System.Drawing.Color.Peru
        Me.RBgz2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgz2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgz2.Location = New System.Drawing.Point(119, 1)
        Me.RBgz2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgz2.Name = "RBgz2"
        Me.RBgz2.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgz2.Size = New System.Drawing.Size(58, 18)
        Me.RBgz2.TabIndex = 83
        Me.RBgz2.Text = "Ｃ"
        Me.RBgz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgz2, resources.GetString("RBgz2.ToolTip"))
        Me.RBgz2.UseVisualStyleBackColor = False
        '
        'RBgz0
        '
        Me.RBgz0.BackColor = System.Drawing.Color.BurlyWood
        Me.RBgz0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgz0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgz0.Location = New System.Drawing.Point(1, 1)
        Me.RBgz0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgz0.Name = "RBgz0"
        Me.RBgz0.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgz0.Size = New System.Drawing.Size(58, 18)
        Me.RBgz0.TabIndex = 81
        Me.RBgz0.Text = "Ａ"
        Me.RBgz0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgz0, "Ａ・基本的な方法　（Ahaz + ሺ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1～10 [ ፩ ～ ፲ ]と 20～90 [ ፳ ～ ፺ ]、および [100][ ፻ ]の数字(Ahaz)を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　[1000]倍ごとに、繰り上がりを示す[ ሺ ]の文字が入ります。")
        Me.RBgz0.UseVisualStyleBackColor = False
        '
        'RBgz1
        '
        Me.RBgz1.BackColor = System.Drawing.Color.Tan
        Me.RBgz1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgz1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgz1.Location = New System.Drawing.Point(60, 1)
        Me.RBgz1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgz1.Name = "RBgz1"
        Me.RBgz1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgz1.Size = New System.Drawing.Size(58, 18)
        Me.RBgz1.TabIndex = 82
        Me.RBgz1.Text = "Ｂ"
        Me.RBgz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBgz1, resources.GetString("RBgz1.ToolTip"))
        Me.RBgz1.UseVisualStyleBackColor = False
        '
        'LabelGeez1
        '
        Me.LabelGeez1.BackColor = System.Drawing.Color.BurlyWood
        Me.LabelGeez1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGeez1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGeez1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGeez1.Location = New System.Drawing.Point(1, 22)
        Me.LabelGeez1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGeez1.Name = "LabelGeez1"
        Me.LabelGeez1.Size = New System.Drawing.Size(81, 20)
        Me.LabelGeez1.TabIndex = 28
        Me.LabelGeez1.Text = "書式"
        Me.LabelGeez1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGeez1, "ゲエズ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel209
        '
        Me.TableLayoutPanel209.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel209.ColumnCount = 1
        Me.TableLayoutPanel209.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel209.Controls.Add(Me.ButtonAegean, 0, 0)
        Me.TableLayoutPanel209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel209.Location = New System.Drawing.Point(10, 118)
        Me.TableLayoutPanel209.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel209.Name = "TableLayoutPanel209"
        Me.TableLayoutPanel209.RowCount = 2
        Me.TableLayoutPanel209.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel209.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
    End Sub

End Class
