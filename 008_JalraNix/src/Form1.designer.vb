Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonFontChecker = New System.Windows.Forms.Button()
        Me.ButtonStartDownload = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridViewEx1 = New JalraNix.DataGridViewEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_RosettaCalc = New System.Windows.Forms.CheckBox()
        Me.CheckBoxALL = New System.Windows.Forms.CheckBox()
        Me.CheckBox_UniCharFinder = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxDAIYO = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOpenWkFolder = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPDF = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2x = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelDispText = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.LinkLabel4x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2x = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1x = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonFontChecker
        '
        Me.ButtonFontChecker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFontChecker.Location = New System.Drawing.Point(140, 26)
        Me.ButtonFontChecker.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonFontChecker.Name = "ButtonFontChecker"
        Me.ButtonFontChecker.Size = New System.Drawing.Size(90, 26)
        Me.ButtonFontChecker.TabIndex = 2
        Me.ButtonFontChecker.Text = "未登録にチェック"
        Me.ToolTip1.SetToolTip(Me.ButtonFontChecker, resources.GetString("ButtonFontChecker.ToolTip"))
        Me.ButtonFontChecker.UseVisualStyleBackColor = True
        '
        'ButtonStartDownload
        '
        Me.ButtonStartDownload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonStartDownload.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonStartDownload.Location = New System.Drawing.Point(5, 5)
        Me.ButtonStartDownload.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonStartDownload.Name = "ButtonStartDownload"
        Me.ButtonStartDownload.Size = New System.Drawing.Size(335, 43)
        Me.ButtonStartDownload.TabIndex = 2
        Me.ButtonStartDownload.Tag = "*"
        Me.ButtonStartDownload.Text = "ダウンロード（および一括処理）を開始する"
        Me.ButtonStartDownload.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.57102!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.42898!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewEx1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 1, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 136.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(704, 463)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.RoyalBlue
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 4)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(703, 23)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "広範な Unicode 用の文字の多くを表示するために有用な、できるだけ最新のフォントをダ" &
    "ウンロードします。"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'DataGridViewEx1
        '
        Me.DataGridViewEx1.AllowUserToAddRows = False
        Me.DataGridViewEx1.AllowUserToDeleteRows = False
        Me.DataGridViewEx1.AllowUserToResizeRows = False
        Me.DataGridViewEx1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridViewEx1, 2)
        Me.DataGridViewEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx1.Location = New System.Drawing.Point(6, 81)
        Me.DataGridViewEx1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.DataGridViewEx1.Name = "DataGridViewEx1"
        Me.DataGridViewEx1.RowHeadersVisible = False
        Me.DataGridViewEx1.RowTemplate.Height = 21
        Me.DataGridViewEx1.Size = New System.Drawing.Size(691, 173)
        Me.DataGridViewEx1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox_RosettaCalc, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxALL, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox_UniCharFinder, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel9, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 26)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(461, 52)
        Me.TableLayoutPanel2.TabIndex = 13
        '
        'CheckBox_RosettaCalc
        '
        Me.CheckBox_RosettaCalc.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_RosettaCalc.AutoSize = True
        Me.CheckBox_RosettaCalc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_RosettaCalc.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gold
        Me.CheckBox_RosettaCalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_RosettaCalc.Location = New System.Drawing.Point(350, 24)
        Me.CheckBox_RosettaCalc.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_RosettaCalc.Name = "CheckBox_RosettaCalc"
        Me.CheckBox_RosettaCalc.Size = New System.Drawing.Size(110, 27)
        Me.CheckBox_RosettaCalc.TabIndex = 5
        Me.CheckBox_RosettaCalc.Text = " RosettaCalc"
        Me.CheckBox_RosettaCalc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_RosettaCalc, resources.GetString("CheckBox_RosettaCalc.ToolTip"))
        Me.CheckBox_RosettaCalc.UseVisualStyleBackColor = True
        '
        'CheckBoxALL
        '
        Me.CheckBoxALL.AutoSize = True
        Me.CheckBoxALL.BackColor = System.Drawing.SystemColors.Info
        Me.CheckBoxALL.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBoxALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxALL.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxALL.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxALL.Name = "CheckBoxALL"
        Me.CheckBoxALL.Padding = New System.Windows.Forms.Padding(0, 9, 0, 5)
        Me.TableLayoutPanel2.SetRowSpan(Me.CheckBoxALL, 2)
        Me.CheckBoxALL.Size = New System.Drawing.Size(60, 50)
        Me.CheckBoxALL.TabIndex = 1
        Me.CheckBoxALL.Text = "すべて"
        Me.CheckBoxALL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxALL, "すべてのチェックをＯＮ／ＯＦＦする場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このチェックボックスをお使いください。")
        Me.CheckBoxALL.UseVisualStyleBackColor = False
        '
        'CheckBox_UniCharFinder
        '
        Me.CheckBox_UniCharFinder.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_UniCharFinder.AutoSize = True
        Me.CheckBox_UniCharFinder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_UniCharFinder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gold
        Me.CheckBox_UniCharFinder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_UniCharFinder.Location = New System.Drawing.Point(241, 24)
        Me.CheckBox_UniCharFinder.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_UniCharFinder.Name = "CheckBox_UniCharFinder"
        Me.CheckBox_UniCharFinder.Size = New System.Drawing.Size(108, 27)
        Me.CheckBox_UniCharFinder.TabIndex = 4
        Me.CheckBox_UniCharFinder.Text = " UniCharFinder"
        Me.CheckBox_UniCharFinder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_UniCharFinder, resources.GetString("CheckBox_UniCharFinder.ToolTip"))
        Me.CheckBox_UniCharFinder.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(244, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(213, 22)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "当方作成アプリ推奨フォント"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton2, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton3, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton1, 0, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(62, 1)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel2.SetRowSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(178, 50)
        Me.TableLayoutPanel9.TabIndex = 7
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton2.Location = New System.Drawing.Point(3, 16)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton2.Size = New System.Drawing.Size(175, 16)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "推奨フォント（１次２次）を表示"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, resources.GetString("RadioButton2.ToolTip"))
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton3.Location = New System.Drawing.Point(3, 0)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton3.Size = New System.Drawing.Size(175, 16)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "推奨フォント以外もすべて表示"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, resources.GetString("RadioButton3.ToolTip"))
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton1.Location = New System.Drawing.Point(3, 32)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton1.Size = New System.Drawing.Size(175, 18)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "推奨フォント（１次のみ）を表示"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "推奨フォント（１次のみ）を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Uni" &
        "code の多様な文字種の多くを表示するためには必要性が高いと思われる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　現在判明し" &
        "ている限りの「推奨フォント」のうち、特に重要と思われるものをだけ表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（推奨フォントとは、右に示し" &
        "た当方作成アプリの初期設定などに用いているフォントです。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" &
        "　右で選択したアプリについては、重要度の高い 推奨フォント（１次）はオレンジ色で表示します。")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxDAIYO, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxOpenWkFolder, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBoxPDF, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox4, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox3, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox2x, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel1, 2, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 324)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(691, 136)
        Me.TableLayoutPanel3.TabIndex = 15
        '
        'CheckBoxDAIYO
        '
        Me.CheckBoxDAIYO.AutoSize = True
        Me.CheckBoxDAIYO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxDAIYO.Location = New System.Drawing.Point(350, 28)
        Me.CheckBoxDAIYO.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBoxDAIYO.Name = "CheckBoxDAIYO"
        Me.CheckBoxDAIYO.Size = New System.Drawing.Size(218, 26)
        Me.CheckBoxDAIYO.TabIndex = 14
        Me.CheckBoxDAIYO.Text = "すべて予備で代用　（maker-site.example）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDAIYO, resources.GetString("CheckBoxDAIYO.ToolTip"))
        Me.CheckBoxDAIYO.UseVisualStyleBackColor = True
        '
        'CheckBoxOpenWkFolder
        '
        Me.CheckBoxOpenWkFolder.AutoSize = True
        Me.CheckBoxOpenWkFolder.Checked = True
        Me.CheckBoxOpenWkFolder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOpenWkFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxOpenWkFolder.Location = New System.Drawing.Point(350, 55)
        Me.CheckBoxOpenWkFolder.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBoxOpenWkFolder.Name = "CheckBoxOpenWkFolder"
        Me.CheckBoxOpenWkFolder.Size = New System.Drawing.Size(218, 26)
        Me.CheckBoxOpenWkFolder.TabIndex = 13
        Me.CheckBoxOpenWkFolder.Text = "終了後、作業用フォルダとログを開く"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOpenWkFolder, "終了後、作業用フォルダを開く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　すべての作業が終了したら、作業用フォルダを開いてお知らせしま" &
        "す。")
        Me.CheckBoxOpenWkFolder.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox2.Location = New System.Drawing.Point(6, 28)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(335, 26)
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "作業用フォルダ内の 圧縮ファイルを、すべて解凍する"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, resources.GetString("CheckBox2.ToolTip"))
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBoxPDF
        '
        Me.CheckBoxPDF.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.CheckBoxPDF, 2)
        Me.CheckBoxPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxPDF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxPDF.Location = New System.Drawing.Point(350, 1)
        Me.CheckBoxPDF.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBoxPDF.Name = "CheckBoxPDF"
        Me.CheckBoxPDF.Size = New System.Drawing.Size(337, 26)
        Me.CheckBoxPDF.TabIndex = 7
        Me.CheckBoxPDF.Text = "選択したフォントに別添の pdf説明書を、自動ダウンロードする"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPDF, resources.GetString("CheckBoxPDF.ToolTip"))
        Me.CheckBoxPDF.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox4.Location = New System.Drawing.Point(6, 109)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(335, 26)
        Me.CheckBox4.TabIndex = 11
        Me.CheckBox4.Text = "作業用フォルダ内の すべてのフォントを、自動インストールする"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, resources.GetString("CheckBox4.ToolTip"))
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox3.Location = New System.Drawing.Point(6, 82)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(335, 26)
        Me.CheckBox3.TabIndex = 6
        Me.CheckBox3.Text = "作業用フォルダ内の 選択したフォントを、自動インストールする"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, resources.GetString("CheckBox3.ToolTip"))
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(335, 26)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "選択したフォントを、作業用フォルダへ　自動ダウンロードする"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, resources.GetString("CheckBox1.ToolTip"))
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2x
        '
        Me.CheckBox2x.AutoSize = True
        Me.CheckBox2x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox2x.Location = New System.Drawing.Point(6, 55)
        Me.CheckBox2x.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.CheckBox2x.Name = "CheckBox2x"
        Me.CheckBox2x.Size = New System.Drawing.Size(335, 26)
        Me.CheckBox2x.TabIndex = 8
        Me.CheckBox2x.Text = "作業用フォルダ内の 圧縮ファイルを、解凍できた都度、削除する"
        Me.ToolTip1.SetToolTip(Me.CheckBox2x, resources.GetString("CheckBox2x.ToolTip"))
        Me.CheckBox2x.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonStartDownload, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(345, 82)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(345, 53)
        Me.TableLayoutPanel4.TabIndex = 12
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Button4, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Button3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button2, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonFontChecker, 2, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(467, 26)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(233, 52)
        Me.TableLayoutPanel5.TabIndex = 17
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Location = New System.Drawing.Point(82, 26)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 26)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "再確認"
        Me.ToolTip1.SetToolTip(Me.Button4, "再確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当処理の冒頭で表示された確認事項を再確認できます。")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(3, 0)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 26)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "状況確認１"
        Me.ToolTip1.SetToolTip(Me.Button3, "状況確認１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各種フォントの対応文字種などを確認できる、当方提供アプリ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[dNetFontViewer] を起動できます。（要インストール）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（対象アプリがインストールされていない場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　アプリの紹介ページを表示できます。）")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(3, 26)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "状況確認２"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.Button1, 2)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(82, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "作業用フォルダを指定"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LabelDispText, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 256)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(691, 22)
        Me.TableLayoutPanel6.TabIndex = 18
        '
        'LabelDispText
        '
        Me.LabelDispText.AutoSize = True
        Me.LabelDispText.BackColor = System.Drawing.SystemColors.Info
        Me.LabelDispText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelDispText.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDispText.Location = New System.Drawing.Point(1, 1)
        Me.LabelDispText.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelDispText.Name = "LabelDispText"
        Me.LabelDispText.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelDispText.Size = New System.Drawing.Size(689, 20)
        Me.LabelDispText.TabIndex = 3
        Me.LabelDispText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SplitContainer1, 2)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 278)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel7)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel8)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.TableLayoutPanel1.SetRowSpan(Me.SplitContainer1, 2)
        Me.SplitContainer1.Size = New System.Drawing.Size(697, 46)
        Me.SplitContainer1.SplitterDistance = 460
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 19
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.LinkLabel1, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(697, 46)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(624, 28)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "　下で選択した、一連または単独の処理をおこないます。　ダウンロードをおこなうなどの" &
    "場合は、上の表で対象を選択してください。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label2.Location = New System.Drawing.Point(3, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(691, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "上の表で選択できない行は、システムに付属しプリインストールされる「標準フォント」、" &
    "または「シェアウェア」などの、自動処理に馴染まないものです。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Info
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinkLabel1.Location = New System.Drawing.Point(627, 0)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Padding = New System.Windows.Forms.Padding(0, 2, 2, 0)
        Me.LinkLabel1.Size = New System.Drawing.Size(67, 28)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Noto Fonts"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, resources.GetString("LinkLabel1.ToolTip"))
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.ProgressBar2, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.ProgressBar1, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(96, 100)
        Me.TableLayoutPanel8.TabIndex = 1
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar2.Location = New System.Drawing.Point(3, 23)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(90, 74)
        Me.ProgressBar2.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 3)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(90, 14)
        Me.ProgressBar1.TabIndex = 0
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel18)
        Me.Panel1.Location = New System.Drawing.Point(572, 28)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel3.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(118, 53)
        Me.Panel1.TabIndex = 15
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
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(7, 7)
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
        Me.ToolTip1.SetToolTip(Me.LinkLabel4x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ作成者への支援ができる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「ご協力」ページを開きます。")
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
        Me.ToolTip1.SetToolTip(Me.LinkLabel3x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの詳細ページを開きます。")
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
        Me.ToolTip1.SetToolTip(Me.LinkLabel2x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの概要ページを開きます。")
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
        Me.LinkLabel1x.Text = "maker-site.example"
        Me.LinkLabel1x.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel1x, "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ作成者のサイト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[https://maker-" &
        "site.example] を開きます。")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 463)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "推奨フォントのダウンローダ"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
