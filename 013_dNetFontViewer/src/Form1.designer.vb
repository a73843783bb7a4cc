Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainerBase = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelEnglishName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.rbFontUnInst = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbFontInstalled = New System.Windows.Forms.RadioButton()
        Me.CheckBoxICON = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbExample1 = New System.Windows.Forms.RadioButton()
        Me.rbExample5 = New System.Windows.Forms.RadioButton()
        Me.rbExample3 = New System.Windows.Forms.RadioButton()
        Me.rbExample2 = New System.Windows.Forms.RadioButton()
        Me.PanelEXPbase = New System.Windows.Forms.Panel()
        Me.SplitContainerEXP0 = New System.Windows.Forms.SplitContainer()
        Me.PanelEXP5 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PanelEXP1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelEXP2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBoxEXP2 = New System.Windows.Forms.TextBox()
        Me.rbEXP24 = New System.Windows.Forms.RadioButton()
        Me.rbEXP23 = New System.Windows.Forms.RadioButton()
        Me.rbEXP22 = New System.Windows.Forms.RadioButton()
        Me.rbEXP21 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PanelEX4 = New System.Windows.Forms.Panel()
        Me.PanelEX3 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBoxMongolV = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbEXP34 = New System.Windows.Forms.RadioButton()
        Me.rbEXP33 = New System.Windows.Forms.RadioButton()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PanelFonts = New System.Windows.Forms.Panel()
        Me.PanelFonts2 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem_Properties = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Explorer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_View = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_FontViewer = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelFonts1 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SplitContainerExample = New System.Windows.Forms.SplitContainer()
        Me.PanelExample1 = New System.Windows.Forms.Panel()
        Me.LabelEx16 = New System.Windows.Forms.Label()
        Me.LabelEx15 = New System.Windows.Forms.Label()
        Me.LabelEx12 = New System.Windows.Forms.Label()
        Me.LabelEx14 = New System.Windows.Forms.Label()
        Me.LabelEx13 = New System.Windows.Forms.Label()
        Me.LabelEx11 = New System.Windows.Forms.Label()
        Me.PanelExample4 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelEx4x = New System.Windows.Forms.Label()
        Me.LabelEx41 = New System.Windows.Forms.Label()
        Me.PanelExample2 = New System.Windows.Forms.Panel()
        Me.LabelPointA = New System.Windows.Forms.Label()
        Me.LabelEx2A = New System.Windows.Forms.Label()
        Me.LabelPoint9 = New System.Windows.Forms.Label()
        Me.LabelEx29 = New System.Windows.Forms.Label()
        Me.LabelPoint1 = New System.Windows.Forms.Label()
        Me.LabelEx28 = New System.Windows.Forms.Label()
        Me.LabelEx22 = New System.Windows.Forms.Label()
        Me.LabelEx23 = New System.Windows.Forms.Label()
        Me.LabelEx27 = New System.Windows.Forms.Label()
        Me.LabelEx26 = New System.Windows.Forms.Label()
        Me.LabelEx25 = New System.Windows.Forms.Label()
        Me.LabelEx24 = New System.Windows.Forms.Label()
        Me.LabelPoint8 = New System.Windows.Forms.Label()
        Me.LabelPoint7 = New System.Windows.Forms.Label()
        Me.LabelPoint6 = New System.Windows.Forms.Label()
        Me.LabelPoint5 = New System.Windows.Forms.Label()
        Me.LabelPoint4 = New System.Windows.Forms.Label()
        Me.LabelPoint3 = New System.Windows.Forms.Label()
        Me.LabelPoint2 = New System.Windows.Forms.Label()
        Me.LabelEx21 = New System.Windows.Forms.Label()
        Me.PanelExample3 = New System.Windows.Forms.Panel()
        Me.LabelEx31 = New System.Windows.Forms.Label()
        Me.LabelEx3x = New System.Windows.Forms.Label()
        Me.LabelEx33 = New System.Windows.Forms.Label()
        Me.LabelEx32 = New System.Windows.Forms.Label()
        Me.SplitContainerUni = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainerUniSub = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBoxGaiji = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbUnicodeNORMAL = New System.Windows.Forms.RadioButton()
        Me.rbUnicodeBLOCK = New System.Windows.Forms.RadioButton()
        Me.rbUnicodeBW = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbGDIplusColorLIME = New System.Windows.Forms.CheckBox()
        Me.cbGDIplusOverGDI = New System.Windows.Forms.CheckBox()
        Me.cbGDIplusWithGDI = New System.Windows.Forms.CheckBox()
        Me.cbGDIplusGuideLine = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbZoomNegaPosi = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rbGDInorm = New System.Windows.Forms.RadioButton()
        Me.rbGDIplus = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.LinkLabel4x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1x = New System.Windows.Forms.LinkLabel()
        Me.LabelZoomComment = New System.Windows.Forms.Label()
        Me.LabelUniZOOM = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewEx4 = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewEx3 = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewEx2 = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewEx1 = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewEx5 = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewExUni = New dNetFontViewer.DataGridViewEx()
        Me.DataGridViewExUnx = New dNetFontViewer.DataGridViewEx()
        CType(Me.SplitContainerBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBase.Panel1.SuspendLayout()
        Me.SplitContainerBase.Panel2.SuspendLayout()
        Me.SplitContainerBase.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelEXPbase.SuspendLayout()
        CType(Me.SplitContainerEXP0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerEXP0.Panel1.SuspendLayout()
        Me.SplitContainerEXP0.Panel2.SuspendLayout()
        Me.SplitContainerEXP0.SuspendLayout()
        Me.PanelEXP5.SuspendLayout()
        Me.PanelEXP1.SuspendLayout()
        Me.PanelEXP2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEX4.SuspendLayout()
        Me.PanelEX3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PanelFonts.SuspendLayout()
        Me.PanelFonts2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.PanelFonts1.SuspendLayout()
        CType(Me.SplitContainerExample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerExample.Panel1.SuspendLayout()
        Me.SplitContainerExample.Panel2.SuspendLayout()
        Me.SplitContainerExample.SuspendLayout()
        Me.PanelExample1.SuspendLayout()
        Me.PanelExample4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExample2.SuspendLayout()
        Me.PanelExample3.SuspendLayout()
        CType(Me.SplitContainerUni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerUni.Panel1.SuspendLayout()
        Me.SplitContainerUni.Panel2.SuspendLayout()
        Me.SplitContainerUni.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainerUniSub, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerUniSub.Panel1.SuspendLayout()
        Me.SplitContainerUniSub.Panel2.SuspendLayout()
        Me.SplitContainerUniSub.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        CType(Me.DataGridViewEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewExUni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewExUnx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerBase
        '
        Me.SplitContainerBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerBase.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainerBase.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerBase.Name = "SplitContainerBase"
        Me.SplitContainerBase.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerBase.Panel1
        '
        Me.SplitContainerBase.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainerBase.Panel2
        '
        Me.SplitContainerBase.Panel2.Controls.Add(Me.SplitContainerExample)
        Me.SplitContainerBase.Size = New System.Drawing.Size(1464, 863)
        Me.SplitContainerBase.SplitterDistance = 169
        Me.SplitContainerBase.TabIndex = 21
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ListBox2, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEXPbase, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelFonts, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ListBox1, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 38.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1464, 169)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'ListBox2
        '
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 18
        Me.ListBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100", "110", "120", "130", "140", "150", "160", "170", "180", "190", "200", "300", "400", "500", "600", "700", "800", "900", "1000"})
        Me.ListBox2.Location = New System.Drawing.Point(483, 28)
        Me.ListBox2.Name = "ListBox2"
        Me.TableLayoutPanel2.SetRowSpan(Me.ListBox2, 2)
        Me.ListBox2.Size = New System.Drawing.Size(59, 138)
        Me.ListBox2.TabIndex = 7
        '
        'Panel2
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.LabelEnglishName)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(160, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 25)
        Me.Panel2.TabIndex = 3
        '
        'LabelEnglishName
        '
        Me.LabelEnglishName.AutoSize = True
        Me.LabelEnglishName.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEnglishName.Location = New System.Drawing.Point(46, 3)
        Me.LabelEnglishName.Name = "LabelEnglishName"
        Me.LabelEnglishName.Size = New System.Drawing.Size(32, 18)
        Me.LabelEnglishName.TabIndex = 5
        Me.LabelEnglishName.Text = "英名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "英語名"
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 0)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(154, 25)
        Me.TextBox1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBox1, "フォント名を検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　先頭側の文字を入力すると、フォント名を簡易検索して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最も近いフォント名に位" &
        "置づけし、表示フォントを変更します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（フォント名で昇順になっている場合のみ有効）")
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBox2)
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(323, 117)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(154, 49)
        Me.Panel4.TabIndex = 6
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(5, 24)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(150, 22)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "下線　　　  Underline"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(5, 1)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(149, 22)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "打ち消し線  Strikeout"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(483, 0)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 25)
        Me.NumericUpDown1.TabIndex = 9
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Window
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.rbFontUnInst)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.rbFontInstalled)
        Me.Panel5.Controls.Add(Me.CheckBoxICON)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(548, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Panel5.Name = "Panel5"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel5, 3)
        Me.Panel5.Size = New System.Drawing.Size(139, 166)
        Me.Panel5.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(6, 137)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(54, 25)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Fonts"
        Me.ToolTip1.SetToolTip(Me.Button2, "Fonts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　システムの Fonts フォルダを開きます。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'rbFontUnInst
        '
        Me.rbFontUnInst.AutoSize = True
        Me.rbFontUnInst.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbFontUnInst.Location = New System.Drawing.Point(10, 90)
        Me.rbFontUnInst.Name = "rbFontUnInst"
        Me.rbFontUnInst.Size = New System.Drawing.Size(122, 40)
        Me.rbFontUnInst.TabIndex = 1
        Me.rbFontUnInst.Text = "未登録の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォントファイル"
        Me.ToolTip1.SetToolTip(Me.rbFontUnInst, resources.GetString("rbFontUnInst.ToolTip"))
        Me.rbFontUnInst.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(63, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "試用追加"
        Me.ToolTip1.SetToolTip(Me.Button1, "試用追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　お使いのシステムに未登録などの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォントファイルを指定して、試" &
        "用一覧へ追加できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "試用一覧へは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "システム" &
        "にインストール済みのフォントであっても追加できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ただし追加したものを削除し" &
        "たり入れ替えることはできません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "やり直す場合は当アプリをもうひとつ別" &
        "途に起動してご利用ください。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "使用フォント"
        '
        'rbFontInstalled
        '
        Me.rbFontInstalled.AutoSize = True
        Me.rbFontInstalled.Checked = True
        Me.rbFontInstalled.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbFontInstalled.Location = New System.Drawing.Point(10, 45)
        Me.rbFontInstalled.Name = "rbFontInstalled"
        Me.rbFontInstalled.Size = New System.Drawing.Size(122, 40)
        Me.rbFontInstalled.TabIndex = 0
        Me.rbFontInstalled.TabStop = True
        Me.rbFontInstalled.Text = "インストール済み" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォント"
        Me.ToolTip1.SetToolTip(Me.rbFontInstalled, resources.GetString("rbFontInstalled.ToolTip"))
        Me.rbFontInstalled.UseVisualStyleBackColor = True
        '
        'CheckBoxICON
        '
        Me.CheckBoxICON.AutoSize = True
        Me.CheckBoxICON.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxICON.Location = New System.Drawing.Point(64, 17)
        Me.CheckBoxICON.Name = "CheckBoxICON"
        Me.CheckBoxICON.Size = New System.Drawing.Size(75, 22)
        Me.CheckBoxICON.TabIndex = 15
        Me.CheckBoxICON.Text = "アイコン"
        Me.ToolTip1.SetToolTip(Me.CheckBoxICON, "アイコン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各フォントの詳細情報を確認し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォントファイルの" &
        "オリジナルアイコンを取得して表示します。")
        Me.CheckBoxICON.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Window
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.rbExample1)
        Me.Panel6.Controls.Add(Me.rbExample5)
        Me.Panel6.Controls.Add(Me.rbExample3)
        Me.Panel6.Controls.Add(Me.rbExample2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(693, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Panel6.Name = "Panel6"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel6, 3)
        Me.Panel6.Size = New System.Drawing.Size(119, 166)
        Me.Panel6.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 18)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "表示例"
        '
        'rbExample1
        '
        Me.rbExample1.AutoSize = True
        Me.rbExample1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbExample1.Location = New System.Drawing.Point(13, 35)
        Me.rbExample1.Name = "rbExample1"
        Me.rbExample1.Size = New System.Drawing.Size(86, 22)
        Me.rbExample1.TabIndex = 1
        Me.rbExample1.Text = "主要な文字"
        Me.ToolTip1.SetToolTip(Me.rbExample1, resources.GetString("rbExample1.ToolTip"))
        Me.rbExample1.UseVisualStyleBackColor = True
        '
        'rbExample5
        '
        Me.rbExample5.AutoSize = True
        Me.rbExample5.Checked = True
        Me.rbExample5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbExample5.Location = New System.Drawing.Point(13, 119)
        Me.rbExample5.Name = "rbExample5"
        Me.rbExample5.Size = New System.Drawing.Size(96, 22)
        Me.rbExample5.TabIndex = 3
        Me.rbExample5.TabStop = True
        Me.rbExample5.Text = "Unicode区画"
        Me.ToolTip1.SetToolTip(Me.rbExample5, resources.GetString("rbExample5.ToolTip"))
        Me.rbExample5.UseVisualStyleBackColor = True
        '
        'rbExample3
        '
        Me.rbExample3.AutoSize = True
        Me.rbExample3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbExample3.Location = New System.Drawing.Point(13, 91)
        Me.rbExample3.Name = "rbExample3"
        Me.rbExample3.Size = New System.Drawing.Size(86, 22)
        Me.rbExample3.TabIndex = 2
        Me.rbExample3.Text = "言語を選択"
        Me.ToolTip1.SetToolTip(Me.rbExample3, resources.GetString("rbExample3.ToolTip"))
        Me.rbExample3.UseVisualStyleBackColor = True
        '
        'rbExample2
        '
        Me.rbExample2.AutoSize = True
        Me.rbExample2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbExample2.Location = New System.Drawing.Point(13, 63)
        Me.rbExample2.Name = "rbExample2"
        Me.rbExample2.Size = New System.Drawing.Size(98, 22)
        Me.rbExample2.TabIndex = 0
        Me.rbExample2.Text = "大きさで比較"
        Me.ToolTip1.SetToolTip(Me.rbExample2, "大きさで比較" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１行の短い文を例に、文字の大きさを段階的に変えて表示し、フォントごと" &
        "の印象を比較できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（例文は自由に入力することも可能です。）")
        Me.rbExample2.UseVisualStyleBackColor = True
        '
        'PanelEXPbase
        '
        Me.PanelEXPbase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEXPbase.Controls.Add(Me.SplitContainerEXP0)
        Me.PanelEXPbase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEXPbase.Location = New System.Drawing.Point(818, 0)
        Me.PanelEXPbase.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.PanelEXPbase.Name = "PanelEXPbase"
        Me.TableLayoutPanel2.SetRowSpan(Me.PanelEXPbase, 3)
        Me.PanelEXPbase.Size = New System.Drawing.Size(643, 166)
        Me.PanelEXPbase.TabIndex = 14
        '
        'SplitContainerEXP0
        '
        Me.SplitContainerEXP0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerEXP0.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerEXP0.Name = "SplitContainerEXP0"
        Me.SplitContainerEXP0.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerEXP0.Panel1
        '
        Me.SplitContainerEXP0.Panel1.Controls.Add(Me.PanelEXP5)
        Me.SplitContainerEXP0.Panel1.Controls.Add(Me.PanelEXP1)
        Me.SplitContainerEXP0.Panel1.Controls.Add(Me.PanelEXP2)
        '
        'SplitContainerEXP0.Panel2
        '
        Me.SplitContainerEXP0.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainerEXP0.Size = New System.Drawing.Size(641, 164)
        Me.SplitContainerEXP0.SplitterDistance = 69
        Me.SplitContainerEXP0.TabIndex = 0
        '
        'PanelEXP5
        '
        Me.PanelEXP5.Controls.Add(Me.Label14)
        Me.PanelEXP5.Controls.Add(Me.LinkLabel2)
        Me.PanelEXP5.Controls.Add(Me.CheckBox5)
        Me.PanelEXP5.Controls.Add(Me.Button5)
        Me.PanelEXP5.Controls.Add(Me.Label15)
        Me.PanelEXP5.Location = New System.Drawing.Point(324, 0)
        Me.PanelEXP5.Name = "PanelEXP5"
        Me.PanelEXP5.Size = New System.Drawing.Size(317, 69)
        Me.PanelEXP5.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 18)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Unicode区画"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(95, 3)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(79, 18)
        Me.LinkLabel2.TabIndex = 14
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Code Charts"
        Me.ToolTip1.SetToolTip(Me.LinkLabel2, "Unicodeコンソーシアムにある、pdfコード表の一覧ページ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code Charts を、お使いのブラウザで開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://w" &
        "ww.unicode.org/charts/")
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(181, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(75, 22)
        Me.CheckBox5.TabIndex = 25
        Me.CheckBox5.Text = "リセット"
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBox5, resources.GetString("CheckBox5.ToolTip"))
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(260, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(54, 23)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "再起動"
        Me.ToolTip1.SetToolTip(Me.Button5, "再起動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このボタンを押すと、当アプリを再起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "シ" &
        "ステムにフォントをインストールした際に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリにフォントを再認識させる場合などに便利です。")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(633, 144)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'PanelEXP1
        '
        Me.PanelEXP1.Controls.Add(Me.Label1)
        Me.PanelEXP1.Controls.Add(Me.CheckBox3)
        Me.PanelEXP1.Controls.Add(Me.Button3)
        Me.PanelEXP1.Controls.Add(Me.Label6)
        Me.PanelEXP1.Location = New System.Drawing.Point(6, 3)
        Me.PanelEXP1.Name = "PanelEXP1"
        Me.PanelEXP1.Size = New System.Drawing.Size(143, 143)
        Me.PanelEXP1.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 18)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "主要な文字"
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(7, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(75, 22)
        Me.CheckBox3.TabIndex = 21
        Me.CheckBox3.Text = "リセット"
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBox3, resources.GetString("CheckBox3.ToolTip"))
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(86, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(54, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "再起動"
        Me.ToolTip1.SetToolTip(Me.Button3, "再起動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このボタンを押すと、当アプリを再起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "シ" &
        "ステムにフォントをインストールした際に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリにフォントを再認識させる場合などに便利です。")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(606, 108)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'PanelEXP2
        '
        Me.PanelEXP2.Controls.Add(Me.Label7)
        Me.PanelEXP2.Controls.Add(Me.CheckBox4)
        Me.PanelEXP2.Controls.Add(Me.Button4)
        Me.PanelEXP2.Controls.Add(Me.TextBoxEXP2)
        Me.PanelEXP2.Controls.Add(Me.rbEXP24)
        Me.PanelEXP2.Controls.Add(Me.rbEXP23)
        Me.PanelEXP2.Controls.Add(Me.rbEXP22)
        Me.PanelEXP2.Controls.Add(Me.rbEXP21)
        Me.PanelEXP2.Location = New System.Drawing.Point(152, 3)
        Me.PanelEXP2.Name = "PanelEXP2"
        Me.PanelEXP2.Size = New System.Drawing.Size(169, 135)
        Me.PanelEXP2.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 18)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "大きさで比較"
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(33, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(75, 22)
        Me.CheckBox4.TabIndex = 20
        Me.CheckBox4.Text = "リセット"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBox4, resources.GetString("CheckBox4.ToolTip"))
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(112, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(54, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "再起動"
        Me.ToolTip1.SetToolTip(Me.Button4, "再起動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このボタンを押すと、当アプリを再起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "シ" &
        "ステムにフォントをインストールした際に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリにフォントを再認識させる場合などに便利です。")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBoxEXP2
        '
        Me.TextBoxEXP2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxEXP2.Location = New System.Drawing.Point(28, 120)
        Me.TextBoxEXP2.Name = "TextBoxEXP2"
        Me.TextBoxEXP2.Size = New System.Drawing.Size(596, 25)
        Me.TextBoxEXP2.TabIndex = 5
        Me.TextBoxEXP2.Text = "ここには入力もできるので、任意の文章に書き換えて、異なる大きさで表示して比較す" &
    "ることもできます。"
        '
        'rbEXP24
        '
        Me.rbEXP24.AutoSize = True
        Me.rbEXP24.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP24.Location = New System.Drawing.Point(10, 121)
        Me.rbEXP24.Name = "rbEXP24"
        Me.rbEXP24.Size = New System.Drawing.Size(38, 22)
        Me.rbEXP24.TabIndex = 4
        Me.rbEXP24.Text = "　"
        Me.rbEXP24.UseVisualStyleBackColor = True
        '
        'rbEXP23
        '
        Me.rbEXP23.AutoSize = True
        Me.rbEXP23.Checked = True
        Me.rbEXP23.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP23.Location = New System.Drawing.Point(10, 35)
        Me.rbEXP23.Name = "rbEXP23"
        Me.rbEXP23.Size = New System.Drawing.Size(614, 22)
        Me.rbEXP23.TabIndex = 3
        Me.rbEXP23.TabStop = True
        Me.rbEXP23.Text = "好みの書体のフォントが選べます。各言語の表示に適したものを選ぶと、文字や文章を" &
    "読みやすくできます。"
        Me.rbEXP23.UseVisualStyleBackColor = True
        '
        'rbEXP22
        '
        Me.rbEXP22.AutoSize = True
        Me.rbEXP22.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP22.Location = New System.Drawing.Point(10, 63)
        Me.rbEXP22.Name = "rbEXP22"
        Me.rbEXP22.Size = New System.Drawing.Size(428, 22)
        Me.rbEXP22.TabIndex = 2
        Me.rbEXP22.Text = "The quick brown fox jumps over the lazy dog. (ASCII Latin Example)"
        Me.ToolTip1.SetToolTip(Me.rbEXP22, "この例文には英語で使われるラテン文字26文字がすべて含まれています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（英語版Windows標準のフォントビューワで表示される例文とほぼ同じです。）")
        Me.rbEXP22.UseVisualStyleBackColor = True
        '
        'rbEXP21
        '
        Me.rbEXP21.AutoSize = True
        Me.rbEXP21.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP21.Location = New System.Drawing.Point(10, 91)
        Me.rbEXP21.Name = "rbEXP21"
        Me.rbEXP21.Size = New System.Drawing.Size(620, 22)
        Me.rbEXP21.TabIndex = 1
        Me.rbEXP21.Text = "Windows でコンピュータの世界が広がります。1234567890　一二三四五六七八九〇　（日本語欧文混" &
    "合例）"
        Me.ToolTip1.SetToolTip(Me.rbEXP21, "（日本語版Windows標準のフォントビューワで表示される例文とほぼ同じです。）")
        Me.rbEXP21.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel9, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(641, 91)
        Me.TableLayoutPanel3.TabIndex = 20
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PanelEX4)
        Me.Panel7.Controls.Add(Me.PanelEX3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 43)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(635, 45)
        Me.Panel7.TabIndex = 25
        '
        'PanelEX4
        '
        Me.PanelEX4.Controls.Add(Me.DataGridViewEx4)
        Me.PanelEX4.Location = New System.Drawing.Point(0, 30)
        Me.PanelEX4.Name = "PanelEX4"
        Me.PanelEX4.Size = New System.Drawing.Size(646, 20)
        Me.PanelEX4.TabIndex = 19
        '
        'PanelEX3
        '
        Me.PanelEX3.Controls.Add(Me.DataGridViewEx3)
        Me.PanelEX3.Location = New System.Drawing.Point(0, 5)
        Me.PanelEX3.Name = "PanelEX3"
        Me.PanelEX3.Size = New System.Drawing.Size(646, 20)
        Me.PanelEX3.TabIndex = 18
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Button6)
        Me.Panel9.Controls.Add(Me.CheckBoxMongolV)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.rbEXP34)
        Me.Panel9.Controls.Add(Me.rbEXP33)
        Me.Panel9.Controls.Add(Me.CheckBox6)
        Me.Panel9.Controls.Add(Me.LinkLabel1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(641, 40)
        Me.Panel9.TabIndex = 29
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(584, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(54, 23)
        Me.Button6.TabIndex = 29
        Me.Button6.Text = "再起動"
        Me.ToolTip1.SetToolTip(Me.Button6, "再起動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このボタンを押すと、当アプリを再起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "シ" &
        "ステムにフォントをインストールした際に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリにフォントを再認識させる場合などに便利です。")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBoxMongolV
        '
        Me.CheckBoxMongolV.AutoSize = True
        Me.CheckBoxMongolV.Checked = True
        Me.CheckBoxMongolV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMongolV.Enabled = False
        Me.CheckBoxMongolV.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxMongolV.Location = New System.Drawing.Point(388, 22)
        Me.CheckBoxMongolV.Margin = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.CheckBoxMongolV.Name = "CheckBoxMongolV"
        Me.CheckBoxMongolV.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxMongolV.TabIndex = 26
        Me.CheckBoxMongolV.Text = "モンゴル縦書き"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMongolV, resources.GetString("CheckBoxMongolV.ToolTip"))
        Me.CheckBoxMongolV.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 18)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "言語を選択"
        '
        'rbEXP34
        '
        Me.rbEXP34.AutoSize = True
        Me.rbEXP34.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP34.Location = New System.Drawing.Point(137, 20)
        Me.rbEXP34.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.rbEXP34.Name = "rbEXP34"
        Me.rbEXP34.Size = New System.Drawing.Size(61, 22)
        Me.rbEXP34.TabIndex = 3
        Me.rbEXP34.Text = "UDHR"
        Me.ToolTip1.SetToolTip(Me.rbEXP34, resources.GetString("rbEXP34.ToolTip"))
        Me.rbEXP34.UseVisualStyleBackColor = True
        '
        'rbEXP33
        '
        Me.rbEXP33.AutoSize = True
        Me.rbEXP33.Checked = True
        Me.rbEXP33.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbEXP33.Location = New System.Drawing.Point(137, 1)
        Me.rbEXP33.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.rbEXP33.Name = "rbEXP33"
        Me.rbEXP33.Size = New System.Drawing.Size(51, 22)
        Me.rbEXP33.TabIndex = 2
        Me.rbEXP33.TabStop = True
        Me.rbEXP33.Text = "Wiki"
        Me.ToolTip1.SetToolTip(Me.rbEXP33, resources.GetString("rbEXP33.ToolTip"))
        Me.rbEXP33.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(505, 2)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(75, 22)
        Me.CheckBox6.TabIndex = 28
        Me.CheckBox6.Text = "リセット"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBox6, resources.GetString("CheckBox6.ToolTip"))
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(301, 23)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0, 2, 3, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 18)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Translations"
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, resources.GetString("LinkLabel1.ToolTip"))
        '
        'PanelFonts
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.PanelFonts, 2)
        Me.PanelFonts.Controls.Add(Me.PanelFonts2)
        Me.PanelFonts.Controls.Add(Me.PanelFonts1)
        Me.PanelFonts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFonts.Location = New System.Drawing.Point(3, 28)
        Me.PanelFonts.Name = "PanelFonts"
        Me.TableLayoutPanel2.SetRowSpan(Me.PanelFonts, 2)
        Me.PanelFonts.Size = New System.Drawing.Size(314, 138)
        Me.PanelFonts.TabIndex = 15
        '
        'PanelFonts2
        '
        Me.PanelFonts2.Controls.Add(Me.DataGridViewEx2)
        Me.PanelFonts2.Location = New System.Drawing.Point(0, 41)
        Me.PanelFonts2.Name = "PanelFonts2"
        Me.PanelFonts2.Size = New System.Drawing.Size(294, 25)
        Me.PanelFonts2.TabIndex = 4
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Properties, Me.ToolStripMenuItem_Explorer, Me.ToolStripSeparator1, Me.ToolStripMenuItem_View, Me.ToolStripMenuItem_FontViewer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(317, 98)
        '
        'ToolStripMenuItem_Properties
        '
        Me.ToolStripMenuItem_Properties.Name = "ToolStripMenuItem_Properties"
        Me.ToolStripMenuItem_Properties.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem_Properties.Text = "フォントファイルのプロパティを確認する"
        '
        'ToolStripMenuItem_Explorer
        '
        Me.ToolStripMenuItem_Explorer.Name = "ToolStripMenuItem_Explorer"
        Me.ToolStripMenuItem_Explorer.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem_Explorer.Text = "フォントファイルを選択してフォルダを開く"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(313, 6)
        '
        'ToolStripMenuItem_View
        '
        Me.ToolStripMenuItem_View.Name = "ToolStripMenuItem_View"
        Me.ToolStripMenuItem_View.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem_View.Text = "フォントファイルを既定のソフトで開く"
        Me.ToolStripMenuItem_View.Visible = False
        '
        'ToolStripMenuItem_FontViewer
        '
        Me.ToolStripMenuItem_FontViewer.Name = "ToolStripMenuItem_FontViewer"
        Me.ToolStripMenuItem_FontViewer.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem_FontViewer.Text = "Windows標準のフォントビューワで開く"
        '
        'PanelFonts1
        '
        Me.PanelFonts1.Controls.Add(Me.DataGridViewEx1)
        Me.PanelFonts1.Location = New System.Drawing.Point(0, 12)
        Me.PanelFonts1.Name = "PanelFonts1"
        Me.PanelFonts1.Size = New System.Drawing.Size(294, 25)
        Me.PanelFonts1.TabIndex = 3
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(323, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(154, 83)
        Me.ListBox1.TabIndex = 4
        '
        'SplitContainerExample
        '
        Me.SplitContainerExample.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerExample.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerExample.Name = "SplitContainerExample"
        Me.SplitContainerExample.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerExample.Panel1
        '
        Me.SplitContainerExample.Panel1.Controls.Add(Me.PanelExample1)
        Me.SplitContainerExample.Panel1.Controls.Add(Me.PanelExample4)
        Me.SplitContainerExample.Panel1.Controls.Add(Me.PanelExample2)
        Me.SplitContainerExample.Panel1.Controls.Add(Me.PanelExample3)
        '
        'SplitContainerExample.Panel2
        '
        Me.SplitContainerExample.Panel2.Controls.Add(Me.SplitContainerUni)
        Me.SplitContainerExample.Size = New System.Drawing.Size(1464, 690)
        Me.SplitContainerExample.SplitterDistance = 305
        Me.SplitContainerExample.TabIndex = 0
        '
        'PanelExample1
        '
        Me.PanelExample1.BackColor = System.Drawing.SystemColors.Window
        Me.PanelExample1.Controls.Add(Me.LabelEx16)
        Me.PanelExample1.Controls.Add(Me.LabelEx15)
        Me.PanelExample1.Controls.Add(Me.LabelEx12)
        Me.PanelExample1.Controls.Add(Me.LabelEx14)
        Me.PanelExample1.Controls.Add(Me.LabelEx13)
        Me.PanelExample1.Controls.Add(Me.LabelEx11)
        Me.PanelExample1.Location = New System.Drawing.Point(13, 18)
        Me.PanelExample1.Name = "PanelExample1"
        Me.PanelExample1.Size = New System.Drawing.Size(215, 631)
        Me.PanelExample1.TabIndex = 14
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx16.Location = New System.Drawing.Point(4, 510)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(995, 100)
        Me.LabelEx16.TabIndex = 9
        Me.LabelEx16.Text = resources.GetString("LabelEx16.Text")
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx16.UseMnemonic = False
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx15.Location = New System.Drawing.Point(0, 354)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(1342, 100)
        Me.LabelEx15.TabIndex = 8
        Me.LabelEx15.Text = resources.GetString("LabelEx15.Text")
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx15.UseMnemonic = False
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx12.Location = New System.Drawing.Point(0, 55)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(812, 60)
        Me.LabelEx12.TabIndex = 7
        Me.LabelEx12.Text = "ａｂｃｄｆｅｇｈｉｊｋｌｍｎｏｐｑｒｓｔｕｖｗｘｙｚ　ＡＢＣＤＥＦＧＨＩＪＫＬＭＮＯＰＱＲＳ" &
    "ＴＵＶＷＸＹＺ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１２３４５６７８９０．：，；　’　""　" &
    "（！？）　＋－＊／＝　×÷　＃＄％＆＾～￥｜＠｀＜　＞［　］｛　｝＿" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ⅠⅡⅢⅣⅤⅥⅦⅧⅨⅩⅪⅫ" &
    "ⅬⅭⅮⅯↀↁↂↇↈ　⁰¹²³⁴⁵⁶⁷⁸⁹⁺⁻⁼⁽⁾ⁿ　₀₁₂₃₄₅₆₇₈₉₊₋₌₍₎" & Global.Microsoft.VisualBasic.ChrW(8335)
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx12.UseMnemonic = False
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Font = New System.Drawing.Font("花園明朝B", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx14.Location = New System.Drawing.Point(0, 235)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(1117, 105)
        Me.LabelEx14.TabIndex = 6
        Me.LabelEx14.Text = resources.GetString("LabelEx14.Text")
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx14.UseMnemonic = False
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx13.Location = New System.Drawing.Point(0, 125)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(979, 100)
        Me.LabelEx13.TabIndex = 5
        Me.LabelEx13.Text = resources.GetString("LabelEx13.Text")
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx13.UseMnemonic = False
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx11.Location = New System.Drawing.Point(0, 0)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(1701, 40)
        Me.LabelEx11.TabIndex = 3
        Me.LabelEx11.Text = resources.GetString("LabelEx11.Text")
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx11.UseMnemonic = False
        '
        'PanelExample4
        '
        Me.PanelExample4.AutoScroll = True
        Me.PanelExample4.BackColor = System.Drawing.SystemColors.Window
        Me.PanelExample4.Controls.Add(Me.PictureBox1)
        Me.PanelExample4.Controls.Add(Me.LabelEx4x)
        Me.PanelExample4.Controls.Add(Me.LabelEx41)
        Me.PanelExample4.Location = New System.Drawing.Point(569, 18)
        Me.PanelExample4.Name = "PanelExample4"
        Me.PanelExample4.Size = New System.Drawing.Size(159, 631)
        Me.PanelExample4.TabIndex = 17
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(72, 222)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'LabelEx4x
        '
        Me.LabelEx4x.AutoSize = True
        Me.LabelEx4x.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx4x.Location = New System.Drawing.Point(0, 0)
        Me.LabelEx4x.Name = "LabelEx4x"
        Me.LabelEx4x.Size = New System.Drawing.Size(594, 100)
        Me.LabelEx4x.TabIndex = 12
        Me.LabelEx4x.Text = resources.GetString("LabelEx4x.Text")
        Me.LabelEx4x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx4x.UseMnemonic = False
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx41.Location = New System.Drawing.Point(31, 125)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(333, 80)
        Me.LabelEx41.TabIndex = 9
        Me.LabelEx41.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "『世界人権宣言』" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      （1948.12.10 第３回国連総会採択）" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx41.UseMnemonic = False
        '
        'PanelExample2
        '
        Me.PanelExample2.BackColor = System.Drawing.SystemColors.Window
        Me.PanelExample2.Controls.Add(Me.LabelPointA)
        Me.PanelExample2.Controls.Add(Me.LabelEx2A)
        Me.PanelExample2.Controls.Add(Me.LabelPoint9)
        Me.PanelExample2.Controls.Add(Me.LabelEx29)
        Me.PanelExample2.Controls.Add(Me.LabelPoint1)
        Me.PanelExample2.Controls.Add(Me.LabelEx28)
        Me.PanelExample2.Controls.Add(Me.LabelEx22)
        Me.PanelExample2.Controls.Add(Me.LabelEx23)
        Me.PanelExample2.Controls.Add(Me.LabelEx27)
        Me.PanelExample2.Controls.Add(Me.LabelEx26)
        Me.PanelExample2.Controls.Add(Me.LabelEx25)
        Me.PanelExample2.Controls.Add(Me.LabelEx24)
        Me.PanelExample2.Controls.Add(Me.LabelPoint8)
        Me.PanelExample2.Controls.Add(Me.LabelPoint7)
        Me.PanelExample2.Controls.Add(Me.LabelPoint6)
        Me.PanelExample2.Controls.Add(Me.LabelPoint5)
        Me.PanelExample2.Controls.Add(Me.LabelPoint4)
        Me.PanelExample2.Controls.Add(Me.LabelPoint3)
        Me.PanelExample2.Controls.Add(Me.LabelPoint2)
        Me.PanelExample2.Controls.Add(Me.LabelEx21)
        Me.PanelExample2.Location = New System.Drawing.Point(234, 18)
        Me.PanelExample2.Name = "PanelExample2"
        Me.PanelExample2.Size = New System.Drawing.Size(160, 631)
        Me.PanelExample2.TabIndex = 15
        '
        'LabelPointA
        '
        Me.LabelPointA.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPointA.Location = New System.Drawing.Point(0, 180)
        Me.LabelPointA.Name = "LabelPointA"
        Me.LabelPointA.Size = New System.Drawing.Size(30, 18)
        Me.LabelPointA.TabIndex = 23
        Me.LabelPointA.Text = "128"
        Me.LabelPointA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPointA.UseMnemonic = False
        '
        'LabelEx2A
        '
        Me.LabelEx2A.AutoSize = True
        Me.LabelEx2A.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx2A.Location = New System.Drawing.Point(30, 186)
        Me.LabelEx2A.Name = "LabelEx2A"
        Me.LabelEx2A.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx2A.TabIndex = 22
        Me.LabelEx2A.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx2A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx2A.UseMnemonic = False
        '
        'LabelPoint9
        '
        Me.LabelPoint9.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint9.Location = New System.Drawing.Point(0, 162)
        Me.LabelPoint9.Name = "LabelPoint9"
        Me.LabelPoint9.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint9.TabIndex = 21
        Me.LabelPoint9.Text = "96"
        Me.LabelPoint9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint9.UseMnemonic = False
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx29.Location = New System.Drawing.Point(30, 167)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx29.TabIndex = 20
        Me.LabelEx29.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx29.UseMnemonic = False
        '
        'LabelPoint1
        '
        Me.LabelPoint1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint1.Location = New System.Drawing.Point(0, 18)
        Me.LabelPoint1.Name = "LabelPoint1"
        Me.LabelPoint1.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint1.TabIndex = 19
        Me.LabelPoint1.Text = "9"
        Me.LabelPoint1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint1.UseMnemonic = False
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx28.Location = New System.Drawing.Point(30, 147)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx28.TabIndex = 18
        Me.LabelEx28.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx28.UseMnemonic = False
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx22.Location = New System.Drawing.Point(30, 28)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx22.TabIndex = 17
        Me.LabelEx22.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx22.UseMnemonic = False
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx23.Location = New System.Drawing.Point(30, 48)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx23.TabIndex = 16
        Me.LabelEx23.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx23.UseMnemonic = False
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx27.Location = New System.Drawing.Point(30, 127)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx27.TabIndex = 15
        Me.LabelEx27.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx27.UseMnemonic = False
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx26.Location = New System.Drawing.Point(30, 107)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx26.TabIndex = 14
        Me.LabelEx26.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx26.UseMnemonic = False
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx25.Location = New System.Drawing.Point(30, 87)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx25.TabIndex = 13
        Me.LabelEx25.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx25.UseMnemonic = False
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx24.Location = New System.Drawing.Point(30, 67)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx24.TabIndex = 12
        Me.LabelEx24.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx24.UseMnemonic = False
        '
        'LabelPoint8
        '
        Me.LabelPoint8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint8.Location = New System.Drawing.Point(0, 144)
        Me.LabelPoint8.Name = "LabelPoint8"
        Me.LabelPoint8.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint8.TabIndex = 11
        Me.LabelPoint8.Text = "72"
        Me.LabelPoint8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint8.UseMnemonic = False
        '
        'LabelPoint7
        '
        Me.LabelPoint7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint7.Location = New System.Drawing.Point(0, 126)
        Me.LabelPoint7.Name = "LabelPoint7"
        Me.LabelPoint7.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint7.TabIndex = 10
        Me.LabelPoint7.Text = "60"
        Me.LabelPoint7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint7.UseMnemonic = False
        '
        'LabelPoint6
        '
        Me.LabelPoint6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint6.Location = New System.Drawing.Point(0, 108)
        Me.LabelPoint6.Name = "LabelPoint6"
        Me.LabelPoint6.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint6.TabIndex = 9
        Me.LabelPoint6.Text = "48"
        Me.LabelPoint6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint6.UseMnemonic = False
        '
        'LabelPoint5
        '
        Me.LabelPoint5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint5.Location = New System.Drawing.Point(0, 90)
        Me.LabelPoint5.Name = "LabelPoint5"
        Me.LabelPoint5.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint5.TabIndex = 8
        Me.LabelPoint5.Text = "36"
        Me.LabelPoint5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint5.UseMnemonic = False
        '
        'LabelPoint4
        '
        Me.LabelPoint4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint4.Location = New System.Drawing.Point(0, 72)
        Me.LabelPoint4.Name = "LabelPoint4"
        Me.LabelPoint4.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint4.TabIndex = 7
        Me.LabelPoint4.Text = "24"
        Me.LabelPoint4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint4.UseMnemonic = False
        '
        'LabelPoint3
        '
        Me.LabelPoint3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint3.Location = New System.Drawing.Point(0, 54)
        Me.LabelPoint3.Name = "LabelPoint3"
        Me.LabelPoint3.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint3.TabIndex = 6
        Me.LabelPoint3.Text = "18"
        Me.LabelPoint3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint3.UseMnemonic = False
        '
        'LabelPoint2
        '
        Me.LabelPoint2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPoint2.Location = New System.Drawing.Point(0, 36)
        Me.LabelPoint2.Name = "LabelPoint2"
        Me.LabelPoint2.Size = New System.Drawing.Size(30, 18)
        Me.LabelPoint2.TabIndex = 5
        Me.LabelPoint2.Text = "12"
        Me.LabelPoint2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPoint2.UseMnemonic = False
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx21.Location = New System.Drawing.Point(30, 8)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(464, 20)
        Me.LabelEx21.TabIndex = 4
        Me.LabelEx21.Text = "Windows　でコンピュータの世界が広がります。1234567890"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx21.UseMnemonic = False
        '
        'PanelExample3
        '
        Me.PanelExample3.AutoScroll = True
        Me.PanelExample3.BackColor = System.Drawing.SystemColors.Window
        Me.PanelExample3.Controls.Add(Me.LabelEx31)
        Me.PanelExample3.Controls.Add(Me.LabelEx3x)
        Me.PanelExample3.Controls.Add(Me.LabelEx33)
        Me.PanelExample3.Controls.Add(Me.LabelEx32)
        Me.PanelExample3.Location = New System.Drawing.Point(400, 18)
        Me.PanelExample3.Name = "PanelExample3"
        Me.PanelExample3.Size = New System.Drawing.Size(163, 631)
        Me.PanelExample3.TabIndex = 16
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx31.Location = New System.Drawing.Point(0, 0)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(69, 20)
        Me.LabelEx31.TabIndex = 10
        Me.LabelEx31.Text = "日本語"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx31.UseMnemonic = False
        '
        'LabelEx3x
        '
        Me.LabelEx3x.AutoSize = True
        Me.LabelEx3x.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx3x.Location = New System.Drawing.Point(124, 7)
        Me.LabelEx3x.Name = "LabelEx3x"
        Me.LabelEx3x.Size = New System.Drawing.Size(149, 18)
        Me.LabelEx3x.TabIndex = 11
        Me.LabelEx3x.Text = "（ 日本語 ： Japanese ）"
        Me.LabelEx3x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx33.Location = New System.Drawing.Point(40, 119)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(240, 20)
        Me.LabelEx33.TabIndex = 7
        Me.LabelEx33.Text = "1,060,310本の記事をあなたと"
        Me.LabelEx33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx33.UseMnemonic = False
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx32.Location = New System.Drawing.Point(52, 52)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(418, 40)
        Me.LabelEx32.TabIndex = 6
        Me.LabelEx32.Text = "ウィキペディアへようこそ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ウィキペディアは誰でも編集できるフリー百科事典です"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx32.UseMnemonic = False
        '
        'SplitContainerUni
        '
        Me.SplitContainerUni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerUni.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainerUni.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerUni.Name = "SplitContainerUni"
        Me.SplitContainerUni.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerUni.Panel1
        '
        Me.SplitContainerUni.Panel1.Controls.Add(Me.SplitContainer1)
        Me.SplitContainerUni.Panel1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        '
        'SplitContainerUni.Panel2
        '
        Me.SplitContainerUni.Panel2.Controls.Add(Me.SplitContainerUniSub)
        Me.SplitContainerUni.Panel2MinSize = 0
        Me.SplitContainerUni.Size = New System.Drawing.Size(1464, 381)
        Me.SplitContainerUni.SplitterDistance = 245
        Me.SplitContainerUni.TabIndex = 23
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridViewEx5)
        Me.SplitContainer1.Panel1MinSize = 0
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewExUni)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewExUnx)
        Me.SplitContainer1.Size = New System.Drawing.Size(1461, 245)
        Me.SplitContainer1.SplitterDistance = 459
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainerUniSub
        '
        Me.SplitContainerUniSub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerUniSub.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerUniSub.Name = "SplitContainerUniSub"
        '
        'SplitContainerUniSub.Panel1
        '
        Me.SplitContainerUniSub.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainerUniSub.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainerUniSub.Panel2
        '
        Me.SplitContainerUniSub.Panel2.Controls.Add(Me.LabelUniZOOM)
        Me.SplitContainerUniSub.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainerUniSub.Panel2MinSize = 0
        Me.SplitContainerUniSub.Size = New System.Drawing.Size(1464, 132)
        Me.SplitContainerUniSub.SplitterDistance = 1139
        Me.SplitContainerUniSub.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1139, 132)
        Me.Panel1.TabIndex = 26
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1137, 130)
        Me.TableLayoutPanel1.TabIndex = 18
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TextBox2)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.CheckBoxGaiji)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(373, 124)
        Me.Panel8.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(287, 18)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(50, 25)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.Text = "0000"
        Me.ToolTip1.SetToolTip(Me.TextBox2, "現在位置・移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Unicode の ４桁から６桁までの " & "16進コードを入力す" &
        "れば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　任意の地点へ 現在位置を移動できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（入" &
        "力の最後には Enter または Return キーを押してください。）")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(258, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 36)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "現在位置・移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  U+"
        '
        'CheckBoxGaiji
        '
        Me.CheckBoxGaiji.AutoSize = True
        Me.CheckBoxGaiji.Checked = True
        Me.CheckBoxGaiji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGaiji.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxGaiji.Location = New System.Drawing.Point(112, 3)
        Me.CheckBoxGaiji.Name = "CheckBoxGaiji"
        Me.CheckBoxGaiji.Size = New System.Drawing.Size(51, 22)
        Me.CheckBoxGaiji.TabIndex = 23
        Me.CheckBoxGaiji.Text = "外字"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGaiji, resources.GetString("CheckBoxGaiji.ToolTip"))
        Me.CheckBoxGaiji.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 18)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Unicode区画"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rbUnicodeNORMAL, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.rbUnicodeBLOCK, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.rbUnicodeBW, 0, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(20, 27)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(244, 89)
        Me.TableLayoutPanel4.TabIndex = 22
        '
        'rbUnicodeNORMAL
        '
        Me.rbUnicodeNORMAL.AutoSize = True
        Me.rbUnicodeNORMAL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbUnicodeNORMAL.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbUnicodeNORMAL.Location = New System.Drawing.Point(0, 0)
        Me.rbUnicodeNORMAL.Margin = New System.Windows.Forms.Padding(0)
        Me.rbUnicodeNORMAL.Name = "rbUnicodeNORMAL"
        Me.rbUnicodeNORMAL.Size = New System.Drawing.Size(244, 29)
        Me.rbUnicodeNORMAL.TabIndex = 19
        Me.rbUnicodeNORMAL.Text = "全体を表示し、選択した区画に位置づけ"
        Me.ToolTip1.SetToolTip(Me.rbUnicodeNORMAL, "全体を表示し、選択した区画に位置づけ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この方式では、選択した区画以外も一" &
        "様に表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォントの全体的な適用状況を眺めるのに向いています。")
        Me.rbUnicodeNORMAL.UseVisualStyleBackColor = True
        '
        'rbUnicodeBLOCK
        '
        Me.rbUnicodeBLOCK.AutoSize = True
        Me.rbUnicodeBLOCK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbUnicodeBLOCK.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbUnicodeBLOCK.Location = New System.Drawing.Point(0, 58)
        Me.rbUnicodeBLOCK.Margin = New System.Windows.Forms.Padding(0)
        Me.rbUnicodeBLOCK.Name = "rbUnicodeBLOCK"
        Me.rbUnicodeBLOCK.Size = New System.Drawing.Size(244, 31)
        Me.rbUnicodeBLOCK.TabIndex = 17
        Me.rbUnicodeBLOCK.Text = "選択した区画だけを表示"
        Me.ToolTip1.SetToolTip(Me.rbUnicodeBLOCK, "選択した区画だけを表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この方式では、選択した区画の部分だ" &
        "けが表示され、他の区画は表示されません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　選択した区画だけで集中的に確認し" &
        "たい場合にお使いください。")
        Me.rbUnicodeBLOCK.UseVisualStyleBackColor = True
        '
        'rbUnicodeBW
        '
        Me.rbUnicodeBW.AutoSize = True
        Me.rbUnicodeBW.Checked = True
        Me.rbUnicodeBW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbUnicodeBW.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbUnicodeBW.Location = New System.Drawing.Point(0, 29)
        Me.rbUnicodeBW.Margin = New System.Windows.Forms.Padding(0)
        Me.rbUnicodeBW.Name = "rbUnicodeBW"
        Me.rbUnicodeBW.Size = New System.Drawing.Size(244, 29)
        Me.rbUnicodeBW.TabIndex = 18
        Me.rbUnicodeBW.TabStop = True
        Me.rbUnicodeBW.Text = "選択した区画を、色分けの範囲で明示"
        Me.ToolTip1.SetToolTip(Me.rbUnicodeBW, "選択した区画を、色分けの範囲で明示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この方式では、選択した区画が、全体の中の範囲と" &
        "して色分けで強調されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　他の区画も見えますが、他の区画とは分けて確認したい場合" &
        "に向いています。")
        Me.rbUnicodeBW.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(382, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(373, 124)
        Me.Panel3.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "拡大表示"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(134, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 18)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "GDI+ (画像)"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.cbGDIplusColorLIME, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.cbGDIplusOverGDI, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.cbGDIplusWithGDI, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.cbGDIplusGuideLine, 0, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(155, 30)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(178, 80)
        Me.TableLayoutPanel6.TabIndex = 27
        '
        'cbGDIplusColorLIME
        '
        Me.cbGDIplusColorLIME.AutoSize = True
        Me.cbGDIplusColorLIME.Checked = True
        Me.cbGDIplusColorLIME.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbGDIplusColorLIME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbGDIplusColorLIME.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbGDIplusColorLIME.Location = New System.Drawing.Point(0, 0)
        Me.cbGDIplusColorLIME.Margin = New System.Windows.Forms.Padding(0)
        Me.cbGDIplusColorLIME.Name = "cbGDIplusColorLIME"
        Me.cbGDIplusColorLIME.Size = New System.Drawing.Size(178, 20)
        Me.cbGDIplusColorLIME.TabIndex = 4
        Me.cbGDIplusColorLIME.Text = "文字色を緑色に変更"
        Me.ToolTip1.SetToolTip(Me.cbGDIplusColorLIME, "文字色を緑色に変更" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　GDI+ (画像) モードで表示（描画）する文字の色を、緑色に" &
        "変更します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この下段にある「GDI (文字) に重ねる」と併用する場合などに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　GDI+ (画像) モードの文字の部分が 色の違いにより 明確になります。")
        Me.cbGDIplusColorLIME.UseVisualStyleBackColor = True
        '
        'cbGDIplusOverGDI
        '
        Me.cbGDIplusOverGDI.AutoSize = True
        Me.cbGDIplusOverGDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbGDIplusOverGDI.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbGDIplusOverGDI.Location = New System.Drawing.Point(0, 40)
        Me.cbGDIplusOverGDI.Margin = New System.Windows.Forms.Padding(0)
        Me.cbGDIplusOverGDI.Name = "cbGDIplusOverGDI"
        Me.cbGDIplusOverGDI.Size = New System.Drawing.Size(178, 20)
        Me.cbGDIplusOverGDI.TabIndex = 3
        Me.cbGDIplusOverGDI.Text = "GDI (文字) に重ねる"
        Me.ToolTip1.SetToolTip(Me.cbGDIplusOverGDI, "GDI (文字) に重ねる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常のテキストモード(GDI)で表示した文字の上に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グラフィク" &
        "スモード(GDI+) で描画した字形を重ねて表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（表示位置はわずかにズレます。ご了承ください。）")
        Me.cbGDIplusOverGDI.UseVisualStyleBackColor = True
        '
        'cbGDIplusWithGDI
        '
        Me.cbGDIplusWithGDI.AutoSize = True
        Me.cbGDIplusWithGDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbGDIplusWithGDI.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbGDIplusWithGDI.Location = New System.Drawing.Point(0, 60)
        Me.cbGDIplusWithGDI.Margin = New System.Windows.Forms.Padding(0)
        Me.cbGDIplusWithGDI.Name = "cbGDIplusWithGDI"
        Me.cbGDIplusWithGDI.Size = New System.Drawing.Size(178, 20)
        Me.cbGDIplusWithGDI.TabIndex = 2
        Me.cbGDIplusWithGDI.Text = "GDI (文字) を重ねる［青］"
        Me.ToolTip1.SetToolTip(Me.cbGDIplusWithGDI, resources.GetString("cbGDIplusWithGDI.ToolTip"))
        Me.cbGDIplusWithGDI.UseVisualStyleBackColor = True
        '
        'cbGDIplusGuideLine
        '
        Me.cbGDIplusGuideLine.AutoSize = True
        Me.cbGDIplusGuideLine.Checked = True
        Me.cbGDIplusGuideLine.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbGDIplusGuideLine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbGDIplusGuideLine.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbGDIplusGuideLine.Location = New System.Drawing.Point(0, 20)
        Me.cbGDIplusGuideLine.Margin = New System.Windows.Forms.Padding(0)
        Me.cbGDIplusGuideLine.Name = "cbGDIplusGuideLine"
        Me.cbGDIplusGuideLine.Size = New System.Drawing.Size(178, 20)
        Me.cbGDIplusGuideLine.TabIndex = 1
        Me.cbGDIplusGuideLine.Text = "ガイドラインを表示"
        Me.ToolTip1.SetToolTip(Me.cbGDIplusGuideLine, "ガイドラインを表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォントが文字を表示する際に用いている基本線" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　（ベースライン、アセント、ディセント、文字幅）を計測し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　拡大表示域の文字に重ねて描画します。")
        Me.cbGDIplusGuideLine.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.cbZoomNegaPosi, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.NumericUpDown2, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label8, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.rbGDInorm, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.rbGDIplus, 0, 3)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(14, 25)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(110, 85)
        Me.TableLayoutPanel5.TabIndex = 23
        '
        'cbZoomNegaPosi
        '
        Me.cbZoomNegaPosi.AutoSize = True
        Me.cbZoomNegaPosi.Checked = True
        Me.cbZoomNegaPosi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel5.SetColumnSpan(Me.cbZoomNegaPosi, 2)
        Me.cbZoomNegaPosi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbZoomNegaPosi.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbZoomNegaPosi.Location = New System.Drawing.Point(0, 25)
        Me.cbZoomNegaPosi.Margin = New System.Windows.Forms.Padding(0)
        Me.cbZoomNegaPosi.Name = "cbZoomNegaPosi"
        Me.cbZoomNegaPosi.Size = New System.Drawing.Size(110, 20)
        Me.cbZoomNegaPosi.TabIndex = 0
        Me.cbZoomNegaPosi.Text = "色を反転"
        Me.ToolTip1.SetToolTip(Me.cbZoomNegaPosi, "拡大表示域は、文字色と下地色とを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "反転させて表示しま" &
        "す。")
        Me.cbZoomNegaPosi.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label11.Size = New System.Drawing.Size(60, 25)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "倍率"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(60, 45)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "(文字)"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(60, 0)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(50, 25)
        Me.NumericUpDown2.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "拡大表示の倍率を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "倍率の範囲は 0.1 ～ 10.0 で" &
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡大表示域の上や左には、領域の大きさを変更できる境界線があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "また、当アプリ本体の画面の周囲の枠も、大きさを調節できますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡大表示域に入りきらない場合などには、適宜調節してください。")
        Me.NumericUpDown2.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 65)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "(画像)"
        '
        'rbGDInorm
        '
        Me.rbGDInorm.AutoSize = True
        Me.rbGDInorm.Checked = True
        Me.rbGDInorm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbGDInorm.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbGDInorm.Location = New System.Drawing.Point(0, 45)
        Me.rbGDInorm.Margin = New System.Windows.Forms.Padding(0)
        Me.rbGDInorm.Name = "rbGDInorm"
        Me.rbGDInorm.Size = New System.Drawing.Size(60, 20)
        Me.rbGDInorm.TabIndex = 2
        Me.rbGDInorm.TabStop = True
        Me.rbGDInorm.Text = "GDI"
        Me.ToolTip1.SetToolTip(Me.rbGDInorm, "拡大表示域は、通常の GDI モード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（文字として扱うことの" &
        "できる形式）で表示します。")
        Me.rbGDInorm.UseVisualStyleBackColor = True
        '
        'rbGDIplus
        '
        Me.rbGDIplus.AutoSize = True
        Me.rbGDIplus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbGDIplus.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbGDIplus.Location = New System.Drawing.Point(0, 65)
        Me.rbGDIplus.Margin = New System.Windows.Forms.Padding(0)
        Me.rbGDIplus.Name = "rbGDIplus"
        Me.rbGDIplus.Size = New System.Drawing.Size(60, 20)
        Me.rbGDIplus.TabIndex = 3
        Me.rbGDIplus.Text = "GDI+"
        Me.ToolTip1.SetToolTip(Me.rbGDIplus, "拡大表示域は、GDI+ モード（画像形式）で表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示方式は、グラフィ" &
        "クスとしての「描画」になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（右側にある GDI+ のオプション選択肢が有効になります。）")
        Me.rbGDIplus.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TableLayoutPanel18)
        Me.Panel10.Controls.Add(Me.LabelZoomComment)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(758, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(379, 130)
        Me.Panel10.TabIndex = 2
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 3
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.76923!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.76923!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.46154!))
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel4x, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel3x, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel2x, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel1x, 0, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(-2, 0)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(110, 40)
        Me.TableLayoutPanel18.TabIndex = 42
        '
        'LinkLabel4x
        '
        Me.LinkLabel4x.AutoSize = True
        Me.LinkLabel4x.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel4x.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel4x.Location = New System.Drawing.Point(66, 20)
        Me.LinkLabel4x.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel4x.Name = "LinkLabel4x"
        Me.LinkLabel4x.Size = New System.Drawing.Size(44, 20)
        Me.LinkLabel4x.TabIndex = 23
        Me.LinkLabel4x.TabStop = True
        Me.LinkLabel4x.Text = "ご協力"
        Me.LinkLabel4x.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel4x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ作成者への支援がで" &
        "きる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「ご協力」ページを開きます。")
        '
        'LinkLabel3x
        '
        Me.LinkLabel3x.AutoSize = True
        Me.LinkLabel3x.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel3x.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel3x.Location = New System.Drawing.Point(33, 20)
        Me.LinkLabel3x.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel3x.Name = "LinkLabel3x"
        Me.LinkLabel3x.Size = New System.Drawing.Size(33, 20)
        Me.LinkLabel3x.TabIndex = 22
        Me.LinkLabel3x.TabStop = True
        Me.LinkLabel3x.Text = "詳細"
        Me.LinkLabel3x.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel3x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの詳細ページを開き" &
        "ます。")
        '
        'LinkLabel2x
        '
        Me.LinkLabel2x.AutoSize = True
        Me.LinkLabel2x.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel2x.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel2x.Location = New System.Drawing.Point(0, 20)
        Me.LinkLabel2x.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel2x.Name = "LinkLabel2x"
        Me.LinkLabel2x.Size = New System.Drawing.Size(33, 20)
        Me.LinkLabel2x.TabIndex = 21
        Me.LinkLabel2x.TabStop = True
        Me.LinkLabel2x.Text = "概要"
        Me.LinkLabel2x.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel2x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの概要ページを開き" &
        "ます。")
        '
        'LinkLabel1x
        '
        Me.LinkLabel1x.AutoSize = True
        Me.LinkLabel1x.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel18.SetColumnSpan(Me.LinkLabel1x, 3)
        Me.LinkLabel1x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel1x.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1x.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel1x.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel1x.Name = "LinkLabel1x"
        Me.LinkLabel1x.Size = New System.Drawing.Size(110, 20)
        Me.LinkLabel1x.TabIndex = 20
        Me.LinkLabel1x.TabStop = True
        Me.LinkLabel1x.Text = "brabetro.jp"
        Me.LinkLabel1x.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel1x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ作成者のサイト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[https:" &
        "//brabetro.jp] を開きます。")
        '
        'LabelZoomComment
        '
        Me.LabelZoomComment.BackColor = System.Drawing.Color.Transparent
        Me.LabelZoomComment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelZoomComment.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelZoomComment.Location = New System.Drawing.Point(0, 0)
        Me.LabelZoomComment.Name = "LabelZoomComment"
        Me.LabelZoomComment.Size = New System.Drawing.Size(379, 130)
        Me.LabelZoomComment.TabIndex = 29
        Me.LabelZoomComment.Text = "U+0000 (decimal=0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本ラテン文字（ASCII互換）" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Basic Latin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "U+0000 ～ U+9999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "登録済 200 文字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "定義枠 256 文字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(16進 15 行分)"
        Me.LabelZoomComment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUniZOOM
        '
        Me.LabelUniZOOM.BackColor = System.Drawing.SystemColors.ControlText
        Me.LabelUniZOOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelUniZOOM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelUniZOOM.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelUniZOOM.ForeColor = System.Drawing.SystemColors.Window
        Me.LabelUniZOOM.Location = New System.Drawing.Point(0, 0)
        Me.LabelUniZOOM.Name = "LabelUniZOOM"
        Me.LabelUniZOOM.Size = New System.Drawing.Size(321, 132)
        Me.LabelUniZOOM.TabIndex = 11
        Me.LabelUniZOOM.Text = "　"
        Me.LabelUniZOOM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUniZOOM.UseMnemonic = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'DataGridViewEx4
        '
        Me.DataGridViewEx4.AllowUserToAddRows = False
        Me.DataGridViewEx4.AllowUserToDeleteRows = False
        Me.DataGridViewEx4.AllowUserToResizeRows = False
        Me.DataGridViewEx4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEx4.Name = "DataGridViewEx4"
        Me.DataGridViewEx4.ReadOnly = True
        Me.DataGridViewEx4.RowTemplate.Height = 21
        Me.DataGridViewEx4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx4.Size = New System.Drawing.Size(646, 20)
        Me.DataGridViewEx4.TabIndex = 5
        '
        'DataGridViewEx3
        '
        Me.DataGridViewEx3.AllowUserToAddRows = False
        Me.DataGridViewEx3.AllowUserToDeleteRows = False
        Me.DataGridViewEx3.AllowUserToResizeRows = False
        Me.DataGridViewEx3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEx3.Name = "DataGridViewEx3"
        Me.DataGridViewEx3.ReadOnly = True
        Me.DataGridViewEx3.RowTemplate.Height = 21
        Me.DataGridViewEx3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx3.Size = New System.Drawing.Size(646, 20)
        Me.DataGridViewEx3.TabIndex = 5
        '
        'DataGridViewEx2
        '
        Me.DataGridViewEx2.AllowUserToAddRows = False
        Me.DataGridViewEx2.AllowUserToDeleteRows = False
        Me.DataGridViewEx2.AllowUserToResizeRows = False
        Me.DataGridViewEx2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridViewEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEx2.Name = "DataGridViewEx2"
        Me.DataGridViewEx2.ReadOnly = True
        Me.DataGridViewEx2.RowTemplate.Height = 21
        Me.DataGridViewEx2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx2.Size = New System.Drawing.Size(294, 25)
        Me.DataGridViewEx2.TabIndex = 4
        '
        'DataGridViewEx1
        '
        Me.DataGridViewEx1.AllowUserToAddRows = False
        Me.DataGridViewEx1.AllowUserToDeleteRows = False
        Me.DataGridViewEx1.AllowUserToResizeRows = False
        Me.DataGridViewEx1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridViewEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEx1.Name = "DataGridViewEx1"
        Me.DataGridViewEx1.ReadOnly = True
        Me.DataGridViewEx1.RowTemplate.Height = 21
        Me.DataGridViewEx1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx1.Size = New System.Drawing.Size(294, 25)
        Me.DataGridViewEx1.TabIndex = 4
        '
        'DataGridViewEx5
        '
        Me.DataGridViewEx5.AllowUserToAddRows = False
        Me.DataGridViewEx5.AllowUserToDeleteRows = False
        Me.DataGridViewEx5.AllowUserToResizeRows = False
        Me.DataGridViewEx5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewEx5.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewEx5.Name = "DataGridViewEx5"
        Me.DataGridViewEx5.ReadOnly = True
        Me.DataGridViewEx5.RowTemplate.Height = 21
        Me.DataGridViewEx5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx5.Size = New System.Drawing.Size(459, 245)
        Me.DataGridViewEx5.TabIndex = 30
        '
        'DataGridViewExUni
        '
        Me.DataGridViewExUni.AllowUserToAddRows = False
        Me.DataGridViewExUni.AllowUserToDeleteRows = False
        Me.DataGridViewExUni.AllowUserToResizeRows = False
        Me.DataGridViewExUni.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewExUni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExUni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewExUni.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewExUni.Name = "DataGridViewExUni"
        Me.DataGridViewExUni.ReadOnly = True
        Me.DataGridViewExUni.RowTemplate.Height = 21
        Me.DataGridViewExUni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewExUni.Size = New System.Drawing.Size(998, 245)
        Me.DataGridViewExUni.TabIndex = 3
        '
        'DataGridViewExUnx
        '
        Me.DataGridViewExUnx.AllowUserToAddRows = False
        Me.DataGridViewExUnx.AllowUserToDeleteRows = False
        Me.DataGridViewExUnx.AllowUserToResizeRows = False
        Me.DataGridViewExUnx.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewExUnx.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExUnx.Location = New System.Drawing.Point(207, 123)
        Me.DataGridViewExUnx.Name = "DataGridViewExUnx"
        Me.DataGridViewExUnx.ReadOnly = True
        Me.DataGridViewExUnx.RowTemplate.Height = 21
        Me.DataGridViewExUnx.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewExUnx.Size = New System.Drawing.Size(578, 93)
        Me.DataGridViewExUnx.TabIndex = 4
        Me.DataGridViewExUnx.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1464, 863)
        Me.Controls.Add(Me.SplitContainerBase)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.SplitContainerBase.Panel1.ResumeLayout(False)
        Me.SplitContainerBase.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerBase.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PanelEXPbase.ResumeLayout(False)
        Me.SplitContainerEXP0.Panel1.ResumeLayout(False)
        Me.SplitContainerEXP0.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerEXP0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerEXP0.ResumeLayout(False)
        Me.PanelEXP5.ResumeLayout(False)
        Me.PanelEXP5.PerformLayout()
        Me.PanelEXP1.ResumeLayout(False)
        Me.PanelEXP1.PerformLayout()
        Me.PanelEXP2.ResumeLayout(False)
        Me.PanelEXP2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelEX4.ResumeLayout(False)
        Me.PanelEX3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.PanelFonts.ResumeLayout(False)
        Me.PanelFonts2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.PanelFonts1.ResumeLayout(False)
        Me.SplitContainerExample.Panel1.ResumeLayout(False)
        Me.SplitContainerExample.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerExample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerExample.ResumeLayout(False)
        Me.PanelExample1.ResumeLayout(False)
        Me.PanelExample1.PerformLayout()
        Me.PanelExample4.ResumeLayout(False)
        Me.PanelExample4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExample2.ResumeLayout(False)
        Me.PanelExample2.PerformLayout()
        Me.PanelExample3.ResumeLayout(False)
        Me.PanelExample3.PerformLayout()
        Me.SplitContainerUni.Panel1.ResumeLayout(False)
        Me.SplitContainerUni.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerUni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerUni.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainerUniSub.Panel1.ResumeLayout(False)
        Me.SplitContainerUniSub.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerUniSub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerUniSub.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        CType(Me.DataGridViewEx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewEx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewExUni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewExUnx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
