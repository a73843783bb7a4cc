Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart51()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel233.Location = New System.Drawing.Point(203, 22)
        Me.TableLayoutPanel233.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel233.Name = "TableLayoutPanel233"
        Me.TableLayoutPanel233.RowCount = 1
        Me.TableLayoutPanel233.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel233.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel233.TabIndex = 488
        '
        'TableLayoutPanel232
        '
        Me.TableLayoutPanel232.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel232.ColumnCount = 2
        Me.TableLayoutPanel232.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel232.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel232.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel232.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel232.Controls.Add(Me.RBc30, 0, 0)
        Me.TableLayoutPanel232.Controls.Add(Me.RBc31, 1, 0)
        Me.TableLayoutPanel232.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel232.Location = New System.Drawing.Point(83, 64)
        Me.TableLayoutPanel232.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel232.Name = "TableLayoutPanel232"
        Me.TableLayoutPanel232.RowCount = 1
        Me.TableLayoutPanel232.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel232.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel232.TabIndex = 487
        '
        'TableLayoutPanel231
        '
        Me.TableLayoutPanel231.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel231.ColumnCount = 2
        Me.TableLayoutPanel231.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel231.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel231.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel231.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel231.Controls.Add(Me.RBc20, 0, 0)
        Me.TableLayoutPanel231.Controls.Add(Me.RBc21, 1, 0)
        Me.TableLayoutPanel231.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel231.Location = New System.Drawing.Point(83, 43)
        Me.TableLayoutPanel231.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel231.Name = "TableLayoutPanel231"
        Me.TableLayoutPanel231.RowCount = 1
        Me.TableLayoutPanel231.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel231.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel231.TabIndex = 486
        '
        'LabelCyrillic4
        '
        Me.LabelCyrillic4.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelCyrillic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCyrillic4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCyrillic4.Location = New System.Drawing.Point(1, 128)
        Me.LabelCyrillic4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCyrillic4.Name = "LabelCyrillic4"
        Me.LabelCyrillic4.Size = New System.Drawing.Size(81, 22)
        Me.LabelCyrillic4.TabIndex = 484
        Me.LabelCyrillic4.Text = "記号"
        Me.LabelCyrillic4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCyrillic4, "キリル数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel187
        '
        Me.TableLayoutPanel187.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel187.ColumnCount = 3
        Me.TableLayoutPanel181.SetColumnSpan(Me.TableLayoutPanel187, 2)
        Me.TableLayoutPanel187.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel187.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel187.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel187.Controls.Add(Me.RBc72, 2, 0)
        Me.TableLayoutPanel187.Controls.Add(Me.RBc71, 1, 0)
        Me.TableLayoutPanel187.Controls.Add(Me.RBc70, 0, 0)
        Me.TableLayoutPanel187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel187.Location = New System.Drawing.Point(83, 85)
        Me.TableLayoutPanel187.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel187.Name = "TableLayoutPanel187"
        Me.TableLayoutPanel187.RowCount = 1
        Me.TableLayoutPanel187.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel187.Size = New System.Drawing.Size(239, 20)
        Me.TableLayoutPanel187.TabIndex = 33
        '
        'TableLayoutPanel182
        '
        Me.TableLayoutPanel182.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel182.ColumnCount = 2
        Me.TableLayoutPanel181.SetColumnSpan(Me.TableLayoutPanel182, 2)
        Me.TableLayoutPanel182.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel182.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel182.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel182.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel182.Controls.Add(Me.RBc00, 0, 0)
        Me.TableLayoutPanel182.Controls.Add(Me.RBc01, 1, 0)
        Me.TableLayoutPanel182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel182.Location = New System.Drawing.Point(83, 106)
        Me.TableLayoutPanel182.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel182.Name = "TableLayoutPanel182"
        Me.TableLayoutPanel182.RowCount = 1
        Me.TableLayoutPanel182.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel182.Size = New System.Drawing.Size(239, 21)
        Me.TableLayoutPanel182.TabIndex = 482
        '
        'LabelCyrillic3
        '
        Me.LabelCyrillic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelCyrillic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCyrillic3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCyrillic3.Location = New System.Drawing.Point(1, 85)
        Me.LabelCyrillic3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCyrillic3.Name = "LabelCyrillic3"
        Me.LabelCyrillic3.Size = New System.Drawing.Size(81, 20)
        Me.LabelCyrillic3.TabIndex = 38
        Me.LabelCyrillic3.Text = "[ 400 ]"
        Me.LabelCyrillic3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCyrillic3, "キリル数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel184
        '
        Me.TableLayoutPanel184.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel184.ColumnCount = 2
        Me.TableLayoutPanel184.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel184.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel184.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel184.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel184.Controls.Add(Me.RBc10, 0, 0)
        Me.TableLayoutPanel184.Controls.Add(Me.RBc11, 1, 0)
        Me.TableLayoutPanel184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel184.Location = New System.Drawing.Point(83, 22)
        Me.TableLayoutPanel184.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel184.Name = "TableLayoutPanel184"
        Me.TableLayoutPanel184.RowCount = 1
        Me.TableLayoutPanel184.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel184.Size = New System.Drawing.Size(119, 20)
        Me.TableLayoutPanel184.TabIndex = 30
        '
        'LabelCyrillic1
        '
        Me.LabelCyrillic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelCyrillic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCyrillic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCyrillic1.Location = New System.Drawing.Point(1, 106)
        Me.LabelCyrillic1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCyrillic1.Name = "LabelCyrillic1"
        Me.LabelCyrillic1.Size = New System.Drawing.Size(81, 21)
        Me.LabelCyrillic1.TabIndex = 28
        Me.LabelCyrillic1.Text = "文字種"
        Me.LabelCyrillic1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCyrillic1, "キリル数字のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelCyrillic2
        '
        Me.LabelCyrillic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelCyrillic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCyrillic2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCyrillic2.Location = New System.Drawing.Point(1, 22)
        Me.LabelCyrillic2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCyrillic2.Name = "LabelCyrillic2"
        Me.TableLayoutPanel181.SetRowSpan(Me.LabelCyrillic2, 3)
        Me.LabelCyrillic2.Size = New System.Drawing.Size(81, 62)
        Me.LabelCyrillic2.TabIndex = 29
        Me.LabelCyrillic2.Text = "[ 6 ][ 90 ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ". [ 7 ][ 800 ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ 10 ][ 90" & _
            "0 ]"
        Me.LabelCyrillic2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCyrillic2, "キリル数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel190
        '
        Me.TableLayoutPanel190.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel190.ColumnCount = 2
        Me.TableLayoutPanel181.SetColumnSpan(Me.TableLayoutPanel190, 2)
        Me.TableLayoutPanel190.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel190.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel190.Controls.Add(Me.RBc80, 0, 0)
        Me.TableLayoutPanel190.Controls.Add(Me.RBc81, 1, 0)
        Me.TableLayoutPanel190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel190.Location = New System.Drawing.Point(83, 128)
        Me.TableLayoutPanel190.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel190.Name = "TableLayoutPanel190"
        Me.TableLayoutPanel190.RowCount = 1
        Me.TableLayoutPanel190.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel190.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel190.Size = New System.Drawing.Size(239, 22)
        Me.TableLayoutPanel190.TabIndex = 485
        '
        'TableLayoutPanel102
        '
        Me.TableLayoutPanel102.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel102.ColumnCount = 2
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel102.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel102.Controls.Add(Me.TableLayoutPanel107, 1, 1)
        Me.TableLayoutPanel102.Controls.Add(Me.LabelGeorgian1, 0, 1)
        Me.TableLayoutPanel102.Controls.Add(Me.TableLayoutPanel131, 1, 2)
        Me.TableLayoutPanel102.Controls.Add(Me.ButtonGeorgian, 0, 0)
        Me.TableLayoutPanel102.Controls.Add(Me.LabelGeorgian2, 0, 2)
        Me.TableLayoutPanel102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel102.Location = New System.Drawing.Point(10, 492)
        Me.TableLayoutPanel102.Margin = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.TableLayoutPanel102.Name = "TableLayoutPanel102"
        Me.TableLayoutPanel102.RowCount = 3
        Me.TableLayoutPanel102.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel102.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel102.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel102.Size = New System.Drawing.Size(364, 65)
        Me.TableLayoutPanel102.TabIndex = 6
        '
        'TableLayoutPanel107
        '
        Me.TableLayoutPanel107.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel107.ColumnCount = 3
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel107.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TableLayoutPanel107.Controls.Add(Me.RBggt2, 2, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.RBggt0, 0, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.RBggt1, 1, 0)
        Me.TableLayoutPanel107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel107.Location = New System.Drawing.Point(120, 22)
        Me.TableLayoutPanel107.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel107.Name = "TableLayoutPanel107"
        Me.TableLayoutPanel107.RowCount = 1
        Me.TableLayoutPanel107.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel107.Size = New System.Drawing.Size(243, 20)
        Me.TableLayoutPanel107.TabIndex = 483
        '
        'LabelGeorgian1
        '
        Me.LabelGeorgian1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelGeorgian1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGeorgian1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGeorgian1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGeorgian1.Location = New System.Drawing.Point(1, 22)
        Me.LabelGeorgian1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGeorgian1.Name = "LabelGeorgian1"
        Me.LabelGeorgian1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelGeorgian1.Size = New System.Drawing.Size(118, 20)
        Me.LabelGeorgian1.TabIndex = 483
        Me.LabelGeorgian1.Text = "文字種"
        Me.LabelGeorgian1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGeorgian1, "グルジア数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel131
        '
        Me.TableLayoutPanel131.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel131.ColumnCount = 2
        Me.TableLayoutPanel131.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel131.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel131.Controls.Add(Me.RBgg00, 0, 0)
        Me.TableLayoutPanel131.Controls.Add(Me.RBgg01, 1, 0)
        Me.TableLayoutPanel131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel131.Location = New System.Drawing.Point(120, 43)
        Me.TableLayoutPanel131.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel131.Name = "TableLayoutPanel131"
        Me.TableLayoutPanel131.RowCount = 1
        Me.TableLayoutPanel131.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel131.Size = New System.Drawing.Size(243, 21)
        Me.TableLayoutPanel131.TabIndex = 482
        '
        'LabelGeorgian2
        '
        Me.LabelGeorgian2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LabelGeorgian2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGeorgian2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGeorgian2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGeorgian2.Location = New System.Drawing.Point(1, 43)
        Me.LabelGeorgian2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGeorgian2.Name = "LabelGeorgian2"
        Me.LabelGeorgian2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelGeorgian2.Size = New System.Drawing.Size(118, 21)
        Me.LabelGeorgian2.TabIndex = 28
        Me.LabelGeorgian2.Text = "[ 400 ]"
        Me.LabelGeorgian2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGeorgian2, "グルジア数字のフォントは、ここを右クリックしても変更できます。")
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel40.ColumnCount = 6
        Me.TableLayoutPanel33.SetColumnSpan(Me.TableLayoutPanel40, 2)
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 158.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel170, 1, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel153, 1, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelRoman1, 0, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.LabelRoman2, 0, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.ButtonRoman, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel215, 2, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel216, 4, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel164, 0, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel217, 3, 3)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 4
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(691, 106)
        Me.TableLayoutPanel40.TabIndex = 0
        '
        'TableLayoutPanel170
        '
        Me.TableLayoutPanel170.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel170.ColumnCount = 8
        Me.TableLayoutPanel40.SetColumnSpan(Me.TableLayoutPanel170, 5)
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.0!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel170.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx6, 5, 1)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx2, 1, 1)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx3, 3, 0)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx5, 5, 0)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx4, 3, 1)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx1, 1, 0)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx8, 7, 1)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx7, 7, 0)
        Me.TableLayoutPanel170.Controls.Add(Me.RBrx0, 0, 0)
        Me.TableLayoutPanel170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel170.Location = New System.Drawing.Point(72, 43)
        Me.TableLayoutPanel170.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel170.Name = "TableLayoutPanel170"
        Me.TableLayoutPanel170.RowCount = 2
        Me.TableLayoutPanel170.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel170.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel170.Size = New System.Drawing.Size(618, 39)
        Me.TableLayoutPanel170.TabIndex = 481
        '
        'TableLayoutPanel153
        '
        Me.TableLayoutPanel153.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel153.ColumnCount = 8
        Me.TableLayoutPanel40.SetColumnSpan(Me.TableLayoutPanel153, 5)
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.0!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel153.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt7, 7, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt6, 6, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt5, 5, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt3, 3, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt1, 1, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt4, 4, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt2, 2, 0)
        Me.TableLayoutPanel153.Controls.Add(Me.RBrt0, 0, 0)
        Me.TableLayoutPanel153.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel153.Location = New System.Drawing.Point(72, 22)
        Me.TableLayoutPanel153.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel153.Name = "TableLayoutPanel153"
        Me.TableLayoutPanel153.RowCount = 1
        Me.TableLayoutPanel153.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel153.Size = New System.Drawing.Size(618, 20)
        Me.TableLayoutPanel153.TabIndex = 480
        '
        'LabelRoman1
        '
        Me.LabelRoman1.BackColor = System.Drawing.Color.LavenderBlush
        Me.LabelRoman1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRoman1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRoman1.Location = New System.Drawing.Point(1, 22)
        Me.LabelRoman1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRoman1.Name = "LabelRoman1"
        Me.LabelRoman1.Size = New System.Drawing.Size(70, 20)
        Me.LabelRoman1.TabIndex = 478
        Me.LabelRoman1.Text = "文字種"
        Me.LabelRoman1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRoman1, "ローマ数字のフォントは、ここを右クリックしても変更できます。")
        '
        'LabelRoman2
        '
        Me.LabelRoman2.BackColor = System.Drawing.Color.LavenderBlush
        Me.LabelRoman2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRoman2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRoman2.Location = New System.Drawing.Point(1, 43)
        Me.LabelRoman2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelRoman2.Name = "LabelRoman2"
        Me.LabelRoman2.Size = New System.Drawing.Size(70, 39)
        Me.LabelRoman2.TabIndex = 18
        Me.LabelRoman2.Text = "表現様式"
        Me.LabelRoman2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelRoman2, resources.GetString("LabelRoman2.ToolTip"))
        '
        'TableLayoutPanel215
        '
        Me.TableLayoutPanel215.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel215.ColumnCount = 3
        Me.TableLayoutPanel215.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel215.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel215.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel215.Controls.Add(Me.CbxRoman4, 0, 0)
        Me.TableLayoutPanel215.Controls.Add(Me.CbxRoman3, 1, 0)
        Me.TableLayoutPanel215.Controls.Add(Me.CbxRoman2, 2, 0)
        Me.TableLayoutPanel215.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel215.Location = New System.Drawing.Point(252, 83)
        Me.TableLayoutPanel215.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel215.Name = "TableLayoutPanel215"
        Me.TableLayoutPanel215.RowCount = 1
        Me.TableLayoutPanel215.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel215.Size = New System.Drawing.Size(184, 22)
        Me.TableLayoutPanel215.TabIndex = 479
        '
        'CbxRoman3
        '
        Me.CbxRoman3.AutoSize = True
        Me.CbxRoman3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CbxRoman3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRoman3.Location = New System.Drawing.Point(52, 1)
        Me.CbxRoman3.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRoman3.Name = "CbxRoman3"
        Me.CbxRoman3.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.CbxRoman3.Size = New System.Drawing.Size(76, 20)
        Me.CbxRoman3.TabIndex = 8
        Me.CbxRoman3.Text = "Ɔ 追記型"
        Me.CbxRoman3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxRoman3, resources.GetString("CbxRoman3.ToolTip"))
        Me.CbxRoman3.UseVisualStyleBackColor = False
        '
        'CbxRoman2
        '
        Me.CbxRoman2.AutoSize = True
        Me.CbxRoman2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.CbxRoman2.Checked = True
        Me.CbxRoman2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxRoman2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRoman2.Location = New System.Drawing.Point(129, 1)
        Me.CbxRoman2.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRoman2.Name = "CbxRoman2"
        Me.CbxRoman2.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.CbxRoman2.Size = New System.Drawing.Size(54, 20)
        Me.CbxRoman2.TabIndex = 7
        Me.CbxRoman2.Text = "間隔"
        Me.CbxRoman2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CbxRoman2, "【間隔】…桁数が多い場合に、わかりやすさを重視" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　I, V, X, L, C, D, M の、上位と下位の" & _
            "境い目など、意味のあるポイントごとに、空白を入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最上位の[M]などが多数となる場合は、10個ごとにまとめるよう、空" & _
            "白を入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CbxRoman2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel216
        '
        Me.TableLayoutPanel216.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel216.ColumnCount = 3
        Me.TableLayoutPanel40.SetColumnSpan(Me.TableLayoutPanel216, 2)
        Me.TableLayoutPanel216.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel216.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel216.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel216.Controls.Add(Me.RBrz2, 2, 0)
        Me.TableLayoutPanel216.Controls.Add(Me.RBrz1, 1, 0)
        Me.TableLayoutPanel216.Controls.Add(Me.RBrz0, 0, 0)
        Me.TableLayoutPanel216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel216.Location = New System.Drawing.Point(596, 83)
        Me.TableLayoutPanel216.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel216.Name = "TableLayoutPanel216"
        Me.TableLayoutPanel216.RowCount = 1
        Me.TableLayoutPanel216.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel216.Size = New System.Drawing.Size(94, 22)
        Me.TableLayoutPanel216.TabIndex = 478
        '
        'RBrz2
        '
        Me.RBrz2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBrz2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrz2.Location = New System.Drawing.Point(63, 1)
        Me.RBrz2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrz2.Name = "RBrz2"
        Me.RBrz2.Size = New System.Drawing.Size(30, 20)
        Me.RBrz2.TabIndex = 86
        Me.RBrz2.Text = "Ｃ"
        Me.RBrz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrz2, "【境界文字選択】…Ｃ：「下位強調」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上位側の組の最下位の文字（[ I̅ ]）が使えるところでは、可能な限り" & _
            "（表現の混乱を避けて）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下位側の組の最上位の文字（[ M ]）を使うようにする、下位優先を" & _
            "さらに強調した書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　数値によっては境い目の見え方が変わるので、やや特殊な表現となります。")
        Me.RBrz2.UseVisualStyleBackColor = False
        '
        'RBrz1
        '
        Me.RBrz1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RBrz1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrz1.Location = New System.Drawing.Point(32, 1)
        Me.RBrz1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrz1.Name = "RBrz1"
        Me.RBrz1.Size = New System.Drawing.Size(30, 20)
        Me.RBrz1.TabIndex = 85
        Me.RBrz1.Text = "Ｂ"
        Me.RBrz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrz1, "【境界文字選択】…Ｂ：「下位優先」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下位側の文字で一般的に書ける最大値（減算" & _
            "則あり:[3,999]、なし:[4,999]）を境い目として" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　その数値までは下位側の文字、それを越える数値では上位側の文字を使う書き方です。")
        Me.RBrz1.UseVisualStyleBackColor = False
        '
        'RBrz0
        '
        Me.RBrz0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RBrz0.Checked = True
        Me.RBrz0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrz0.Location = New System.Drawing.Point(1, 1)
        Me.RBrz0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrz0.Name = "RBrz0"
        Me.RBrz0.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBrz0.Size = New System.Drawing.Size(30, 20)
        Me.RBrz0.TabIndex = 84
        Me.RBrz0.TabStop = True
        Me.RBrz0.Text = "Ａ"
        Me.RBrz0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrz0, "【境界文字選択】…Ａ：「上位優先」（推奨）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上位側の文字が使える数値に達したところ" & _
            "からは、上位側の文字を使う、標準的な書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常はこちらを選びます。")
        Me.RBrz0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel164
        '
        Me.TableLayoutPanel164.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel164.ColumnCount = 6
        Me.TableLayoutPanel40.SetColumnSpan(Me.TableLayoutPanel164, 2)
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel164.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel164.Controls.Add(Me.CheckBoxRoman1, 0, 0)
        Me.TableLayoutPanel164.Controls.Add(Me.RBro1, 2, 0)
        Me.TableLayoutPanel164.Controls.Add(Me.RBro2, 3, 0)
        Me.TableLayoutPanel164.Controls.Add(Me.RBro4, 5, 0)
        Me.TableLayoutPanel164.Controls.Add(Me.RBro3, 4, 0)
        Me.TableLayoutPanel164.Controls.Add(Me.RBro0, 1, 0)
        Me.TableLayoutPanel164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel164.Location = New System.Drawing.Point(1, 83)
        Me.TableLayoutPanel164.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel164.Name = "TableLayoutPanel164"
        Me.TableLayoutPanel164.RowCount = 1
        Me.TableLayoutPanel164.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel164.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel164.Size = New System.Drawing.Size(250, 22)
        Me.TableLayoutPanel164.TabIndex = 484
        '
        'CheckBoxRoman1
        '
        Me.CheckBoxRoman1.AutoSize = True
        Me.CheckBoxRoman1.BackColor = System.Drawing.Color.LavenderBlush
        Me.CheckBoxRoman1.Checked = True
        Me.CheckBoxRoman1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRoman1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxRoman1.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxRoman1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxRoman1.Name = "CheckBoxRoman1"
        Me.CheckBoxRoman1.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.CheckBoxRoman1.Size = New System.Drawing.Size(69, 20)
        Me.CheckBoxRoman1.TabIndex = 8
        Me.CheckBoxRoman1.Text = "減算則"
        Me.CheckBoxRoman1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxRoman1, resources.GetString("CheckBoxRoman1.ToolTip"))
        Me.CheckBoxRoman1.UseVisualStyleBackColor = False
        '
        'RBro1
        '
        Me.RBro1.AutoSize = True
        Me.RBro1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.RBro1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBro1.Location = New System.Drawing.Point(115, 1)
        Me.RBro1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBro1.Name = "RBro1"
        Me.RBro1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBro1.Size = New System.Drawing.Size(33, 20)
        Me.RBro1.TabIndex = 1
        Me.RBro1.Text = "１"
        Me.RBro1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBro1, resources.GetString("RBro1.ToolTip"))
        Me.RBro1.UseVisualStyleBackColor = False
        '
        'RBro2
        '
        Me.RBro2.AutoSize = True
        Me.RBro2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RBro2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBro2.Location = New System.Drawing.Point(149, 1)
        Me.RBro2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBro2.Name = "RBro2"
        Me.RBro2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBro2.Size = New System.Drawing.Size(33, 20)
        Me.RBro2.TabIndex = 2
        Me.RBro2.Text = "２"
        Me.RBro2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBro2, resources.GetString("RBro2.ToolTip"))
        Me.RBro2.UseVisualStyleBackColor = False
        '
        'RBro4
        '
        Me.RBro4.AutoSize = True
        Me.RBro4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBro4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBro4.Location = New System.Drawing.Point(216, 1)
        Me.RBro4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBro4.Name = "RBro4"
        Me.RBro4.Size = New System.Drawing.Size(33, 20)
        Me.RBro4.TabIndex = 5
        Me.RBro4.Text = "４"
        Me.RBro4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBro4, "【略記法４】　減算則のオプション…略記法３に次のルールを追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　500 や 1000 からの「100減」のルール内に「1減」のルールを加える。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "400→[CD](-100+500)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "499→[CDXCIX](-100+500+-10+100+-1+10)　→【ID】(-1" & _
            "+500)")
        Me.RBro4.UseVisualStyleBackColor = False
        '
        'RBro3
        '
        Me.RBro3.AutoSize = True
        Me.RBro3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RBro3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBro3.Location = New System.Drawing.Point(183, 1)
        Me.RBro3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBro3.Name = "RBro3"
        Me.RBro3.Size = New System.Drawing.Size(32, 20)
        Me.RBro3.TabIndex = 3
        Me.RBro3.Text = "３"
        Me.RBro3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBro3, "【略記法３】　減算則のオプション…略記法２に次のルールを追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　500 や 1000 からの「100減」のルール内に「5減」のルールを加える。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "400→[CD](-100+500)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "495→[CDXCV](-100+500+-10+100+5)　→【VD】(-5+500)")
        Me.RBro3.UseVisualStyleBackColor = False
        '
        'RBro0
        '
        Me.RBro0.AutoSize = True
        Me.RBro0.BackColor = System.Drawing.Color.SeaShell
        Me.RBro0.Checked = True
        Me.RBro0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBro0.Location = New System.Drawing.Point(71, 1)
        Me.RBro0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBro0.Name = "RBro0"
        Me.RBro0.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.RBro0.Size = New System.Drawing.Size(43, 20)
        Me.RBro0.TabIndex = 0
        Me.RBro0.TabStop = True
        Me.RBro0.Text = "正"
        Me.RBro0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBro0, resources.GetString("RBro0.ToolTip"))
        Me.RBro0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel217
        '
        Me.TableLayoutPanel217.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel217.ColumnCount = 3
        Me.TableLayoutPanel217.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel217.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel217.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel217.Controls.Add(Me.RBrg2, 2, 0)
        Me.TableLayoutPanel217.Controls.Add(Me.RBrg0, 0, 0)
        Me.TableLayoutPanel217.Controls.Add(Me.RBrg1, 1, 0)
        Me.TableLayoutPanel217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel217.Location = New System.Drawing.Point(437, 83)
        Me.TableLayoutPanel217.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel217.Name = "TableLayoutPanel217"
        Me.TableLayoutPanel217.RowCount = 1
        Me.TableLayoutPanel217.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel217.Size = New System.Drawing.Size(158, 22)
        Me.TableLayoutPanel217.TabIndex = 485
        '
        'RBrg2
        '
        Me.RBrg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBrg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrg2.Location = New System.Drawing.Point(104, 1)
        Me.RBrg2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrg2.Name = "RBrg2"
        Me.RBrg2.Size = New System.Drawing.Size(53, 20)
        Me.RBrg2.TabIndex = 85
        Me.RBrg2.Text = "記号2"
        Me.RBrg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrg2, "【上線】…「記号２」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線が必要な場合は、コピー可能なUnicodeの結合文字の記号(" & _
            "ダイアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unico" & _
            "de text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　２本線では、対象となる文字の真上に、上線を引きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１本線では、２文字" & _
            "以上では隣り合う線がつながるように、上線を引きます。")
        Me.RBrg2.UseVisualStyleBackColor = False
        '
        'RBrg0
        '
        Me.RBrg0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RBrg0.Checked = True
        Me.RBrg0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrg0.Location = New System.Drawing.Point(1, 1)
        Me.RBrg0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrg0.Name = "RBrg0"
        Me.RBrg0.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBrg0.Size = New System.Drawing.Size(48, 20)
        Me.RBrg0.TabIndex = 83
        Me.RBrg0.TabStop = True
        Me.RBrg0.Text = "描画"
        Me.RBrg0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrg0, "【上線】…「描画」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線が必要な場合は、結合文字ではなく表示上だ" & _
            "けのグラフィクスで描画します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by graphics)")
        Me.RBrg0.UseVisualStyleBackColor = False
        '
        'RBrg1
        '
        Me.RBrg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RBrg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrg1.Location = New System.Drawing.Point(50, 1)
        Me.RBrg1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrg1.Name = "RBrg1"
        Me.RBrg1.Size = New System.Drawing.Size(53, 20)
        Me.RBrg1.TabIndex = 84
        Me.RBrg1.Text = "記号1"
        Me.RBrg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBrg1, "【上線】…「記号１」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線が必要な場合は、コピー可能なUnicodeの結合文字の記号(" & _
            "ダイアクリティカルマーク)であらわします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(overline by Unico" & _
            "de text conbining)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "　１本線・２本線とも、対象となる文字の真上に、上線を引きます。")
        Me.RBrg1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel249
        '
        Me.TableLayoutPanel249.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel249.ColumnCount = 2
        Me.TableLayoutPanel249.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel249.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel249.Controls.Add(Me.TableLayoutPanel251, 1, 1)
        Me.TableLayoutPanel249.Controls.Add(Me.LabelGlagolitic, 0, 1)
        Me.TableLayoutPanel249.Controls.Add(Me.ButtonGlagolitic, 0, 0)
        Me.TableLayoutPanel249.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel249.Location = New System.Drawing.Point(378, 271)
        Me.TableLayoutPanel249.Margin = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.TableLayoutPanel249.Name = "TableLayoutPanel249"
        Me.TableLayoutPanel249.RowCount = 2
        Me.TableLayoutPanel249.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel249.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel249.Size = New System.Drawing.Size(323, 44)
        Me.TableLayoutPanel249.TabIndex = 498
        '
        'TableLayoutPanel251
        '
        Me.TableLayoutPanel251.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel251.ColumnCount = 2
        Me.TableLayoutPanel251.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel251.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    End Sub

End Class
