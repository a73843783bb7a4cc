Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DGVEx_PUA
        '
        Me.DGVEx_PUA.AllowUserToAddRows = False
        Me.DGVEx_PUA.Location = New System.Drawing.Point(0, 0)
        Me.DGVEx_PUA.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVEx_PUA.MultiSelect = False
        Me.DGVEx_PUA.Name = "DGVEx_PUA"
        Me.DGVEx_PUA.ReadOnly = True
        Me.DGVEx_PUA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVEx_PUA.RowTemplate.Height = 21
        Me.DGVEx_PUA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVEx_PUA.Size = New System.Drawing.Size(700, 210)
        Me.DGVEx_PUA.TabIndex = 21
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel12, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.TrackBar2, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(26, 210)
        Me.TableLayoutPanel11.TabIndex = 7
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label_Track2Value, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(26, 20)
        Me.TableLayoutPanel12.TabIndex = 9
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer9)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.SplitContainer2.Panel2MinSize = 0
        Me.SplitContainer2.Size = New System.Drawing.Size(730, 167)
        Me.SplitContainer2.SplitterDistance = 534
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.SplitContainer_OpenClose)
        Me.SplitContainer9.Panel1MinSize = 0
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.TableLayoutPanel7)
        Me.SplitContainer9.Size = New System.Drawing.Size(534, 167)
        Me.SplitContainer9.SplitterDistance = 204
        Me.SplitContainer9.TabIndex = 12
        '
        'SplitContainer_OpenClose
        '
        Me.SplitContainer_OpenClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_OpenClose.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer_OpenClose.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_OpenClose.Name = "SplitContainer_OpenClose"
        Me.SplitContainer_OpenClose.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_OpenClose.Panel1
        '
        Me.SplitContainer_OpenClose.Panel1.Controls.Add(Me.TableLayoutPanelEUDC)
        Me.SplitContainer_OpenClose.Panel1.Controls.Add(Me.ListBoxFonts)
        '
        'SplitContainer_OpenClose.Panel2
        '
        Me.SplitContainer_OpenClose.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer_OpenClose.Panel2MinSize = 0
        Me.SplitContainer_OpenClose.Size = New System.Drawing.Size(204, 167)
        Me.SplitContainer_OpenClose.SplitterDistance = 138
        Me.SplitContainer_OpenClose.TabIndex = 11
        '
        'TableLayoutPanelEUDC
        '
        Me.TableLayoutPanelEUDC.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelEUDC.ColumnCount = 1
        Me.TableLayoutPanelEUDC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelEUDC.Controls.Add(Me.DataGridViewExEUDC, 0, 0)
        Me.TableLayoutPanelEUDC.Location = New System.Drawing.Point(101, 7)
        Me.TableLayoutPanelEUDC.Name = "TableLayoutPanelEUDC"
        Me.TableLayoutPanelEUDC.RowCount = 1
        Me.TableLayoutPanelEUDC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelEUDC.Size = New System.Drawing.Size(100, 75)
        Me.TableLayoutPanelEUDC.TabIndex = 9
        '
        'ListBoxFonts
        '
        Me.ListBoxFonts.FormattingEnabled = True
        Me.ListBoxFonts.ItemHeight = 12
        Me.ListBoxFonts.Location = New System.Drawing.Point(0, 6)
        Me.ListBoxFonts.Name = "ListBoxFonts"
        Me.ListBoxFonts.Size = New System.Drawing.Size(95, 76)
        Me.ListBoxFonts.TabIndex = 6
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcOFF3, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcON3, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBoxHINT4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcReset3, 3, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 5)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(204, 20)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.21475!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.25528!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.63356!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.89641!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label_Description, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonDGVDN, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonDGVUP, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_IndicatorALL, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_ShiftJIS, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_Unicode, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_ShiftJIS, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_Unicode, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel4, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel10, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_ALLFileName, 3, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(326, 167)
        Me.TableLayoutPanel7.TabIndex = 11
        '
        'Label_Description
        '
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label_Description, 4)
        Me.Label_Description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Description.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Description.Location = New System.Drawing.Point(1, 105)
        Me.Label_Description.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Description.Name = "Label_Description"
        Me.Label_Description.Padding = New System.Windows.Forms.Padding(3)
        Me.Label_Description.Size = New System.Drawing.Size(324, 61)
        Me.Label_Description.TabIndex = 12
        Me.Label_Description.Text = "Label_Description"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBoxMode)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(241, 64)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel4.Size = New System.Drawing.Size(84, 40)
        Me.Panel4.TabIndex = 22
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel7.SetColumnSpan(Me.TableLayoutPanel10, 3)
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label_IndicatorEudc, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(1, 64)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(239, 40)
        Me.TableLayoutPanel10.TabIndex = 23
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TableLayoutPanel_IndicatorFont)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel_IndicatorSelect)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 20)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel7.Size = New System.Drawing.Size(239, 20)
        Me.Panel7.TabIndex = 21
        '
        'TableLayoutPanel_IndicatorFont
        '
        Me.TableLayoutPanel_IndicatorFont.ColumnCount = 2
        Me.TableLayoutPanel_IndicatorFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_IndicatorFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_IndicatorFont.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel_IndicatorFont.Controls.Add(Me.ComboBoxFonts, 0, 0)
        Me.TableLayoutPanel_IndicatorFont.Location = New System.Drawing.Point(145, 3)
        Me.TableLayoutPanel_IndicatorFont.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IndicatorFont.Name = "TableLayoutPanel_IndicatorFont"
        Me.TableLayoutPanel_IndicatorFont.RowCount = 1
        Me.TableLayoutPanel_IndicatorFont.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IndicatorFont.Size = New System.Drawing.Size(85, 20)
        Me.TableLayoutPanel_IndicatorFont.TabIndex = 25
        '
        'ComboBoxFonts
        '
        Me.ComboBoxFonts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxFonts.DropDownWidth = 190
        Me.ComboBoxFonts.FormattingEnabled = True
        Me.ComboBoxFonts.Location = New System.Drawing.Point(0, 0)
        Me.ComboBoxFonts.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxFonts.Name = "ComboBoxFonts"
        Me.ComboBoxFonts.Size = New System.Drawing.Size(51, 20)
        Me.ComboBoxFonts.TabIndex = 24
        '
        'TableLayoutPanel_IndicatorSelect
        '
        Me.TableLayoutPanel_IndicatorSelect.ColumnCount = 2
        Me.TableLayoutPanel_IndicatorSelect.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel_IndicatorSelect.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel_IndicatorSelect.Controls.Add(Me.Label_EudcFileName, 0, 0)
        Me.TableLayoutPanel_IndicatorSelect.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel_IndicatorSelect.Location = New System.Drawing.Point(5, 3)
        Me.TableLayoutPanel_IndicatorSelect.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IndicatorSelect.Name = "TableLayoutPanel_IndicatorSelect"
        Me.TableLayoutPanel_IndicatorSelect.RowCount = 1
        Me.TableLayoutPanel_IndicatorSelect.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IndicatorSelect.Size = New System.Drawing.Size(127, 20)
        Me.TableLayoutPanel_IndicatorSelect.TabIndex = 23
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLnm, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelPUA, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLDN, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLUP, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(192, 167)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'LabelPUA
        '
        Me.LabelPUA.BackColor = System.Drawing.Color.Black
        Me.LabelPUA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPUA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPUA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelPUA.Location = New System.Drawing.Point(25, 0)
        Me.LabelPUA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelPUA.Name = "LabelPUA"
        Me.TableLayoutPanel6.SetRowSpan(Me.LabelPUA, 3)
        Me.LabelPUA.Size = New System.Drawing.Size(167, 167)
        Me.LabelPUA.TabIndex = 7
        Me.LabelPUA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.SplitContainer7)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(736, 387)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "説明　記入・検索"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Panel5)
        Me.SplitContainer7.Panel1.Padding = New System.Windows.Forms.Padding(0, 10, 0, 5)
        Me.SplitContainer7.Panel1MinSize = 0
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.DGVEx_Description)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer7.Panel2.Controls.Add(Me.TableLayoutPanel23)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Panel9)
        Me.SplitContainer7.Panel2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.SplitContainer7.Size = New System.Drawing.Size(730, 358)
        Me.SplitContainer7.SplitterDistance = 110
        Me.SplitContainer7.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(42, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 12)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "説明の記入"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TableLayoutPanel16)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 10)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(730, 95)
        Me.Panel5.TabIndex = 11
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 8
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Button_DescRefresh, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Button_Hint, 3, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.TableLayoutPanel14, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Button_DescFolderOpen, 3, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Button_DescFileOpen, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 4
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(728, 93)
        Me.TableLayoutPanel16.TabIndex = 16
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.DGVEx_EUDCfiles, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(157, 3)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel16.SetRowSpan(Me.TableLayoutPanel14, 4)
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(323, 87)
        Me.TableLayoutPanel14.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel16.SetColumnSpan(Me.Label18, 2)
        Me.Label18.Location = New System.Drawing.Point(9, 52)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 3, 0, 0)
        Me.Label18.Name = "Label18"
        Me.TableLayoutPanel16.SetRowSpan(Me.Label18, 4)
        Me.Label18.Size = New System.Drawing.Size(148, 41)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "現在有効な外字ファイル名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★ すべてのフォントにリンクする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "● 指定したフォントにリンクする"
        '
        'DGVEx_Description
        '
        Me.DGVEx_Description.AllowUserToAddRows = False
        Me.DGVEx_Description.AllowUserToDeleteRows = False
        Me.DGVEx_Description.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVEx_Description.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVEx_Description.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVEx_Description.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEx_Description.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVEx_Description.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGVEx_Description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVEx_Description.GridColor = System.Drawing.SystemColors.Control
        Me.DGVEx_Description.Location = New System.Drawing.Point(0, 35)
        Me.DGVEx_Description.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVEx_Description.MultiSelect = False
        Me.DGVEx_Description.Name = "DGVEx_Description"
        Me.DGVEx_Description.ReadOnly = True
        Me.DGVEx_Description.RowHeadersVisible = False
        Me.DGVEx_Description.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVEx_Description.RowTemplate.Height = 21
        Me.DGVEx_Description.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVEx_Description.Size = New System.Drawing.Size(730, 189)
        Me.DGVEx_Description.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(42, 1)
        Me.Label17.Margin = New System.Windows.Forms.Padding(42, 6, 0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 12)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "表示・検索"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 9
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.ComboBox_DescDefaultFont, 4, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button_DescSearch, 6, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.CheckBox_DescSize, 8, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button_DescClear, 7, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.TextBox_DescSearch, 5, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button_EudcReset4, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button_EudcOFF4, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button_EudcON4, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.CheckBox1, 0, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 224)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(730, 20)
        Me.TableLayoutPanel23.TabIndex = 19
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.TableLayoutPanel13)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 5)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(730, 30)
        Me.Panel9.TabIndex = 12
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 10
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel24, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ComboBox_DescFont, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel25, 5, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(728, 28)
        Me.TableLayoutPanel13.TabIndex = 11
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel13.SetColumnSpan(Me.TableLayoutPanel24, 2)
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.81967!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.18033!))
        Me.TableLayoutPanel24.Controls.Add(Me.RadioButton_DescSelect, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.RadioButton_DescALL, 0, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(40, 5)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(232, 20)
        Me.TableLayoutPanel24.TabIndex = 34
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel13.SetColumnSpan(Me.TableLayoutPanel25, 2)
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton_UnDescriptions, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton_Descriptions, 0, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(481, 4)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(200, 22)
        Me.TableLayoutPanel25.TabIndex = 35
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TableLayoutPanel27)
        Me.Panel10.Location = New System.Drawing.Point(0, 123)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(154, 66)
        Me.Panel10.TabIndex = 43
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 3
    End Sub

End Class
