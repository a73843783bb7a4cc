Partial Class Form4
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.SplitContainerCL = New System.Windows.Forms.SplitContainer()
        Me.ListBoxCL = New System.Windows.Forms.ListBox()
        Me.DataGridViewCL = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCopyRGB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_R = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_G = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_B = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexSharp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyKnown = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyBitMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCellValue = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemAddCollection = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCopyRGB2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_R2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_G2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_B2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexSharp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexOnly2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemCopy2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyKnown2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyBitMap2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyBitMapCollection = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemInsert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemInsertCellRight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemInsertCellDown = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemInsertColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemInsertRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteCellLeft = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteCellUp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemClearCell = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemClearColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemClearRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製copypasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDupColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDupRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDuplicateColumns = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDuplicateRows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPasteCell = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPasteColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPasteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPasteAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainerCN = New System.Windows.Forms.SplitContainer()
        Me.ListBoxCN = New System.Windows.Forms.ListBox()
        Me.DataGridViewCN = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewCC = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonSaveFile = New System.Windows.Forms.Button()
        Me.CheckBoxCurrentCell = New System.Windows.Forms.CheckBox()
        Me.ButtonInitCollections = New System.Windows.Forms.Button()
        Me.ButtonCopyAllRows = New System.Windows.Forms.Button()
        Me.ButtonCopyAllColumns = New System.Windows.Forms.Button()
        Me.CheckBoxEditMode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWAKU = New System.Windows.Forms.CheckBox()
        Me.ButtonDeleteLastRow = New System.Windows.Forms.Button()
        Me.ButtonDeleteLastColumn = New System.Windows.Forms.Button()
        Me.ButtonCopyLastColumn = New System.Windows.Forms.Button()
        Me.ButtonCopyLastRow = New System.Windows.Forms.Button()
        Me.ButtonAddRow = New System.Windows.Forms.Button()
        Me.ButtonAddColumn = New System.Windows.Forms.Button()
        Me.ButtonReadFile = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBoxFeedBack = New System.Windows.Forms.CheckBox()
        CType(Me.SplitContainerCL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerCL.Panel1.SuspendLayout()
        Me.SplitContainerCL.Panel2.SuspendLayout()
        Me.SplitContainerCL.SuspendLayout()
        CType(Me.DataGridViewCL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainerCN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerCN.Panel1.SuspendLayout()
        Me.SplitContainerCN.Panel2.SuspendLayout()
        Me.SplitContainerCN.SuspendLayout()
        CType(Me.DataGridViewCN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerCL
        '
        Me.SplitContainerCL.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainerCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerCL.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerCL.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerCL.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainerCL.Name = "SplitContainerCL"
        '
        'SplitContainerCL.Panel1
        '
        Me.SplitContainerCL.Panel1.Controls.Add(Me.ListBoxCL)
        '
        'SplitContainerCL.Panel2
        '
        Me.SplitContainerCL.Panel2.AutoScroll = True
        Me.SplitContainerCL.Panel2.Controls.Add(Me.DataGridViewCL)
        Me.SplitContainerCL.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainerCL.SplitterDistance = 138
        Me.SplitContainerCL.TabIndex = 9
        '
        'ListBoxCL
        '
        Me.ListBoxCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxCL.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBoxCL.FormattingEnabled = True
        Me.ListBoxCL.HorizontalScrollbar = True
        Me.ListBoxCL.ItemHeight = 15
        Me.ListBoxCL.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxCL.Name = "ListBoxCL"
        Me.ListBoxCL.Size = New System.Drawing.Size(138, 373)
        Me.ListBoxCL.TabIndex = 1
        '
        'DataGridViewCL
        '
        Me.DataGridViewCL.AllowUserToAddRows = False
        Me.DataGridViewCL.AllowUserToDeleteRows = False
        Me.DataGridViewCL.AllowUserToResizeRows = False
        Me.DataGridViewCL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCL.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewCL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewCL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85})
        Me.DataGridViewCL.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCL.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCL.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCL.Name = "DataGridViewCL"
        Me.DataGridViewCL.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCL.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewCL.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCL.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewCL.RowTemplate.Height = 21
        Me.DataGridViewCL.Size = New System.Drawing.Size(484, 373)
        Me.DataGridViewCL.TabIndex = 7
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.FillWeight = 62.35949!
        Me.DataGridViewTextBoxColumn81.HeaderText = "ﾖﾐｶﾞﾅ"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.FillWeight = 85.5576!
        Me.DataGridViewTextBoxColumn82.HeaderText = "ヨミガナ"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.FillWeight = 76.14214!
        Me.DataGridViewTextBoxColumn83.HeaderText = "よみがな"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.FillWeight = 137.9704!
        Me.DataGridViewTextBoxColumn84.HeaderText = "よみガナ"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.FillWeight = 137.9704!
        Me.DataGridViewTextBoxColumn85.HeaderText = "単語熟語"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyRGB, Me.ToolStripMenuItemCopyHexSharp, Me.ToolStripSeparator2, Me.ToolStripMenuItemCopy, Me.ToolStripMenuItemCopyBitMap, Me.ToolStripMenuItemCellValue, Me.ToolStripSeparator4, Me.ToolStripMenuItemAddCollection})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(274, 148)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(270, 6)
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
        'ToolStripMenuItemCellValue
        '
        Me.ToolStripMenuItemCellValue.Name = "ToolStripMenuItemCellValue"
        Me.ToolStripMenuItemCellValue.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCellValue.Text = "コピー（セルの内容）"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemAddCollection
        '
        Me.ToolStripMenuItemAddCollection.Name = "ToolStripMenuItemAddCollection"
        Me.ToolStripMenuItemAddCollection.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemAddCollection.Text = "コレクションに追加"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyRGB2, Me.ToolStripMenuItemCopyHexSharp2, Me.ToolStripSeparator3, Me.ToolStripMenuItemCopy2, Me.ToolStripMenuItemCopyBitMap2, Me.ToolStripSeparator5, Me.ToolStripMenuItemInsert, Me.ToolStripMenuItemDelete, Me.ToolStripSeparator1, Me.ToolStripMenuItemClear, Me.複製copypasteToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItemPaste})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(274, 226)
        '
        'ToolStripMenuItemCopyRGB2
        '
        Me.ToolStripMenuItemCopyRGB2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopy_R2, Me.ToolStripMenuItemCopy_G2, Me.ToolStripMenuItemCopy_B2})
        Me.ToolStripMenuItemCopyRGB2.Name = "ToolStripMenuItemCopyRGB2"
        Me.ToolStripMenuItemCopyRGB2.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyRGB2.Text = "コピー（Ｒ,Ｇ,Ｂ）"
        '
        'ToolStripMenuItemCopy_R2
        '
        Me.ToolStripMenuItemCopy_R2.Name = "ToolStripMenuItemCopy_R2"
        Me.ToolStripMenuItemCopy_R2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_R2.Text = "コピー（Ｒ）"
        '
        'ToolStripMenuItemCopy_G2
        '
        Me.ToolStripMenuItemCopy_G2.Name = "ToolStripMenuItemCopy_G2"
        Me.ToolStripMenuItemCopy_G2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_G2.Text = "コピー（Ｇ）"
        '
        'ToolStripMenuItemCopy_B2
        '
        Me.ToolStripMenuItemCopy_B2.Name = "ToolStripMenuItemCopy_B2"
        Me.ToolStripMenuItemCopy_B2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItemCopy_B2.Text = "コピー（Ｂ）"
        '
        'ToolStripMenuItemCopyHexSharp2
        '
        Me.ToolStripMenuItemCopyHexSharp2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyHexOnly2})
        Me.ToolStripMenuItemCopyHexSharp2.Name = "ToolStripMenuItemCopyHexSharp2"
        Me.ToolStripMenuItemCopyHexSharp2.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItemCopyHexSharp2.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyHexSharp2.Text = "コピー（#16進６桁）"
        '
        'ToolStripMenuItemCopyHexOnly2
        '
        Me.ToolStripMenuItemCopyHexOnly2.Name = "ToolStripMenuItemCopyHexOnly2"
        Me.ToolStripMenuItemCopyHexOnly2.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemCopyHexOnly2.Text = "コピー（16進６桁のみ）"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemCopy2
        '
        Me.ToolStripMenuItemCopy2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyKnown2})
        Me.ToolStripMenuItemCopy2.Name = "ToolStripMenuItemCopy2"
        Me.ToolStripMenuItemCopy2.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopy2.Text = "コピー（ヒント表示内容）"
        '
        'ToolStripMenuItemCopyKnown2
        '
        Me.ToolStripMenuItemCopyKnown2.Name = "ToolStripMenuItemCopyKnown2"
        Me.ToolStripMenuItemCopyKnown2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemCopyKnown2.Text = "コピー（色名）"
        '
        'ToolStripMenuItemCopyBitMap2
        '
        Me.ToolStripMenuItemCopyBitMap2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyBitMapCollection})
        Me.ToolStripMenuItemCopyBitMap2.Name = "ToolStripMenuItemCopyBitMap2"
        Me.ToolStripMenuItemCopyBitMap2.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopyBitMap2.Text = "コピー（選択色画像 H20×W40px）"
        '
        'ToolStripMenuItemCopyBitMapCollection
        '
        Me.ToolStripMenuItemCopyBitMapCollection.Name = "ToolStripMenuItemCopyBitMapCollection"
        Me.ToolStripMenuItemCopyBitMapCollection.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItemCopyBitMapCollection.Text = "コピー（コレクション全体画像）"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemInsert
        '
        Me.ToolStripMenuItemInsert.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemInsertCellRight, Me.ToolStripMenuItemInsertCellDown, Me.ToolStripMenuItemInsertColumn, Me.ToolStripMenuItemInsertRow})
        Me.ToolStripMenuItemInsert.Name = "ToolStripMenuItemInsert"
        Me.ToolStripMenuItemInsert.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemInsert.Text = "挿入 (insert)"
        '
        'ToolStripMenuItemInsertCellRight
        '
        Me.ToolStripMenuItemInsertCellRight.Name = "ToolStripMenuItemInsertCellRight"
        Me.ToolStripMenuItemInsertCellRight.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemInsertCellRight.Text = "セルを挿入（右へ移動）"
        '
        'ToolStripMenuItemInsertCellDown
        '
        Me.ToolStripMenuItemInsertCellDown.Name = "ToolStripMenuItemInsertCellDown"
        Me.ToolStripMenuItemInsertCellDown.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemInsertCellDown.Text = "セルを挿入（下へ移動）"
        '
        'ToolStripMenuItemInsertColumn
        '
        Me.ToolStripMenuItemInsertColumn.Name = "ToolStripMenuItemInsertColumn"
        Me.ToolStripMenuItemInsertColumn.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemInsertColumn.Text = "縦１列（┃）を挿入 （右へ移動）"
        '
        'ToolStripMenuItemInsertRow
        '
        Me.ToolStripMenuItemInsertRow.Name = "ToolStripMenuItemInsertRow"
        Me.ToolStripMenuItemInsertRow.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemInsertRow.Text = "横１行（━）を挿入 （下へ移動）"
        '
        'ToolStripMenuItemDelete
        '
        Me.ToolStripMenuItemDelete.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDeleteCellLeft, Me.ToolStripMenuItemDeleteCellUp, Me.ToolStripMenuItemDeleteColumn, Me.ToolStripMenuItemDeleteRow, Me.ToolStripMenuItemDeleteAll})
        Me.ToolStripMenuItemDelete.Name = "ToolStripMenuItemDelete"
        Me.ToolStripMenuItemDelete.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemDelete.Text = "削除 (delete)"
        '
        'ToolStripMenuItemDeleteCellLeft
        '
        Me.ToolStripMenuItemDeleteCellLeft.Name = "ToolStripMenuItemDeleteCellLeft"
        Me.ToolStripMenuItemDeleteCellLeft.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDeleteCellLeft.Text = "セルを削除（左へ移動）"
        '
        'ToolStripMenuItemDeleteCellUp
        '
        Me.ToolStripMenuItemDeleteCellUp.Name = "ToolStripMenuItemDeleteCellUp"
        Me.ToolStripMenuItemDeleteCellUp.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDeleteCellUp.Text = "セルを削除（上へ移動）"
        '
        'ToolStripMenuItemDeleteColumn
        '
        Me.ToolStripMenuItemDeleteColumn.Name = "ToolStripMenuItemDeleteColumn"
        Me.ToolStripMenuItemDeleteColumn.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDeleteColumn.Text = "縦１列（┃）を削除 （左へ移動）"
        '
        'ToolStripMenuItemDeleteRow
        '
        Me.ToolStripMenuItemDeleteRow.Name = "ToolStripMenuItemDeleteRow"
        Me.ToolStripMenuItemDeleteRow.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDeleteRow.Text = "横１行（━）を削除 （上へ移動）"
        '
        'ToolStripMenuItemDeleteAll
        '
        Me.ToolStripMenuItemDeleteAll.Name = "ToolStripMenuItemDeleteAll"
        Me.ToolStripMenuItemDeleteAll.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDeleteAll.Text = "すべてを削除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemClear
        '
        Me.ToolStripMenuItemClear.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemClearCell, Me.ToolStripMenuItemClearColumn, Me.ToolStripMenuItemClearRow, Me.ToolStripMenuItemClearAll})
        Me.ToolStripMenuItemClear.Name = "ToolStripMenuItemClear"
        Me.ToolStripMenuItemClear.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemClear.Text = "消去 (clear)"
        '
        'ToolStripMenuItemClearCell
        '
        Me.ToolStripMenuItemClearCell.Name = "ToolStripMenuItemClearCell"
        Me.ToolStripMenuItemClearCell.Size = New System.Drawing.Size(246, 22)
        Me.ToolStripMenuItemClearCell.Text = "セルの内容を消去"
        '
        'ToolStripMenuItemClearColumn
        '
        Me.ToolStripMenuItemClearColumn.Name = "ToolStripMenuItemClearColumn"
        Me.ToolStripMenuItemClearColumn.Size = New System.Drawing.Size(246, 22)
        Me.ToolStripMenuItemClearColumn.Text = "列の内容を消去（縦方向 [┃]）"
        '
        'ToolStripMenuItemClearRow
        '
        Me.ToolStripMenuItemClearRow.Name = "ToolStripMenuItemClearRow"
        Me.ToolStripMenuItemClearRow.Size = New System.Drawing.Size(246, 22)
        Me.ToolStripMenuItemClearRow.Text = "行の内容を消去（横方向 [━]）"
        '
        'ToolStripMenuItemClearAll
        '
        Me.ToolStripMenuItemClearAll.Name = "ToolStripMenuItemClearAll"
        Me.ToolStripMenuItemClearAll.Size = New System.Drawing.Size(246, 22)
        Me.ToolStripMenuItemClearAll.Text = "すべての内容を消去"
        '
        '複製copypasteToolStripMenuItem
        '
        Me.複製copypasteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDupColumn, Me.ToolStripMenuItemDupRow, Me.ToolStripMenuItemDuplicateColumns, Me.ToolStripMenuItemDuplicateRows})
        Me.複製copypasteToolStripMenuItem.Name = "複製copypasteToolStripMenuItem"
        Me.複製copypasteToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.複製copypasteToolStripMenuItem.Text = "複製 (duplicate)"
        '
        'ToolStripMenuItemDupColumn
        '
        Me.ToolStripMenuItemDupColumn.Name = "ToolStripMenuItemDupColumn"
        Me.ToolStripMenuItemDupColumn.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDupColumn.Text = "縦１列（┃）を複製 （右へ移動）"
        '
        'ToolStripMenuItemDupRow
        '
        Me.ToolStripMenuItemDupRow.Name = "ToolStripMenuItemDupRow"
        Me.ToolStripMenuItemDupRow.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDupRow.Text = "横１行（━）を複製 （下へ移動）"
        '
        'ToolStripMenuItemDuplicateColumns
        '
        Me.ToolStripMenuItemDuplicateColumns.Name = "ToolStripMenuItemDuplicateColumns"
        Me.ToolStripMenuItemDuplicateColumns.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDuplicateColumns.Text = "すべての列を複製"
        '
        'ToolStripMenuItemDuplicateRows
        '
        Me.ToolStripMenuItemDuplicateRows.Name = "ToolStripMenuItemDuplicateRows"
        Me.ToolStripMenuItemDuplicateRows.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItemDuplicateRows.Text = "すべての行を複製"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemPaste
        '
        Me.ToolStripMenuItemPaste.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemPasteCell, Me.ToolStripMenuItemPasteColumn, Me.ToolStripMenuItemPasteRow, Me.ToolStripMenuItemPasteAll})
        Me.ToolStripMenuItemPaste.Name = "ToolStripMenuItemPaste"
        Me.ToolStripMenuItemPaste.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemPaste.Text = "貼り付け（文字列判定）"
        '
        'ToolStripMenuItemPasteCell
        '
        Me.ToolStripMenuItemPasteCell.Name = "ToolStripMenuItemPasteCell"
        Me.ToolStripMenuItemPasteCell.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItemPasteCell.Text = "セルに貼り付け"
        '
        'ToolStripMenuItemPasteColumn
        '
        Me.ToolStripMenuItemPasteColumn.Name = "ToolStripMenuItemPasteColumn"
        Me.ToolStripMenuItemPasteColumn.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItemPasteColumn.Text = "列に貼り付け（縦方向 [┃]）"
        '
        'ToolStripMenuItemPasteRow
        '
        Me.ToolStripMenuItemPasteRow.Name = "ToolStripMenuItemPasteRow"
        Me.ToolStripMenuItemPasteRow.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItemPasteRow.Text = "行に貼り付け（横方向 [━]）"
        '
        'ToolStripMenuItemPasteAll
        '
        Me.ToolStripMenuItemPasteAll.Name = "ToolStripMenuItemPasteAll"
        Me.ToolStripMenuItemPasteAll.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItemPasteAll.Text = "全体に貼り付け（塗りつぶし）"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 22)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(634, 403)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainerCL)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(626, 373)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本色"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainerCN)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(626, 373)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "色名"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainerCN
        '
        Me.SplitContainerCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerCN.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerCN.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerCN.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainerCN.Name = "SplitContainerCN"
        '
        'SplitContainerCN.Panel1
        '
        Me.SplitContainerCN.Panel1.Controls.Add(Me.ListBoxCN)
        '
        'SplitContainerCN.Panel2
        '
        Me.SplitContainerCN.Panel2.Controls.Add(Me.DataGridViewCN)
        Me.SplitContainerCN.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainerCN.SplitterDistance = 138
        Me.SplitContainerCN.TabIndex = 9
        '
        'ListBoxCN
        '
        Me.ListBoxCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxCN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBoxCN.FormattingEnabled = True
        Me.ListBoxCN.HorizontalScrollbar = True
        Me.ListBoxCN.ItemHeight = 15
        Me.ListBoxCN.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxCN.Name = "ListBoxCN"
        Me.ListBoxCN.Size = New System.Drawing.Size(138, 373)
        Me.ListBoxCN.TabIndex = 2
        '
        'DataGridViewCN
        '
        Me.DataGridViewCN.AllowUserToAddRows = False
        Me.DataGridViewCN.AllowUserToDeleteRows = False
        Me.DataGridViewCN.AllowUserToResizeRows = False
        Me.DataGridViewCN.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCN.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewCN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewCN.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCN.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCN.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCN.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewCN.Name = "DataGridViewCN"
        Me.DataGridViewCN.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCN.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewCN.RowHeadersVisible = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCN.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewCN.RowTemplate.Height = 21
        Me.DataGridViewCN.Size = New System.Drawing.Size(484, 373)
        Me.DataGridViewCN.TabIndex = 8
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(626, 373)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "チャート"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainer1.SplitterDistance = 138
        Me.SplitContainer1.TabIndex = 10
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ListBox1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(138, 373)
        Me.TableLayoutPanel3.TabIndex = 4
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(138, 373)
        Me.ListBox1.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(484, 373)
        Me.DataGridView1.TabIndex = 9
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SplitContainer2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(626, 373)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "RGB"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer2.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainer2.SplitterDistance = 138
        Me.SplitContainer2.TabIndex = 10
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.ListBox2, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(138, 373)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'ListBox2
        '
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(0, 0)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(138, 373)
        Me.ListBox2.TabIndex = 4
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView2.RowHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(484, 373)
        Me.DataGridView2.TabIndex = 9
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(626, 373)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "RGB 横"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel5)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView3)
        Me.SplitContainer3.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainer3.SplitterDistance = 138
        Me.SplitContainer3.TabIndex = 11
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.ListBox3, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(138, 373)
        Me.TableLayoutPanel5.TabIndex = 16
        '
        'ListBox3
        '
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.HorizontalScrollbar = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(0, 0)
        Me.ListBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(138, 373)
        Me.ListBox3.TabIndex = 5
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView3.ColumnHeadersVisible = False
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView3.RowHeadersVisible = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.Size = New System.Drawing.Size(484, 373)
        Me.DataGridView3.TabIndex = 10
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.SplitContainer4)
        Me.TabPage11.Location = New System.Drawing.Point(4, 26)
        Me.TabPage11.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(626, 373)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "RGB 縦"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.TableLayoutPanel6)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.DataGridView4)
        Me.SplitContainer4.Size = New System.Drawing.Size(626, 373)
        Me.SplitContainer4.SplitterDistance = 138
        Me.SplitContainer4.TabIndex = 12
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ListBox4, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(138, 373)
        Me.TableLayoutPanel6.TabIndex = 6
        '
        'ListBox4
        '
        Me.ListBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.HorizontalScrollbar = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(0, 0)
        Me.ListBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(138, 373)
        Me.ListBox4.TabIndex = 5
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView4.ColumnHeadersVisible = False
        Me.DataGridView4.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView4.RowHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.Size = New System.Drawing.Size(484, 373)
        Me.DataGridView4.TabIndex = 10
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(626, 373)
        Me.TabPage6.TabIndex = 11
        Me.TabPage6.Text = "コレクション"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewCC, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(626, 373)
        Me.TableLayoutPanel1.TabIndex = 15
        '
        'DataGridViewCC
        '
        Me.DataGridViewCC.AllowDrop = True
        Me.DataGridViewCC.AllowUserToAddRows = False
        Me.DataGridViewCC.AllowUserToDeleteRows = False
        Me.DataGridViewCC.AllowUserToResizeRows = False
        Me.DataGridViewCC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewCC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewCC.ColumnHeadersVisible = False
        Me.DataGridViewCC.ContextMenuStrip = Me.ContextMenuStrip2
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCC.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCC.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewCC.Name = "DataGridViewCC"
        Me.DataGridViewCC.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCC.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewCC.RowHeadersVisible = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCC.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewCC.RowTemplate.Height = 21
        Me.DataGridViewCC.Size = New System.Drawing.Size(626, 329)
        Me.DataGridViewCC.TabIndex = 14
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87301!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87302!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87302!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87302!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87301!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.31746!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.317461!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonSaveFile, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxCurrentCell, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonInitCollections, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCopyAllRows, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCopyAllColumns, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxEditMode, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxWAKU, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDeleteLastRow, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDeleteLastColumn, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCopyLastColumn, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCopyLastRow, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonAddRow, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonAddColumn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonReadFile, 4, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 329)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel1.SetRowSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(626, 44)
        Me.TableLayoutPanel2.TabIndex = 15
        '
        'ButtonSaveFile
        '
        Me.ButtonSaveFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSaveFile.Location = New System.Drawing.Point(496, 1)
        Me.ButtonSaveFile.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSaveFile.Name = "ButtonSaveFile"
        Me.ButtonSaveFile.Size = New System.Drawing.Size(69, 20)
        Me.ButtonSaveFile.TabIndex = 14
        Me.ButtonSaveFile.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveFile, "【保存】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションの配色表を、テキストファイルとして保存でき" & _
        "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ファイルを分ければ、複数の配色を管理できます。")
        Me.ButtonSaveFile.UseVisualStyleBackColor = True
        '
        'CheckBoxCurrentCell
        '
        Me.CheckBoxCurrentCell.AutoSize = True
        Me.CheckBoxCurrentCell.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxCurrentCell.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxCurrentCell.Checked = True
        Me.CheckBoxCurrentCell.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCurrentCell.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCurrentCell.Location = New System.Drawing.Point(496, 22)
        Me.CheckBoxCurrentCell.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxCurrentCell.Name = "CheckBoxCurrentCell"
        Me.CheckBoxCurrentCell.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxCurrentCell.Size = New System.Drawing.Size(69, 21)
        Me.CheckBoxCurrentCell.TabIndex = 12
        Me.CheckBoxCurrentCell.Text = "現在地"
        Me.CheckBoxCurrentCell.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxCurrentCell, "【現在地】　（太枠の有無）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中のセル位置を、太枠で示すかどうかを変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "配色イメージ" & _
        "の比較検討時などにお使いください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（太枠の色は、セルの色に応じて変えており、常に見えるようにしています。）" & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（セルに色の指定が無い箇所では、指定済の箇所との違いを明らかにするため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このチェックの有無によらず、セルの基本色は白で、選択された現在地は青くなる" & _
        "ようにしています。）")
        Me.CheckBoxCurrentCell.UseVisualStyleBackColor = False
        '
        'ButtonInitCollections
        '
        Me.ButtonInitCollections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonInitCollections.Location = New System.Drawing.Point(397, 22)
        Me.ButtonInitCollections.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonInitCollections.Name = "ButtonInitCollections"
        Me.ButtonInitCollections.Size = New System.Drawing.Size(98, 21)
        Me.ButtonInitCollections.TabIndex = 11
        Me.ButtonInitCollections.Text = "メンテナンス"
        Me.ToolTip1.SetToolTip(Me.ButtonInitCollections, "【メンテナンス】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションのデータを「初期化」する、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[メモ帳] を使っ" & _
        "て、コレクションデータのテキストファイルを「編集」できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　コレクション　CollectedColors.txt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「初期化」では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションを今回起動時の初期値、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "インストール時点の初期値に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「編集」で間違ってしまった場合も「初期化」で元に戻せます。")
        Me.ButtonInitCollections.UseVisualStyleBackColor = True
        '
        'ButtonCopyAllRows
        '
        Me.ButtonCopyAllRows.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopyAllRows.Location = New System.Drawing.Point(199, 22)
        Me.ButtonCopyAllRows.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyAllRows.Name = "ButtonCopyAllRows"
        Me.ButtonCopyAllRows.Size = New System.Drawing.Size(98, 21)
        Me.ButtonCopyAllRows.TabIndex = 9
        Me.ButtonCopyAllRows.Text = "すべての行を複製"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyAllRows, _
    "【すべての行を複製】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "現在のコレクションと同じ内容の複数行を下側に追加します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "（複数回の操作では２倍ずつ増加しますのでご注意ください）")
        Me.ButtonCopyAllRows.UseVisualStyleBackColor = True
        '
        'ButtonCopyAllColumns
        '
        Me.ButtonCopyAllColumns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopyAllColumns.Location = New System.Drawing.Point(199, 1)
        Me.ButtonCopyAllColumns.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyAllColumns.Name = "ButtonCopyAllColumns"
        Me.ButtonCopyAllColumns.Size = New System.Drawing.Size(98, 20)
        Me.ButtonCopyAllColumns.TabIndex = 8
        Me.ButtonCopyAllColumns.Text = "すべての列を複製"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyAllColumns, _
    "【すべての列を複製】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "現在のコレクションと同じ内容の複数列を右側に追加します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "（複数回の操作では２倍ずつ増加しますのでご注意ください）")
        Me.ButtonCopyAllColumns.UseVisualStyleBackColor = True
        '
        'CheckBoxEditMode
        '
        Me.CheckBoxEditMode.AutoSize = True
        Me.CheckBoxEditMode.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxEditMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxEditMode.Checked = True
        Me.CheckBoxEditMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEditMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxEditMode.Location = New System.Drawing.Point(566, 1)
        Me.CheckBoxEditMode.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxEditMode.Name = "CheckBoxEditMode"
        Me.CheckBoxEditMode.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxEditMode.Size = New System.Drawing.Size(59, 20)
        Me.CheckBoxEditMode.TabIndex = 7
        Me.CheckBoxEditMode.Text = "編集"
        Me.CheckBoxEditMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxEditMode, resources.GetString("CheckBoxEditMode.ToolTip"))
        Me.CheckBoxEditMode.UseVisualStyleBackColor = False
        '
        'CheckBoxWAKU
        '
        Me.CheckBoxWAKU.AutoSize = True
        Me.CheckBoxWAKU.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxWAKU.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxWAKU.Checked = True
        Me.CheckBoxWAKU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWAKU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxWAKU.Location = New System.Drawing.Point(566, 22)
        Me.CheckBoxWAKU.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxWAKU.Name = "CheckBoxWAKU"
        Me.CheckBoxWAKU.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxWAKU.Size = New System.Drawing.Size(59, 21)
        Me.CheckBoxWAKU.TabIndex = 4
        Me.CheckBoxWAKU.Text = "枠線"
        Me.CheckBoxWAKU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxWAKU, "【枠線】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクション画面での枠線の有無を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "配色イメージ" & _
        "の比較検討時などにお使いください。")
        Me.CheckBoxWAKU.UseVisualStyleBackColor = False
        '
        'ButtonDeleteLastRow
        '
        Me.ButtonDeleteLastRow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDeleteLastRow.Location = New System.Drawing.Point(298, 22)
        Me.ButtonDeleteLastRow.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDeleteLastRow.Name = "ButtonDeleteLastRow"
        Me.ButtonDeleteLastRow.Size = New System.Drawing.Size(98, 21)
        Me.ButtonDeleteLastRow.TabIndex = 2
        Me.ButtonDeleteLastRow.Text = "最終行の削除"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteLastRow, "【最終行の削除】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションの最下行を１行削除します。")
        Me.ButtonDeleteLastRow.UseVisualStyleBackColor = True
        '
        'ButtonDeleteLastColumn
        '
        Me.ButtonDeleteLastColumn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDeleteLastColumn.Location = New System.Drawing.Point(298, 1)
        Me.ButtonDeleteLastColumn.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDeleteLastColumn.Name = "ButtonDeleteLastColumn"
        Me.ButtonDeleteLastColumn.Size = New System.Drawing.Size(98, 20)
        Me.ButtonDeleteLastColumn.TabIndex = 3
        Me.ButtonDeleteLastColumn.Text = "最終列の削除"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteLastColumn, "【最終列の削除】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションの右端の列を１列削除します。")
        Me.ButtonDeleteLastColumn.UseVisualStyleBackColor = True
        '
        'ButtonCopyLastColumn
        '
        Me.ButtonCopyLastColumn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopyLastColumn.Location = New System.Drawing.Point(100, 1)
        Me.ButtonCopyLastColumn.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyLastColumn.Name = "ButtonCopyLastColumn"
        Me.ButtonCopyLastColumn.Size = New System.Drawing.Size(98, 20)
        Me.ButtonCopyLastColumn.TabIndex = 5
        Me.ButtonCopyLastColumn.Text = "最終列を複製"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyLastColumn, "【最終列を複製】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在のコレクション右端の列と同じ内容を持つ列を１列追加します。")
        Me.ButtonCopyLastColumn.UseVisualStyleBackColor = True
        '
        'ButtonCopyLastRow
        '
        Me.ButtonCopyLastRow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopyLastRow.Location = New System.Drawing.Point(100, 22)
        Me.ButtonCopyLastRow.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyLastRow.Name = "ButtonCopyLastRow"
        Me.ButtonCopyLastRow.Size = New System.Drawing.Size(98, 21)
        Me.ButtonCopyLastRow.TabIndex = 6
        Me.ButtonCopyLastRow.Text = "最終行を複製"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyLastRow, "【最終行を複製】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在のコレクション最下行と同じ内容を持つ行を１行追加します。")
        Me.ButtonCopyLastRow.UseVisualStyleBackColor = True
        '
        'ButtonAddRow
        '
        Me.ButtonAddRow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAddRow.Location = New System.Drawing.Point(1, 22)
        Me.ButtonAddRow.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAddRow.Name = "ButtonAddRow"
        Me.ButtonAddRow.Size = New System.Drawing.Size(98, 21)
        Me.ButtonAddRow.TabIndex = 0
        Me.ButtonAddRow.Text = "行の追加"
        Me.ToolTip1.SetToolTip(Me.ButtonAddRow, "【行の追加】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションの一番下に空白の行を１行追加します。")
        Me.ButtonAddRow.UseVisualStyleBackColor = True
        '
        'ButtonAddColumn
        '
        Me.ButtonAddColumn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAddColumn.Location = New System.Drawing.Point(1, 1)
        Me.ButtonAddColumn.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAddColumn.Name = "ButtonAddColumn"
        Me.ButtonAddColumn.Size = New System.Drawing.Size(98, 20)
        Me.ButtonAddColumn.TabIndex = 1
        Me.ButtonAddColumn.Text = "列の追加"
        Me.ToolTip1.SetToolTip(Me.ButtonAddColumn, "【列の追加】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションの右端に空白の列を１列追加します。")
        Me.ButtonAddColumn.UseVisualStyleBackColor = True
        '
        'ButtonReadFile
        '
        Me.ButtonReadFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonReadFile.Location = New System.Drawing.Point(397, 1)
        Me.ButtonReadFile.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonReadFile.Name = "ButtonReadFile"
        Me.ButtonReadFile.Size = New System.Drawing.Size(98, 20)
        Me.ButtonReadFile.TabIndex = 13
        Me.ButtonReadFile.Text = "読み込み"
        Me.ToolTip1.SetToolTip(Me.ButtonReadFile, "【読み込み】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コ" & _
        "レクションの配色表を保存しておいたテキストファイルから" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "読み込んで表示し、編集できるようにします。" & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※自作ファイルの場合は「メモ帳」の「ファイル名を付けて保存」で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最下段にある「文字コード」" & _
        "欄を「Unicode」に指定しておいてください。")
        Me.ButtonReadFile.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Visible = False
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.Visible = False
        '
        'CheckBoxFeedBack
        '
        Me.CheckBoxFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxFeedBack.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxFeedBack.Location = New System.Drawing.Point(570, 0)
        Me.CheckBoxFeedBack.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFeedBack.Name = "CheckBoxFeedBack"
        Me.CheckBoxFeedBack.Padding = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.CheckBoxFeedBack.Size = New System.Drawing.Size(65, 24)
        Me.CheckBoxFeedBack.TabIndex = 153
        Me.CheckBoxFeedBack.Text = "反映"
        Me.CheckBoxFeedBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFeedBack, "【反映】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックを入れ" & _
        "ておくと、クリックしたセルの色が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メイン画面の選択色に反映されます。")
        Me.CheckBoxFeedBack.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(634, 403)
        Me.Controls.Add(Me.CheckBoxFeedBack)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "色一覧"
        Me.SplitContainerCL.Panel1.ResumeLayout(False)
        Me.SplitContainerCL.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerCL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerCL.ResumeLayout(False)
        CType(Me.DataGridViewCL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainerCN.Panel1.ResumeLayout(False)
        Me.SplitContainerCN.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerCN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerCN.ResumeLayout(False)
        CType(Me.DataGridViewCN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridViewCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
