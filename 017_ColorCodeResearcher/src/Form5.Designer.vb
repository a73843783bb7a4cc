<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewSC = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCopyRGB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_R = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_G = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_B = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexSharp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyKnown = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyBitMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemAddCollection = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxFeedBack = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxWB = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout
        CType(Me.DataGridViewSC,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip1.SuspendLayout
        Me.TableLayoutPanel2.SuspendLayout
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TrackBar1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewSC, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(470, 476)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'DataGridViewSC
        '
        Me.DataGridViewSC.AllowUserToAddRows = false
        Me.DataGridViewSC.AllowUserToDeleteRows = false
        Me.DataGridViewSC.AllowUserToResizeRows = false
        Me.DataGridViewSC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewSC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewSC.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewSC.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSC.Location = New System.Drawing.Point(0, 25)
        Me.DataGridViewSC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewSC.Name = "DataGridViewSC"
        Me.DataGridViewSC.ReadOnly = true
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewSC.RowTemplate.Height = 21
        Me.DataGridViewSC.Size = New System.Drawing.Size(470, 451)
        Me.DataGridViewSC.TabIndex = 14
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyRGB, Me.ToolStripMenuItemCopyHexSharp, Me.ToolStripSeparator1, Me.ToolStripMenuItemCopy, Me.ToolStripMenuItemCopyBitMap, Me.ToolStripSeparator3, Me.ToolStripMenuItemAddCollection})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(274, 126)
        '
        'ToolStripMenuItemCopyRGB
        '
        Me.ToolStripMenuItemCopyRGB.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopy_R, Me.ToolStripMenuItemCopy_G, Me.ToolStripMenuItemCopy_B})
        Me.ToolStripMenuItemCopyRGB.Name = "ToolStripMenuItemCopyRGB"
        Me.ToolStripMenuItemCopyRGB.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyRGB.Text = "コピー（Ｒ,Ｇ,Ｂ）"
        '
        'ToolStripMenuItemCopy_R
        '
        Me.ToolStripMenuItemCopy_R.Name = "ToolStripMenuItemCopy_R"
        Me.ToolStripMenuItemCopy_R.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_R.Text = "コピー（Ｒ）"
        '
        'ToolStripMenuItemCopy_G
        '
        Me.ToolStripMenuItemCopy_G.Name = "ToolStripMenuItemCopy_G"
        Me.ToolStripMenuItemCopy_G.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_G.Text = "コピー（Ｇ）"
        '
        'ToolStripMenuItemCopy_B
        '
        Me.ToolStripMenuItemCopy_B.Name = "ToolStripMenuItemCopy_B"
        Me.ToolStripMenuItemCopy_B.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_B.Text = "コピー（Ｂ）"
        '
        'ToolStripMenuItemCopyHexSharp
        '
        Me.ToolStripMenuItemCopyHexSharp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyHexOnly})
        Me.ToolStripMenuItemCopyHexSharp.Name = "ToolStripMenuItemCopyHexSharp"
        Me.ToolStripMenuItemCopyHexSharp.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyHexSharp.Text = "コピー（#16進６桁）"
        '
        'ToolStripMenuItemCopyHexOnly
        '
        Me.ToolStripMenuItemCopyHexOnly.Name = "ToolStripMenuItemCopyHexOnly"
        Me.ToolStripMenuItemCopyHexOnly.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemCopyHexOnly.Text = "コピー（16進６桁のみ）"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemCopy
        '
        Me.ToolStripMenuItemCopy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyKnown})
        Me.ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        Me.ToolStripMenuItemCopy.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopy.Text = "コピー（ヒント表示内容）"
        '
        'ToolStripMenuItemCopyKnown
        '
        Me.ToolStripMenuItemCopyKnown.Name = "ToolStripMenuItemCopyKnown"
        Me.ToolStripMenuItemCopyKnown.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemCopyKnown.Text = "コピー（色名）"
        '
        'ToolStripMenuItemCopyBitMap
        '
        Me.ToolStripMenuItemCopyBitMap.Name = "ToolStripMenuItemCopyBitMap"
        Me.ToolStripMenuItemCopyBitMap.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyBitMap.Text = "コピー（選択色画像 H20×W40px）"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemAddCollection
        '
        Me.ToolStripMenuItemAddCollection.Name = "ToolStripMenuItemAddCollection"
        Me.ToolStripMenuItemAddCollection.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemAddCollection.Text = "コレクションに追加"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13!))
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxFeedBack, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ComboBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxWB, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBar1, 4, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(470, 25)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'CheckBoxFeedBack
        '
        Me.CheckBoxFeedBack.AutoSize = true
        Me.CheckBoxFeedBack.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxFeedBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFeedBack.Location = New System.Drawing.Point(414, 1)
        Me.CheckBoxFeedBack.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFeedBack.Name = "CheckBoxFeedBack"
        Me.CheckBoxFeedBack.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxFeedBack.Size = New System.Drawing.Size(55, 23)
        Me.CheckBoxFeedBack.TabIndex = 152
        Me.CheckBoxFeedBack.Text = "反映"
        Me.CheckBoxFeedBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFeedBack, "【反映】"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(12288)&"チェックを入れておくと、クリックしたセルの色が"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(12288)&"メイン画面の選択色に反映されます。")
        Me.CheckBoxFeedBack.UseVisualStyleBackColor = false
        '
        'ComboBox2
        '
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.DropDownHeight = 225
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.DropDownWidth = 127
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.ComboBox2.FormattingEnabled = true
        Me.ComboBox2.IntegralHeight = false
        Me.ComboBox2.ItemHeight = 15
        Me.ComboBox2.Location = New System.Drawing.Point(1, 1)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(122, 23)
        Me.ComboBox2.TabIndex = 147
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(251, 1)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 23)
        Me.NumericUpDown1.TabIndex = 146
        Me.NumericUpDown1.TabStop = false
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CheckBoxWB
        '
        Me.CheckBoxWB.AutoSize = true
        Me.CheckBoxWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxWB.Location = New System.Drawing.Point(124, 1)
        Me.CheckBoxWB.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxWB.Name = "CheckBoxWB"
        Me.CheckBoxWB.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxWB.Size = New System.Drawing.Size(77, 23)
        Me.CheckBoxWB.TabIndex = 86
        Me.CheckBoxWB.Text = "中白（明）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWB, "【左上の色相環グラデーション時の中央部の明暗】"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(12288)&"チェックなし"&Global.Microsoft.VisualBasic.ChrW(12288)&"□"&Global.Microsoft.VisualBasic.ChrW(12288)&"明（中央白）"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(12288)&"チェックあり"&Global.Microsoft.VisualBasic.ChrW(12288)&"✓"&Global.Microsoft.VisualBasic.ChrW(12288)&"暗（中央黒）")
        Me.CheckBoxWB.UseVisualStyleBackColor = true
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(202, 1)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 23)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "分割数"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar1.Location = New System.Drawing.Point(308, 1)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 2
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(105, 23)
        Me.TrackBar1.TabIndex = 19
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 20
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 476)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "Form5"
        Me.Text = "色相環分割"
        Me.TableLayoutPanel1.ResumeLayout(false)
        CType(Me.DataGridViewSC,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.TableLayoutPanel2.PerformLayout
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TrackBar1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridViewSC As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBoxWB As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemCopyBitMap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyRGB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy_R As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy_G As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy_B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyHexSharp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemAddCollection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyHexOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyKnown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckBoxFeedBack As System.Windows.Forms.CheckBox
End Class
