Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxShift = New System.Windows.Forms.CheckBox()
        Me.ComboBoxMyHue = New System.Windows.Forms.ComboBox()
        Me.rbHSL = New System.Windows.Forms.RadioButton()
        Me.rbHSV = New System.Windows.Forms.RadioButton()
        Me.CheckBoxMyHue = New System.Windows.Forms.CheckBox()
        Me.CheckBoxHSV = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRGB = New System.Windows.Forms.CheckBox()
        Me.RBcenter1 = New System.Windows.Forms.RadioButton()
        Me.RBcenter2 = New System.Windows.Forms.RadioButton()
        Me.RBcenter3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOUT = New System.Windows.Forms.RadioButton()
        Me.RadioButtonINN = New System.Windows.Forms.RadioButton()
        Me.PictureBoxH = New System.Windows.Forms.PictureBox()
        Me.CheckBoxFeedBack = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.NumericUpDownH = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarH = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewSC = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelPoints = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBoxH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.NumericUpDownH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.TrackBarH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewSC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBoxShift
        '
        Me.CheckBoxShift.AutoSize = True
        Me.CheckBoxShift.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxShift.Location = New System.Drawing.Point(203, 269)
        Me.CheckBoxShift.Name = "CheckBoxShift"
        Me.CheckBoxShift.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxShift.Size = New System.Drawing.Size(67, 19)
        Me.CheckBoxShift.TabIndex = 148
        Me.CheckBoxShift.Text = "シフト"
        Me.CheckBoxShift.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxShift, resources.GetString("CheckBoxShift.ToolTip"))
        Me.CheckBoxShift.UseVisualStyleBackColor = True
        '
        'ComboBoxMyHue
        '
        Me.ComboBoxMyHue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxMyHue.DropDownHeight = 225
        Me.ComboBoxMyHue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMyHue.DropDownWidth = 128
        Me.ComboBoxMyHue.Enabled = False
        Me.ComboBoxMyHue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBoxMyHue.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxMyHue.FormattingEnabled = True
        Me.ComboBoxMyHue.IntegralHeight = False
        Me.ComboBoxMyHue.ItemHeight = 15
        Me.ComboBoxMyHue.Location = New System.Drawing.Point(0, 0)
        Me.ComboBoxMyHue.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxMyHue.Name = "ComboBoxMyHue"
        Me.ComboBoxMyHue.Size = New System.Drawing.Size(127, 23)
        Me.ComboBoxMyHue.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.ComboBoxMyHue, "色相環")
        '
        'rbHSL
        '
        Me.rbHSL.AutoSize = True
        Me.rbHSL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbHSL.Location = New System.Drawing.Point(4, 295)
        Me.rbHSL.Name = "rbHSL"
        Me.rbHSL.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbHSL.Size = New System.Drawing.Size(64, 17)
        Me.rbHSL.TabIndex = 150
        Me.rbHSL.Text = "ＨＳＬ"
        Me.rbHSL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL, resources.GetString("rbHSL.ToolTip"))
        Me.rbHSL.UseVisualStyleBackColor = True
        '
        'rbHSV
        '
        Me.rbHSV.AutoSize = True
        Me.rbHSV.Checked = True
        Me.rbHSV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbHSV.Location = New System.Drawing.Point(4, 269)
        Me.rbHSV.Name = "rbHSV"
        Me.rbHSV.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbHSV.Size = New System.Drawing.Size(64, 19)
        Me.rbHSV.TabIndex = 149
        Me.rbHSV.TabStop = True
        Me.rbHSV.Text = "ＨＳＶ"
        Me.rbHSV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV, resources.GetString("rbHSV.ToolTip"))
        Me.rbHSV.UseVisualStyleBackColor = True
        '
        'CheckBoxMyHue
        '
        Me.CheckBoxMyHue.AutoSize = True
        Me.CheckBoxMyHue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxMyHue.Location = New System.Drawing.Point(75, 269)
        Me.CheckBoxMyHue.Name = "CheckBoxMyHue"
        Me.CheckBoxMyHue.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxMyHue.Size = New System.Drawing.Size(51, 19)
        Me.CheckBoxMyHue.TabIndex = 155
        Me.CheckBoxMyHue.Text = "選択"
        Me.CheckBoxMyHue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxMyHue, resources.GetString("CheckBoxMyHue.ToolTip"))
        Me.CheckBoxMyHue.UseVisualStyleBackColor = True
        '
        'CheckBoxHSV
        '
        Me.CheckBoxHSV.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxHSV.AutoSize = True
        Me.CheckBoxHSV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxHSV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxHSV.Location = New System.Drawing.Point(179, 24)
        Me.CheckBoxHSV.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxHSV.Name = "CheckBoxHSV"
        Me.CheckBoxHSV.Size = New System.Drawing.Size(180, 22)
        Me.CheckBoxHSV.TabIndex = 148
        Me.CheckBoxHSV.Text = "HSV: 360.00 | 100.00% | 100.00%"
        Me.CheckBoxHSV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxHSV, "【HSV / HSL】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左に表示中の色に対する HSV値 または HSL値 を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（クリックで" & _
                "表示切替）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（HSV値 および HSL値 は、ともに「色」についての数値であるため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上の図での形式選択には影響され" & _
                "ません。）")
        Me.CheckBoxHSV.UseVisualStyleBackColor = True
        '
        'CheckBoxRGB
        '
        Me.CheckBoxRGB.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxRGB.AutoSize = True
        Me.CheckBoxRGB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxRGB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxRGB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxRGB.Location = New System.Drawing.Point(179, 1)
        Me.CheckBoxRGB.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxRGB.Name = "CheckBoxRGB"
        Me.CheckBoxRGB.Size = New System.Drawing.Size(180, 22)
        Me.CheckBoxRGB.TabIndex = 147
        Me.CheckBoxRGB.Text = "RGB"
        Me.CheckBoxRGB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxRGB, "【RGB】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左に表示中の色に対する RGB値を、10進または16進表記で表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（クリックで表示切替）")
        Me.CheckBoxRGB.UseVisualStyleBackColor = True
        '
        'RBcenter1
        '
        Me.RBcenter1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBcenter1.AutoSize = True
        Me.RBcenter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcenter1.Enabled = False
        Me.RBcenter1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBcenter1.Location = New System.Drawing.Point(0, 0)
        Me.RBcenter1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcenter1.Name = "RBcenter1"
        Me.RBcenter1.Size = New System.Drawing.Size(23, 25)
        Me.RBcenter1.TabIndex = 158
        Me.RBcenter1.Text = "左"
        Me.RBcenter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcenter1, resources.GetString("RBcenter1.ToolTip"))
        Me.RBcenter1.UseVisualStyleBackColor = True
        '
        'RBcenter2
        '
        Me.RBcenter2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBcenter2.AutoSize = True
        Me.RBcenter2.Checked = True
        Me.RBcenter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcenter2.Enabled = False
        Me.RBcenter2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBcenter2.Location = New System.Drawing.Point(23, 0)
        Me.RBcenter2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcenter2.Name = "RBcenter2"
        Me.RBcenter2.Size = New System.Drawing.Size(23, 25)
        Me.RBcenter2.TabIndex = 159
        Me.RBcenter2.TabStop = True
        Me.RBcenter2.Text = "中"
        Me.RBcenter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcenter2, resources.GetString("RBcenter2.ToolTip"))
        Me.RBcenter2.UseVisualStyleBackColor = True
        '
        'RBcenter3
        '
        Me.RBcenter3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBcenter3.AutoSize = True
        Me.RBcenter3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcenter3.Enabled = False
        Me.RBcenter3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBcenter3.Location = New System.Drawing.Point(46, 0)
        Me.RBcenter3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcenter3.Name = "RBcenter3"
        Me.RBcenter3.Size = New System.Drawing.Size(23, 25)
        Me.RBcenter3.TabIndex = 160
        Me.RBcenter3.Text = "右"
        Me.RBcenter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcenter3, resources.GetString("RBcenter3.ToolTip"))
        Me.RBcenter3.UseVisualStyleBackColor = True
        '
        'RadioButtonOUT
        '
        Me.RadioButtonOUT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonOUT.AutoSize = True
        Me.RadioButtonOUT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonOUT.Location = New System.Drawing.Point(453, 1)
        Me.RadioButtonOUT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOUT.Name = "RadioButtonOUT"
        Me.RadioButtonOUT.Size = New System.Drawing.Size(41, 22)
        Me.RadioButtonOUT.TabIndex = 152
        Me.RadioButtonOUT.Text = "外側"
        Me.RadioButtonOUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonOUT, "分割参照　【外側】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "周囲の四隅を除く分割域内での参照先を、内側と外側とで選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "たとえば 0～" & "255 の数値的な中間値は [127.5] ですが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パソコンの RGB は整数値ですので、これを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内側の [127" & _
                "] で捉えるか、外側の [128] で捉えるかを切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（名前の付いた色は 16, 32, 64, 128 など倍数の値を採る場合が多くなっています）")
        Me.RadioButtonOUT.UseVisualStyleBackColor = True
        '
        'RadioButtonINN
        '
        Me.RadioButtonINN.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonINN.AutoSize = True
        Me.RadioButtonINN.Checked = True
        Me.RadioButtonINN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonINN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonINN.Location = New System.Drawing.Point(411, 1)
        Me.RadioButtonINN.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonINN.Name = "RadioButtonINN"
        Me.RadioButtonINN.Size = New System.Drawing.Size(41, 22)
        Me.RadioButtonINN.TabIndex = 151
        Me.RadioButtonINN.TabStop = True
        Me.RadioButtonINN.Text = "内側"
        Me.RadioButtonINN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonINN, "分割参照　【内側】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "周囲の四隅を除く分割域内での参照先を、内側と外側とで選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "たとえば 0～" & "255 の数値的な中間値は [127.5] ですが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パソコンの RGB は整数値ですので、これを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内側の [127" & _
                "] で捉えるか、外側の [128] で捉えるかを切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（名前の付いた色は 16, 32, 64, 128 など倍数の値を採る場合が多くなっています）")
        Me.RadioButtonINN.UseVisualStyleBackColor = True
        '
        'PictureBoxH
        '
        Me.PictureBoxH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxH.Location = New System.Drawing.Point(13, 3)
        Me.PictureBoxH.Margin = New System.Windows.Forms.Padding(13, 3, 13, 0)
        Me.PictureBoxH.Name = "PictureBoxH"
        Me.PictureBoxH.Size = New System.Drawing.Size(263, 17)
        Me.PictureBoxH.TabIndex = 16
        Me.PictureBoxH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxH, "ここをクリックすると、このグラデーション描画域内での、マウスの動きに応じて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "色相色の位置(┃)を自在に移動できるようになり" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（再びクリックすれば位置を確定できます。描画域を出てもそこで確定します。）")
        '
        'CheckBoxFeedBack
        '
        Me.CheckBoxFeedBack.AutoSize = True
        Me.CheckBoxFeedBack.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBoxFeedBack, 2)
        Me.CheckBoxFeedBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFeedBack.Location = New System.Drawing.Point(495, 1)
        Me.CheckBoxFeedBack.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFeedBack.Name = "CheckBoxFeedBack"
        Me.CheckBoxFeedBack.Padding = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.CheckBoxFeedBack.Size = New System.Drawing.Size(68, 22)
        Me.CheckBoxFeedBack.TabIndex = 154
        Me.CheckBoxFeedBack.Text = "反映"
        Me.CheckBoxFeedBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFeedBack, "【反映】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックを入れておくと、クリックした箇所の色が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メイン画面の選択色に反映されま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対象：中央部の色立体シミュレーションのすべてのセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　画面右上の平面グラデーション内のすべての地点" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　画面左下の選択色表示域")
        Me.CheckBoxFeedBack.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(42, 45)
        Me.Label1.TabIndex = 145
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(564, 893)
        Me.SplitContainer1.SplitterDistance = 316
        Me.SplitContainer1.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSL, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDownH, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxShift, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxMyHue, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel7, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel8, 1, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(564, 316)
        Me.TableLayoutPanel3.TabIndex = 18
        '
        'NumericUpDownH
        '
        Me.NumericUpDownH.DecimalPlaces = 2
        Me.NumericUpDownH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownH.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownH.Location = New System.Drawing.Point(200, 292)
        Me.NumericUpDownH.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDownH.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDownH.Name = "NumericUpDownH"
        Me.NumericUpDownH.Size = New System.Drawing.Size(73, 23)
        Me.NumericUpDownH.TabIndex = 147
        Me.NumericUpDownH.TabStop = False
        Me.NumericUpDownH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel4, 5)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(562, 264)
        Me.TableLayoutPanel4.TabIndex = 154
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(15, 3)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(15, 3, 8, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(258, 258)
        Me.TableLayoutPanel6.TabIndex = 19
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PictureBox2, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(289, 3)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(8, 3, 15, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(258, 258)
        Me.TableLayoutPanel9.TabIndex = 20
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.PictureBoxH, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TrackBarH, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(274, 266)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(289, 49)
        Me.TableLayoutPanel5.TabIndex = 156
        '
        'TrackBarH
        '
        Me.TrackBarH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarH.LargeChange = 1
        Me.TrackBarH.Location = New System.Drawing.Point(0, 20)
        Me.TrackBarH.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarH.Maximum = 360
        Me.TrackBarH.Name = "TrackBarH"
        Me.TrackBarH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarH.Size = New System.Drawing.Size(289, 29)
        Me.TrackBarH.TabIndex = 20
        Me.TrackBarH.TickFrequency = 30
        Me.TrackBarH.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RBcenter3, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RBcenter2, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RBcenter1, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(130, 266)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(69, 25)
        Me.TableLayoutPanel7.TabIndex = 158
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel8, 2)
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.ComboBoxMyHue, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(72, 292)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(127, 23)
        Me.TableLayoutPanel8.TabIndex = 159
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewSC, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(564, 573)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'DataGridViewSC
        '
        Me.DataGridViewSC.AllowUserToAddRows = False
        Me.DataGridViewSC.AllowUserToDeleteRows = False
        Me.DataGridViewSC.AllowUserToResizeRows = False
        Me.DataGridViewSC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewSC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewSC.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewSC.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSC.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewSC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewSC.Name = "DataGridViewSC"
        Me.DataGridViewSC.ReadOnly = True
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
        Me.DataGridViewSC.Size = New System.Drawing.Size(564, 526)
        Me.DataGridViewSC.TabIndex = 14
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxFeedBack, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButtonOUT, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelPoints, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxHSV, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown1, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBar1, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxRGB, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButtonINN, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 526)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(564, 47)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'LabelPoints
        '
        Me.LabelPoints.AutoSize = True
        Me.LabelPoints.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPoints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPoints.Location = New System.Drawing.Point(44, 1)
        Me.LabelPoints.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelPoints.Name = "LabelPoints"
        Me.TableLayoutPanel2.SetRowSpan(Me.LabelPoints, 2)
        Me.LabelPoints.Size = New System.Drawing.Size(134, 45)
        Me.LabelPoints.TabIndex = 150
        Me.LabelPoints.Text = "LightGoldenrodYellow"
        Me.LabelPoints.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(360, 24)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDown1.TabIndex = 146
        Me.NumericUpDown1.TabStop = False
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {17, 0, 0, 0})
        '
        'TrackBar1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.TrackBar1, 4)
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(411, 24)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 2
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(152, 22)
        Me.TrackBar1.TabIndex = 19
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(363, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 22)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "分割数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 893)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "色立体シミュレーション"
        CType(Me.PictureBoxH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.NumericUpDownH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.TrackBarH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridViewSC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
