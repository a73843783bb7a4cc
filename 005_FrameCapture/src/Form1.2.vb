Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TableLayoutPanel_1
        '
        TableLayoutPanel_1.Controls.Add(ButtonMLF1, 0, 1)
        TableLayoutPanel_1.Controls.Add(ButtonMBL1, 0, 2)
        TableLayoutPanel_1.Controls.Add(ButtonMTP1, 1, 0)
        TableLayoutPanel_1.Controls.Add(ButtonMBT1, 1, 2)
        TableLayoutPanel_1.Cursor = Cursors.Default
        TableLayoutPanel_1.Dock = DockStyle.Fill
        TableLayoutPanel_1.Location = New Point(4, 6)
        TableLayoutPanel_1.Margin = New Padding(4, 4, 3, 0)
        TableLayoutPanel_1.Name = "TableLayoutPanel_1"
        TableLayoutPanel_1.RowCount = 3
        TableLayoutPanel_BL.SetRowSpan(TableLayoutPanel_1, 2)
        TableLayoutPanel_1.RowStyles.Add(New RowStyle(SizeType.Percent, 33.33333!))
        TableLayoutPanel_1.RowStyles.Add(New RowStyle(SizeType.Percent, 33.33333!))
        TableLayoutPanel_1.RowStyles.Add(New RowStyle(SizeType.Percent, 33.33333!))
        TableLayoutPanel_1.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_1.Size = New Size(69, 69)
        TableLayoutPanel_1.TabIndex = 1
        '
        'ButtonCTR1
        '
        ButtonCTR1.Dock = DockStyle.Fill
        ButtonCTR1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonCTR1.Location = New Point(23, 23)
        ButtonCTR1.Margin = New Padding(0)
        ButtonCTR1.Name = "ButtonCTR1"
        ButtonCTR1.Size = New Size(23, 23)
        ButtonCTR1.TabIndex = 9
        ButtonCTR1.TabStop = False
        ButtonCTR1.Text = "□"
        ToolTip1.SetToolTip(ButtonCTR1, "中央へ移動" & vbCrLf & "　撮影対象域がお使いのディスプレイの中央になるよう" & vbCrLf & _
                "　全体を移動します。" & vbCrLf & "（移動先の位置の詳細はオプション画面で選択できます。）")
        ButtonCTR1.UseVisualStyleBackColor = True
        '
        'ButtonMBR1
        '
        ButtonMBR1.Dock = DockStyle.Fill
        ButtonMBR1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMBR1.Location = New Point(46, 46)
        ButtonMBR1.Margin = New Padding(0)
        ButtonMBR1.Name = "ButtonMBR1"
        ButtonMBR1.Size = New Size(23, 23)
        ButtonMBR1.TabIndex = 5
        ButtonMBR1.TabStop = False
        ButtonMBR1.Text = "↘"
        ToolTip1.SetToolTip(ButtonMBR1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMBR1.UseVisualStyleBackColor = True
        '
        'ButtonMRT1
        '
        ButtonMRT1.Dock = DockStyle.Fill
        ButtonMRT1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMRT1.Location = New Point(46, 23)
        ButtonMRT1.Margin = New Padding(0)
        ButtonMRT1.Name = "ButtonMRT1"
        ButtonMRT1.Size = New Size(23, 23)
        ButtonMRT1.TabIndex = 4
        ButtonMRT1.TabStop = False
        ButtonMRT1.Text = "→"
        ToolTip1.SetToolTip(ButtonMRT1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMRT1.UseVisualStyleBackColor = True
        '
        'ButtonMTR1
        '
        ButtonMTR1.Dock = DockStyle.Fill
        ButtonMTR1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMTR1.Location = New Point(46, 0)
        ButtonMTR1.Margin = New Padding(0)
        ButtonMTR1.Name = "ButtonMTR1"
        ButtonMTR1.Size = New Size(23, 23)
        ButtonMTR1.TabIndex = 3
        ButtonMTR1.TabStop = False
        ButtonMTR1.Text = "↗"
        ToolTip1.SetToolTip(ButtonMTR1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMTR1.UseVisualStyleBackColor = True
        '
        'ButtonMTL1
        '
        ButtonMTL1.Dock = DockStyle.Fill
        ButtonMTL1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMTL1.Location = New Point(0, 0)
        ButtonMTL1.Margin = New Padding(0)
        ButtonMTL1.Name = "ButtonMTL1"
        ButtonMTL1.Size = New Size(23, 23)
        ButtonMTL1.TabIndex = 1
        ButtonMTL1.Text = "↖"
        ToolTip1.SetToolTip(ButtonMTL1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMTL1.UseVisualStyleBackColor = True
        '
        'ButtonMLF1
        '
        ButtonMLF1.Dock = DockStyle.Fill
        ButtonMLF1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMLF1.Location = New Point(0, 23)
        ButtonMLF1.Margin = New Padding(0)
        ButtonMLF1.Name = "ButtonMLF1"
        ButtonMLF1.Size = New Size(23, 23)
        ButtonMLF1.TabIndex = 8
        ButtonMLF1.TabStop = False
        ButtonMLF1.Text = "←"
        ToolTip1.SetToolTip(ButtonMLF1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMLF1.UseVisualStyleBackColor = True
        '
        'ButtonMBL1
        '
        ButtonMBL1.Dock = DockStyle.Fill
        ButtonMBL1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMBL1.Location = New Point(0, 46)
        ButtonMBL1.Margin = New Padding(0)
        ButtonMBL1.Name = "ButtonMBL1"
        ButtonMBL1.Size = New Size(23, 23)
        ButtonMBL1.TabIndex = 7
        ButtonMBL1.TabStop = False
        ButtonMBL1.Text = "↙"
        ToolTip1.SetToolTip(ButtonMBL1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMBL1.UseVisualStyleBackColor = True
        '
        'ButtonMTP1
        '
        ButtonMTP1.Dock = DockStyle.Fill
        ButtonMTP1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMTP1.Location = New Point(23, 0)
        ButtonMTP1.Margin = New Padding(0)
        ButtonMTP1.Name = "ButtonMTP1"
        ButtonMTP1.Size = New Size(23, 23)
        ButtonMTP1.TabIndex = 2
        ButtonMTP1.TabStop = False
        ButtonMTP1.Text = "↑"
        ToolTip1.SetToolTip(ButtonMTP1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMTP1.UseVisualStyleBackColor = True
        '
        'ButtonMBT1
        '
        ButtonMBT1.Dock = DockStyle.Fill
        ButtonMBT1.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonMBT1.Location = New Point(23, 46)
        ButtonMBT1.Margin = New Padding(0)
        ButtonMBT1.Name = "ButtonMBT1"
        ButtonMBT1.Size = New Size(23, 23)
        ButtonMBT1.TabIndex = 6
        ButtonMBT1.TabStop = False
        ButtonMBT1.Text = "↓"
        ToolTip1.SetToolTip(ButtonMBT1, "全体を１ピクセルずつ、各方向へ移動します。" & vbCrLf & "キーボードの矢印キーでも間" & _
                "欠的に移動できます。" & vbCrLf & "大まかに移動するにはタイトルバーをドラッグします。")
        ButtonMBT1.UseVisualStyleBackColor = True
        '
        'SplitContainer_B
        '
        SplitContainer_B.BackColor = SystemColors.AppWorkspace
        SplitContainer_B.Cursor = Cursors.SizeNS
        SplitContainer_B.Dock = DockStyle.Fill
        SplitContainer_B.FixedPanel = FixedPanel.Panel2
        SplitContainer_B.Location = New Point(0, 0)
        SplitContainer_B.Margin = New Padding(0)
        SplitContainer_B.Name = "SplitContainer_B"
        SplitContainer_B.Orientation = Orientation.Horizontal
        '
        'SplitContainer_B.Panel1
        '
        SplitContainer_B.Panel1.Controls.Add(SplitContainer_T)
        SplitContainer_B.Panel1MinSize = 0
        '
        'SplitContainer_B.Panel2
        '
        SplitContainer_B.Panel2.Controls.Add(SplitContainerSub2L)
        SplitContainer_B.Panel2MinSize = 0
        SplitContainer_B.Size = New Size(646, 425)
        SplitContainer_B.SplitterDistance = 357
        SplitContainer_B.TabIndex = 2
        SplitContainer_B.TabStop = False
        '
        'SplitContainer_T
        '
        SplitContainer_T.Dock = DockStyle.Fill
        SplitContainer_T.FixedPanel = FixedPanel.Panel1
        SplitContainer_T.Location = New Point(0, 0)
        SplitContainer_T.Margin = New Padding(0)
        SplitContainer_T.Name = "SplitContainer_T"
        SplitContainer_T.Orientation = Orientation.Horizontal
        '
        'SplitContainer_T.Panel1
        '
        SplitContainer_T.Panel1.Controls.Add(SplitContainerSub1L)
        SplitContainer_T.Panel1MinSize = 0
        '
        'SplitContainer_T.Panel2
        '
        SplitContainer_T.Panel2.Controls.Add(SplitContainer_L)
        SplitContainer_T.Panel2MinSize = 0
        SplitContainer_T.Size = New Size(646, 357)
        SplitContainer_T.SplitterDistance = 62
        SplitContainer_T.TabIndex = 0
        SplitContainer_T.TabStop = False
        '
        'SplitContainerSub1L
        '
        SplitContainerSub1L.Cursor = Cursors.SizeAll
        SplitContainerSub1L.Dock = DockStyle.Fill
        SplitContainerSub1L.IsSplitterFixed = True
        SplitContainerSub1L.Location = New Point(0, 0)
        SplitContainerSub1L.Margin = New Padding(0)
        SplitContainerSub1L.Name = "SplitContainerSub1L"
        '
        'SplitContainerSub1L.Panel1
        '
        SplitContainerSub1L.Panel1.Controls.Add(PanelSub1L)
        SplitContainerSub1L.Panel1.Cursor = Cursors.SizeAll
        SplitContainerSub1L.Panel1MinSize = 0
        '
        'SplitContainerSub1L.Panel2
        '
        SplitContainerSub1L.Panel2.Controls.Add(SplitContainerSub1R)
        SplitContainerSub1L.Panel2MinSize = 0
        SplitContainerSub1L.Size = New Size(646, 62)
        SplitContainerSub1L.SplitterDistance = 102
        SplitContainerSub1L.TabIndex = 1
        '
        'PanelSub1L
        '
        PanelSub1L.Cursor = Cursors.SizeAll
        PanelSub1L.Dock = DockStyle.Fill
        PanelSub1L.Location = New Point(0, 0)
        PanelSub1L.Margin = New Padding(0)
        PanelSub1L.Name = "PanelSub1L"
        PanelSub1L.Size = New Size(102, 62)
        PanelSub1L.TabIndex = 0
        '
        'SplitContainerSub1R
        '
        SplitContainerSub1R.Cursor = Cursors.SizeAll
        SplitContainerSub1R.Dock = DockStyle.Fill
        SplitContainerSub1R.IsSplitterFixed = True
        SplitContainerSub1R.Location = New Point(0, 0)
        SplitContainerSub1R.Margin = New Padding(0)
        SplitContainerSub1R.Name = "SplitContainerSub1R"
        '
        'SplitContainerSub1R.Panel1
        '
        SplitContainerSub1R.Panel1.Controls.Add(TableLayoutPanel_T)
        SplitContainerSub1R.Panel1.Cursor = Cursors.SizeAll
        SplitContainerSub1R.Panel1MinSize = 0
        '
        'SplitContainerSub1R.Panel2
        '
        SplitContainerSub1R.Panel2.Controls.Add(PanelSub1R)
        SplitContainerSub1R.Panel2.Cursor = Cursors.SizeAll
        SplitContainerSub1R.Panel2MinSize = 0
        SplitContainerSub1R.Size = New Size(540, 62)
        SplitContainerSub1R.SplitterDistance = 429
        SplitContainerSub1R.TabIndex = 4
        '
        'TableLayoutPanel_T
        '
        TableLayoutPanel_T.ColumnCount = 6
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_T.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_T.Controls.Add(ButtonOTD, 3, 0)
        TableLayoutPanel_T.Controls.Add(ButtonOTU, 1, 0)
        TableLayoutPanel_T.Controls.Add(ButtonITU, 2, 2)
        TableLayoutPanel_T.Controls.Add(ButtonITD, 3, 2)
        TableLayoutPanel_T.Controls.Add(TableLayoutPanel8, 0, 0)
        TableLayoutPanel_T.Controls.Add(TableLayoutPanel2, 5, 0)
        TableLayoutPanel_T.Cursor = Cursors.SizeAll
        TableLayoutPanel_T.Dock = DockStyle.Fill
        TableLayoutPanel_T.Location = New Point(0, 0)
        TableLayoutPanel_T.Name = "TableLayoutPanel_T"
        TableLayoutPanel_T.RowCount = 4
        TableLayoutPanel_T.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_T.RowStyles.Add(New RowStyle(SizeType.Percent, 54.54546!))
        TableLayoutPanel_T.RowStyles.Add(New RowStyle(SizeType.Percent, 45.45454!))
        TableLayoutPanel_T.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_T.Size = New Size(429, 62)
        TableLayoutPanel_T.TabIndex = 0
        '
        'ButtonOTD
        '
        TableLayoutPanel_T.SetColumnSpan(ButtonOTD, 2)
        ButtonOTD.Cursor = Cursors.Default
        ButtonOTD.Dock = DockStyle.Fill
        ButtonOTD.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonOTD.Location = New Point(213, 0)
        ButtonOTD.Margin = New Padding(0)
        ButtonOTD.Name = "ButtonOTD"
        TableLayoutPanel_T.SetRowSpan(ButtonOTD, 2)
        ButtonOTD.Size = New Size(142, 32)
        ButtonOTD.TabIndex = 2
        ButtonOTD.TabStop = False
        ButtonOTD.Text = "▽"
        ToolTip1.SetToolTip(ButtonOTD, "【外枠を内側へ】" & vbCrLf & "外枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線を" & _
                "ドラッグします。")
        ButtonOTD.UseVisualStyleBackColor = True
        '
        'ButtonOTU
        '
        TableLayoutPanel_T.SetColumnSpan(ButtonOTU, 2)
        ButtonOTU.Cursor = Cursors.Default
        ButtonOTU.Dock = DockStyle.Fill
        ButtonOTU.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonOTU.Location = New Point(71, 0)
        ButtonOTU.Margin = New Padding(0)
        ButtonOTU.Name = "ButtonOTU"
        TableLayoutPanel_T.SetRowSpan(ButtonOTU, 2)
        ButtonOTU.Size = New Size(142, 32)
        ButtonOTU.TabIndex = 16
        ButtonOTU.Text = "△"
        ToolTip1.SetToolTip(ButtonOTU, "【外枠を外側へ】" & vbCrLf & "外枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げる" & _
                "には枠線をドラッグします。")
        ButtonOTU.UseVisualStyleBackColor = True
        '
        'ButtonITU
        '
        ButtonITU.Cursor = Cursors.Default
        ButtonITU.Dock = DockStyle.Fill
        ButtonITU.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonITU.Location = New Point(142, 32)
        ButtonITU.Margin = New Padding(0)
        ButtonITU.Name = "ButtonITU"
        TableLayoutPanel_T.SetRowSpan(ButtonITU, 2)
        ButtonITU.Size = New Size(71, 30)
        ButtonITU.TabIndex = 4
        ButtonITU.TabStop = False
        ButtonITU.Text = "▲"
        ToolTip1.SetToolTip(ButtonITU, "【内枠を外側へ】" & vbCrLf & "内枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げるに" & _
                "は枠線をドラッグします。")
        ButtonITU.UseVisualStyleBackColor = True
        '
        'ButtonITD
        '
        ButtonITD.Cursor = Cursors.Default
        ButtonITD.Dock = DockStyle.Fill
        ButtonITD.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonITD.Location = New Point(213, 32)
        ButtonITD.Margin = New Padding(0)
        ButtonITD.Name = "ButtonITD"
        TableLayoutPanel_T.SetRowSpan(ButtonITD, 2)
        ButtonITD.Size = New Size(71, 30)
        ButtonITD.TabIndex = 3
        ButtonITD.TabStop = False
        ButtonITD.Text = "▼"
        ToolTip1.SetToolTip(ButtonITD, "【内枠を内側へ】" & vbCrLf & "内枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線" & _
                "をドラッグします。")
        ButtonITD.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        TableLayoutPanel8.ColumnCount = 1
        TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel8.Controls.Add(RadioButton_T1, 0, 0)
        TableLayoutPanel8.Dock = DockStyle.Fill
        TableLayoutPanel8.Location = New Point(0, 0)
        TableLayoutPanel8.Margin = New Padding(0)
        TableLayoutPanel8.Name = "TableLayoutPanel8"
        TableLayoutPanel8.RowCount = 1
        TableLayoutPanel8.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel8.Size = New Size(71, 20)
        TableLayoutPanel8.TabIndex = 0
        '
        'RadioButton_T1
        '
        RadioButton_T1.AutoSize = True
        RadioButton_T1.CheckAlign = ContentAlignment.TopCenter
        RadioButton_T1.Cursor = Cursors.Default
        RadioButton_T1.Dock = DockStyle.Fill
        RadioButton_T1.Location = New Point(0, 0)
        RadioButton_T1.Margin = New Padding(0)
        RadioButton_T1.Name = "RadioButton_T1"
        RadioButton_T1.Padding = New Padding(0, 2, 0, 0)
        RadioButton_T1.Size = New Size(71, 20)
        RadioButton_T1.TabIndex = 15
        RadioButton_T1.TabStop = False
        RadioButton_T1.TextAlign = ContentAlignment.TopCenter
        ToolTip1.SetToolTip(RadioButton_T1, "コントロール部は" & vbCrLf & "この上段に配置されます。")
        RadioButton_T1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        TableLayoutPanel2.ColumnCount = 1
        TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel2.Controls.Add(RadioButton_T2, 0, 0)
        TableLayoutPanel2.Dock = DockStyle.Fill
        TableLayoutPanel2.Location = New Point(355, 0)
        TableLayoutPanel2.Margin = New Padding(0)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 1
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel2.Size = New Size(74, 20)
        TableLayoutPanel2.TabIndex = 0
        '
        'RadioButton_T2
        '
        RadioButton_T2.AutoSize = True
        RadioButton_T2.CheckAlign = ContentAlignment.TopCenter
        RadioButton_T2.Cursor = Cursors.Default
        RadioButton_T2.Dock = DockStyle.Fill
        RadioButton_T2.Location = New Point(0, 0)
        RadioButton_T2.Margin = New Padding(0)
        RadioButton_T2.Name = "RadioButton_T2"
        RadioButton_T2.Padding = New Padding(0, 2, 0, 0)
        RadioButton_T2.Size = New Size(74, 20)
        RadioButton_T2.TabIndex = 4
        RadioButton_T2.TabStop = False
        RadioButton_T2.TextAlign = ContentAlignment.TopCenter
        ToolTip1.SetToolTip(RadioButton_T2, "コントロール部は" & vbCrLf & "この上段に配置されます。")
        RadioButton_T2.UseVisualStyleBackColor = True
        '
        'PanelSub1R
        '
        PanelSub1R.Cursor = Cursors.SizeAll
        PanelSub1R.Dock = DockStyle.Fill
        PanelSub1R.Location = New Point(0, 0)
        PanelSub1R.Margin = New Padding(0)
        PanelSub1R.Name = "PanelSub1R"
        PanelSub1R.Size = New Size(107, 62)
        PanelSub1R.TabIndex = 1
        '
        'SplitContainer_L
        '
        SplitContainer_L.Cursor = Cursors.SizeWE
        SplitContainer_L.Dock = DockStyle.Fill
        SplitContainer_L.FixedPanel = FixedPanel.Panel1
        SplitContainer_L.Location = New Point(0, 0)
        SplitContainer_L.Margin = New Padding(0)
        SplitContainer_L.Name = "SplitContainer_L"
        '
        'SplitContainer_L.Panel1
        '
        SplitContainer_L.Panel1.Controls.Add(TableLayoutPanel_L)
        SplitContainer_L.Panel1MinSize = 0
        '
        'SplitContainer_L.Panel2
        '
        SplitContainer_L.Panel2.Controls.Add(SplitContainer_R)
        SplitContainer_L.Panel2MinSize = 0
        SplitContainer_L.Size = New Size(646, 291)
        SplitContainer_L.SplitterDistance = 100
        SplitContainer_L.TabIndex = 3
        SplitContainer_L.TabStop = False
        '
        'TableLayoutPanel_L
        '
        TableLayoutPanel_L.ColumnCount = 4
        TableLayoutPanel_L.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_L.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel_L.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel_L.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_L.Controls.Add(TableLayoutPanel4, 0, 5)
        TableLayoutPanel_L.Controls.Add(ButtonOLL, 0, 1)
        TableLayoutPanel_L.Controls.Add(ButtonOLR, 0, 3)
        TableLayoutPanel_L.Controls.Add(ButtonILL, 2, 2)
        TableLayoutPanel_L.Controls.Add(ButtonILR, 2, 3)
        TableLayoutPanel_L.Controls.Add(TableLayoutPanel10, 0, 0)
        TableLayoutPanel_L.Cursor = Cursors.SizeAll
        TableLayoutPanel_L.Dock = DockStyle.Fill
        TableLayoutPanel_L.Location = New Point(0, 0)
        TableLayoutPanel_L.Name = "TableLayoutPanel_L"
        TableLayoutPanel_L.RowCount = 6
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_L.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_L.Size = New Size(100, 291)
        TableLayoutPanel_L.TabIndex = 3
        '
        'TableLayoutPanel4
        '
        TableLayoutPanel4.ColumnCount = 1
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel4.Controls.Add(RadioButton_L2, 0, 0)
        TableLayoutPanel4.Dock = DockStyle.Fill
        TableLayoutPanel4.Location = New Point(0, 240)
        TableLayoutPanel4.Margin = New Padding(0)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 1
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 51.0!))
        TableLayoutPanel4.Size = New Size(20, 51)
        TableLayoutPanel4.TabIndex = 0
        '
        'RadioButton_L2
        '
        RadioButton_L2.AutoSize = True
        RadioButton_L2.Cursor = Cursors.Default
        RadioButton_L2.Dock = DockStyle.Fill
        RadioButton_L2.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        RadioButton_L2.Location = New Point(0, 0)
        RadioButton_L2.Margin = New Padding(0)
        RadioButton_L2.Name = "RadioButton_L2"
        RadioButton_L2.Padding = New Padding(2, 0, 0, 0)
        RadioButton_L2.Size = New Size(20, 51)
        RadioButton_L2.TabIndex = 6
        RadioButton_L2.TabStop = False
        ToolTip1.SetToolTip(RadioButton_L2, "コントロール部は" & vbCrLf & "この左側に配置されます。")
        RadioButton_L2.UseVisualStyleBackColor = True
        '
        'ButtonOLL
        '
        TableLayoutPanel_L.SetColumnSpan(ButtonOLL, 2)
        ButtonOLL.Cursor = Cursors.Default
        ButtonOLL.Dock = DockStyle.Fill
        ButtonOLL.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonOLL.Location = New Point(0, 48)
        ButtonOLL.Margin = New Padding(0)
        ButtonOLL.Name = "ButtonOLL"
        TableLayoutPanel_L.SetRowSpan(ButtonOLL, 2)
        ButtonOLL.Size = New Size(50, 96)
        ButtonOLL.TabIndex = 22
        ButtonOLL.Text = "◁"
        ToolTip1.SetToolTip(ButtonOLL, "【外枠を外側へ】" & vbCrLf & "外枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げるには枠線を" & _
                "ドラッグします。")
        ButtonOLL.UseVisualStyleBackColor = True
        '
        'ButtonOLR
        '
        TableLayoutPanel_L.SetColumnSpan(ButtonOLR, 2)
        ButtonOLR.Cursor = Cursors.Default
        ButtonOLR.Dock = DockStyle.Fill
        ButtonOLR.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonOLR.Location = New Point(0, 144)
        ButtonOLR.Margin = New Padding(0)
        ButtonOLR.Name = "ButtonOLR"
        TableLayoutPanel_L.SetRowSpan(ButtonOLR, 2)
        ButtonOLR.Size = New Size(50, 96)
        ButtonOLR.TabIndex = 4
        ButtonOLR.TabStop = False
        ButtonOLR.Text = "▷"
        ToolTip1.SetToolTip(ButtonOLR, "【外枠を内側へ】" & vbCrLf & "外枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線をドラッ" & _
                "グします。")
        ButtonOLR.UseVisualStyleBackColor = True
        '
        'ButtonILL
        '
        TableLayoutPanel_L.SetColumnSpan(ButtonILL, 2)
        ButtonILL.Cursor = Cursors.Default
        ButtonILL.Dock = DockStyle.Fill
        ButtonILL.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonILL.Location = New Point(50, 96)
        ButtonILL.Margin = New Padding(0)
        ButtonILL.Name = "ButtonILL"
        ButtonILL.Size = New Size(50, 48)
        ButtonILL.TabIndex = 2
        ButtonILL.TabStop = False
        ButtonILL.Text = "◀"
        ToolTip1.SetToolTip(ButtonILL, "【内枠を外側へ】" & vbCrLf & "内枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げるには枠線をド" & _
                "ラッグします。")
        ButtonILL.UseVisualStyleBackColor = True
        '
        'ButtonILR
        '
        TableLayoutPanel_L.SetColumnSpan(ButtonILR, 2)
        ButtonILR.Cursor = Cursors.Default
        ButtonILR.Dock = DockStyle.Fill
        ButtonILR.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonILR.Location = New Point(50, 144)
        ButtonILR.Margin = New Padding(0)
        ButtonILR.Name = "ButtonILR"
        ButtonILR.Size = New Size(50, 48)
        ButtonILR.TabIndex = 3
        ButtonILR.TabStop = False
        ButtonILR.Text = "▶"
        ToolTip1.SetToolTip(ButtonILR, "【内枠を内側へ】" & vbCrLf & "内枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線を" & _
                "ドラッグします。")
        ButtonILR.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        TableLayoutPanel10.ColumnCount = 1
        TableLayoutPanel10.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel10.Controls.Add(RadioButton_L1, 0, 0)
        TableLayoutPanel10.Dock = DockStyle.Fill
        TableLayoutPanel10.Location = New Point(0, 0)
        TableLayoutPanel10.Margin = New Padding(0)
        TableLayoutPanel10.Name = "TableLayoutPanel10"
        TableLayoutPanel10.RowCount = 1
        TableLayoutPanel10.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel10.Size = New Size(20, 48)
        TableLayoutPanel10.TabIndex = 0
        '
        'RadioButton_L1
        '
        RadioButton_L1.AutoSize = True
        RadioButton_L1.Cursor = Cursors.Default
        RadioButton_L1.Dock = DockStyle.Fill
        RadioButton_L1.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        RadioButton_L1.Location = New Point(0, 0)
        RadioButton_L1.Margin = New Padding(0)
        RadioButton_L1.Name = "RadioButton_L1"
        RadioButton_L1.Padding = New Padding(2, 0, 0, 0)
        RadioButton_L1.Size = New Size(20, 48)
        RadioButton_L1.TabIndex = 21
        RadioButton_L1.TabStop = False
        ToolTip1.SetToolTip(RadioButton_L1, "コントロール部は" & vbCrLf & "この左側に配置されます。")
        RadioButton_L1.UseVisualStyleBackColor = True
        '
        'SplitContainer_R
        '
        SplitContainer_R.Cursor = Cursors.SizeWE
        SplitContainer_R.Dock = DockStyle.Fill
        SplitContainer_R.FixedPanel = FixedPanel.Panel2
        SplitContainer_R.Location = New Point(0, 0)
        SplitContainer_R.Margin = New Padding(0)
        SplitContainer_R.Name = "SplitContainer_R"
        '
        'SplitContainer_R.Panel1
        '
        SplitContainer_R.Panel1.Controls.Add(PictureBox1)
        SplitContainer_R.Panel1MinSize = 0
        '
        'SplitContainer_R.Panel2
        '
        SplitContainer_R.Panel2.Controls.Add(TableLayoutPanel_R)
        SplitContainer_R.Panel2MinSize = 0
        SplitContainer_R.Size = New Size(542, 291)
        SplitContainer_R.SplitterDistance = 432
        SplitContainer_R.TabIndex = 1
        SplitContainer_R.TabStop = False
        '
        'PictureBox1
        '
        PictureBox1.BackColor = SystemColors.ActiveCaption
        PictureBox1.Cursor = Cursors.Default
        PictureBox1.Dock = DockStyle.Fill
        PictureBox1.Location = New Point(0, 0)
        PictureBox1.Margin = New Padding(0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(432, 291)
        PictureBox1.TabIndex = 2
        PictureBox1.TabStop = False
        '
        'TableLayoutPanel_R
        '
        TableLayoutPanel_R.ColumnCount = 4
        TableLayoutPanel_R.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_R.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel_R.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel_R.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_R.Controls.Add(TableLayoutPanel3, 3, 5)
        TableLayoutPanel_R.Controls.Add(ButtonORR, 2, 1)
        TableLayoutPanel_R.Controls.Add(ButtonORL, 2, 3)
        TableLayoutPanel_R.Controls.Add(ButtonIRL, 0, 3)
        TableLayoutPanel_R.Controls.Add(ButtonIRR, 0, 2)
        TableLayoutPanel_R.Controls.Add(TableLayoutPanel6, 3, 0)
        TableLayoutPanel_R.Cursor = Cursors.SizeAll
        TableLayoutPanel_R.Dock = DockStyle.Fill
        TableLayoutPanel_R.Location = New Point(0, 0)
        TableLayoutPanel_R.Name = "TableLayoutPanel_R"
        TableLayoutPanel_R.RowCount = 6
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Percent, 16.66667!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_R.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        TableLayoutPanel_R.Size = New Size(106, 291)
        TableLayoutPanel_R.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        TableLayoutPanel3.ColumnCount = 1
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel3.Controls.Add(RadioButton_R2, 0, 0)
        TableLayoutPanel3.Dock = DockStyle.Fill
        TableLayoutPanel3.Location = New Point(86, 240)
        TableLayoutPanel3.Margin = New Padding(0)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 1
        TableLayoutPanel3.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        TableLayoutPanel3.RowStyles.Add(New RowStyle(SizeType.Absolute, 51.0!))
        TableLayoutPanel3.Size = New Size(20, 51)
        TableLayoutPanel3.TabIndex = 0
        '
        'RadioButton_R2
        '
        RadioButton_R2.AutoSize = True
        RadioButton_R2.CheckAlign = ContentAlignment.MiddleRight
        TableLayoutPanel3.SetColumnSpan(RadioButton_R2, 2)
        RadioButton_R2.Cursor = Cursors.Default
        RadioButton_R2.Dock = DockStyle.Fill
        RadioButton_R2.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        RadioButton_R2.Location = New Point(0, 0)
        RadioButton_R2.Margin = New Padding(0)
        RadioButton_R2.Name = "RadioButton_R2"
        RadioButton_R2.Padding = New Padding(0, 0, 2, 0)
        RadioButton_R2.Size = New Size(20, 51)
        RadioButton_R2.TabIndex = 8
        RadioButton_R2.TabStop = False
        RadioButton_R2.TextAlign = ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(RadioButton_R2, "コントロール部は" & vbCrLf & "この右側に配置されます。")
        RadioButton_R2.UseVisualStyleBackColor = True
        '
        'ButtonORR
        '
        TableLayoutPanel_R.SetColumnSpan(ButtonORR, 2)
        ButtonORR.Cursor = Cursors.Default
        ButtonORR.Dock = DockStyle.Fill
        ButtonORR.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonORR.Location = New Point(53, 48)
        ButtonORR.Margin = New Padding(0)
        ButtonORR.Name = "ButtonORR"
        TableLayoutPanel_R.SetRowSpan(ButtonORR, 2)
        ButtonORR.Size = New Size(53, 96)
        ButtonORR.TabIndex = 18
        ButtonORR.Text = "▷"
        ToolTip1.SetToolTip(ButtonORR, "【外枠を外側へ】" & vbCrLf & "外枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げるには枠線を" & _
                "ドラッグします。")
        ButtonORR.UseVisualStyleBackColor = True
        '
        'ButtonORL
        '
        TableLayoutPanel_R.SetColumnSpan(ButtonORL, 2)
        ButtonORL.Cursor = Cursors.Default
        ButtonORL.Dock = DockStyle.Fill
        ButtonORL.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonORL.Location = New Point(53, 144)
        ButtonORL.Margin = New Padding(0)
        ButtonORL.Name = "ButtonORL"
        TableLayoutPanel_R.SetRowSpan(ButtonORL, 2)
        ButtonORL.Size = New Size(53, 96)
        ButtonORL.TabIndex = 2
        ButtonORL.TabStop = False
        ButtonORL.Text = "◁"
        ToolTip1.SetToolTip(ButtonORL, "【外枠を内側へ】" & vbCrLf & "外枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線をドラ" & _
                "ッグします。")
        ButtonORL.UseVisualStyleBackColor = True
        '
        'ButtonIRL
        '
        TableLayoutPanel_R.SetColumnSpan(ButtonIRL, 2)
        ButtonIRL.Cursor = Cursors.Default
        ButtonIRL.Dock = DockStyle.Fill
        ButtonIRL.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonIRL.Location = New Point(0, 144)
        ButtonIRL.Margin = New Padding(0)
        ButtonIRL.Name = "ButtonIRL"
        ButtonIRL.Size = New Size(53, 48)
        ButtonIRL.TabIndex = 3
        ButtonIRL.TabStop = False
        ButtonIRL.Text = "◀"
        ToolTip1.SetToolTip(ButtonIRL, "【内枠を内側へ】" & vbCrLf & "内枠を１ピクセルずつ縮めます。" & vbCrLf & "大まかに縮めるには枠線を" & _
                "ドラッグします。")
        ButtonIRL.UseVisualStyleBackColor = True
        '
        'ButtonIRR
        '
        TableLayoutPanel_R.SetColumnSpan(ButtonIRR, 2)
        ButtonIRR.Cursor = Cursors.Default
        ButtonIRR.Dock = DockStyle.Fill
        ButtonIRR.Font = New Font("Quivira", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ButtonIRR.Location = New Point(0, 96)
        ButtonIRR.Margin = New Padding(0)
        ButtonIRR.Name = "ButtonIRR"
        ButtonIRR.Size = New Size(53, 48)
        ButtonIRR.TabIndex = 4
        ButtonIRR.TabStop = False
        ButtonIRR.Text = "▶"
        ToolTip1.SetToolTip(ButtonIRR, "【内枠を外側へ】" & vbCrLf & "内枠を１ピクセルずつ拡げます。" & vbCrLf & "大まかに拡げるには枠線を" & _
                "ドラッグします。")
        ButtonIRR.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        TableLayoutPanel6.ColumnCount = 1
        TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel6.Controls.Add(RadioButton_R1, 0, 0)
        TableLayoutPanel6.Dock = DockStyle.Fill
        TableLayoutPanel6.Location = New Point(86, 0)
        TableLayoutPanel6.Margin = New Padding(0)
        TableLayoutPanel6.Name = "TableLayoutPanel6"
        TableLayoutPanel6.RowCount = 1
        TableLayoutPanel6.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        TableLayoutPanel6.Size = New Size(20, 48)
        TableLayoutPanel6.TabIndex = 0
        '
        'RadioButton_R1
        '
        RadioButton_R1.AutoSize = True
        RadioButton_R1.CheckAlign = ContentAlignment.MiddleRight
        RadioButton_R1.Cursor = Cursors.Default
        RadioButton_R1.Dock = DockStyle.Fill
        RadioButton_R1.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        RadioButton_R1.Location = New Point(0, 0)
        RadioButton_R1.Margin = New Padding(0)
        RadioButton_R1.Name = "RadioButton_R1"
        RadioButton_R1.Padding = New Padding(0, 0, 2, 0)
        RadioButton_R1.Size = New Size(20, 48)
        RadioButton_R1.TabIndex = 17
        RadioButton_R1.TabStop = False
        RadioButton_R1.TextAlign = ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(RadioButton_R1, "コントロール部は" & vbCrLf & "この右側に配置されます。")
        RadioButton_R1.UseVisualStyleBackColor = True
        '
        'SplitContainerSub2L
        '
        SplitContainerSub2L.Cursor = Cursors.SizeAll
        SplitContainerSub2L.Dock = DockStyle.Fill
        SplitContainerSub2L.IsSplitterFixed = True
        SplitContainerSub2L.Location = New Point(0, 0)
        SplitContainerSub2L.Margin = New Padding(0)
        SplitContainerSub2L.Name = "SplitContainerSub2L"
        '
        'SplitContainerSub2L.Panel1
        '
        SplitContainerSub2L.Panel1.Controls.Add(PanelSub2L)
        SplitContainerSub2L.Panel1.Cursor = Cursors.SizeAll
        SplitContainerSub2L.Panel1MinSize = 0
        '
        'SplitContainerSub2L.Panel2
        '
        SplitContainerSub2L.Panel2.Controls.Add(SplitContainerSub2R)
        SplitContainerSub2L.Panel2MinSize = 0
    End Sub

End Class
