Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainerSub2L.Size = New System.Drawing.Size(646, 64)
        Me.SplitContainerSub2L.SplitterDistance = 101
        Me.SplitContainerSub2L.TabIndex = 3
        '
        'PanelSub2L
        '
        Me.PanelSub2L.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.PanelSub2L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSub2L.Location = New System.Drawing.Point(0, 0)
        Me.PanelSub2L.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelSub2L.Name = "PanelSub2L"
        Me.PanelSub2L.Size = New System.Drawing.Size(101, 64)
        Me.PanelSub2L.TabIndex = 1
        '
        'SplitContainerSub2R
        '
        Me.SplitContainerSub2R.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.SplitContainerSub2R.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerSub2R.IsSplitterFixed = True
        Me.SplitContainerSub2R.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerSub2R.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainerSub2R.Name = "SplitContainerSub2R"
        '
        'SplitContainerSub2R.Panel1
        '
        Me.SplitContainerSub2R.Panel1.Controls.Add(Me.TableLayoutPanel_B)
        Me.SplitContainerSub2R.Panel1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.SplitContainerSub2R.Panel1MinSize = 0
        '
        'SplitContainerSub2R.Panel2
        '
        Me.SplitContainerSub2R.Panel2.Controls.Add(Me.PanelSub2R)
        Me.SplitContainerSub2R.Panel2.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.SplitContainerSub2R.Panel2MinSize = 0
        Me.SplitContainerSub2R.Size = New System.Drawing.Size(541, 64)
        Me.SplitContainerSub2R.SplitterDistance = 431
        Me.SplitContainerSub2R.TabIndex = 5
        '
        'TableLayoutPanel_B
        '
        Me.TableLayoutPanel_B.ColumnCount = 6
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_B.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_B.Controls.Add(Me.ButtonOBU, 3, 2)
        Me.TableLayoutPanel_B.Controls.Add(Me.ButtonOBD, 1, 2)
        Me.TableLayoutPanel_B.Controls.Add(Me.ButtonIBU, 3, 0)
        Me.TableLayoutPanel_B.Controls.Add(Me.ButtonIBD, 2, 0)
        Me.TableLayoutPanel_B.Controls.Add(Me.TableLayoutPanel18, 0, 3)
        Me.TableLayoutPanel_B.Controls.Add(Me.TableLayoutPanel5, 5, 3)
        Me.TableLayoutPanel_B.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_B.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_B.Name = "TableLayoutPanel_B"
        Me.TableLayoutPanel_B.RowCount = 4
        Me.TableLayoutPanel_B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_B.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_B.Size = New System.Drawing.Size(431, 64)
        Me.TableLayoutPanel_B.TabIndex = 2
        '
        'ButtonOBU
        '
        Me.TableLayoutPanel_B.SetColumnSpan(Me.ButtonOBU, 2)
        Me.ButtonOBU.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOBU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOBU.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOBU.Location = New System.Drawing.Point(213, 32)
        Me.ButtonOBU.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOBU.Name = "ButtonOBU"
        Me.TableLayoutPanel_B.SetRowSpan(Me.ButtonOBU, 2)
        Me.ButtonOBU.Size = New System.Drawing.Size(142, 32)
        Me.ButtonOBU.TabIndex = 4
        Me.ButtonOBU.TabStop = False
        Me.ButtonOBU.Text = "△"
        Me.ToolTip1.SetToolTip(Me.ButtonOBU, "【外枠を内側へ】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠を１ピクセルずつ縮めます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに縮めるには枠線をドラッグします。")
        Me.ButtonOBU.UseVisualStyleBackColor = True
        '
        'ButtonOBD
        '
        Me.TableLayoutPanel_B.SetColumnSpan(Me.ButtonOBD, 2)
        Me.ButtonOBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOBD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOBD.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOBD.Location = New System.Drawing.Point(71, 32)
        Me.ButtonOBD.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOBD.Name = "ButtonOBD"
        Me.TableLayoutPanel_B.SetRowSpan(Me.ButtonOBD, 2)
        Me.ButtonOBD.Size = New System.Drawing.Size(142, 32)
        Me.ButtonOBD.TabIndex = 20
        Me.ButtonOBD.Text = "▽"
        Me.ToolTip1.SetToolTip(Me.ButtonOBD, "【外枠を外側へ】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠を１ピクセルずつ拡げます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに拡げるには枠線をドラッグします。")
        Me.ButtonOBD.UseVisualStyleBackColor = True
        '
        'ButtonIBU
        '
        Me.ButtonIBU.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonIBU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonIBU.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIBU.Location = New System.Drawing.Point(213, 0)
        Me.ButtonIBU.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonIBU.Name = "ButtonIBU"
        Me.TableLayoutPanel_B.SetRowSpan(Me.ButtonIBU, 2)
        Me.ButtonIBU.Size = New System.Drawing.Size(71, 32)
        Me.ButtonIBU.TabIndex = 3
        Me.ButtonIBU.TabStop = False
        Me.ButtonIBU.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.ButtonIBU, "【内枠を内側へ】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内枠を１ピクセルずつ縮めます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに縮めるには枠線をドラッグします。")
        Me.ButtonIBU.UseVisualStyleBackColor = True
        '
        'ButtonIBD
        '
        Me.ButtonIBD.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonIBD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonIBD.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIBD.Location = New System.Drawing.Point(142, 0)
        Me.ButtonIBD.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonIBD.Name = "ButtonIBD"
        Me.TableLayoutPanel_B.SetRowSpan(Me.ButtonIBD, 2)
        Me.ButtonIBD.Size = New System.Drawing.Size(71, 32)
        Me.ButtonIBD.TabIndex = 2
        Me.ButtonIBD.TabStop = False
        Me.ButtonIBD.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.ButtonIBD, "【内枠を外側へ】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内枠を１ピクセルずつ拡げます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに拡げるには枠線をドラッグします。")
        Me.ButtonIBD.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton_B1, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 44)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(71, 20)
        Me.TableLayoutPanel18.TabIndex = 0
        '
        'RadioButton_B1
        '
        Me.RadioButton_B1.AutoSize = True
        Me.RadioButton_B1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton_B1.Checked = True
        Me.RadioButton_B1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_B1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_B1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_B1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_B1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_B1.Name = "RadioButton_B1"
        Me.RadioButton_B1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RadioButton_B1.Size = New System.Drawing.Size(71, 20)
        Me.RadioButton_B1.TabIndex = 19
        Me.RadioButton_B1.TabStop = True
        Me.RadioButton_B1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_B1, "コントロール部は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この下段に配置されます。")
        Me.RadioButton_B1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton_B2, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(355, 44)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(76, 20)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'RadioButton_B2
        '
        Me.RadioButton_B2.AutoSize = True
        Me.RadioButton_B2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton_B2.Checked = True
        Me.RadioButton_B2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_B2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_B2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_B2.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_B2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_B2.Name = "RadioButton_B2"
        Me.RadioButton_B2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RadioButton_B2.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton_B2.TabIndex = 10
        Me.RadioButton_B2.TabStop = True
        Me.RadioButton_B2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_B2, "コントロール部は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この下段に配置されます。")
        Me.RadioButton_B2.UseVisualStyleBackColor = True
        '
        'PanelSub2R
        '
        Me.PanelSub2R.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.PanelSub2R.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSub2R.Location = New System.Drawing.Point(0, 0)
        Me.PanelSub2R.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelSub2R.Name = "PanelSub2R"
        Me.PanelSub2R.Size = New System.Drawing.Size(106, 64)
        Me.PanelSub2R.TabIndex = 1
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'ButtonMBR2
        '
        Me.ButtonMBR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBR2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBR2.Location = New System.Drawing.Point(46, 46)
        Me.ButtonMBR2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBR2.Name = "ButtonMBR2"
        Me.ButtonMBR2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBR2.TabIndex = 5
        Me.ButtonMBR2.TabStop = False
        Me.ButtonMBR2.Text = "↘"
        Me.ToolTip1.SetToolTip(Me.ButtonMBR2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBR2.UseVisualStyleBackColor = True
        '
        'ButtonMRT2
        '
        Me.ButtonMRT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMRT2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMRT2.Location = New System.Drawing.Point(46, 23)
        Me.ButtonMRT2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMRT2.Name = "ButtonMRT2"
        Me.ButtonMRT2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMRT2.TabIndex = 4
        Me.ButtonMRT2.TabStop = False
        Me.ButtonMRT2.Text = "→"
        Me.ToolTip1.SetToolTip(Me.ButtonMRT2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMRT2.UseVisualStyleBackColor = True
        '
        'ButtonMTR2
        '
        Me.ButtonMTR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTR2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTR2.Location = New System.Drawing.Point(46, 0)
        Me.ButtonMTR2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTR2.Name = "ButtonMTR2"
        Me.ButtonMTR2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTR2.TabIndex = 3
        Me.ButtonMTR2.TabStop = False
        Me.ButtonMTR2.Text = "↗"
        Me.ToolTip1.SetToolTip(Me.ButtonMTR2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTR2.UseVisualStyleBackColor = True
        '
        'ButtonMTL2
        '
        Me.ButtonMTL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTL2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTL2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonMTL2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTL2.Name = "ButtonMTL2"
        Me.ButtonMTL2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTL2.TabIndex = 1
        Me.ButtonMTL2.Text = "↖"
        Me.ToolTip1.SetToolTip(Me.ButtonMTL2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTL2.UseVisualStyleBackColor = True
        '
        'ButtonMLF2
        '
        Me.ButtonMLF2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMLF2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMLF2.Location = New System.Drawing.Point(0, 23)
        Me.ButtonMLF2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMLF2.Name = "ButtonMLF2"
        Me.ButtonMLF2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMLF2.TabIndex = 8
        Me.ButtonMLF2.TabStop = False
        Me.ButtonMLF2.Text = "←"
        Me.ToolTip1.SetToolTip(Me.ButtonMLF2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMLF2.UseVisualStyleBackColor = True
        '
        'ButtonMBL2
        '
        Me.ButtonMBL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBL2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBL2.Location = New System.Drawing.Point(0, 46)
        Me.ButtonMBL2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBL2.Name = "ButtonMBL2"
        Me.ButtonMBL2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBL2.TabIndex = 7
        Me.ButtonMBL2.TabStop = False
        Me.ButtonMBL2.Text = "↙"
        Me.ToolTip1.SetToolTip(Me.ButtonMBL2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBL2.UseVisualStyleBackColor = True
        '
        'ButtonMTP2
        '
        Me.ButtonMTP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTP2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTP2.Location = New System.Drawing.Point(23, 0)
        Me.ButtonMTP2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTP2.Name = "ButtonMTP2"
        Me.ButtonMTP2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTP2.TabIndex = 2
        Me.ButtonMTP2.TabStop = False
        Me.ButtonMTP2.Text = "↑"
        Me.ToolTip1.SetToolTip(Me.ButtonMTP2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTP2.UseVisualStyleBackColor = True
        '
        'ButtonMBT2
        '
        Me.ButtonMBT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBT2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBT2.Location = New System.Drawing.Point(23, 46)
        Me.ButtonMBT2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBT2.Name = "ButtonMBT2"
        Me.ButtonMBT2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBT2.TabIndex = 6
        Me.ButtonMBT2.TabStop = False
        Me.ButtonMBT2.Text = "↓"
        Me.ToolTip1.SetToolTip(Me.ButtonMBT2, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBT2.UseVisualStyleBackColor = True
        '
        'ButtonTargetScope2
        '
        Me.TableLayoutPanel_TL.SetColumnSpan(Me.ButtonTargetScope2, 2)
        Me.ButtonTargetScope2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTargetScope2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTargetScope2.Location = New System.Drawing.Point(77, 6)
        Me.ButtonTargetScope2.Margin = New System.Windows.Forms.Padding(1, 4, 4, 0)
        Me.ButtonTargetScope2.Name = "ButtonTargetScope2"
        Me.ButtonTargetScope2.Size = New System.Drawing.Size(69, 34)
        Me.ButtonTargetScope2.TabIndex = 2
        Me.ButtonTargetScope2.Text = "照準を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.ToolTip1.SetToolTip(Me.ButtonTargetScope2, "位置決め用に、十字線による格子状のグリッドを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "枠のボタン位置に頼るよりも正確に、中央の位置合わせができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もう一度押せば消去できます。撮影時には消去しておくと良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体の移動" & _
                "にも追従します。サイズ変更時はチラつきますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一旦消去して、サイズ変更後に再度表示すると良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示がズレた場合も一旦消去後の再表示で正確性が回復します。")
        Me.ButtonTargetScope2.UseVisualStyleBackColor = True
        '
        'RB_tif2
        '
        Me.RB_tif2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_tif2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_tif2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_tif2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_tif2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_tif2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_tif2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_tif2.Location = New System.Drawing.Point(212, 0)
        Me.RB_tif2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_tif2.Name = "RB_tif2"
        Me.RB_tif2.Size = New System.Drawing.Size(54, 22)
        Me.RB_tif2.TabIndex = 4
        Me.RB_tif2.Text = "TIFF"
        Me.RB_tif2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_tif2, "画像ファイルの保存形式を、TIFF形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIFFは可逆圧縮の画像形式" & _
                "です。ファイルサイズはこの中で２番目に大きくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高機能な形式ですが、対応ソフトがやや少ない傾向があります。")
        Me.RB_tif2.UseVisualStyleBackColor = False
        '
        'RB_png2
        '
        Me.RB_png2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_png2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_png2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_png2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_png2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_png2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_png2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_png2.Location = New System.Drawing.Point(159, 0)
        Me.RB_png2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_png2.Name = "RB_png2"
        Me.RB_png2.Size = New System.Drawing.Size(53, 22)
        Me.RB_png2.TabIndex = 3
        Me.RB_png2.Text = "PNG"
        Me.RB_png2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_png2, "画像ファイルの保存形式を、PNG形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PNGは可逆圧縮の画像形式" & _
                "です。ファイルサイズはこの中での３番目になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "劣化しませんが、JPEGほどには圧縮されません。")
        Me.RB_png2.UseVisualStyleBackColor = False
        '
        'RB_jpg2
        '
        Me.RB_jpg2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_jpg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_jpg2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_jpg2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_jpg2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_jpg2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_jpg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_jpg2.Location = New System.Drawing.Point(106, 0)
        Me.RB_jpg2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_jpg2.Name = "RB_jpg2"
        Me.RB_jpg2.Size = New System.Drawing.Size(53, 22)
        Me.RB_jpg2.TabIndex = 2
        Me.RB_jpg2.Text = "JPEG"
        Me.RB_jpg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_jpg2, resources.GetString("RB_jpg2.ToolTip"))
        Me.RB_jpg2.UseVisualStyleBackColor = False
        '
        'RB_gif2
        '
        Me.RB_gif2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_gif2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_gif2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_gif2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_gif2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_gif2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_gif2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_gif2.Location = New System.Drawing.Point(53, 0)
        Me.RB_gif2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_gif2.Name = "RB_gif2"
        Me.RB_gif2.Size = New System.Drawing.Size(53, 22)
        Me.RB_gif2.TabIndex = 1
        Me.RB_gif2.Text = "GIF"
        Me.RB_gif2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_gif2, resources.GetString("RB_gif2.ToolTip"))
        Me.RB_gif2.UseVisualStyleBackColor = False
        '
        'RB_bmp2
        '
        Me.RB_bmp2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_bmp2.Checked = True
        Me.RB_bmp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_bmp2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_bmp2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_bmp2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_bmp2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_bmp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_bmp2.Location = New System.Drawing.Point(0, 0)
        Me.RB_bmp2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_bmp2.Name = "RB_bmp2"
        Me.RB_bmp2.Size = New System.Drawing.Size(53, 22)
        Me.RB_bmp2.TabIndex = 0
        Me.RB_bmp2.TabStop = True
        Me.RB_bmp2.Text = "BMP"
        Me.RB_bmp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_bmp2, resources.GetString("RB_bmp2.ToolTip"))
        Me.RB_bmp2.UseVisualStyleBackColor = False
        '
        'ButtonOpenFolder2
        '
        Me.ButtonOpenFolder2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOpenFolder2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenFolder2.Location = New System.Drawing.Point(3, 48)
        Me.ButtonOpenFolder2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.ButtonOpenFolder2.Name = "ButtonOpenFolder2"
        Me.ButtonOpenFolder2.Size = New System.Drawing.Size(33, 23)
        Me.ButtonOpenFolder2.TabIndex = 10
        Me.ButtonOpenFolder2.TabStop = False
        Me.ButtonOpenFolder2.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.ButtonOpenFolder2, "開く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　保存先のフォルダを、エクスプローラ形式で開きます。")
        Me.ButtonOpenFolder2.UseVisualStyleBackColor = True
        '
        'ButtonSaveFolder2
        '
        Me.TableLayoutPanel_TR2.SetColumnSpan(Me.ButtonSaveFolder2, 2)
        Me.ButtonSaveFolder2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSaveFolder2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSaveFolder2.Location = New System.Drawing.Point(3, 24)
        Me.ButtonSaveFolder2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonSaveFolder2.Name = "ButtonSaveFolder2"
        Me.ButtonSaveFolder2.Size = New System.Drawing.Size(70, 23)
        Me.ButtonSaveFolder2.TabIndex = 9
        Me.ButtonSaveFolder2.TabStop = False
        Me.ButtonSaveFolder2.Text = "保存先"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveFolder2, "保存先" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像ファイルを保存する場所（フォルダ）を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ファイルはそのフォルダ内に「先頭名（＆連番）.bmp」のように保存されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番は使わずにファイル名（先頭名）を個別に変えることもできま" & _
                "すが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は、自動連番化しておくと便利です。")
        Me.ButtonSaveFolder2.UseVisualStyleBackColor = True
        '
        'NumericUpDownKeta2
        '
        Me.NumericUpDownKeta2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKeta2.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownKeta2.Location = New System.Drawing.Point(382, 57)
        Me.NumericUpDownKeta2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownKeta2.Name = "NumericUpDownKeta2"
        Me.NumericUpDownKeta2.Size = New System.Drawing.Size(36, 19)
        Me.NumericUpDownKeta2.TabIndex = 6
        Me.NumericUpDownKeta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownKeta2, "ファイル名に付ける連番の桁数を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影・保存する場合は 自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１桁など少ない桁数では簡単に重複する可能性があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、個別にファイル名を設定するなどで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番が不" & _
                "要な場合は、桁数をゼロに設定してください。")
        Me.NumericUpDownKeta2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'TextBoxFileName2
        '
        Me.TextBoxFileName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFileName2.Location = New System.Drawing.Point(221, 57)
        Me.TextBoxFileName2.Name = "TextBoxFileName2"
        Me.TextBoxFileName2.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxFileName2.TabIndex = 4
        Me.TextBoxFileName2.Text = "FileName"
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName2, "保存する際の、ファイル名（の先頭部分）を入力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄に連番がある場合には、この欄の文字列に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄の連番とを合わせてファイル名とします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は上段で選択済みの画像ファイル種別となり" & _
                "ます。")
        '
        'TextBoxNumbering2
        '
        Me.TextBoxNumbering2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumbering2.Location = New System.Drawing.Point(310, 57)
        Me.TextBoxNumbering2.Name = "TextBoxNumbering2"
        Me.TextBoxNumbering2.Size = New System.Drawing.Size(45, 19)
        Me.TextBoxNumbering2.TabIndex = 5
        Me.TextBoxNumbering2.Text = "000"
        Me.ToolTip1.SetToolTip(Me.TextBoxNumbering2, "ファイル名に付ける連番の開始番号を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番の桁数は、次の欄で指定します。")
        '
        'ButtonMBR3
        '
        Me.ButtonMBR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBR3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBR3.Location = New System.Drawing.Point(46, 46)
        Me.ButtonMBR3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBR3.Name = "ButtonMBR3"
        Me.ButtonMBR3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBR3.TabIndex = 5
        Me.ButtonMBR3.TabStop = False
        Me.ButtonMBR3.Text = "↘"
        Me.ToolTip1.SetToolTip(Me.ButtonMBR3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBR3.UseVisualStyleBackColor = True
        '
        'ButtonMRT3
        '
        Me.ButtonMRT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMRT3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMRT3.Location = New System.Drawing.Point(46, 23)
        Me.ButtonMRT3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMRT3.Name = "ButtonMRT3"
        Me.ButtonMRT3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMRT3.TabIndex = 4
        Me.ButtonMRT3.TabStop = False
        Me.ButtonMRT3.Text = "→"
        Me.ToolTip1.SetToolTip(Me.ButtonMRT3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMRT3.UseVisualStyleBackColor = True
        '
        'ButtonMTR3
        '
        Me.ButtonMTR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTR3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTR3.Location = New System.Drawing.Point(46, 0)
        Me.ButtonMTR3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTR3.Name = "ButtonMTR3"
        Me.ButtonMTR3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTR3.TabIndex = 3
        Me.ButtonMTR3.TabStop = False
        Me.ButtonMTR3.Text = "↗"
        Me.ToolTip1.SetToolTip(Me.ButtonMTR3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTR3.UseVisualStyleBackColor = True
        '
        'ButtonMTL3
        '
        Me.ButtonMTL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTL3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTL3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonMTL3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTL3.Name = "ButtonMTL3"
        Me.ButtonMTL3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTL3.TabIndex = 1
        Me.ButtonMTL3.Text = "↖"
        Me.ToolTip1.SetToolTip(Me.ButtonMTL3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTL3.UseVisualStyleBackColor = True
        '
        'ButtonMLF3
        '
        Me.ButtonMLF3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMLF3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMLF3.Location = New System.Drawing.Point(0, 23)
        Me.ButtonMLF3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMLF3.Name = "ButtonMLF3"
        Me.ButtonMLF3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMLF3.TabIndex = 8
        Me.ButtonMLF3.TabStop = False
        Me.ButtonMLF3.Text = "←"
        Me.ToolTip1.SetToolTip(Me.ButtonMLF3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMLF3.UseVisualStyleBackColor = True
        '
        'ButtonMBL3
        '
        Me.ButtonMBL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBL3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBL3.Location = New System.Drawing.Point(0, 46)
        Me.ButtonMBL3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBL3.Name = "ButtonMBL3"
        Me.ButtonMBL3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBL3.TabIndex = 7
        Me.ButtonMBL3.TabStop = False
        Me.ButtonMBL3.Text = "↙"
        Me.ToolTip1.SetToolTip(Me.ButtonMBL3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBL3.UseVisualStyleBackColor = True
        '
        'ButtonMTP3
        '
        Me.ButtonMTP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTP3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTP3.Location = New System.Drawing.Point(23, 0)
        Me.ButtonMTP3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTP3.Name = "ButtonMTP3"
        Me.ButtonMTP3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTP3.TabIndex = 2
        Me.ButtonMTP3.TabStop = False
        Me.ButtonMTP3.Text = "↑"
        Me.ToolTip1.SetToolTip(Me.ButtonMTP3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTP3.UseVisualStyleBackColor = True
        '
        'ButtonMBT3
        '
        Me.ButtonMBT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBT3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBT3.Location = New System.Drawing.Point(23, 46)
        Me.ButtonMBT3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBT3.Name = "ButtonMBT3"
        Me.ButtonMBT3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBT3.TabIndex = 6
        Me.ButtonMBT3.TabStop = False
        Me.ButtonMBT3.Text = "↓"
        Me.ToolTip1.SetToolTip(Me.ButtonMBT3, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBT3.UseVisualStyleBackColor = True
        '
        'ButtonTargetScope3
        '
        Me.TableLayoutPanel_LT.SetColumnSpan(Me.ButtonTargetScope3, 2)
        Me.ButtonTargetScope3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTargetScope3.Location = New System.Drawing.Point(5, 76)
        Me.ButtonTargetScope3.Margin = New System.Windows.Forms.Padding(3, 0, 2, 1)
        Me.ButtonTargetScope3.Name = "ButtonTargetScope3"
        Me.ButtonTargetScope3.Size = New System.Drawing.Size(69, 34)
        Me.ButtonTargetScope3.TabIndex = 2
        Me.ButtonTargetScope3.Text = "照準を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.ToolTip1.SetToolTip(Me.ButtonTargetScope3, "位置決め用に、十字線による格子状のグリッドを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "枠のボタン位置に頼るよりも正確に、中央の位置合わせができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もう一度押せば消去できます。撮影時には消去しておくと良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体の移動" & _
                "にも追従します。サイズ変更時はチラつきますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一旦消去して、サイズ変更後に再度表示すると良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示がズレた場合も一旦消去後の再表示で正確性が回復します。")
        Me.ButtonTargetScope3.UseVisualStyleBackColor = True
        '
        'RB_tif3
        '
        Me.RB_tif3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_tif3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_tif3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_tif3.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_tif3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_tif3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_tif3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_tif3.Location = New System.Drawing.Point(0, 80)
        Me.RB_tif3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_tif3.Name = "RB_tif3"
        Me.RB_tif3.Size = New System.Drawing.Size(69, 20)
        Me.RB_tif3.TabIndex = 4
        Me.RB_tif3.Text = "TIFF"
        Me.RB_tif3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_tif3, "画像ファイルの保存形式を、TIFF形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIFFは可逆圧縮の画像形式" & _
                "です。ファイルサイズはこの中で２番目に大きくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高機能な形式ですが、対応ソフトがやや少ない傾向があります。")
        Me.RB_tif3.UseVisualStyleBackColor = False
        '
        'RB_png3
        '
        Me.RB_png3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_png3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_png3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_png3.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_png3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_png3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_png3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_png3.Location = New System.Drawing.Point(0, 60)
        Me.RB_png3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_png3.Name = "RB_png3"
        Me.RB_png3.Size = New System.Drawing.Size(69, 20)
        Me.RB_png3.TabIndex = 3
        Me.RB_png3.Text = "PNG"
        Me.RB_png3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_png3, "画像ファイルの保存形式を、PNG形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PNGは可逆圧縮の画像形式" & _
                "です。ファイルサイズはこの中での３番目になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "劣化しませんが、JPEGほどには圧縮されません。")
        Me.RB_png3.UseVisualStyleBackColor = False
        '
        'RB_jpg3
        '
        Me.RB_jpg3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_jpg3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_jpg3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_jpg3.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_jpg3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_jpg3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_jpg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_jpg3.Location = New System.Drawing.Point(0, 40)
        Me.RB_jpg3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_jpg3.Name = "RB_jpg3"
        Me.RB_jpg3.Size = New System.Drawing.Size(69, 20)
        Me.RB_jpg3.TabIndex = 2
        Me.RB_jpg3.Text = "JPEG"
        Me.RB_jpg3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_jpg3, resources.GetString("RB_jpg3.ToolTip"))
        Me.RB_jpg3.UseVisualStyleBackColor = False
        '
        'RB_gif3
        '
        Me.RB_gif3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_gif3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_gif3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_gif3.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_gif3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_gif3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_gif3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_gif3.Location = New System.Drawing.Point(0, 20)
        Me.RB_gif3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_gif3.Name = "RB_gif3"
        Me.RB_gif3.Size = New System.Drawing.Size(69, 20)
        Me.RB_gif3.TabIndex = 1
        Me.RB_gif3.Text = "GIF"
        Me.RB_gif3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_gif3, resources.GetString("RB_gif3.ToolTip"))
        Me.RB_gif3.UseVisualStyleBackColor = False
        '
        'RB_bmp3
        '
        Me.RB_bmp3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_bmp3.Checked = True
        Me.RB_bmp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_bmp3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_bmp3.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_bmp3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_bmp3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_bmp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_bmp3.Location = New System.Drawing.Point(0, 0)
        Me.RB_bmp3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_bmp3.Name = "RB_bmp3"
        Me.RB_bmp3.Size = New System.Drawing.Size(69, 20)
        Me.RB_bmp3.TabIndex = 0
        Me.RB_bmp3.TabStop = True
        Me.RB_bmp3.Text = "BMP"
        Me.RB_bmp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_bmp3, resources.GetString("RB_bmp3.ToolTip"))
        Me.RB_bmp3.UseVisualStyleBackColor = False
        '
        'ButtonOpenFolder3
        '
        Me.ButtonOpenFolder3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOpenFolder3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenFolder3.Location = New System.Drawing.Point(5, 48)
        Me.ButtonOpenFolder3.Margin = New System.Windows.Forms.Padding(5, 0, 0, 1)
        Me.ButtonOpenFolder3.Name = "ButtonOpenFolder3"
        Me.ButtonOpenFolder3.Size = New System.Drawing.Size(33, 23)
        Me.ButtonOpenFolder3.TabIndex = 10
        Me.ButtonOpenFolder3.TabStop = False
        Me.ButtonOpenFolder3.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.ButtonOpenFolder3, "開く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　保存先のフォルダを、エクスプローラ形式で開きます。")
        Me.ButtonOpenFolder3.UseVisualStyleBackColor = True
        '
        'ButtonSaveFolder3
        '
        Me.TableLayoutPanel_LB2.SetColumnSpan(Me.ButtonSaveFolder3, 2)
        Me.ButtonSaveFolder3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSaveFolder3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSaveFolder3.Location = New System.Drawing.Point(5, 24)
        Me.ButtonSaveFolder3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 1)
        Me.ButtonSaveFolder3.Name = "ButtonSaveFolder3"
        Me.ButtonSaveFolder3.Size = New System.Drawing.Size(70, 23)
        Me.ButtonSaveFolder3.TabIndex = 9
        Me.ButtonSaveFolder3.TabStop = False
        Me.ButtonSaveFolder3.Text = "保存先"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveFolder3, "保存先" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像ファイルを保存する場所（フォルダ）を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ファイルはそのフォルダ内に「先頭名（＆連番）.bmp」のように保存されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番は使わずにファイル名（先頭名）を個別に変えることもできま" & _
                "すが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は、自動連番化しておくと便利です。")
        Me.ButtonSaveFolder3.UseVisualStyleBackColor = True
        '
        'NumericUpDownKeta3
        '
        Me.NumericUpDownKeta3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKeta3.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownKeta3.Location = New System.Drawing.Point(5, 95)
        Me.NumericUpDownKeta3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownKeta3.Name = "NumericUpDownKeta3"
        Me.NumericUpDownKeta3.Size = New System.Drawing.Size(34, 19)
        Me.NumericUpDownKeta3.TabIndex = 6
        Me.NumericUpDownKeta3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownKeta3, "ファイル名に付ける連番の桁数を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影・保存する場合は 自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１桁など少ない桁数では簡単に重複する可能性があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、個別にファイル名を設定するなどで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番が不" & _
                "要な場合は、桁数をゼロに設定してください。")
        Me.NumericUpDownKeta3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'TextBoxFileName3
        '
        Me.TextBoxFileName3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFileName3.Location = New System.Drawing.Point(5, 51)
        Me.TextBoxFileName3.Name = "TextBoxFileName3"
        Me.TextBoxFileName3.Size = New System.Drawing.Size(71, 19)
        Me.TextBoxFileName3.TabIndex = 4
        Me.TextBoxFileName3.Text = "FileName"
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName3, "保存する際の、ファイル名（の先頭部分）を入力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄に連番がある場合には、この欄の文字列に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄の連番とを合わせてファイル名とします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は上段で選択済みの画像ファイル種別となり" & _
                "ます。")
        '
        'TextBoxNumbering3
        '
        Me.TextBoxNumbering3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumbering3.Location = New System.Drawing.Point(5, 73)
        Me.TextBoxNumbering3.Name = "TextBoxNumbering3"
        Me.TextBoxNumbering3.Size = New System.Drawing.Size(71, 19)
        Me.TextBoxNumbering3.TabIndex = 5
        Me.TextBoxNumbering3.Text = "000"
        Me.ToolTip1.SetToolTip(Me.TextBoxNumbering3, "ファイル名に付ける連番の開始番号を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番の桁数は、次の欄で指定します。")
        '
        'ButtonMBR4
        '
        Me.ButtonMBR4.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
