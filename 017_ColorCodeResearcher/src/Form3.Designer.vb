<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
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
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.CheckBoxClarification = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxTwist = New System.Windows.Forms.CheckBox()
        Me.LabelSelectedColor = New System.Windows.Forms.Label()
        Me.TableLayoutPanelOneColor = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxFeedBack1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBoxGammaH1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGammaV1 = New System.Windows.Forms.CheckBox()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.LabelText = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanelTwoColors = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxGammaV2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFeedBack2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGammaH2 = New System.Windows.Forms.CheckBox()
        Me.LabelOriginalColorR = New System.Windows.Forms.Label()
        Me.LabelOriginalColorL = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewSC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelOneColor.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanelTwoColors.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewSC, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(414, 419)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'DataGridViewSC
        '
        Me.DataGridViewSC.AllowUserToAddRows = False
        Me.DataGridViewSC.AllowUserToDeleteRows = False
        Me.DataGridViewSC.AllowUserToResizeRows = False
        Me.DataGridViewSC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewSC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewSC.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewSC.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSC.Location = New System.Drawing.Point(0, 50)
        Me.DataGridViewSC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewSC.Name = "DataGridViewSC"
        Me.DataGridViewSC.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewSC.RowTemplate.Height = 21
        Me.DataGridViewSC.Size = New System.Drawing.Size(414, 369)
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
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBar1, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxClarification, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(414, 25)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(184, 1)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDown1.TabIndex = 146
        Me.NumericUpDown1.TabStop = False
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 23)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(133, 1)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 23)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "分割数"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar1.Location = New System.Drawing.Point(235, 1)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 2
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(178, 23)
        Me.TrackBar1.TabIndex = 19
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 16
        '
        'CheckBoxClarification
        '
        Me.CheckBoxClarification.AutoSize = True
        Me.CheckBoxClarification.Checked = True
        Me.CheckBoxClarification.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxClarification.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxClarification.Location = New System.Drawing.Point(65, 4)
        Me.CheckBoxClarification.Name = "CheckBoxClarification"
        Me.CheckBoxClarification.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxClarification.Size = New System.Drawing.Size(64, 17)
        Me.CheckBoxClarification.TabIndex = 147
        Me.CheckBoxClarification.Text = "明確化"
        Me.CheckBoxClarification.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxClarification, "【明確化】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポイントとなる四隅の色を正しい色にして、わかりやすくします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（グラデーション描画に起因するわずかな誤差を吸" & _
        "収します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[明暗]の場合は基本的に、左辺が黒、右辺が白となります。）")
        Me.CheckBoxClarification.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxTwist, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(414, 25)
        Me.TableLayoutPanel3.TabIndex = 17
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(42, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(371, 23)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "ここをクリックすると、このグラデーション描画域内での、マウスの動きに応じて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択色の位" & _
        "置(▼)を自在に移動できるようになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（再びクリックすれば位置を確定できます。描画域を出てもそこで確定します。" & _
        "）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（明暗・濃淡のみ。混色の場合は選択色がないため無効です。）")
        '
        'CheckBoxTwist
        '
        Me.CheckBoxTwist.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxTwist.AutoSize = True
        Me.CheckBoxTwist.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxTwist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxTwist.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBoxTwist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxTwist.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxTwist.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxTwist.Name = "CheckBoxTwist"
        Me.CheckBoxTwist.Size = New System.Drawing.Size(40, 23)
        Me.CheckBoxTwist.TabIndex = 0
        Me.CheckBoxTwist.Text = "捻転"
        Me.CheckBoxTwist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxTwist, resources.GetString("CheckBoxTwist.ToolTip"))
        Me.CheckBoxTwist.UseVisualStyleBackColor = True
        '
        'LabelSelectedColor
        '
        Me.LabelSelectedColor.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSelectedColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSelectedColor.Location = New System.Drawing.Point(1, 1)
        Me.LabelSelectedColor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSelectedColor.Name = "LabelSelectedColor"
        Me.TableLayoutPanelOneColor.SetRowSpan(Me.LabelSelectedColor, 2)
        Me.LabelSelectedColor.Size = New System.Drawing.Size(40, 50)
        Me.LabelSelectedColor.TabIndex = 1
        Me.LabelSelectedColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanelOneColor
        '
        Me.TableLayoutPanelOneColor.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelOneColor.ColumnCount = 7
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.5!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.5!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.5!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.5!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.5!))
        Me.TableLayoutPanelOneColor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.5!))
        Me.TableLayoutPanelOneColor.Controls.Add(Me.CheckBoxFeedBack1, 2, 1)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.NumericUpDown2, 3, 1)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.Button3, 4, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.LabelSelectedColor, 0, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.Button2, 6, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.Button1, 5, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.CheckBoxGammaH1, 2, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.CheckBoxGammaV1, 3, 0)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.TrackBar2, 4, 1)
        Me.TableLayoutPanelOneColor.Controls.Add(Me.LabelText, 1, 0)
        Me.TableLayoutPanelOneColor.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelOneColor.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelOneColor.Name = "TableLayoutPanelOneColor"
        Me.TableLayoutPanelOneColor.RowCount = 2
        Me.TableLayoutPanelOneColor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanelOneColor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelOneColor.Size = New System.Drawing.Size(249, 52)
        Me.TableLayoutPanelOneColor.TabIndex = 18
        '
        'CheckBoxFeedBack1
        '
        Me.CheckBoxFeedBack1.AutoSize = True
        Me.CheckBoxFeedBack1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxFeedBack1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFeedBack1.Location = New System.Drawing.Point(106, 26)
        Me.CheckBoxFeedBack1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFeedBack1.Name = "CheckBoxFeedBack1"
        Me.CheckBoxFeedBack1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxFeedBack1.Size = New System.Drawing.Size(37, 25)
        Me.CheckBoxFeedBack1.TabIndex = 150
        Me.CheckBoxFeedBack1.Text = "反映"
        Me.CheckBoxFeedBack1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFeedBack1, "【反映】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックを入れておくと、クリックしたセルの色が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メイン画面の選択色に反映されま" & _
        "す。")
        Me.CheckBoxFeedBack1.UseVisualStyleBackColor = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(144, 26)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(37, 23)
        Me.NumericUpDown2.TabIndex = 149
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(182, 1)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 24)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "相対"
        Me.ToolTip1.SetToolTip(Me.Button3, "【相対】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～255 の範囲をとる RGB値の中での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相対的な位置。")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(226, 1)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(22, 24)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "輝度"
        Me.ToolTip1.SetToolTip(Me.Button2, "【輝度】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HSL の [L] であらわされる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "輝度(Luninance,Li" & _
        "ghtness)の位置。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(204, 1)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 24)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "中央"
        Me.ToolTip1.SetToolTip(Me.Button1, "【中央】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最上段のグラデーションにおける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中央の位置。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBoxGammaH1
        '
        Me.CheckBoxGammaH1.AutoSize = True
        Me.CheckBoxGammaH1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxGammaH1.Checked = True
        Me.CheckBoxGammaH1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaH1.Location = New System.Drawing.Point(106, 1)
        Me.CheckBoxGammaH1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGammaH1.Name = "CheckBoxGammaH1"
        Me.CheckBoxGammaH1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxGammaH1.Size = New System.Drawing.Size(37, 24)
        Me.CheckBoxGammaH1.TabIndex = 18
        Me.CheckBoxGammaH1.Text = "ガンマ横"
        Me.CheckBoxGammaH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaH1, "【ガンマ横】　(gamma correction ; Horizontal)　用途に応じて使い分け" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このチェックを入れる" & _
        "と、グラデーションの横方向のガンマ補正をＯＮにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "視覚的な効果が重要視されるグラデーションの途" & _
        "中では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単純計算で求めた色よりも、感覚的に期待される色に近くなる場合がありま" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマ補正しないほうが効果的に見える場合もあるので切り替えてご覧く" & _
        "ださい。")
        Me.CheckBoxGammaH1.UseVisualStyleBackColor = False
        '
        'CheckBoxGammaV1
        '
        Me.CheckBoxGammaV1.AutoSize = True
        Me.CheckBoxGammaV1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxGammaV1.Checked = True
        Me.CheckBoxGammaV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaV1.Location = New System.Drawing.Point(144, 1)
        Me.CheckBoxGammaV1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGammaV1.Name = "CheckBoxGammaV1"
        Me.CheckBoxGammaV1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxGammaV1.Size = New System.Drawing.Size(37, 24)
        Me.CheckBoxGammaV1.TabIndex = 23
        Me.CheckBoxGammaV1.Text = "ガンマ縦"
        Me.CheckBoxGammaV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaV1, "【ガンマ縦】　(gamma correction ; Vertical)　用途に応じて使い分け" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このチェックを入れると、グラデー" & _
        "ションの縦方向のガンマ補正をＯＮにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "視覚的な効果が重要視されるグラデーションの" & _
        "途中では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単純計算で求めた色よりも、感覚的に期待される色に近くなる場合がありま" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマ補正しないほうが効果的に見える場合もあるので切り替えてご覧く" & _
        "ださい。")
        Me.CheckBoxGammaV1.UseVisualStyleBackColor = False
        '
        'TrackBar2
        '
        Me.TableLayoutPanelOneColor.SetColumnSpan(Me.TrackBar2, 3)
        Me.TrackBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar2.Location = New System.Drawing.Point(182, 26)
        Me.TrackBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(66, 25)
        Me.TrackBar2.TabIndex = 20
        Me.TrackBar2.TickFrequency = 5
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'LabelText
        '
        Me.LabelText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelText.Location = New System.Drawing.Point(42, 1)
        Me.LabelText.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelText.Name = "LabelText"
        Me.TableLayoutPanelOneColor.SetRowSpan(Me.LabelText, 2)
        Me.LabelText.Size = New System.Drawing.Size(63, 50)
        Me.LabelText.TabIndex = 25
        Me.LabelText.Text = "255, 255, 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#FFFFFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LightGoldenrodYellow"
        Me.LabelText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanelTwoColors)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanelOneColor)
        Me.SplitContainer1.Size = New System.Drawing.Size(414, 473)
        Me.SplitContainer1.SplitterDistance = 419
        Me.SplitContainer1.TabIndex = 2
        '
        'TableLayoutPanelTwoColors
        '
        Me.TableLayoutPanelTwoColors.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelTwoColors.ColumnCount = 5
        Me.TableLayoutPanelTwoColors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelTwoColors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelTwoColors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelTwoColors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelTwoColors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelTwoColors.Controls.Add(Me.CheckBoxGammaV2, 2, 0)
        Me.TableLayoutPanelTwoColors.Controls.Add(Me.CheckBoxFeedBack2, 3, 0)
        Me.TableLayoutPanelTwoColors.Controls.Add(Me.CheckBoxGammaH2, 0, 0)
        Me.TableLayoutPanelTwoColors.Controls.Add(Me.LabelOriginalColorR, 4, 0)
        Me.TableLayoutPanelTwoColors.Controls.Add(Me.LabelOriginalColorL, 0, 0)
        Me.TableLayoutPanelTwoColors.Location = New System.Drawing.Point(267, 18)
        Me.TableLayoutPanelTwoColors.Name = "TableLayoutPanelTwoColors"
        Me.TableLayoutPanelTwoColors.RowCount = 1
        Me.TableLayoutPanelTwoColors.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelTwoColors.Size = New System.Drawing.Size(172, 20)
        Me.TableLayoutPanelTwoColors.TabIndex = 19
        '
        'CheckBoxGammaV2
        '
        Me.CheckBoxGammaV2.AutoSize = True
        Me.CheckBoxGammaV2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxGammaV2.Checked = True
        Me.CheckBoxGammaV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaV2.Location = New System.Drawing.Point(69, 1)
        Me.CheckBoxGammaV2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGammaV2.Name = "CheckBoxGammaV2"
        Me.CheckBoxGammaV2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxGammaV2.Size = New System.Drawing.Size(33, 18)
        Me.CheckBoxGammaV2.TabIndex = 152
        Me.CheckBoxGammaV2.Text = "ガンマ縦"
        Me.CheckBoxGammaV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaV2, "【ガンマ縦】　(gamma correction ; Vertical)　用途に応じて使い分け" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このチェックを入れると、グラデー" & _
        "ションの縦方向のガンマ補正をＯＮにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "視覚的な効果が重要視されるグラデーションの" & _
        "途中では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単純計算で求めた色よりも、感覚的に期待される色に近くなる場合がありま" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマ補正しないほうが効果的に見える場合もあるので切り替えてご覧く" & _
        "ださい。")
        Me.CheckBoxGammaV2.UseVisualStyleBackColor = False
        '
        'CheckBoxFeedBack2
        '
        Me.CheckBoxFeedBack2.AutoSize = True
        Me.CheckBoxFeedBack2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxFeedBack2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFeedBack2.Location = New System.Drawing.Point(103, 1)
        Me.CheckBoxFeedBack2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFeedBack2.Name = "CheckBoxFeedBack2"
        Me.CheckBoxFeedBack2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxFeedBack2.Size = New System.Drawing.Size(33, 18)
        Me.CheckBoxFeedBack2.TabIndex = 151
        Me.CheckBoxFeedBack2.Text = "反映"
        Me.CheckBoxFeedBack2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFeedBack2, "【反映】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックを入れておくと、クリックしたセルの色が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メイン画面の選択色に反映されま" & _
        "す。")
        Me.CheckBoxFeedBack2.UseVisualStyleBackColor = False
        '
        'CheckBoxGammaH2
        '
        Me.CheckBoxGammaH2.AutoSize = True
        Me.CheckBoxGammaH2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBoxGammaH2.Checked = True
        Me.CheckBoxGammaH2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaH2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaH2.Location = New System.Drawing.Point(35, 1)
        Me.CheckBoxGammaH2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGammaH2.Name = "CheckBoxGammaH2"
        Me.CheckBoxGammaH2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxGammaH2.Size = New System.Drawing.Size(33, 18)
        Me.CheckBoxGammaH2.TabIndex = 7
        Me.CheckBoxGammaH2.Text = "ガンマ横"
        Me.CheckBoxGammaH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaH2, "【ガンマ横】　(gamma correction ; Horizontal)　用途に応じて使い分け" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このチェックを入れる" & _
        "と、グラデーションの横方向のガンマ補正をＯＮにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "視覚的な効果が重要視されるグラデーションの途" & _
        "中では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単純計算で求めた色よりも、感覚的に期待される色に近くなる場合がありま" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマ補正しないほうが効果的に見える場合もあるので切り替えてご覧く" & _
        "ださい。")
        Me.CheckBoxGammaH2.UseVisualStyleBackColor = False
        '
        'LabelOriginalColorR
        '
        Me.LabelOriginalColorR.AutoSize = True
        Me.LabelOriginalColorR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOriginalColorR.Location = New System.Drawing.Point(137, 1)
        Me.LabelOriginalColorR.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOriginalColorR.Name = "LabelOriginalColorR"
        Me.LabelOriginalColorR.Size = New System.Drawing.Size(34, 18)
        Me.LabelOriginalColorR.TabIndex = 2
        '
        'LabelOriginalColorL
        '
        Me.LabelOriginalColorL.AutoSize = True
        Me.LabelOriginalColorL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelOriginalColorL.Location = New System.Drawing.Point(1, 1)
        Me.LabelOriginalColorL.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelOriginalColorL.Name = "LabelOriginalColorL"
        Me.LabelOriginalColorL.Size = New System.Drawing.Size(33, 18)
        Me.LabelOriginalColorL.TabIndex = 1
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 473)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "縦横分割"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridViewSC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelOneColor.ResumeLayout(False)
        Me.TableLayoutPanelOneColor.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanelTwoColors.ResumeLayout(False)
        Me.TableLayoutPanelTwoColors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridViewSC As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSelectedColor As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanelOneColor As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxGammaH1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxGammaV1 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTwist As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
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
    Friend WithEvents ToolStripMenuItemCopyKnown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyHexOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxFeedBack1 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanelTwoColors As TableLayoutPanel
    Friend WithEvents CheckBoxFeedBack2 As CheckBox
    Friend WithEvents CheckBoxGammaH2 As CheckBox
    Friend WithEvents LabelOriginalColorR As Label
    Friend WithEvents LabelOriginalColorL As Label
    Friend WithEvents CheckBoxGammaV2 As CheckBox
    Friend WithEvents CheckBoxClarification As CheckBox
End Class
