Partial Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogStringEditor))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbAForeColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbSForeColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbABaseColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbSBaseColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbAFont = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbSFont = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemRtbCopyText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbCopyGraphics = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemRtbCut = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemRtbPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemTbxTextColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemTbxBaseColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemTbxFont = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemTbxCopyText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemTbxCopyGraphics = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItemTbxCut = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemTbxPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBoxRTB = New System.Windows.Forms.CheckBox
        Me.ButtonEx_BoundLeft = New RosettaCalc.ButtonEx
        Me.CheckBoxLR = New System.Windows.Forms.CheckBox
        Me.ButtonEx_BoundRight = New RosettaCalc.ButtonEx
        Me.ButtonEx_BoundCenter = New RosettaCalc.ButtonEx
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_Space = New RosettaCalc.ButtonEx
        Me.ButtonEx_AllClear = New RosettaCalc.ButtonEx
        Me.ButtonEx_Save = New RosettaCalc.ButtonEx
        Me.ButtonEx_Paste = New RosettaCalc.ButtonEx
        Me.ButtonEx_Copy = New RosettaCalc.ButtonEx
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_toRightEnd = New RosettaCalc.ButtonEx
        Me.ButtonEx_toLeftEnd = New RosettaCalc.ButtonEx
        Me.CheckBoxFIX = New System.Windows.Forms.CheckBox
        Me.ButtonEx_toLeft = New RosettaCalc.ButtonEx
        Me.ButtonEx_DeleteR = New RosettaCalc.ButtonEx
        Me.ButtonEx_DeleteL = New RosettaCalc.ButtonEx
        Me.ButtonEx_toRight = New RosettaCalc.ButtonEx
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_tbxAFontReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_tbxABColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_tbxAFColor = New RosettaCalc.ButtonEx
        Me.ButtonEx_CopyGraphicsTBX = New RosettaCalc.ButtonEx
        Me.ButtonEx_tbxAFColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_tbxABColor = New RosettaCalc.ButtonEx
        Me.ButtonEx_tbxAFont = New RosettaCalc.ButtonEx
        Me.ButtonEx_TbxRedo = New RosettaCalc.ButtonEx
        Me.ButtonEx_TbxUndo = New RosettaCalc.ButtonEx
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_RtbReDo = New RosettaCalc.ButtonEx
        Me.ButtonEx_RtbUnDo = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSFontReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSFont = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbAFontReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_CopyGraphicsRTB = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbAFont = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSBColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSFColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSBColor = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbSFColor = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbABColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbAFColorReset = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbABColor = New RosettaCalc.ButtonEx
        Me.ButtonEx_rtbAFColor = New RosettaCalc.ButtonEx
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.ButtonEx_IDSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_MMSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_NNBSP = New RosettaCalc.ButtonEx
        Me.Label22 = New System.Windows.Forms.Label
        Me.ButtonEx_NBSP = New RosettaCalc.ButtonEx
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonEx_ZWSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_HSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_THSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_PSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_FSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_6MSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_4MSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_3MSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_EMSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_ENSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_MQSP = New RosettaCalc.ButtonEx
        Me.ButtonEx_NQSP = New RosettaCalc.ButtonEx
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.ButtonEx_FF5E = New RosettaCalc.ButtonEx
        Me.ButtonEx_301C = New RosettaCalc.ButtonEx
        Me.ButtonEx_02DC = New RosettaCalc.ButtonEx
        Me.ButtonEx_007E = New RosettaCalc.ButtonEx
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.ButtonEx_30FC = New RosettaCalc.ButtonEx
        Me.ButtonEx_2043 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2E3B = New RosettaCalc.ButtonEx
        Me.ButtonEx_2E3A = New RosettaCalc.ButtonEx
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ButtonEx_2015 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2014 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2013 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2011 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2010 = New RosettaCalc.ButtonEx
        Me.Label26 = New System.Windows.Forms.Label
        Me.ButtonEx_002D = New RosettaCalc.ButtonEx
        Me.Label29 = New System.Windows.Forms.Label
        Me.ButtonEx_2012 = New RosettaCalc.ButtonEx
        Me.ButtonEx_00AD = New RosettaCalc.ButtonEx
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.ButtonEx_205E = New RosettaCalc.ButtonEx
        Me.ButtonEx_205D = New RosettaCalc.ButtonEx
        Me.ButtonEx_205C = New RosettaCalc.ButtonEx
        Me.ButtonEx_205B = New RosettaCalc.ButtonEx
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.ButtonEx_2056 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2058 = New RosettaCalc.ButtonEx
        Me.ButtonEx_205A = New RosettaCalc.ButtonEx
        Me.ButtonEx_2059 = New RosettaCalc.ButtonEx
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.ButtonEx_30FB = New RosettaCalc.ButtonEx
        Me.ButtonEx_2026 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2025 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2027 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2023 = New RosettaCalc.ButtonEx
        Me.Label55 = New System.Windows.Forms.Label
        Me.ButtonEx_002E = New RosettaCalc.ButtonEx
        Me.Label56 = New System.Windows.Forms.Label
        Me.ButtonEx_2024 = New RosettaCalc.ButtonEx
        Me.ButtonEx_2022 = New RosettaCalc.ButtonEx
        Me.Label57 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.ButtonEx_0333 = New RosettaCalc.ButtonEx
        Me.ButtonEx_033F = New RosettaCalc.ButtonEx
        Me.ButtonEx_309A = New RosettaCalc.ButtonEx
        Me.ButtonEx_3099 = New RosettaCalc.ButtonEx
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.ButtonEx_0332 = New RosettaCalc.ButtonEx
        Me.ButtonEx_0338 = New RosettaCalc.ButtonEx
        Me.ButtonEx_0305 = New RosettaCalc.ButtonEx
        Me.ButtonEx_20E5 = New RosettaCalc.ButtonEx
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.ButtonEx_035F = New RosettaCalc.ButtonEx
        Me.ButtonEx_035E = New RosettaCalc.ButtonEx
        Me.ButtonEx_0308 = New RosettaCalc.ButtonEx
        Me.ButtonEx_0331 = New RosettaCalc.ButtonEx
        Me.ButtonEx_0304 = New RosettaCalc.ButtonEx
        Me.Label71 = New System.Windows.Forms.Label
        Me.ButtonEx_0302 = New RosettaCalc.ButtonEx
        Me.Label72 = New System.Windows.Forms.Label
        Me.ButtonEx_0306 = New RosettaCalc.ButtonEx
        Me.ButtonEx_0307 = New RosettaCalc.ButtonEx
        Me.Label73 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_RLM = New RosettaCalc.ButtonEx
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_ALM = New RosettaCalc.ButtonEx
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_LRM = New RosettaCalc.ButtonEx
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_ZWNJ = New RosettaCalc.ButtonEx
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonEx_ZWJ = New RosettaCalc.ButtonEx
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.ButtonEx_FSI = New RosettaCalc.ButtonEx
        Me.Label80 = New System.Windows.Forms.Label
        Me.ButtonEx_PDI = New RosettaCalc.ButtonEx
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.ButtonEx_RLI = New RosettaCalc.ButtonEx
        Me.ButtonEx_LRI = New RosettaCalc.ButtonEx
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonEx_PDF = New RosettaCalc.ButtonEx
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonEx_RLO = New RosettaCalc.ButtonEx
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonEx_LRO = New RosettaCalc.ButtonEx
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonEx_LRE = New RosettaCalc.ButtonEx
        Me.ButtonEx_RLE = New RosettaCalc.ButtonEx
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.EnableAutoDragDrop = True
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 5)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(160, 85)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripSeparator3, Me.ToolStripMenuItemRtbCopyText, Me.ToolStripMenuItemRtbCopyGraphics, Me.ToolStripSeparator4, Me.ToolStripMenuItemRtbCut, Me.ToolStripMenuItemRtbPaste})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(161, 170)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemRtbAForeColor, Me.ToolStripMenuItemRtbSForeColor})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem11.Text = "文字色"
        '
        'ToolStripMenuItemRtbAForeColor
        '
        Me.ToolStripMenuItemRtbAForeColor.Name = "ToolStripMenuItemRtbAForeColor"
        Me.ToolStripMenuItemRtbAForeColor.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbAForeColor.Text = "全体"
        '
        'ToolStripMenuItemRtbSForeColor
        '
        Me.ToolStripMenuItemRtbSForeColor.Name = "ToolStripMenuItemRtbSForeColor"
        Me.ToolStripMenuItemRtbSForeColor.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbSForeColor.Text = "部分"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemRtbABaseColor, Me.ToolStripMenuItemRtbSBaseColor})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem9.Text = "下地色"
        '
        'ToolStripMenuItemRtbABaseColor
        '
        Me.ToolStripMenuItemRtbABaseColor.Name = "ToolStripMenuItemRtbABaseColor"
        Me.ToolStripMenuItemRtbABaseColor.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbABaseColor.Text = "全体"
        '
        'ToolStripMenuItemRtbSBaseColor
        '
        Me.ToolStripMenuItemRtbSBaseColor.Name = "ToolStripMenuItemRtbSBaseColor"
        Me.ToolStripMenuItemRtbSBaseColor.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbSBaseColor.Text = "部分"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemRtbAFont, Me.ToolStripMenuItemRtbSFont})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem10.Text = "フォント"
        '
        'ToolStripMenuItemRtbAFont
        '
        Me.ToolStripMenuItemRtbAFont.Name = "ToolStripMenuItemRtbAFont"
        Me.ToolStripMenuItemRtbAFont.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbAFont.Text = "全体"
        '
        'ToolStripMenuItemRtbSFont
        '
        Me.ToolStripMenuItemRtbSFont.Name = "ToolStripMenuItemRtbSFont"
        Me.ToolStripMenuItemRtbSFont.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItemRtbSFont.Text = "部分"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItemRtbCopyText
        '
        Me.ToolStripMenuItemRtbCopyText.Name = "ToolStripMenuItemRtbCopyText"
        Me.ToolStripMenuItemRtbCopyText.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemRtbCopyText.Text = "コピー（文字）"
        '
        'ToolStripMenuItemRtbCopyGraphics
        '
        Me.ToolStripMenuItemRtbCopyGraphics.Name = "ToolStripMenuItemRtbCopyGraphics"
        Me.ToolStripMenuItemRtbCopyGraphics.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemRtbCopyGraphics.Text = "コピー（画像）"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItemRtbCut
        '
        Me.ToolStripMenuItemRtbCut.Name = "ToolStripMenuItemRtbCut"
        Me.ToolStripMenuItemRtbCut.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemRtbCut.Text = "切り取り"
        '
        'ToolStripMenuItemRtbPaste
        '
        Me.ToolStripMenuItemRtbPaste.Name = "ToolStripMenuItemRtbPaste"
        Me.ToolStripMenuItemRtbPaste.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemRtbPaste.Text = "貼り付け"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemTbxTextColor, Me.ToolStripMenuItemTbxBaseColor, Me.ToolStripMenuItemTbxFont, Me.ToolStripSeparator1, Me.ToolStripMenuItemTbxCopyText, Me.ToolStripMenuItemTbxCopyGraphics, Me.ToolStripSeparator2, Me.ToolStripMenuItemTbxCut, Me.ToolStripMenuItemTbxPaste})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 170)
        '
        'ToolStripMenuItemTbxTextColor
        '
        Me.ToolStripMenuItemTbxTextColor.Name = "ToolStripMenuItemTbxTextColor"
        Me.ToolStripMenuItemTbxTextColor.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxTextColor.Text = "文字色"
        '
        'ToolStripMenuItemTbxBaseColor
        '
        Me.ToolStripMenuItemTbxBaseColor.Name = "ToolStripMenuItemTbxBaseColor"
        Me.ToolStripMenuItemTbxBaseColor.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxBaseColor.Text = "下地色"
        '
        'ToolStripMenuItemTbxFont
        '
        Me.ToolStripMenuItemTbxFont.Name = "ToolStripMenuItemTbxFont"
        Me.ToolStripMenuItemTbxFont.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxFont.Text = "フォント"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItemTbxCopyText
        '
        Me.ToolStripMenuItemTbxCopyText.Name = "ToolStripMenuItemTbxCopyText"
        Me.ToolStripMenuItemTbxCopyText.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxCopyText.Text = "コピー（文字）"
        '
        'ToolStripMenuItemTbxCopyGraphics
        '
        Me.ToolStripMenuItemTbxCopyGraphics.Name = "ToolStripMenuItemTbxCopyGraphics"
        Me.ToolStripMenuItemTbxCopyGraphics.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxCopyGraphics.Text = "コピー（画像）"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItemTbxCut
        '
        Me.ToolStripMenuItemTbxCut.Name = "ToolStripMenuItemTbxCut"
        Me.ToolStripMenuItemTbxCut.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxCut.Text = "切り取り"
        '
        'ToolStripMenuItemTbxPaste
        '
        Me.ToolStripMenuItemTbxPaste.Name = "ToolStripMenuItemTbxPaste"
        Me.ToolStripMenuItemTbxPaste.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItemTbxPaste.Text = "貼り付け"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(761, 340)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 33)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer1.Panel1.Padding = New System.Windows.Forms.Padding(10, 5, 5, 10)
        Me.SplitContainer1.Panel1Collapsed = True
        Me.SplitContainer1.Panel1MinSize = 0
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(10, 5, 5, 10)
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(755, 135)
        Me.SplitContainer1.SplitterDistance = 175
        Me.SplitContainer1.TabIndex = 37
        '
        'TextBox1
        '
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(10, 5)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(740, 120)
        Me.TextBox1.TabIndex = 36
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 5
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.CheckBoxRTB, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonEx_BoundLeft, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.CheckBoxLR, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonEx_BoundRight, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonEx_BoundCenter, 2, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(753, 30)
        Me.TableLayoutPanel8.TabIndex = 38
        '
        'CheckBoxRTB
        '
        Me.CheckBoxRTB.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxRTB.AutoSize = True
        Me.CheckBoxRTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxRTB.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.CheckBoxRTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxRTB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxRTB.Location = New System.Drawing.Point(3, 0)
        Me.CheckBoxRTB.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxRTB.Name = "CheckBoxRTB"
        Me.CheckBoxRTB.Size = New System.Drawing.Size(144, 30)
        Me.CheckBoxRTB.TabIndex = 35
        Me.CheckBoxRTB.Text = "メモ帳"
        Me.CheckBoxRTB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxRTB, resources.GetString("CheckBoxRTB.ToolTip"))
        Me.CheckBoxRTB.UseVisualStyleBackColor = True
        '
        'ButtonEx_BoundLeft
        '
        Me.ButtonEx_BoundLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_BoundLeft.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_BoundLeft.Location = New System.Drawing.Point(153, 0)
        Me.ButtonEx_BoundLeft.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_BoundLeft.Name = "ButtonEx_BoundLeft"
        Me.ButtonEx_BoundLeft.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ButtonEx_BoundLeft.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_BoundLeft.TabIndex = 20
        Me.ButtonEx_BoundLeft.Text = "　左詰め ←"
        Me.ButtonEx_BoundLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonEx_BoundLeft.UseVisualStyleBackColor = True
        '
        'CheckBoxLR
        '
        Me.CheckBoxLR.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxLR.AutoSize = True
        Me.CheckBoxLR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxLR.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.CheckBoxLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxLR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxLR.Location = New System.Drawing.Point(603, 0)
        Me.CheckBoxLR.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxLR.Name = "CheckBoxLR"
        Me.CheckBoxLR.Size = New System.Drawing.Size(147, 30)
        Me.CheckBoxLR.TabIndex = 34
        Me.CheckBoxLR.Text = "左 → 右"
        Me.CheckBoxLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxLR, "言語による、全体的な「文字の方向」（書字方向）を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　書字方向では少数派といえる「ヘブライ数字」や「ア" & _
                    "ブジャド数字」などの場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　【 左 ← 右 】に切り替えてからご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字列の途中" & _
                    "で「部分的に」方向性を変更して見栄えも良くしたい、などの場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「構成制御文字」や「双方向制御文字」を用います。それぞれの説明をご" & _
                    "参照ください。")
        Me.CheckBoxLR.UseVisualStyleBackColor = True
        '
        'ButtonEx_BoundRight
        '
        Me.ButtonEx_BoundRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_BoundRight.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_BoundRight.Location = New System.Drawing.Point(453, 0)
        Me.ButtonEx_BoundRight.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_BoundRight.Name = "ButtonEx_BoundRight"
        Me.ButtonEx_BoundRight.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ButtonEx_BoundRight.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_BoundRight.TabIndex = 21
        Me.ButtonEx_BoundRight.Text = "→ 右詰め　"
        Me.ButtonEx_BoundRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonEx_BoundRight.UseVisualStyleBackColor = True
        '
        'ButtonEx_BoundCenter
        '
        Me.ButtonEx_BoundCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_BoundCenter.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_BoundCenter.Location = New System.Drawing.Point(303, 0)
        Me.ButtonEx_BoundCenter.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_BoundCenter.Name = "ButtonEx_BoundCenter"
        Me.ButtonEx_BoundCenter.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_BoundCenter.TabIndex = 22
        Me.ButtonEx_BoundCenter.Text = "中央"
        Me.ButtonEx_BoundCenter.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 5
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonEx_Space, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonEx_AllClear, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonEx_Save, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonEx_Paste, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.ButtonEx_Copy, 3, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(4, 310)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(753, 30)
        Me.TableLayoutPanel9.TabIndex = 39
        '
        'ButtonEx_Space
        '
        Me.ButtonEx_Space.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_Space.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_Space.Location = New System.Drawing.Point(153, 0)
        Me.ButtonEx_Space.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_Space.Name = "ButtonEx_Space"
        Me.ButtonEx_Space.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_Space.TabIndex = 31
        Me.ButtonEx_Space.Text = "空白"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_Space, "U+0020 █ █ スペース" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Space　空白文字（半角スペース）を挿入します。")
        Me.ButtonEx_Space.UseVisualStyleBackColor = True
        '
        'ButtonEx_AllClear
        '
        Me.ButtonEx_AllClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_AllClear.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_AllClear.ForeColor = System.Drawing.Color.Red
        Me.ButtonEx_AllClear.Location = New System.Drawing.Point(3, 0)
        Me.ButtonEx_AllClear.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_AllClear.Name = "ButtonEx_AllClear"
        Me.ButtonEx_AllClear.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_AllClear.TabIndex = 28
        Me.ButtonEx_AllClear.Text = "全消去"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_AllClear, "すべて消去します。")
        Me.ButtonEx_AllClear.UseVisualStyleBackColor = True
        '
        'ButtonEx_Save
        '
        Me.ButtonEx_Save.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_Save.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_Save.Location = New System.Drawing.Point(603, 0)
        Me.ButtonEx_Save.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_Save.Name = "ButtonEx_Save"
        Me.ButtonEx_Save.Size = New System.Drawing.Size(147, 30)
        Me.ButtonEx_Save.TabIndex = 39
        Me.ButtonEx_Save.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_Save, resources.GetString("ButtonEx_Save.ToolTip"))
        Me.ButtonEx_Save.UseVisualStyleBackColor = True
        '
        'ButtonEx_Paste
        '
        Me.ButtonEx_Paste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_Paste.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_Paste.Location = New System.Drawing.Point(303, 0)
        Me.ButtonEx_Paste.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_Paste.Name = "ButtonEx_Paste"
        Me.ButtonEx_Paste.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_Paste.TabIndex = 25
        Me.ButtonEx_Paste.Text = "取り込み"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_Paste, "壇宅画面で表示中の内容を取り込みます。")
        Me.ButtonEx_Paste.UseVisualStyleBackColor = True
        '
        'ButtonEx_Copy
        '
        Me.ButtonEx_Copy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_Copy.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonEx_Copy.Location = New System.Drawing.Point(453, 0)
        Me.ButtonEx_Copy.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_Copy.Name = "ButtonEx_Copy"
        Me.ButtonEx_Copy.Size = New System.Drawing.Size(144, 30)
        Me.ButtonEx_Copy.TabIndex = 29
        Me.ButtonEx_Copy.Text = "文字コピー"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_Copy, "文字をクリップボードにコピーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（画像でのコピーは標準コントロールにあります。）")
        Me.ButtonEx_Copy.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 171)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 139)
        Me.Panel1.TabIndex = 40
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(686, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "説明"
        Me.ToolTip1.SetToolTip(Me.Button1, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(105, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(761, 139)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(753, 113)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　標準コントロール　"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_toRightEnd, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_toLeftEnd, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxFIX, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_toLeft, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_DeleteR, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_DeleteL, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonEx_toRight, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SplitContainer2, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(753, 113)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'ButtonEx_toRightEnd
        '
        Me.ButtonEx_toRightEnd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_toRightEnd.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_toRightEnd.Location = New System.Drawing.Point(528, 0)
        Me.ButtonEx_toRightEnd.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_toRightEnd.Name = "ButtonEx_toRightEnd"
        Me.ButtonEx_toRightEnd.Size = New System.Drawing.Size(69, 56)
        Me.ButtonEx_toRightEnd.TabIndex = 43
        Me.ButtonEx_toRightEnd.Text = "▷|"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_toRightEnd, "右端へ移動します。")
        Me.ButtonEx_toRightEnd.UseVisualStyleBackColor = True
        '
        'ButtonEx_toLeftEnd
        '
        Me.ButtonEx_toLeftEnd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_toLeftEnd.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_toLeftEnd.Location = New System.Drawing.Point(153, 0)
        Me.ButtonEx_toLeftEnd.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_toLeftEnd.Name = "ButtonEx_toLeftEnd"
        Me.ButtonEx_toLeftEnd.Size = New System.Drawing.Size(69, 56)
        Me.ButtonEx_toLeftEnd.TabIndex = 42
        Me.ButtonEx_toLeftEnd.Text = "|◁"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_toLeftEnd, "左端へ移動します。")
        Me.ButtonEx_toLeftEnd.UseVisualStyleBackColor = True
        '
        'CheckBoxFIX
        '
        Me.CheckBoxFIX.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxFIX.AutoSize = True
        Me.CheckBoxFIX.Checked = True
        Me.CheckBoxFIX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFIX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFIX.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxFIX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxFIX.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFIX.Location = New System.Drawing.Point(303, 0)
        Me.CheckBoxFIX.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.CheckBoxFIX.Name = "CheckBoxFIX"
        Me.CheckBoxFIX.Size = New System.Drawing.Size(144, 56)
        Me.CheckBoxFIX.TabIndex = 40
        Me.CheckBoxFIX.Text = "編集優先"
        Me.CheckBoxFIX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFIX, resources.GetString("CheckBoxFIX.ToolTip"))
        Me.CheckBoxFIX.UseVisualStyleBackColor = True
        '
        'ButtonEx_toLeft
        '
        Me.ButtonEx_toLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_toLeft.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_toLeft.Location = New System.Drawing.Point(228, 0)
        Me.ButtonEx_toLeft.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_toLeft.Name = "ButtonEx_toLeft"
        Me.ButtonEx_toLeft.Size = New System.Drawing.Size(69, 56)
        Me.ButtonEx_toLeft.TabIndex = 23
        Me.ButtonEx_toLeft.Text = "◁"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_toLeft, "左へ１文字分移動します。")
        Me.ButtonEx_toLeft.UseVisualStyleBackColor = True
        '
        'ButtonEx_DeleteR
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.ButtonEx_DeleteR, 2)
        Me.ButtonEx_DeleteR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_DeleteR.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_DeleteR.Location = New System.Drawing.Point(603, 0)
        Me.ButtonEx_DeleteR.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_DeleteR.Name = "ButtonEx_DeleteR"
        Me.ButtonEx_DeleteR.Size = New System.Drawing.Size(147, 56)
        Me.ButtonEx_DeleteR.TabIndex = 27
        Me.ButtonEx_DeleteR.Text = "▶"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_DeleteR, "右の１文字を【削除】します。")
        Me.ButtonEx_DeleteR.UseVisualStyleBackColor = True
        '
        'ButtonEx_DeleteL
        '
        Me.ButtonEx_DeleteL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_DeleteL.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_DeleteL.Location = New System.Drawing.Point(3, 0)
        Me.ButtonEx_DeleteL.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_DeleteL.Name = "ButtonEx_DeleteL"
        Me.ButtonEx_DeleteL.Size = New System.Drawing.Size(144, 56)
        Me.ButtonEx_DeleteL.TabIndex = 26
        Me.ButtonEx_DeleteL.Text = "◀"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_DeleteL, "左の１文字を【削除】します。")
        Me.ButtonEx_DeleteL.UseVisualStyleBackColor = True
        '
        'ButtonEx_toRight
        '
        Me.ButtonEx_toRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEx_toRight.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx_toRight.Location = New System.Drawing.Point(453, 0)
        Me.ButtonEx_toRight.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonEx_toRight.Name = "ButtonEx_toRight"
        Me.ButtonEx_toRight.Size = New System.Drawing.Size(69, 56)
        Me.ButtonEx_toRight.TabIndex = 24
        Me.ButtonEx_toRight.Text = "▷"
        Me.ToolTip1.SetToolTip(Me.ButtonEx_toRight, "右へ１文字分移動します。")
        Me.ButtonEx_toRight.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.SplitContainer2, 8)
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 56)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel11)
        Me.SplitContainer2.Panel1MinSize = 0
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel12)
        Me.SplitContainer2.Panel2Collapsed = True
        Me.SplitContainer2.Panel2MinSize = 0
        Me.SplitContainer2.Size = New System.Drawing.Size(753, 57)
        Me.SplitContainer2.SplitterDistance = 251
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 47
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 6
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
