Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_ColorComplementary = New System.Windows.Forms.Button()
        Me.Button_ColorReverse = New System.Windows.Forms.Button()
        Me.ButtonColorDialog = New System.Windows.Forms.Button()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxHint = New System.Windows.Forms.CheckBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonGradMixHV = New System.Windows.Forms.Button()
        Me.ButtonGradNoutanHV = New System.Windows.Forms.Button()
        Me.ButtonGradMixH = New System.Windows.Forms.Button()
        Me.ButtonGradNoutanH = New System.Windows.Forms.Button()
        Me.ButtonGradMeianHV = New System.Windows.Forms.Button()
        Me.ButtonGradMeianH = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonColorList = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_ColorB = New System.Windows.Forms.TrackBar()
        Me.TrackBar_ColorG = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_R = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_G = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_B = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ColorR = New System.Windows.Forms.TrackBar()
        Me.Button_ColorTrackSync = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_BackColor = New System.Windows.Forms.RadioButton()
        Me.ButtonColorPicker = New System.Windows.Forms.Button()
        Me.RadioButton_ForeColor = New System.Windows.Forms.RadioButton()
        Me.Button_ReverseColors2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelKIJUNcolor2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelFwdKIJUN2 = New System.Windows.Forms.Label()
        Me.ButtonFutureKIJUN2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelFwdKIJUN1 = New System.Windows.Forms.Label()
        Me.ButtonFutureKIJUN1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonHistoryKIJUN2 = New System.Windows.Forms.Button()
        Me.LabelBwdKIJUN2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelBwdKIJUN1 = New System.Windows.Forms.Label()
        Me.ButtonHistoryKIJUN1 = New System.Windows.Forms.Button()
        Me.LabelKIJUNcolor1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBoxTriangle = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxReverser = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGD = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCW = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBL = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWB = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TrackBarRotate = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRotate = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonColorCircleDivider = New System.Windows.Forms.Button()
        Me.ButtonColorList2 = New System.Windows.Forms.Button()
        Me.ButtonResetter = New System.Windows.Forms.Button()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelCollapser = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel_Label1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCopyRGB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_R = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_G = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopy_B = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexSharp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyHexOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyKnown = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopyBitMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemAddCollection = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.TrackBar_ColorB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ColorG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ColorR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.TrackBarRotate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRotate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_Label1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SplitContainer2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(679, 303)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.SplitContainer3, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelCollapser, 1, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 228)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(679, 75)
        Me.TableLayoutPanel10.TabIndex = 5
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer3.Panel1Collapsed = True
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel12)
        Me.SplitContainer3.Size = New System.Drawing.Size(669, 75)
        Me.SplitContainer3.SplitterDistance = 339
        Me.SplitContainer3.SplitterWidth = 1
        Me.SplitContainer3.TabIndex = 5
        Me.SplitContainer3.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 178.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(339, 100)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Button_ColorComplementary, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_ColorReverse, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonColorDialog, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel20, 1, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(279, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(60, 100)
        Me.TableLayoutPanel8.TabIndex = 76
        '
        'Button_ColorComplementary
        '
        Me.Button_ColorComplementary.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel8.SetColumnSpan(Me.Button_ColorComplementary, 2)
        Me.Button_ColorComplementary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ColorComplementary.Location = New System.Drawing.Point(0, 66)
        Me.Button_ColorComplementary.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ColorComplementary.Name = "Button_ColorComplementary"
        Me.Button_ColorComplementary.Size = New System.Drawing.Size(60, 34)
        Me.Button_ColorComplementary.TabIndex = 75
        Me.Button_ColorComplementary.TabStop = False
        Me.Button_ColorComplementary.Text = "補色"
        Me.ToolTip1.SetToolTip(Me.Button_ColorComplementary, "【補色】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RGB色相環で正反対に位置する色に変更します。")
        Me.Button_ColorComplementary.UseVisualStyleBackColor = True
        '
        'Button_ColorReverse
        '
        Me.Button_ColorReverse.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel8.SetColumnSpan(Me.Button_ColorReverse, 2)
        Me.Button_ColorReverse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ColorReverse.Location = New System.Drawing.Point(0, 33)
        Me.Button_ColorReverse.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ColorReverse.Name = "Button_ColorReverse"
        Me.Button_ColorReverse.Size = New System.Drawing.Size(60, 33)
        Me.Button_ColorReverse.TabIndex = 65
        Me.Button_ColorReverse.TabStop = False
        Me.Button_ColorReverse.Text = "反転色"
        Me.ToolTip1.SetToolTip(Me.Button_ColorReverse, "【反転色】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色のＲＧＢを、中央値を基準に反転させます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ネガ／ポジの反転）")
        Me.Button_ColorReverse.UseVisualStyleBackColor = True
        '
        'ButtonColorDialog
        '
        Me.ButtonColorDialog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonColorDialog.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonColorDialog.Location = New System.Drawing.Point(0, 0)
        Me.ButtonColorDialog.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonColorDialog.Name = "ButtonColorDialog"
        Me.ButtonColorDialog.Size = New System.Drawing.Size(38, 33)
        Me.ButtonColorDialog.TabIndex = 60
        Me.ButtonColorDialog.TabStop = False
        Me.ButtonColorDialog.Text = "標準"
        Me.ToolTip1.SetToolTip(Me.ButtonColorDialog, "【標準】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "標準的に提供されている「色の設定」画面（カラーダイアログ）を使って" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色を変更できます。慣れている方は こちらからご利用ください。")
        Me.ButtonColorDialog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.CheckBoxHint, 0, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(38, 0)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(22, 33)
        Me.TableLayoutPanel20.TabIndex = 74
        '
        'CheckBoxHint
        '
        Me.CheckBoxHint.AutoSize = True
        Me.CheckBoxHint.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxHint.Checked = True
        Me.CheckBoxHint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxHint.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxHint.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxHint.Name = "CheckBoxHint"
        Me.CheckBoxHint.Size = New System.Drawing.Size(20, 31)
        Me.CheckBoxHint.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.CheckBoxHint, "【ヒントの有無】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここにチェックが入っていると、ツールチップのヒントを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グラデーションの操作時にはヒントを表示しないほう" & _
                "が便利です。")
        Me.CheckBoxHint.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(181, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer1.Panel1MinSize = 0
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel13)
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(95, 100)
        Me.SplitContainer1.SplitterDistance = 32
        Me.SplitContainer1.TabIndex = 1
        Me.SplitContainer1.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradMixHV, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradNoutanHV, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradMixH, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradNoutanH, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradMeianHV, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonGradMeianH, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(32, 100)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(7, 34)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "縦横"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label3, "縦横に分割　　明暗・濃淡・混色" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（当初は１６分割で、２～100分割に変更できます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "その色の周辺もあわせて見ていくのに向いています。")
        '
        'ButtonGradMixHV
        '
        Me.ButtonGradMixHV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradMixHV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradMixHV.Location = New System.Drawing.Point(23, 66)
        Me.ButtonGradMixHV.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradMixHV.Name = "ButtonGradMixHV"
        Me.ButtonGradMixHV.Size = New System.Drawing.Size(9, 34)
        Me.ButtonGradMixHV.TabIndex = 75
        Me.ButtonGradMixHV.TabStop = False
        Me.ButtonGradMixHV.Text = "混色"
        Me.ToolTip1.SetToolTip(Me.ButtonGradMixHV, "【混色】（縦横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字色から下地色までの段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（中間色の階調パターン）")
        Me.ButtonGradMixHV.UseVisualStyleBackColor = True
        '
        'ButtonGradNoutanHV
        '
        Me.ButtonGradNoutanHV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradNoutanHV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradNoutanHV.Location = New System.Drawing.Point(15, 66)
        Me.ButtonGradNoutanHV.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradNoutanHV.Name = "ButtonGradNoutanHV"
        Me.ButtonGradNoutanHV.Size = New System.Drawing.Size(8, 34)
        Me.ButtonGradNoutanHV.TabIndex = 69
        Me.ButtonGradNoutanHV.TabStop = False
        Me.ButtonGradNoutanHV.Text = "濃淡"
        Me.ToolTip1.SetToolTip(Me.ButtonGradNoutanHV, "【濃淡】（縦横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色をもとにした段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0 と 255 を共に含まない　→　濃淡（同系色の明暗パターン）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0 と" & _
                " 255 を共に含む　→　グレースケールに沿った明暗グラデーション")
        Me.ButtonGradNoutanHV.UseVisualStyleBackColor = True
        '
        'ButtonGradMixH
        '
        Me.ButtonGradMixH.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradMixH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradMixH.Location = New System.Drawing.Point(23, 33)
        Me.ButtonGradMixH.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradMixH.Name = "ButtonGradMixH"
        Me.ButtonGradMixH.Size = New System.Drawing.Size(9, 33)
        Me.ButtonGradMixH.TabIndex = 64
        Me.ButtonGradMixH.TabStop = False
        Me.ButtonGradMixH.Text = "混色"
        Me.ToolTip1.SetToolTip(Me.ButtonGradMixH, "【混色】（横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字色から下地色までの段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（中間色の階調パターン）")
        Me.ButtonGradMixH.UseVisualStyleBackColor = True
        '
        'ButtonGradNoutanH
        '
        Me.ButtonGradNoutanH.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradNoutanH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradNoutanH.Location = New System.Drawing.Point(15, 33)
        Me.ButtonGradNoutanH.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradNoutanH.Name = "ButtonGradNoutanH"
        Me.ButtonGradNoutanH.Size = New System.Drawing.Size(8, 33)
        Me.ButtonGradNoutanH.TabIndex = 68
        Me.ButtonGradNoutanH.TabStop = False
        Me.ButtonGradNoutanH.Text = "濃淡"
        Me.ToolTip1.SetToolTip(Me.ButtonGradNoutanH, "【濃淡】（横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色をもとにした段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0 と 255 を共に含まない　→　濃淡（同系色の明暗パターン）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0 と " & _
                "255 を共に含む　→　グラデーションなし（明暗を選択可）")
        Me.ButtonGradNoutanH.UseVisualStyleBackColor = True
        '
        'ButtonGradMeianHV
        '
        Me.ButtonGradMeianHV.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradMeianHV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradMeianHV.Location = New System.Drawing.Point(7, 66)
        Me.ButtonGradMeianHV.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradMeianHV.Name = "ButtonGradMeianHV"
        Me.ButtonGradMeianHV.Size = New System.Drawing.Size(8, 34)
        Me.ButtonGradMeianHV.TabIndex = 67
        Me.ButtonGradMeianHV.TabStop = False
        Me.ButtonGradMeianHV.Text = "明暗"
        Me.ToolTip1.SetToolTip(Me.ButtonGradMeianHV, "【明暗】（縦横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色をもとにした段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（黒 ～ 基本色 ～ 白　中間色の明暗パターン。一般的用途）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "最下段はほぼ完全に色が抜けたグレースケールのグラデーションになります。")
        Me.ButtonGradMeianHV.UseVisualStyleBackColor = True
        '
        'ButtonGradMeianH
        '
        Me.ButtonGradMeianH.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGradMeianH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGradMeianH.Location = New System.Drawing.Point(7, 33)
        Me.ButtonGradMeianH.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGradMeianH.Name = "ButtonGradMeianH"
        Me.ButtonGradMeianH.Size = New System.Drawing.Size(8, 33)
        Me.ButtonGradMeianH.TabIndex = 66
        Me.ButtonGradMeianH.TabStop = False
        Me.ButtonGradMeianH.Text = "明暗"
        Me.ToolTip1.SetToolTip(Me.ButtonGradMeianH, "【明暗】（横）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択中の色をもとにした段階的なグラデーションを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（黒 ～ 基本色 ～ 白　中間色の明暗パターン。一般的用途）")
        Me.ButtonGradMeianH.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel5.SetColumnSpan(Me.TableLayoutPanel3, 4)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ComboBox1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonColorList, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(32, 33)
        Me.TableLayoutPanel3.TabIndex = 72
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.ComboBox1.DropDownHeight = 225
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 225
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.ItemHeight = 18
        Me.ComboBox1.Location = New System.Drawing.Point(1, 1)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(21, 24)
        Me.ComboBox1.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "色名順 (.NET)")
        '
        'ButtonColorList
        '
        Me.ButtonColorList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonColorList.Location = New System.Drawing.Point(23, 1)
        Me.ButtonColorList.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonColorList.Name = "ButtonColorList"
        Me.ButtonColorList.Size = New System.Drawing.Size(8, 31)
        Me.ButtonColorList.TabIndex = 73
        Me.ButtonColorList.Text = "一覧"
        Me.ToolTip1.SetToolTip(Me.ButtonColorList, "【一覧】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「基本色」色の系統ごとの基本となる色（色相環の色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「色名」名前のある色（概略）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「コレクション」自分で登録した色で配色表を作成可能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "など（上記３点については変更も可能です）")
        Me.ButtonColorList.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(0, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(7, 33)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "横"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label2, "横方向に分割　　明暗・濃淡・混色" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（あらかじめ、２～６４分割してあります）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その色に集中した作業がしや" & _
                "すくなっています。")
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorB, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorG, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_R, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_G, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_B, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorR, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button_ColorTrackSync, 2, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(59, 100)
        Me.TableLayoutPanel13.TabIndex = 1
        '
        'TrackBar_ColorB
        '
        Me.TrackBar_ColorB.BackColor = System.Drawing.Color.Blue
        Me.TrackBar_ColorB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorB.LargeChange = 1
        Me.TrackBar_ColorB.Location = New System.Drawing.Point(53, 66)
        Me.TrackBar_ColorB.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorB.Maximum = 255
        Me.TrackBar_ColorB.Name = "TrackBar_ColorB"
        Me.TrackBar_ColorB.Size = New System.Drawing.Size(1, 34)
        Me.TrackBar_ColorB.TabIndex = 54
        Me.TrackBar_ColorB.TabStop = False
        Me.TrackBar_ColorB.TickFrequency = 64
        Me.TrackBar_ColorB.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar_ColorG
        '
        Me.TrackBar_ColorG.BackColor = System.Drawing.Color.Green
        Me.TrackBar_ColorG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorG.LargeChange = 1
        Me.TrackBar_ColorG.Location = New System.Drawing.Point(53, 33)
        Me.TrackBar_ColorG.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorG.Maximum = 255
        Me.TrackBar_ColorG.Name = "TrackBar_ColorG"
        Me.TrackBar_ColorG.Size = New System.Drawing.Size(1, 33)
        Me.TrackBar_ColorG.TabIndex = 53
        Me.TrackBar_ColorG.TabStop = False
        Me.TrackBar_ColorG.TickFrequency = 64
        Me.TrackBar_ColorG.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDown_R
        '
        Me.NumericUpDown_R.BackColor = System.Drawing.Color.Red
        Me.NumericUpDown_R.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_R.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_R.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_R.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown_R.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_R.Name = "NumericUpDown_R"
        Me.NumericUpDown_R.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_R.TabIndex = 42
        Me.NumericUpDown_R.TabStop = False
        Me.NumericUpDown_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_G
        '
        Me.NumericUpDown_G.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_G.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_G.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_G.Location = New System.Drawing.Point(0, 33)
        Me.NumericUpDown_G.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_G.Name = "NumericUpDown_G"
        Me.NumericUpDown_G.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_G.TabIndex = 43
        Me.NumericUpDown_G.TabStop = False
        Me.NumericUpDown_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_B
        '
        Me.NumericUpDown_B.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_B.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_B.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_B.Location = New System.Drawing.Point(0, 66)
        Me.NumericUpDown_B.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_B.Name = "NumericUpDown_B"
        Me.NumericUpDown_B.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_B.TabIndex = 44
        Me.NumericUpDown_B.TabStop = False
        Me.NumericUpDown_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_ColorR
        '
        Me.TrackBar_ColorR.BackColor = System.Drawing.Color.Red
        Me.TrackBar_ColorR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorR.LargeChange = 1
        Me.TrackBar_ColorR.Location = New System.Drawing.Point(53, 0)
        Me.TrackBar_ColorR.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorR.Maximum = 255
        Me.TrackBar_ColorR.Name = "TrackBar_ColorR"
        Me.TrackBar_ColorR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar_ColorR.Size = New System.Drawing.Size(1, 33)
        Me.TrackBar_ColorR.TabIndex = 52
        Me.TrackBar_ColorR.TabStop = False
        Me.TrackBar_ColorR.TickFrequency = 64
        Me.TrackBar_ColorR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Button_ColorTrackSync
        '
        Me.Button_ColorTrackSync.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ColorTrackSync.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ColorTrackSync.Location = New System.Drawing.Point(36, 0)
        Me.Button_ColorTrackSync.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ColorTrackSync.Name = "Button_ColorTrackSync"
        Me.TableLayoutPanel13.SetRowSpan(Me.Button_ColorTrackSync, 3)
        Me.Button_ColorTrackSync.Size = New System.Drawing.Size(23, 100)
        Me.Button_ColorTrackSync.TabIndex = 62
        Me.Button_ColorTrackSync.TabStop = False
        Me.Button_ColorTrackSync.Text = "⏋" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "┤" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⏌"
        Me.ToolTip1.SetToolTip(Me.Button_ColorTrackSync, "バーの操作が連動する色の組み合わせをクリックで切り替えできます。")
        Me.Button_ColorTrackSync.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.86486!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.45946!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_BackColor, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonColorPicker, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_ForeColor, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Button_ReverseColors2, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel15, 1, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(178, 100)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'RadioButton_BackColor
        '
        Me.RadioButton_BackColor.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_BackColor.AutoSize = True
        Me.RadioButton_BackColor.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton_BackColor.Checked = True
        Me.RadioButton_BackColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButton_BackColor.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_BackColor.Location = New System.Drawing.Point(0, 66)
        Me.RadioButton_BackColor.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_BackColor.Name = "RadioButton_BackColor"
        Me.RadioButton_BackColor.Size = New System.Drawing.Size(61, 34)
        Me.RadioButton_BackColor.TabIndex = 1
        Me.RadioButton_BackColor.TabStop = True
        Me.RadioButton_BackColor.Text = "下地色"
        Me.RadioButton_BackColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton_BackColor.UseVisualStyleBackColor = False
        '
        'ButtonColorPicker
        '
        Me.TableLayoutPanel7.SetColumnSpan(Me.ButtonColorPicker, 3)
        Me.ButtonColorPicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonColorPicker.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonColorPicker.Location = New System.Drawing.Point(0, 0)
        Me.ButtonColorPicker.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonColorPicker.Name = "ButtonColorPicker"
        Me.ButtonColorPicker.Size = New System.Drawing.Size(177, 33)
        Me.ButtonColorPicker.TabIndex = 1
        Me.ButtonColorPicker.Text = "Color Picker"
        Me.ToolTip1.SetToolTip(Me.ButtonColorPicker, resources.GetString("ButtonColorPicker.ToolTip"))
        Me.ButtonColorPicker.UseVisualStyleBackColor = True
        '
        'RadioButton_ForeColor
        '
        Me.RadioButton_ForeColor.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_ForeColor.AutoSize = True
        Me.RadioButton_ForeColor.BackColor = System.Drawing.Color.Gainsboro
        Me.RadioButton_ForeColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_ForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButton_ForeColor.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ForeColor.Location = New System.Drawing.Point(0, 33)
        Me.RadioButton_ForeColor.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_ForeColor.Name = "RadioButton_ForeColor"
        Me.RadioButton_ForeColor.Size = New System.Drawing.Size(61, 33)
        Me.RadioButton_ForeColor.TabIndex = 2
        Me.RadioButton_ForeColor.Text = "文字色"
        Me.RadioButton_ForeColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton_ForeColor.UseVisualStyleBackColor = False
        '
        'Button_ReverseColors2
        '
        Me.Button_ReverseColors2.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ReverseColors2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ReverseColors2.Location = New System.Drawing.Point(153, 33)
        Me.Button_ReverseColors2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ReverseColors2.Name = "Button_ReverseColors2"
        Me.TableLayoutPanel7.SetRowSpan(Me.Button_ReverseColors2, 2)
        Me.Button_ReverseColors2.Size = New System.Drawing.Size(24, 67)
        Me.Button_ReverseColors2.TabIndex = 62
        Me.Button_ReverseColors2.TabStop = False
        Me.Button_ReverseColors2.Text = "入替"
        Me.ToolTip1.SetToolTip(Me.Button_ReverseColors2, "【入替】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字色と下地色を単純に入れ替えます。")
        Me.Button_ReverseColors2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 4
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.LabelKIJUNcolor2, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel19, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel16, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel18, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel17, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.LabelKIJUNcolor1, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(61, 33)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel7.SetRowSpan(Me.TableLayoutPanel15, 2)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(92, 67)
        Me.TableLayoutPanel15.TabIndex = 76
        '
        'LabelKIJUNcolor2
        '
        Me.LabelKIJUNcolor2.AutoSize = True
        Me.LabelKIJUNcolor2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKIJUNcolor2.Location = New System.Drawing.Point(1, 34)
        Me.LabelKIJUNcolor2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKIJUNcolor2.Name = "LabelKIJUNcolor2"
        Me.LabelKIJUNcolor2.Size = New System.Drawing.Size(33, 32)
        Me.LabelKIJUNcolor2.TabIndex = 85
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.LabelFwdKIJUN2, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.ButtonFutureKIJUN2, 1, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(63, 34)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(27, 32)
        Me.TableLayoutPanel19.TabIndex = 83
        '
        'LabelFwdKIJUN2
        '
        Me.LabelFwdKIJUN2.AutoSize = True
        Me.LabelFwdKIJUN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFwdKIJUN2.Enabled = False
        Me.LabelFwdKIJUN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelFwdKIJUN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFwdKIJUN2.Location = New System.Drawing.Point(0, 1)
        Me.LabelFwdKIJUN2.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.LabelFwdKIJUN2.Name = "LabelFwdKIJUN2"
        Me.LabelFwdKIJUN2.Size = New System.Drawing.Size(14, 30)
        Me.LabelFwdKIJUN2.TabIndex = 0
        Me.LabelFwdKIJUN2.Text = "►"
        Me.LabelFwdKIJUN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelFwdKIJUN2, "次の下地色")
        '
        'ButtonFutureKIJUN2
        '
        Me.ButtonFutureKIJUN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFutureKIJUN2.Enabled = False
        Me.ButtonFutureKIJUN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFutureKIJUN2.Location = New System.Drawing.Point(15, 0)
        Me.ButtonFutureKIJUN2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFutureKIJUN2.Name = "ButtonFutureKIJUN2"
        Me.ButtonFutureKIJUN2.Size = New System.Drawing.Size(12, 32)
        Me.ButtonFutureKIJUN2.TabIndex = 63
        Me.ButtonFutureKIJUN2.Text = "▾"
        Me.ToolTip1.SetToolTip(Me.ButtonFutureKIJUN2, "後続の下地色")
        Me.ButtonFutureKIJUN2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.LabelFwdKIJUN1, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.ButtonFutureKIJUN1, 1, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(63, 1)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(27, 32)
        Me.TableLayoutPanel16.TabIndex = 82
        '
        'LabelFwdKIJUN1
        '
        Me.LabelFwdKIJUN1.AutoSize = True
        Me.LabelFwdKIJUN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFwdKIJUN1.Enabled = False
        Me.LabelFwdKIJUN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelFwdKIJUN1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFwdKIJUN1.Location = New System.Drawing.Point(0, 1)
        Me.LabelFwdKIJUN1.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.LabelFwdKIJUN1.Name = "LabelFwdKIJUN1"
        Me.LabelFwdKIJUN1.Size = New System.Drawing.Size(14, 30)
        Me.LabelFwdKIJUN1.TabIndex = 0
        Me.LabelFwdKIJUN1.Text = "►"
        Me.LabelFwdKIJUN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelFwdKIJUN1, "次の文字色")
        '
        'ButtonFutureKIJUN1
        '
        Me.ButtonFutureKIJUN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFutureKIJUN1.Enabled = False
        Me.ButtonFutureKIJUN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFutureKIJUN1.Location = New System.Drawing.Point(15, 0)
        Me.ButtonFutureKIJUN1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFutureKIJUN1.Name = "ButtonFutureKIJUN1"
        Me.ButtonFutureKIJUN1.Size = New System.Drawing.Size(12, 32)
        Me.ButtonFutureKIJUN1.TabIndex = 63
        Me.ButtonFutureKIJUN1.Text = "▾"
        Me.ToolTip1.SetToolTip(Me.ButtonFutureKIJUN1, "後続の文字色")
        Me.ButtonFutureKIJUN1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.ButtonHistoryKIJUN2, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.LabelBwdKIJUN2, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(35, 34)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(27, 32)
        Me.TableLayoutPanel18.TabIndex = 81
        '
        'ButtonHistoryKIJUN2
        '
        Me.ButtonHistoryKIJUN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonHistoryKIJUN2.Enabled = False
        Me.ButtonHistoryKIJUN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHistoryKIJUN2.Location = New System.Drawing.Point(15, 0)
        Me.ButtonHistoryKIJUN2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonHistoryKIJUN2.Name = "ButtonHistoryKIJUN2"
        Me.ButtonHistoryKIJUN2.Size = New System.Drawing.Size(12, 32)
        Me.ButtonHistoryKIJUN2.TabIndex = 64
        Me.ButtonHistoryKIJUN2.Text = "▾"
        Me.ToolTip1.SetToolTip(Me.ButtonHistoryKIJUN2, "過去の下地色")
        Me.ButtonHistoryKIJUN2.UseVisualStyleBackColor = True
        '
        'LabelBwdKIJUN2
        '
        Me.LabelBwdKIJUN2.AutoSize = True
        Me.LabelBwdKIJUN2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBwdKIJUN2.Enabled = False
        Me.LabelBwdKIJUN2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelBwdKIJUN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBwdKIJUN2.Location = New System.Drawing.Point(1, 1)
        Me.LabelBwdKIJUN2.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelBwdKIJUN2.Name = "LabelBwdKIJUN2"
        Me.LabelBwdKIJUN2.Size = New System.Drawing.Size(13, 30)
        Me.LabelBwdKIJUN2.TabIndex = 0
        Me.LabelBwdKIJUN2.Text = "◄"
        Me.LabelBwdKIJUN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBwdKIJUN2, "前の下地色")
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.LabelBwdKIJUN1, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonHistoryKIJUN1, 1, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(35, 1)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(27, 32)
        Me.TableLayoutPanel17.TabIndex = 80
        '
        'LabelBwdKIJUN1
        '
        Me.LabelBwdKIJUN1.AutoSize = True
        Me.LabelBwdKIJUN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBwdKIJUN1.Enabled = False
        Me.LabelBwdKIJUN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelBwdKIJUN1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBwdKIJUN1.Location = New System.Drawing.Point(1, 1)
        Me.LabelBwdKIJUN1.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelBwdKIJUN1.Name = "LabelBwdKIJUN1"
        Me.LabelBwdKIJUN1.Size = New System.Drawing.Size(13, 30)
        Me.LabelBwdKIJUN1.TabIndex = 0
        Me.LabelBwdKIJUN1.Text = "◄"
        Me.LabelBwdKIJUN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelBwdKIJUN1, "前の文字色")
        '
        'ButtonHistoryKIJUN1
        '
        Me.ButtonHistoryKIJUN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonHistoryKIJUN1.Enabled = False
        Me.ButtonHistoryKIJUN1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHistoryKIJUN1.Location = New System.Drawing.Point(15, 0)
        Me.ButtonHistoryKIJUN1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonHistoryKIJUN1.Name = "ButtonHistoryKIJUN1"
        Me.ButtonHistoryKIJUN1.Size = New System.Drawing.Size(12, 32)
        Me.ButtonHistoryKIJUN1.TabIndex = 63
        Me.ButtonHistoryKIJUN1.Text = "▾"
        Me.ToolTip1.SetToolTip(Me.ButtonHistoryKIJUN1, "過去の文字色")
        Me.ButtonHistoryKIJUN1.UseVisualStyleBackColor = True
        '
        'LabelKIJUNcolor1
        '
        Me.LabelKIJUNcolor1.AutoSize = True
        Me.LabelKIJUNcolor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKIJUNcolor1.Location = New System.Drawing.Point(1, 1)
        Me.LabelKIJUNcolor1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKIJUNcolor1.Name = "LabelKIJUNcolor1"
        Me.LabelKIJUNcolor1.Size = New System.Drawing.Size(33, 32)
        Me.LabelKIJUNcolor1.TabIndex = 84
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 8
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.ComboBox3, 6, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label8, 2, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.CheckBoxTriangle, 6, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label5, 5, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel9, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.TrackBarRotate, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.NumericUpDownRotate, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel21, 3, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel14, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(669, 75)
        Me.TableLayoutPanel12.TabIndex = 80
        '
        'ComboBox3
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.ComboBox3, 2)
        Me.ComboBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox3.DropDownHeight = 225
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.DropDownWidth = 500
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.IntegralHeight = False
        Me.ComboBox3.ItemHeight = 15
        Me.ComboBox3.Items.AddRange(New Object() {"しない　　クリックではコピーしない", "R,G,B　　Red, Green, Blue を [,] で繋げて 0～255 の 10進数で表記", "#16進　　Red, Green, Blue を２桁ごとの16進数で、先頭に [#] を付けて表記", "16進　　Red, Green, Blue を２桁ごとの16進数で、先頭に [#] を付けずに表記", "色名　　英語や日本語等による名称。", "画像　　横40×縦20(pixel)のビットマップ画像"})
        Me.ComboBox3.Location = New System.Drawing.Point(602, 27)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(66, 23)
        Me.ComboBox3.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "【クリックでコピー】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　カラーコードの文字列、または、色を画像にして、コピーできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　選択肢よりお選びください。")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(216, 51)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 23)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "機能"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(1, 1)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TableLayoutPanel12.SetRowSpan(Me.Label6, 3)
        Me.Label6.Size = New System.Drawing.Size(23, 73)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "設定"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxTriangle
        '
        Me.CheckBoxTriangle.AutoSize = True
        Me.CheckBoxTriangle.Checked = True
        Me.CheckBoxTriangle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel12.SetColumnSpan(Me.CheckBoxTriangle, 2)
        Me.CheckBoxTriangle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxTriangle.Location = New System.Drawing.Point(602, 1)
        Me.CheckBoxTriangle.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxTriangle.Name = "CheckBoxTriangle"
        Me.CheckBoxTriangle.Padding = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.CheckBoxTriangle.Size = New System.Drawing.Size(66, 25)
        Me.CheckBoxTriangle.TabIndex = 16
        Me.CheckBoxTriangle.Text = "分岐点"
        Me.CheckBoxTriangle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxTriangle, "【分岐点】▲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "明暗のグラデーション表示で、明と暗との分岐点となる基本色の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本色とは反転色の関係にした三角形の印で" & _
                "グラデーション内に示します。")
        Me.CheckBoxTriangle.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(546, 27)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 23)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "コピー"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBoxReverser, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBoxGD, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBoxCW, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBoxBL, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBoxWB, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(25, 1)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel12.SetRowSpan(Me.TableLayoutPanel9, 3)
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(190, 73)
        Me.TableLayoutPanel9.TabIndex = 79
        '
        'CheckBoxReverser
        '
        Me.CheckBoxReverser.AutoSize = True
        Me.TableLayoutPanel9.SetColumnSpan(Me.CheckBoxReverser, 2)
        Me.CheckBoxReverser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxReverser.Location = New System.Drawing.Point(132, 1)
        Me.CheckBoxReverser.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxReverser.Name = "CheckBoxReverser"
        Me.CheckBoxReverser.Padding = New System.Windows.Forms.Padding(7, 3, 0, 0)
        Me.CheckBoxReverser.Size = New System.Drawing.Size(57, 23)
        Me.CheckBoxReverser.TabIndex = 85
        Me.CheckBoxReverser.Text = "正転"
        Me.ToolTip1.SetToolTip(Me.CheckBoxReverser, "【左上の色相環の順序】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "色一覧での記載順に、色相環での掲載順序を選べま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　【正転】時計回り" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックあり　✓　【反転】反時計回り")
        Me.CheckBoxReverser.UseVisualStyleBackColor = True
        '
        'CheckBoxGD
        '
        Me.CheckBoxGD.AutoSize = True
        Me.CheckBoxGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGD.Location = New System.Drawing.Point(1, 25)
        Me.CheckBoxGD.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGD.Name = "CheckBoxGD"
        Me.CheckBoxGD.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxGD.Size = New System.Drawing.Size(97, 22)
        Me.CheckBoxGD.TabIndex = 74
        Me.CheckBoxGD.Text = "四角形"
        Me.CheckBoxGD.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBoxGD, "【左上の表示域】　このチェックでは３通りの状態を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　【四角形】グラ" & _
                "デーションのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックあり　✓　【色相環】３種類" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェック埋め　■　【線型グラデーション】")
        Me.CheckBoxGD.UseVisualStyleBackColor = True
        '
        'CheckBoxCW
        '
        Me.CheckBoxCW.AutoSize = True
        Me.CheckBoxCW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCW.Location = New System.Drawing.Point(1, 48)
        Me.CheckBoxCW.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxCW.Name = "CheckBoxCW"
        Me.CheckBoxCW.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxCW.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxCW.TabIndex = 76
        Me.CheckBoxCW.Text = "円弧"
        Me.CheckBoxCW.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBoxCW, "【色相環の種類】　このチェックでは３通りの状態を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　円弧のブロック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　チェックあり　✓　円弧のブロックの中央にグラデーション360度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェック埋め　■　グラデーション360度")
        Me.CheckBoxCW.UseVisualStyleBackColor = True
        '
        'CheckBoxBL
        '
        Me.CheckBoxBL.AutoSize = True
        Me.TableLayoutPanel9.SetColumnSpan(Me.CheckBoxBL, 3)
        Me.CheckBoxBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxBL.Location = New System.Drawing.Point(99, 48)
        Me.CheckBoxBL.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxBL.Name = "CheckBoxBL"
        Me.CheckBoxBL.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxBL.Size = New System.Drawing.Size(90, 24)
        Me.CheckBoxBL.TabIndex = 76
        Me.CheckBoxBL.Text = "枠線なし"
        Me.ToolTip1.SetToolTip(Me.CheckBoxBL, "【左上の色相環の枠線】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　なし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェック" & _
                "あり　✓　あり")
        Me.CheckBoxBL.UseVisualStyleBackColor = True
        '
        'CheckBoxWB
        '
        Me.CheckBoxWB.AutoSize = True
        Me.TableLayoutPanel9.SetColumnSpan(Me.CheckBoxWB, 3)
        Me.CheckBoxWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxWB.Location = New System.Drawing.Point(99, 25)
        Me.CheckBoxWB.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxWB.Name = "CheckBoxWB"
        Me.CheckBoxWB.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxWB.Size = New System.Drawing.Size(90, 22)
        Me.CheckBoxWB.TabIndex = 75
        Me.CheckBoxWB.Text = "中白（明）"
        Me.CheckBoxWB.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBoxWB, "このチェックでは３通りの状態を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【左" & _
                "上の色相環グラデーション時の中央部の明暗】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　明（中央白）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックあり　✓　暗（中央黒）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェック埋め　■　色埋め（中央部ま" & _
                "で色で埋まる。四角形では[明]と同じ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【左上の円弧ブロック時の中央部】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　□　中空き" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックあり　✓　中埋め" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　チェック埋め　■　中埋め")
        Me.CheckBoxWB.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel9.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ComboBox2, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(130, 23)
        Me.TableLayoutPanel6.TabIndex = 78
        '
        'ComboBox2
        '
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.DropDownHeight = 225
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.DropDownWidth = 128
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.ItemHeight = 15
        Me.ComboBox2.Location = New System.Drawing.Point(1, 1)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox2.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "色相環")
        '
        'TrackBarRotate
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.TrackBarRotate, 2)
        Me.TrackBarRotate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRotate.Location = New System.Drawing.Point(331, 1)
        Me.TrackBarRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRotate.Maximum = 360
        Me.TrackBarRotate.Name = "TrackBarRotate"
        Me.TrackBarRotate.Size = New System.Drawing.Size(270, 25)
        Me.TrackBarRotate.SmallChange = 5
        Me.TrackBarRotate.TabIndex = 14
        Me.TrackBarRotate.TickFrequency = 30
        Me.TrackBarRotate.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRotate
        '
        Me.NumericUpDownRotate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRotate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRotate.Location = New System.Drawing.Point(275, 1)
        Me.NumericUpDownRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRotate.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDownRotate.Name = "NumericUpDownRotate"
        Me.NumericUpDownRotate.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownRotate.TabIndex = 80
        Me.NumericUpDownRotate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(216, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 25)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "回転角度"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 5
        Me.TableLayoutPanel12.SetColumnSpan(Me.TableLayoutPanel21, 5)
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.Button5, 3, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button4, 4, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.ButtonColorCircleDivider, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.ButtonColorList2, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.ButtonResetter, 0, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(275, 51)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(393, 23)
        Me.TableLayoutPanel21.TabIndex = 88
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Location = New System.Drawing.Point(234, 0)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(78, 23)
        Me.Button5.TabIndex = 89
        Me.Button5.Text = "色立体"
        Me.ToolTip1.SetToolTip(Me.Button5, resources.GetString("Button5.ToolTip"))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Location = New System.Drawing.Point(312, 0)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 23)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "調整"
        Me.ToolTip1.SetToolTip(Me.Button4, "【色調整ツール】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各種「色空間」の数値と連動して、選択色を調整します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "色相・彩度・明度・輝度などの具体的な数値を調整して、色を決定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（パソコンでは RGBで表現可能な 約1677万色の範囲となります。）(256×25" & _
                "6×256=16,777,216色)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（色を半透明にする 透過量(A)の指定には、こちらで対応します。）")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonColorCircleDivider
        '
        Me.ButtonColorCircleDivider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonColorCircleDivider.Location = New System.Drawing.Point(156, 0)
        Me.ButtonColorCircleDivider.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonColorCircleDivider.Name = "ButtonColorCircleDivider"
        Me.ButtonColorCircleDivider.Size = New System.Drawing.Size(78, 23)
        Me.ButtonColorCircleDivider.TabIndex = 86
        Me.ButtonColorCircleDivider.Text = "分割"
        Me.ToolTip1.SetToolTip(Me.ButtonColorCircleDivider, "【色相環分割】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "360度の色相環を、格子状に等間隔で分割して表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "（分割なしの色相環は、左にある設定から左上部に表示できます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（分割表示では、回転や反転は無効になります）")
        Me.ButtonColorCircleDivider.UseVisualStyleBackColor = True
        '
        'ButtonColorList2
        '
        Me.ButtonColorList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonColorList2.Location = New System.Drawing.Point(78, 0)
        Me.ButtonColorList2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonColorList2.Name = "ButtonColorList2"
        Me.ButtonColorList2.Size = New System.Drawing.Size(78, 23)
        Me.ButtonColorList2.TabIndex = 87
        Me.ButtonColorList2.Text = "一覧"
        Me.ToolTip1.SetToolTip(Me.ButtonColorList2, "【一覧】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「基本色」色の系統ごとの基本となる色（色相環の色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「色名」名前" & _
                "のある色（概略）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「コレクション」自分で登録した色で配色表を作成可能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "など（上記３点については変更も可能です）")
        Me.ButtonColorList2.UseVisualStyleBackColor = True
        '
        'ButtonResetter
        '
        Me.ButtonResetter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonResetter.Location = New System.Drawing.Point(0, 0)
        Me.ButtonResetter.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonResetter.Name = "ButtonResetter"
        Me.ButtonResetter.Size = New System.Drawing.Size(78, 23)
        Me.ButtonResetter.TabIndex = 15
        Me.ButtonResetter.Text = "初期化"
        Me.ToolTip1.SetToolTip(Me.ButtonResetter, "【初期化】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションを含む変更した色データや選択肢の状況をすべてリセットして" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "当アプリがインストールされた時点の状態に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "初期化を実行すると、当アプリは初期状態で再起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションなど残したいものがある場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期" & _
                "化する前に別途バックアップをとっておいてください。")
        Me.ButtonResetter.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel12.SetColumnSpan(Me.TableLayoutPanel14, 2)
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(275, 27)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(270, 23)
        Me.TableLayoutPanel14.TabIndex = 86
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(180, 0)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "コレクション"
        Me.ToolTip1.SetToolTip(Me.Button3, "【コレクション】　データのメンテナンス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションのデータを「初期化」する、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[メモ帳] を使って、コレクションデータのテキストフ" & _
                "ァイルを「編集」できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　コレクション　CollectedColors.txt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「初期化」では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コレクションを今回起動時の初期値、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "インストール時点の初期値に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「編集」で間違ってしまった場合も「初期化」で元に戻せます。")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(90, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "色名"
        Me.ToolTip1.SetToolTip(Me.Button2, "【色名】　データのメンテナンス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "色名のデータを「初期化」する、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[メモ帳] を使って、" & _
                "色名データのテキストファイルを「編集」できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　色名　NamedColors.txt")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "基本色"
        Me.ToolTip1.SetToolTip(Me.Button1, "【基本色】　データのメンテナンス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本色のデータを「初期化」する、もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[メモ帳] を使って、基本色データのテキスト" & _
                "ファイルを「編集」できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　基本色　BasicColors.txt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここ" & _
                "での基本色とは、左上部の色相環やグラデーション等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ならびに一覧画面での基本色に共通して用いているものです。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(216, 27)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 23)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "編集"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCollapser
        '
        Me.LabelCollapser.AutoSize = True
        Me.LabelCollapser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCollapser.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelCollapser.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCollapser.Location = New System.Drawing.Point(669, 0)
        Me.LabelCollapser.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCollapser.Name = "LabelCollapser"
        Me.LabelCollapser.Size = New System.Drawing.Size(10, 75)
        Me.LabelCollapser.TabIndex = 6
        Me.LabelCollapser.Text = ":" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":"
        Me.LabelCollapser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelCollapser, "[パネル切替]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下段部分の表示を切り替えて、グラデーション描画の変更や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "色名データ等のメンテナンスなどの機能ボタン等を表示します。")
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer2.Size = New System.Drawing.Size(673, 225)
        Me.SplitContainer2.SplitterDistance = 380
        Me.SplitContainer2.TabIndex = 1
        Me.SplitContainer2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(380, 225)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox4, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox3, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel_Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox2, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(289, 225)
        Me.TableLayoutPanel4.TabIndex = 10
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 189)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(289, 36)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "【混合】　文字色から下地色までの混合色のグラデーションです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（中間色の階調パターン）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックで変更を開始し、２回目のクリックで変更が確定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "マウスポインタが領域から出ると変更を" & _
                "中断して元に戻ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左下のボタンからは階調表示と調整もできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　このヒントは右下のチェックボックスで ON/OFF できます。")
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 156)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(289, 33)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, resources.GetString("PictureBox3.ToolTip"))
        '
        'TableLayoutPanel_Label1
        '
        Me.TableLayoutPanel_Label1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.TableLayoutPanel_Label1.ColumnCount = 1
        Me.TableLayoutPanel_Label1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TableLayoutPanel_Label1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel_Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Label1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Label1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.TableLayoutPanel_Label1.Name = "TableLayoutPanel_Label1"
        Me.TableLayoutPanel_Label1.RowCount = 1
        Me.TableLayoutPanel_Label1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_Label1.Size = New System.Drawing.Size(289, 120)
        Me.TableLayoutPanel_Label1.TabIndex = 4
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyRGB, Me.ToolStripMenuItemCopyHexSharp, Me.ToolStripSeparator3, Me.ToolStripMenuItemCopy, Me.ToolStripMenuItemCopyBitMap, Me.ToolStripSeparator1, Me.ToolStripMenuItemPaste, Me.ToolStripSeparator2, Me.ToolStripMenuItemAddCollection})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(274, 154)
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemCopy
        '
        Me.ToolStripMenuItemCopy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopyKnown})
        Me.ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        Me.ToolStripMenuItemCopy.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemCopy.Text = "コピー（文字すべて）"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemPaste
        '
        Me.ToolStripMenuItemPaste.Name = "ToolStripMenuItemPaste"
        Me.ToolStripMenuItemPaste.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemPaste.Text = "貼り付け（文字列判定）"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(270, 6)
        '
        'ToolStripMenuItemAddCollection
        '
        Me.ToolStripMenuItemAddCollection.Name = "ToolStripMenuItemAddCollection"
        Me.ToolStripMenuItemAddCollection.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItemAddCollection.Text = "コレクションに追加"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(283, 114)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "12,345"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 123)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(289, 33)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "【明暗】　選択中の色をもとにしたグラデーションです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（黒 ～ 基本色 ～ 白　中間色の明暗パターン。一般的用途" & _
                "）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックで変更を開始し、２回目のクリックで変更が確定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "マ" & _
                "ウスポインタが領域から出ると変更を中断して元に戻ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左下のボタンからは階調表示と調整もできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　このヒントは右下のチェックボックスで ON/OFF できます。")
        '
        'ColorDialog1
        '
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Form1
        '
        Me.AcceptButton = Me.ButtonColorPicker
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(679, 303)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ColorCode Researcher"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.TrackBar_ColorB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ColorG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_ColorR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.TrackBarRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRotate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_Label1.ResumeLayout(False)
        Me.TableLayoutPanel_Label1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
