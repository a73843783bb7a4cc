Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBack2 = New System.Windows.Forms.Button()
        Me.ButtonCancel2 = New System.Windows.Forms.Button()
        Me.ButtonOK2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PanelTermsOfUse = New System.Windows.Forms.Panel()
        Me.TextBoxTermsOfUse = New System.Windows.Forms.TextBox()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBack1 = New System.Windows.Forms.Button()
        Me.ButtonCancel1 = New System.Windows.Forms.Button()
        Me.ButtonOK1 = New System.Windows.Forms.Button()
        Me.CheckBoxAgreement = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel_2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxProgramFiles = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBoxMainShortCutStartMenuMyFolder = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMainShortCutStartMenuAllPrograms = New System.Windows.Forms.CheckBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CheckBoxAddEUDC = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMainShortCutDeskTop = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMainShortCutStartUp = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMainShortCutQuickLaunch = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CheckBoxAllOptions = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBack3 = New System.Windows.Forms.Button()
        Me.ButtonCancel3 = New System.Windows.Forms.Button()
        Me.ButtonOK3 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelBeginTime = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBack4 = New System.Windows.Forms.Button()
        Me.ButtonCancel4 = New System.Windows.Forms.Button()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel_ReInstall = New System.Windows.Forms.Panel()
        Me.RadioButton_ReInstallClean = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ReInstallVerUP = New System.Windows.Forms.RadioButton()
        Me.Label_ReInstall = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelIndicator = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelBase = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_0 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonReadMe = New System.Windows.Forms.Button()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonCancel0 = New System.Windows.Forms.Button()
        Me.ButtonOK0 = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel_1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelTermsOfUse.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel_2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel_3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel_4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_ReInstall.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelBase.SuspendLayout()
        Me.TableLayoutPanel_0.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(506, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "********** をダウンロードしていただき、ありがとうございます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在地点：" & Global.Microsoft.VisualBasic.ChrW(12288)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonBack2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonCancel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonOK2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(-143, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(231, 40)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ButtonBack2
        '
        Me.ButtonBack2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBack2.Location = New System.Drawing.Point(80, 3)
        Me.ButtonBack2.Name = "ButtonBack2"
        Me.ButtonBack2.Size = New System.Drawing.Size(71, 34)
        Me.ButtonBack2.TabIndex = 1
        Me.ButtonBack2.Text = "戻る"
        '
        'ButtonCancel2
        '
        Me.ButtonCancel2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel2.Location = New System.Drawing.Point(157, 3)
        Me.ButtonCancel2.Name = "ButtonCancel2"
        Me.ButtonCancel2.Size = New System.Drawing.Size(71, 34)
        Me.ButtonCancel2.TabIndex = 2
        Me.ButtonCancel2.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel2, "インストールの中止")
        '
        'ButtonOK2
        '
        Me.ButtonOK2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK2.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOK2.Name = "ButtonOK2"
        Me.ButtonOK2.Size = New System.Drawing.Size(71, 34)
        Me.ButtonOK2.TabIndex = 0
        Me.ButtonOK2.Text = "次へ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(417, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.Button1, "必要な場合はインストール先を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は変更の必要" & _
        "はありません）")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(409, 36)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "インストーラは、次の場所に [ brabetro's software ] フォルダを設置して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その中に、当ア" & _
        "プリ本体、および、関連ツールをインストールします。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(180, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "[Activation] アクティベーション（有効化）"
        '
        'TableLayoutPanel_1
        '
        Me.TableLayoutPanel_1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_1.ColumnCount = 1
        Me.TableLayoutPanel_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_1.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel_1.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel_1.Location = New System.Drawing.Point(100, 0)
        Me.TableLayoutPanel_1.Name = "TableLayoutPanel_1"
        Me.TableLayoutPanel_1.RowCount = 2
        Me.TableLayoutPanel_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_1.Size = New System.Drawing.Size(90, 300)
        Me.TableLayoutPanel_1.TabIndex = 18
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.PanelTermsOfUse)
        Me.Panel4.Controls.Add(Me.ButtonOpen)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(88, 257)
        Me.Panel4.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(27, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(380, 18)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "（インストール後にも「メモ帳」で開いて確認や印刷もできます。）"
        '
        'PanelTermsOfUse
        '
        Me.PanelTermsOfUse.Controls.Add(Me.TextBoxTermsOfUse)
        Me.PanelTermsOfUse.Location = New System.Drawing.Point(15, 68)
        Me.PanelTermsOfUse.Name = "PanelTermsOfUse"
        Me.PanelTermsOfUse.Size = New System.Drawing.Size(468, 180)
        Me.PanelTermsOfUse.TabIndex = 18
        '
        'TextBoxTermsOfUse
        '
        Me.TextBoxTermsOfUse.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxTermsOfUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTermsOfUse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxTermsOfUse.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxTermsOfUse.Multiline = True
        Me.TextBoxTermsOfUse.Name = "TextBoxTermsOfUse"
        Me.TextBoxTermsOfUse.ReadOnly = True
        Me.TextBoxTermsOfUse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTermsOfUse.Size = New System.Drawing.Size(468, 180)
        Me.TextBoxTermsOfUse.TabIndex = 15
        Me.TextBoxTermsOfUse.Text = "利用規約の内容を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "111" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ButtonOpen
        '
        Me.ButtonOpen.AutoSize = True
        Me.ButtonOpen.Location = New System.Drawing.Point(409, 41)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(79, 23)
        Me.ButtonOpen.TabIndex = 17
        Me.ButtonOpen.Text = "別画面で開く"
        Me.ToolTip1.SetToolTip(Me.ButtonOpen, "エンドユーザー使用許諾契約書　（利用規約）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面で開" & _
        "きます。")
        Me.ButtonOpen.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(476, 36)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "当アプリをご利用いただくには、以下の利用規約に同意していただく必要があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "同意していただける場合は、下段でチェック" & _
        "を入れて「次へ」を押してください。"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel5.Controls.Add(Me.CheckBoxAgreement)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(1, 259)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(88, 40)
        Me.Panel5.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonBack1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonCancel1, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonOK1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(-143, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(231, 40)
        Me.TableLayoutPanel5.TabIndex = 16
        '
        'ButtonBack1
        '
        Me.ButtonBack1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBack1.Location = New System.Drawing.Point(80, 3)
        Me.ButtonBack1.Name = "ButtonBack1"
        Me.ButtonBack1.Size = New System.Drawing.Size(71, 34)
        Me.ButtonBack1.TabIndex = 1
        Me.ButtonBack1.Text = "戻る"
        '
        'ButtonCancel1
        '
        Me.ButtonCancel1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel1.Location = New System.Drawing.Point(157, 3)
        Me.ButtonCancel1.Name = "ButtonCancel1"
        Me.ButtonCancel1.Size = New System.Drawing.Size(71, 34)
        Me.ButtonCancel1.TabIndex = 2
        Me.ButtonCancel1.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel1, "インストールの中止")
        '
        'ButtonOK1
        '
        Me.ButtonOK1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK1.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOK1.Name = "ButtonOK1"
        Me.ButtonOK1.Size = New System.Drawing.Size(71, 34)
        Me.ButtonOK1.TabIndex = 0
        Me.ButtonOK1.Text = "次へ"
        '
        'CheckBoxAgreement
        '
        Me.CheckBoxAgreement.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAgreement.AutoSize = True
        Me.CheckBoxAgreement.Location = New System.Drawing.Point(-390, 12)
        Me.CheckBoxAgreement.Name = "CheckBoxAgreement"
        Me.CheckBoxAgreement.Size = New System.Drawing.Size(213, 16)
        Me.CheckBoxAgreement.TabIndex = 13
        Me.CheckBoxAgreement.Text = "利用規約を読み、内容に同意しました。"
        Me.CheckBoxAgreement.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_2
        '
        Me.TableLayoutPanel_2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_2.ColumnCount = 1
        Me.TableLayoutPanel_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel_2.Controls.Add(Me.Panel8, 0, 1)
        Me.TableLayoutPanel_2.Location = New System.Drawing.Point(200, 0)
        Me.TableLayoutPanel_2.Name = "TableLayoutPanel_2"
        Me.TableLayoutPanel_2.RowCount = 2
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_2.Size = New System.Drawing.Size(90, 300)
        Me.TableLayoutPanel_2.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.TextBoxProgramFiles)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(88, 257)
        Me.Panel2.TabIndex = 11
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label26)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Controls.Add(Me.PictureBox6)
        Me.Panel11.Controls.Add(Me.PictureBox5)
        Me.Panel11.Controls.Add(Me.PictureBox1)
        Me.Panel11.Controls.Add(Me.PictureBox3)
        Me.Panel11.Controls.Add(Me.PictureBox2)
        Me.Panel11.Controls.Add(Me.Label23)
        Me.Panel11.Controls.Add(Me.Label24)
        Me.Panel11.Controls.Add(Me.Label22)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Location = New System.Drawing.Point(7, 103)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(485, 147)
        Me.Panel11.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(25, 105)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 36)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "右の各ツールの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "起動用ランチャー"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(25, 87)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 18)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "[TOOLs]"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.ToolRosettaCalc80T
        Me.PictureBox6.InitialImage = My.Resources.Resources.ToolRosettaCalc80T
        Me.PictureBox6.Location = New System.Drawing.Point(25, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox6.TabIndex = 25
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Recycler30
        Me.PictureBox5.InitialImage = My.Resources.Resources.Recycler30
        Me.PictureBox5.Location = New System.Drawing.Point(145, 75)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.TabIndex = 23
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Registration30
        Me.PictureBox1.InitialImage = My.Resources.Resources.Registration30
        Me.PictureBox1.Location = New System.Drawing.Point(145, 3)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Uninstall30
        Me.PictureBox3.InitialImage = My.Resources.Resources.Uninstall30
        Me.PictureBox3.Location = New System.Drawing.Point(145, 111)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Activation30
        Me.PictureBox2.InitialImage = My.Resources.Resources.Activation30
        Me.PictureBox2.Location = New System.Drawing.Point(145, 39)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(185, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(284, 18)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "当アプリ本体の外観等を初期化する、再生用ツール"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(180, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(191, 18)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "[Recycler] リサイクラー（再生）"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(185, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(284, 18)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "当アプリが不要になった時のための、削除用ツール"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(185, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(284, 18)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "シェア登録いただいた当アプリの、制限解除ツール"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(185, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(284, 18)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "当アプリをシェアしていただく際の、登録用ツール"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "[Registration] レジストレーション（ご登録）"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(180, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "[Uninstall] アンインストール（削除）"
        '
        'TextBoxProgramFiles
        '
        Me.TextBoxProgramFiles.Location = New System.Drawing.Point(173, 65)
        Me.TextBoxProgramFiles.Name = "TextBoxProgramFiles"
        Me.TextBoxProgramFiles.Size = New System.Drawing.Size(237, 19)
        Me.TextBoxProgramFiles.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBoxProgramFiles, "必要な場合はインストール先を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は変更の必要" & _
        "はありません）")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(308, 18)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "利用条件に同意していただき、ありがとうございます。"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(448, 18)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "付属する関連ツール：　以下のほか、命数の一覧表 および 外字リンク設定ツール"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 259)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(88, 40)
        Me.Panel8.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 40)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "当アプリには上記のほか「命数の一覧表」や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「外字リンク設定ツール」も付属し" & _
        "ています。"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_3
        '
        Me.TableLayoutPanel_3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_3.ColumnCount = 1
        Me.TableLayoutPanel_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_3.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_3.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel_3.Location = New System.Drawing.Point(300, 0)
        Me.TableLayoutPanel_3.Name = "TableLayoutPanel_3"
        Me.TableLayoutPanel_3.RowCount = 2
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_3.Size = New System.Drawing.Size(90, 300)
        Me.TableLayoutPanel_3.TabIndex = 17
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBoxMainShortCutStartMenuMyFolder)
        Me.Panel1.Controls.Add(Me.CheckBoxMainShortCutStartMenuAllPrograms)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 257)
        Me.Panel1.TabIndex = 0
        '
        'CheckBoxMainShortCutStartMenuMyFolder
        '
        Me.CheckBoxMainShortCutStartMenuMyFolder.AutoSize = True
        Me.CheckBoxMainShortCutStartMenuMyFolder.Checked = True
        Me.CheckBoxMainShortCutStartMenuMyFolder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMainShortCutStartMenuMyFolder.Location = New System.Drawing.Point(20, 158)
        Me.CheckBoxMainShortCutStartMenuMyFolder.Name = "CheckBoxMainShortCutStartMenuMyFolder"
        Me.CheckBoxMainShortCutStartMenuMyFolder.Size = New System.Drawing.Size(464, 16)
        Me.CheckBoxMainShortCutStartMenuMyFolder.TabIndex = 19
        Me.CheckBoxMainShortCutStartMenuMyFolder.Text = "当アプリ本体へのショートカットを、スタートメニュー内 [ brabetro's software ] フォルダ内に追加"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMainShortCutStartMenuMyFolder, "スタートメニュー内の一箇所のフォルダにまとまるのでスッキリします。")
        Me.CheckBoxMainShortCutStartMenuMyFolder.UseVisualStyleBackColor = True
        '
        'CheckBoxMainShortCutStartMenuAllPrograms
        '
        Me.CheckBoxMainShortCutStartMenuAllPrograms.AutoSize = True
        Me.CheckBoxMainShortCutStartMenuAllPrograms.Checked = True
        Me.CheckBoxMainShortCutStartMenuAllPrograms.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMainShortCutStartMenuAllPrograms.Location = New System.Drawing.Point(20, 137)
        Me.CheckBoxMainShortCutStartMenuAllPrograms.Name = "CheckBoxMainShortCutStartMenuAllPrograms"
        Me.CheckBoxMainShortCutStartMenuAllPrograms.Size = New System.Drawing.Size(425, 16)
        Me.CheckBoxMainShortCutStartMenuAllPrograms.TabIndex = 23
        Me.CheckBoxMainShortCutStartMenuAllPrograms.Text = "当アプリ本体へのショートカットを、スタートメニュー内「すべてのプログラム」の直下に追加"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMainShortCutStartMenuAllPrograms, "スタートメニュー内をアルファベット順に探せるので便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Windows 8 以降では必" & _
        "須となります。）")
        Me.CheckBoxMainShortCutStartMenuAllPrograms.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.CheckBoxAddEUDC)
        Me.Panel9.Controls.Add(Me.CheckBoxMainShortCutDeskTop)
        Me.Panel9.Controls.Add(Me.CheckBoxMainShortCutStartUp)
        Me.Panel9.Controls.Add(Me.CheckBoxMainShortCutQuickLaunch)
        Me.Panel9.Location = New System.Drawing.Point(12, 179)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(477, 73)
        Me.Panel9.TabIndex = 22
        '
        'CheckBoxAddEUDC
        '
        Me.CheckBoxAddEUDC.AutoSize = True
        Me.CheckBoxAddEUDC.BackColor = System.Drawing.Color.Yellow
        Me.CheckBoxAddEUDC.Checked = True
        Me.CheckBoxAddEUDC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAddEUDC.Location = New System.Drawing.Point(314, 7)
        Me.CheckBoxAddEUDC.Name = "CheckBoxAddEUDC"
        Me.CheckBoxAddEUDC.Size = New System.Drawing.Size(145, 16)
        Me.CheckBoxAddEUDC.TabIndex = 19
        Me.CheckBoxAddEUDC.Text = "特定外字を追加 （推奨）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAddEUDC, "特定の数値表現に利用している「外字」を使えるようにするための" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字ファイルを、所定のフォルダにイン" & _
        "ストールできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（外字は、フォントと外字ファイルとのリンク（関連付け）をおこなえば表示できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　付" & _
        "属する「外字リンク設定ツール」からの再インストールも可能です。）")
        Me.CheckBoxAddEUDC.UseVisualStyleBackColor = False
        '
        'CheckBoxMainShortCutDeskTop
        '
        Me.CheckBoxMainShortCutDeskTop.AutoSize = True
        Me.CheckBoxMainShortCutDeskTop.Checked = True
        Me.CheckBoxMainShortCutDeskTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMainShortCutDeskTop.Location = New System.Drawing.Point(7, 7)
        Me.CheckBoxMainShortCutDeskTop.Name = "CheckBoxMainShortCutDeskTop"
        Me.CheckBoxMainShortCutDeskTop.Size = New System.Drawing.Size(264, 16)
        Me.CheckBoxMainShortCutDeskTop.TabIndex = 13
        Me.CheckBoxMainShortCutDeskTop.Text = "当アプリ本体へのショートカットを、デスクトップに追加"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMainShortCutDeskTop, "デスクトップ画面にアイコンが載るので見つけやすくなります。")
        Me.CheckBoxMainShortCutDeskTop.UseVisualStyleBackColor = True
        '
        'CheckBoxMainShortCutStartUp
        '
        Me.CheckBoxMainShortCutStartUp.AutoSize = True
        Me.CheckBoxMainShortCutStartUp.Location = New System.Drawing.Point(7, 49)
        Me.CheckBoxMainShortCutStartUp.Name = "CheckBoxMainShortCutStartUp"
        Me.CheckBoxMainShortCutStartUp.Size = New System.Drawing.Size(468, 16)
        Me.CheckBoxMainShortCutStartUp.TabIndex = 17
        Me.CheckBoxMainShortCutStartUp.Text = "当アプリ本体へのショートカットを、スタートアップに追加　（毎回パソコン起動時に当アプリを起動）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMainShortCutStartUp, "毎回パソコンが起動したらすぐに当アプリが起動するようにできます。")
        Me.CheckBoxMainShortCutStartUp.UseVisualStyleBackColor = True
        '
        'CheckBoxMainShortCutQuickLaunch
        '
        Me.CheckBoxMainShortCutQuickLaunch.AutoSize = True
        Me.CheckBoxMainShortCutQuickLaunch.Location = New System.Drawing.Point(7, 28)
        Me.CheckBoxMainShortCutQuickLaunch.Name = "CheckBoxMainShortCutQuickLaunch"
        Me.CheckBoxMainShortCutQuickLaunch.Size = New System.Drawing.Size(371, 16)
        Me.CheckBoxMainShortCutQuickLaunch.TabIndex = 18
        Me.CheckBoxMainShortCutQuickLaunch.Text = "当アプリ本体へのショートカットを、クイック起動に追加　（利用可能な場合）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMainShortCutQuickLaunch, "クイック起動はシステムの設定等により設置できない場合があります。")
        Me.CheckBoxMainShortCutQuickLaunch.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(404, 18)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "インストール・オプションの設定　（ショートカットメニュー等の追加）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(404, 36)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "ここでは基本インストールに加えて、以下のオプションを追加できます：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　（" & _
        "Windows のバージョンによっては、一部が規定となります）"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(437, 54)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "基本インストールでは、スタートメニュー内の「すべてのプログラム」の中に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ brabetro's software " & _
        "] フォルダを設置し、その中に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの関連ツールを起動する [TOOLs] へのショートカ" & _
        "ットを設置します。"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.CheckBoxAllOptions)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 259)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(88, 40)
        Me.Panel7.TabIndex = 1
        '
        'CheckBoxAllOptions
        '
        Me.CheckBoxAllOptions.AutoSize = True
        Me.CheckBoxAllOptions.Location = New System.Drawing.Point(20, 12)
        Me.CheckBoxAllOptions.Name = "CheckBoxAllOptions"
        Me.CheckBoxAllOptions.Size = New System.Drawing.Size(217, 16)
        Me.CheckBoxAllOptions.TabIndex = 23
        Me.CheckBoxAllOptions.Text = "　（　枠内のチェックを一括して切り替え　）"
        Me.CheckBoxAllOptions.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonBack3, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonCancel3, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonOK3, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(-143, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(231, 40)
        Me.TableLayoutPanel4.TabIndex = 16
        '
        'ButtonBack3
        '
        Me.ButtonBack3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBack3.Location = New System.Drawing.Point(80, 3)
        Me.ButtonBack3.Name = "ButtonBack3"
        Me.ButtonBack3.Size = New System.Drawing.Size(71, 34)
        Me.ButtonBack3.TabIndex = 1
        Me.ButtonBack3.Text = "戻る"
        '
        'ButtonCancel3
        '
        Me.ButtonCancel3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel3.Location = New System.Drawing.Point(157, 3)
        Me.ButtonCancel3.Name = "ButtonCancel3"
        Me.ButtonCancel3.Size = New System.Drawing.Size(71, 34)
        Me.ButtonCancel3.TabIndex = 2
        Me.ButtonCancel3.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel3, "インストールの中止")
        '
        'ButtonOK3
        '
        Me.ButtonOK3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK3.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOK3.Name = "ButtonOK3"
        Me.ButtonOK3.Size = New System.Drawing.Size(71, 34)
        Me.ButtonOK3.TabIndex = 0
        Me.ButtonOK3.Text = "次へ"
        '
        'TableLayoutPanel_4
        '
        Me.TableLayoutPanel_4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_4.ColumnCount = 1
        Me.TableLayoutPanel_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_4.Controls.Add(Me.Panel6, 0, 1)
        Me.TableLayoutPanel_4.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel_4.Location = New System.Drawing.Point(400, 0)
        Me.TableLayoutPanel_4.Name = "TableLayoutPanel_4"
        Me.TableLayoutPanel_4.RowCount = 2
        Me.TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_4.Size = New System.Drawing.Size(90, 300)
        Me.TableLayoutPanel_4.TabIndex = 14
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.LabelBeginTime)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(1, 259)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(88, 40)
        Me.Panel6.TabIndex = 14
        '
        'LabelBeginTime
        '
        Me.LabelBeginTime.AutoSize = True
        Me.LabelBeginTime.Location = New System.Drawing.Point(31, 12)
        Me.LabelBeginTime.Name = "LabelBeginTime"
        Me.LabelBeginTime.Size = New System.Drawing.Size(86, 12)
        Me.LabelBeginTime.TabIndex = 18
        Me.LabelBeginTime.Text = "LabelBeginTime"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonBack4, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ButtonCancel4, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_OK, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(-143, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(231, 40)
        Me.TableLayoutPanel8.TabIndex = 17
        '
        'ButtonBack4
        '
        Me.ButtonBack4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBack4.Location = New System.Drawing.Point(80, 3)
        Me.ButtonBack4.Name = "ButtonBack4"
        Me.ButtonBack4.Size = New System.Drawing.Size(71, 34)
        Me.ButtonBack4.TabIndex = 1
        Me.ButtonBack4.Text = "戻る"
        '
        'ButtonCancel4
        '
        Me.ButtonCancel4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel4.Location = New System.Drawing.Point(157, 3)
        Me.ButtonCancel4.Name = "ButtonCancel4"
        Me.ButtonCancel4.Size = New System.Drawing.Size(71, 34)
        Me.ButtonCancel4.TabIndex = 2
        Me.ButtonCancel4.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel4, "インストールの中止")
        '
        'Button_OK
        '
        Me.Button_OK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_OK.Location = New System.Drawing.Point(3, 3)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(71, 34)
        Me.Button_OK.TabIndex = 0
        Me.Button_OK.Text = "ＯＫ"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_ReInstall)
        Me.Panel3.Controls.Add(Me.Label_ReInstall)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.LabelIndicator)
        Me.Panel3.Controls.Add(Me.ProgressBar1)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(82, 251)
        Me.Panel3.TabIndex = 14
        '
        'Panel_ReInstall
        '
        Me.Panel_ReInstall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_ReInstall.Controls.Add(Me.RadioButton_ReInstallClean)
        Me.Panel_ReInstall.Controls.Add(Me.RadioButton_ReInstallVerUP)
        Me.Panel_ReInstall.Location = New System.Drawing.Point(63, 93)
        Me.Panel_ReInstall.Name = "Panel_ReInstall"
        Me.Panel_ReInstall.Size = New System.Drawing.Size(355, 52)
        Me.Panel_ReInstall.TabIndex = 22
        Me.Panel_ReInstall.Visible = False
        '
        'RadioButton_ReInstallClean
        '
        Me.RadioButton_ReInstallClean.AutoSize = True
        Me.RadioButton_ReInstallClean.Enabled = False
        Me.RadioButton_ReInstallClean.Location = New System.Drawing.Point(18, 28)
        Me.RadioButton_ReInstallClean.Name = "RadioButton_ReInstallClean"
        Me.RadioButton_ReInstallClean.Size = New System.Drawing.Size(314, 16)
        Me.RadioButton_ReInstallClean.TabIndex = 1
        Me.RadioButton_ReInstallClean.Text = "クリーンインストール　…　変更箇所等を含めたすべてを初期化"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ReInstallClean, "クリーンインストール　…　変更箇所等を含めたすべてを初期化" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "新規インストールと同じ状" & _
        "態になります。")
        Me.RadioButton_ReInstallClean.UseVisualStyleBackColor = True
        Me.RadioButton_ReInstallClean.Visible = False
        '
        'RadioButton_ReInstallVerUP
        '
        Me.RadioButton_ReInstallVerUP.AutoSize = True
        Me.RadioButton_ReInstallVerUP.Checked = True
        Me.RadioButton_ReInstallVerUP.Enabled = False
        Me.RadioButton_ReInstallVerUP.Location = New System.Drawing.Point(18, 6)
        Me.RadioButton_ReInstallVerUP.Name = "RadioButton_ReInstallVerUP"
        Me.RadioButton_ReInstallVerUP.Size = New System.Drawing.Size(319, 16)
        Me.RadioButton_ReInstallVerUP.TabIndex = 0
        Me.RadioButton_ReInstallVerUP.TabStop = True
        Me.RadioButton_ReInstallVerUP.Text = "バージョンアップ　　　…　個人用の変更箇所等は保護して更新"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ReInstallVerUP, "バージョンアップ　　　…　個人用の変更箇所等は保護して更新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一部の変更箇所等はクリアされる場合が" & _
        "あります。")
        Me.RadioButton_ReInstallVerUP.UseVisualStyleBackColor = True
        Me.RadioButton_ReInstallVerUP.Visible = False
        '
        'Label_ReInstall
        '
        Me.Label_ReInstall.AutoSize = True
        Me.Label_ReInstall.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ReInstall.Location = New System.Drawing.Point(42, 72)
        Me.Label_ReInstall.Name = "Label_ReInstall"
        Me.Label_ReInstall.Size = New System.Drawing.Size(428, 18)
        Me.Label_ReInstall.TabIndex = 21
        Me.Label_ReInstall.Text = "再インストールのオプション：　シェアウェアのご登録状況等は保護されます"
        Me.Label_ReInstall.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(452, 18)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "これより実際に、当アプリ本体および関連ファイルのインストールをはじめます。"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(272, 18)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "以上でよろしければ［ＯＫ］を押してください。"
        '
        'LabelIndicator
        '
        Me.LabelIndicator.AutoSize = True
        Me.LabelIndicator.Location = New System.Drawing.Point(28, 211)
        Me.LabelIndicator.Name = "LabelIndicator"
        Me.LabelIndicator.Size = New System.Drawing.Size(76, 12)
        Me.LabelIndicator.TabIndex = 15
        Me.LabelIndicator.Text = "LabelIndicator"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(30, 187)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(433, 17)
        Me.ProgressBar1.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 18)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "インストールの開始"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelBase, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(508, 367)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'PanelBase
        '
        Me.PanelBase.Controls.Add(Me.TableLayoutPanel_0)
        Me.PanelBase.Controls.Add(Me.TableLayoutPanel_1)
        Me.PanelBase.Controls.Add(Me.TableLayoutPanel_2)
        Me.PanelBase.Controls.Add(Me.TableLayoutPanel_3)
        Me.PanelBase.Controls.Add(Me.TableLayoutPanel_4)
        Me.PanelBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBase.Location = New System.Drawing.Point(4, 65)
        Me.PanelBase.Name = "PanelBase"
        Me.PanelBase.Size = New System.Drawing.Size(500, 298)
        Me.PanelBase.TabIndex = 15
        '
        'TableLayoutPanel_0
        '
        Me.TableLayoutPanel_0.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_0.ColumnCount = 1
        Me.TableLayoutPanel_0.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_0.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_0.Controls.Add(Me.Panel12, 0, 1)
        Me.TableLayoutPanel_0.Controls.Add(Me.Panel13, 0, 0)
        Me.TableLayoutPanel_0.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_0.Name = "TableLayoutPanel_0"
        Me.TableLayoutPanel_0.RowCount = 2
        Me.TableLayoutPanel_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel_0.Size = New System.Drawing.Size(94, 300)
        Me.TableLayoutPanel_0.TabIndex = 0
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel12.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 259)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(92, 40)
        Me.Panel12.TabIndex = 18
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ButtonReadMe, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(95, 40)
        Me.TableLayoutPanel3.TabIndex = 19
        '
        'ButtonReadMe
        '
        Me.ButtonReadMe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonReadMe.Location = New System.Drawing.Point(3, 3)
        Me.ButtonReadMe.Name = "ButtonReadMe"
        Me.ButtonReadMe.Size = New System.Drawing.Size(89, 34)
        Me.ButtonReadMe.TabIndex = 2
        Me.ButtonReadMe.Text = "ReadMeを開く"
        Me.ToolTip1.SetToolTip(Me.ButtonReadMe, "ReadMe（はじめにお読みください）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面で開き" & _
        "ます。")
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonCancel0, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ButtonOK0, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(-139, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(231, 40)
        Me.TableLayoutPanel11.TabIndex = 18
        '
        'ButtonCancel0
        '
        Me.ButtonCancel0.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel0.Location = New System.Drawing.Point(118, 3)
        Me.ButtonCancel0.Name = "ButtonCancel0"
        Me.ButtonCancel0.Size = New System.Drawing.Size(110, 34)
        Me.ButtonCancel0.TabIndex = 1
        Me.ButtonCancel0.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel0, "インストールの中止")
        '
        'ButtonOK0
        '
        Me.ButtonOK0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK0.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOK0.Name = "ButtonOK0"
        Me.ButtonOK0.Size = New System.Drawing.Size(109, 34)
        Me.ButtonOK0.TabIndex = 0
        Me.ButtonOK0.Text = "次へ"
        Me.ToolTip1.SetToolTip(Me.ButtonOK0, "インストールを開始します。")
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label19)
        Me.Panel13.Controls.Add(Me.Label18)
        Me.Panel13.Controls.Add(Me.PictureBox4)
        Me.Panel13.Controls.Add(Me.Label17)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(1, 1)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(92, 257)
        Me.Panel13.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(17, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(476, 72)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "ロゼッタカルクという名前は、かの「ロゼッタストーン」にちなんだものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アラビア数字のみならず、イ" & _
        "ンド数字など世界の地域で異なる数字を使った数値表現や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ローマ数字など古代の数値表現を含む独特" & _
        "な記数法、および「ｎ進法」の表現などを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100桁程度の計算なら余裕でこなす高い基本性能で、強力にサポートします。"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(183, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(284, 90)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "「RosettaCalc」（ロゼッタカルク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をダウンロードしていただき" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ありがとうご" & _
        "ざいます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これより、当アプリのインストールをはじめます。"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.RosettaCalc150
        Me.PictureBox4.InitialImage = My.Resources.Resources.RosettaCalc150
        Me.PictureBox4.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(485, 18)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "当アプリ「RosettaCalc」は、多言語・多桁計算・記数法表現も可能な電卓ソフトです。"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 367)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Install : ********** のインストーラへようこそ"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel_1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PanelTermsOfUse.ResumeLayout(False)
        Me.PanelTermsOfUse.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel_2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel_3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel_4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel_ReInstall.ResumeLayout(False)
        Me.Panel_ReInstall.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.PanelBase.ResumeLayout(False)
        Me.TableLayoutPanel_0.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
