Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_EudcOFF1 = New System.Windows.Forms.Button()
        Me.Button_EudcON1 = New System.Windows.Forms.Button()
        Me.CheckBoxHINT2 = New System.Windows.Forms.CheckBox()
        Me.Button_EudcReset1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_SystemDefaultEUDCFont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewEx1 = New UniCharGaijiLink.DataGridViewEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonEUDCfontADD = New System.Windows.Forms.Button()
        Me.ButtonEUDCfontRemove = New System.Windows.Forms.Button()
        Me.ButtonEUDCfontReplace = New System.Windows.Forms.Button()
        Me.Label_systemEUDC_NoExist = New System.Windows.Forms.Label()
        Me.Button_LinkMEMO = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button_EudcOFF3 = New System.Windows.Forms.Button()
        Me.Button_EudcON3 = New System.Windows.Forms.Button()
        Me.CheckBoxHINT4 = New System.Windows.Forms.CheckBox()
        Me.Button_EudcReset3 = New System.Windows.Forms.Button()
        Me.ButtonDGVDN = New System.Windows.Forms.Button()
        Me.ButtonDGVUP = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBoxMode = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonLBLnm = New System.Windows.Forms.Button()
        Me.ButtonLBLDN = New System.Windows.Forms.Button()
        Me.ButtonLBLUP = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonRosettGaiji_ReInstall = New System.Windows.Forms.Button()
        Me.Label_IndicatorALL = New System.Windows.Forms.Label()
        Me.Label_ShiftJIS = New System.Windows.Forms.Label()
        Me.RadioButton_Unicode = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ShiftJIS = New System.Windows.Forms.RadioButton()
        Me.Label_Unicode = New System.Windows.Forms.Label()
        Me.Label_IndicatorEudc = New System.Windows.Forms.Label()
        Me.ComboBoxFonts = New System.Windows.Forms.ComboBox()
        Me.Label_EudcFileName = New System.Windows.Forms.Label()
        Me.Label_ALLFileName = New System.Windows.Forms.Label()
        Me.Label_Track2Value = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.DataGridViewExEUDC = New UniCharGaijiLink.DataGridViewEx()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CtrlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.DGVEx_PUA = New UniCharGaijiLink.DataGridViewEx()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer_OpenClose = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanelEUDC = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBoxFonts = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Description = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_IndicatorFont = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel_IndicatorSelect = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelPUA = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerBlink = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewExEUDC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.DGVEx_PUA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.SplitContainer_OpenClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_OpenClose.Panel1.SuspendLayout()
        Me.SplitContainer_OpenClose.Panel2.SuspendLayout()
        Me.SplitContainer_OpenClose.SuspendLayout()
        Me.TableLayoutPanelEUDC.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel_IndicatorFont.SuspendLayout()
        Me.TableLayoutPanel_IndicatorSelect.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button_EudcOFF1
        '
        Me.Button_EudcOFF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF1.Location = New System.Drawing.Point(95, 338)
        Me.Button_EudcOFF1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF1.Name = "Button_EudcOFF1"
        Me.Button_EudcOFF1.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF1.TabIndex = 40
        Me.Button_EudcOFF1.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF1, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF1.UseVisualStyleBackColor = True
        '
        'Button_EudcON1
        '
        Me.Button_EudcON1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON1.Location = New System.Drawing.Point(55, 338)
        Me.Button_EudcON1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON1.Name = "Button_EudcON1"
        Me.Button_EudcON1.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON1.TabIndex = 39
        Me.Button_EudcON1.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON1, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON1.UseVisualStyleBackColor = True
        '
        'CheckBoxHINT2
        '
        Me.CheckBoxHINT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHINT2.AutoSize = True
        Me.CheckBoxHINT2.Checked = True
        Me.CheckBoxHINT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT2.Location = New System.Drawing.Point(3, 342)
        Me.CheckBoxHINT2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHINT2.Name = "CheckBoxHINT2"
        Me.CheckBoxHINT2.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxHINT2.TabIndex = 36
        Me.CheckBoxHINT2.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT2, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT2.UseVisualStyleBackColor = False
        '
        'Button_EudcReset1
        '
        Me.Button_EudcReset1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset1.Location = New System.Drawing.Point(135, 338)
        Me.Button_EudcReset1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset1.Name = "Button_EudcReset1"
        Me.Button_EudcReset1.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset1.TabIndex = 4
        Me.Button_EudcReset1.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset1, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF ] に、離すと [ ON ] にします。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正しく反映されるようになります。")
        Me.Button_EudcReset1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TableLayoutPanel20)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(14, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(702, 298)
        Me.Panel2.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 7
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Label_SystemDefaultEUDCFont, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.TableLayoutPanel15, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label13, 4, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontADD, 4, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontRemove, 4, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontReplace, 4, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label_systemEUDC_NoExist, 3, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 7
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(700, 296)
        Me.TableLayoutPanel20.TabIndex = 8
        '
        'Label_SystemDefaultEUDCFont
        '
        Me.Label_SystemDefaultEUDCFont.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label_SystemDefaultEUDCFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SystemDefaultEUDCFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_SystemDefaultEUDCFont.Location = New System.Drawing.Point(75, 0)
        Me.Label_SystemDefaultEUDCFont.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Label_SystemDefaultEUDCFont.Name = "Label_SystemDefaultEUDCFont"
        Me.Label_SystemDefaultEUDCFont.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_SystemDefaultEUDCFont.Size = New System.Drawing.Size(243, 19)
        Me.Label_SystemDefaultEUDCFont.TabIndex = 9
        Me.Label_SystemDefaultEUDCFont.Text = "Label_SystemDefaultEUDCFont"
        Me.Label_SystemDefaultEUDCFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_SystemDefaultEUDCFont, resources.GetString("Label_SystemDefaultEUDCFont.ToolTip"))
        Me.Label_SystemDefaultEUDCFont.Visible = False
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel20.SetColumnSpan(Me.TableLayoutPanel15, 3)
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.DataGridViewEx1, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(75, 28)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel20.SetRowSpan(Me.TableLayoutPanel15, 4)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(397, 263)
        Me.TableLayoutPanel15.TabIndex = 7
        '
        'DataGridViewEx1
        '
        Me.DataGridViewEx1.AllowUserToAddRows = False
        Me.DataGridViewEx1.AllowUserToDeleteRows = False
        Me.DataGridViewEx1.AllowUserToResizeRows = False
        Me.DataGridViewEx1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewEx1.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewEx1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewEx1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewEx1.Location = New System.Drawing.Point(1, 1)
        Me.DataGridViewEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewEx1.MultiSelect = False
        Me.DataGridViewEx1.Name = "DataGridViewEx1"
        Me.DataGridViewEx1.ReadOnly = True
        Me.DataGridViewEx1.RowHeadersVisible = False
        Me.DataGridViewEx1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewEx1.RowTemplate.Height = 21
        Me.DataGridViewEx1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx1.Size = New System.Drawing.Size(395, 261)
        Me.DataGridViewEx1.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel20.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(478, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(217, 179)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "● 有効 （対象の外字ファイルがあるリンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▲ 無効 （対象の外字ファイルがないリンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "△ 無効 （インストール済フォントがない" & _
            "リンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○ 無効 （リンク未登録。登録可）"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonEUDCfontADD
        '
        Me.ButtonEUDCfontADD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontADD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontADD.Location = New System.Drawing.Point(478, 28)
        Me.ButtonEUDCfontADD.Name = "ButtonEUDCfontADD"
        Me.ButtonEUDCfontADD.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontADD.TabIndex = 3
        Me.ButtonEUDCfontADD.Text = "リンクを登録"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontADD, "特定のフォントと外字ファイルとのリンク（関連付け）を登録して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォント経由で外字がきちんと表示される" & _
                "ように、有効化します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「すべてのフォントにリンクする」も有効な場合、重複箇所では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　「指定したフォントにリンクする」の外字が優先されます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ひとつのフォントに対してリンクできる外字ファイルは" & _
                "ひとつだけです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字ファイルから見た場合は、複数のフォントとのリンクが可能です。")
        Me.ButtonEUDCfontADD.UseVisualStyleBackColor = True
        '
        'ButtonEUDCfontRemove
        '
        Me.ButtonEUDCfontRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontRemove.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontRemove.Location = New System.Drawing.Point(478, 86)
        Me.ButtonEUDCfontRemove.Name = "ButtonEUDCfontRemove"
        Me.ButtonEUDCfontRemove.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontRemove.TabIndex = 1
        Me.ButtonEUDCfontRemove.Text = "リンクを解除"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontRemove, "現在有効な「フォントと外字ファイルとのリンク」を解除します。")
        Me.ButtonEUDCfontRemove.UseVisualStyleBackColor = True
        '
        'ButtonEUDCfontReplace
        '
        Me.ButtonEUDCfontReplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontReplace.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontReplace.Location = New System.Drawing.Point(478, 57)
        Me.ButtonEUDCfontReplace.Name = "ButtonEUDCfontReplace"
        Me.ButtonEUDCfontReplace.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontReplace.TabIndex = 5
        Me.ButtonEUDCfontReplace.Text = "リンクを変更"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontReplace, "現在有効な「フォントと外字ファイルとのリンク」を解除して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "他の外字ファイルとのリンクに変更できます。")
        Me.ButtonEUDCfontReplace.UseVisualStyleBackColor = True
        '
        'Label_systemEUDC_NoExist
        '
        Me.Label_systemEUDC_NoExist.BackColor = System.Drawing.Color.Yellow
        Me.Label_systemEUDC_NoExist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel20.SetColumnSpan(Me.Label_systemEUDC_NoExist, 2)
        Me.Label_systemEUDC_NoExist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_systemEUDC_NoExist.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_systemEUDC_NoExist.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_systemEUDC_NoExist.Location = New System.Drawing.Point(330, 0)
        Me.Label_systemEUDC_NoExist.Name = "Label_systemEUDC_NoExist"
        Me.Label_systemEUDC_NoExist.Size = New System.Drawing.Size(290, 20)
        Me.Label_systemEUDC_NoExist.TabIndex = 11
        Me.Label_systemEUDC_NoExist.Text = "☆ 「すべてのフォントにリンクする」は無効です"
        Me.Label_systemEUDC_NoExist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_systemEUDC_NoExist, "規定リンクが参照する外字ファイルは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現時点では存在していません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button_LinkMEMO
        '
        Me.Button_LinkMEMO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_LinkMEMO.Location = New System.Drawing.Point(540, 338)
        Me.Button_LinkMEMO.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_LinkMEMO.Name = "Button_LinkMEMO"
        Me.Button_LinkMEMO.Size = New System.Drawing.Size(190, 20)
        Me.Button_LinkMEMO.TabIndex = 8
        Me.Button_LinkMEMO.Text = "現在のリンク状況をメモ帳で確認"
        Me.ToolTip1.SetToolTip(Me.Button_LinkMEMO, resources.GetString("Button_LinkMEMO.ToolTip"))
        Me.Button_LinkMEMO.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(3, 3)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(730, 23)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "文字の表示に利用するフォントに、外字ファイルをリンク（関連付け）させて、外字を表示できるようにします。"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Button_EudcOFF3
        '
        Me.Button_EudcOFF3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF3.Location = New System.Drawing.Point(95, 0)
        Me.Button_EudcOFF3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF3.Name = "Button_EudcOFF3"
        Me.Button_EudcOFF3.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF3.TabIndex = 31
        Me.Button_EudcOFF3.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF3, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF3.UseVisualStyleBackColor = True
        '
        'Button_EudcON3
        '
        Me.Button_EudcON3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON3.Location = New System.Drawing.Point(55, 0)
        Me.Button_EudcON3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON3.Name = "Button_EudcON3"
        Me.Button_EudcON3.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON3.TabIndex = 30
        Me.Button_EudcON3.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON3, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON3.UseVisualStyleBackColor = True
        '
        'CheckBoxHINT4
        '
        Me.CheckBoxHINT4.AutoSize = True
        Me.CheckBoxHINT4.Checked = True
        Me.CheckBoxHINT4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CheckBoxHINT4.Location = New System.Drawing.Point(3, 4)
        Me.CheckBoxHINT4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHINT4.Name = "CheckBoxHINT4"
        Me.CheckBoxHINT4.Size = New System.Drawing.Size(52, 16)
        Me.CheckBoxHINT4.TabIndex = 29
        Me.CheckBoxHINT4.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT4, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT4.UseVisualStyleBackColor = False
        '
        'Button_EudcReset3
        '
        Me.Button_EudcReset3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset3.Location = New System.Drawing.Point(135, 0)
        Me.Button_EudcReset3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset3.Name = "Button_EudcReset3"
        Me.Button_EudcReset3.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset3.TabIndex = 27
        Me.Button_EudcReset3.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset3, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF ] に、離すと [ " & _
                "ON ] にします。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正しく反映されるようになります。")
        Me.Button_EudcReset3.UseVisualStyleBackColor = True
        '
        'ButtonDGVDN
        '
        Me.ButtonDGVDN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDGVDN.Location = New System.Drawing.Point(244, 22)
        Me.ButtonDGVDN.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonDGVDN.Name = "ButtonDGVDN"
        Me.ButtonDGVDN.Size = New System.Drawing.Size(78, 19)
        Me.ButtonDGVDN.TabIndex = 19
        Me.ButtonDGVDN.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.ButtonDGVDN, "小さく (-1)")
        Me.ButtonDGVDN.UseVisualStyleBackColor = True
        '
        'ButtonDGVUP
        '
        Me.ButtonDGVUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDGVUP.Location = New System.Drawing.Point(244, 1)
        Me.ButtonDGVUP.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonDGVUP.Name = "ButtonDGVUP"
        Me.ButtonDGVUP.Size = New System.Drawing.Size(78, 19)
        Me.ButtonDGVUP.TabIndex = 18
        Me.ButtonDGVUP.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.ButtonDGVUP, "大きく (+1)")
        Me.ButtonDGVUP.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(89, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "6400字"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label7, "Unicode 私用領域（PUA : Private Use Area）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+E000　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　U+F8FF　　　6400字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "00～FF＝16×16＝256" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0～F8＝16+9＝25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25×256＝6400字")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(89, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "1880字"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label8, "Shift_JIS 外字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF040  (= U+E000)　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　0xF9FC  (= U+E757)　　　1880字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4～F＝12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "40～FC（内" & _
                " 7F を除く。FD, FE, FF も除外）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(40～FF)-4＝12×16-4＝188" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F0～F9＝10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "188×10＝1880字")
        '
        'CheckBoxMode
        '
        Me.CheckBoxMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode.AutoSize = True
        Me.CheckBoxMode.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxMode.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxMode.Checked = True
        Me.CheckBoxMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxMode.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxMode.Location = New System.Drawing.Point(3, 2)
        Me.CheckBoxMode.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxMode.Name = "CheckBoxMode"
        Me.CheckBoxMode.Size = New System.Drawing.Size(78, 36)
        Me.CheckBoxMode.TabIndex = 32
        Me.CheckBoxMode.Text = "外字ファイル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "から選択"
        Me.CheckBoxMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxMode, resources.GetString("CheckBoxMode.ToolTip"))
        Me.CheckBoxMode.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(58, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 20)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "変更/解除"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(85, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 20)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "変更/解除"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonLBLnm
        '
        Me.ButtonLBLnm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLnm.Location = New System.Drawing.Point(2, 73)
        Me.ButtonLBLnm.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ButtonLBLnm.Name = "ButtonLBLnm"
        Me.ButtonLBLnm.Size = New System.Drawing.Size(23, 20)
        Me.ButtonLBLnm.TabIndex = 21
        Me.ButtonLBLnm.Text = "▬"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLnm, "すべての表示を元の大きさに戻す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　外字一覧 (16)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　拡大表示 (80)")
        Me.ButtonLBLnm.UseVisualStyleBackColor = True
        '
        'ButtonLBLDN
        '
        Me.ButtonLBLDN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLDN.Location = New System.Drawing.Point(2, 94)
        Me.ButtonLBLDN.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.ButtonLBLDN.Name = "ButtonLBLDN"
        Me.ButtonLBLDN.Size = New System.Drawing.Size(23, 73)
        Me.ButtonLBLDN.TabIndex = 1
        Me.ButtonLBLDN.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLDN, "小さく (-2)")
        Me.ButtonLBLDN.UseVisualStyleBackColor = True
        '
        'ButtonLBLUP
        '
        Me.ButtonLBLUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLUP.Location = New System.Drawing.Point(2, 0)
        Me.ButtonLBLUP.Margin = New System.Windows.Forms.Padding(2, 0, 0, 1)
        Me.ButtonLBLUP.Name = "ButtonLBLUP"
        Me.ButtonLBLUP.Size = New System.Drawing.Size(23, 72)
        Me.ButtonLBLUP.TabIndex = 0
        Me.ButtonLBLUP.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLUP, "大きく (+2)")
        Me.ButtonLBLUP.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(44, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(194, 12)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "すべてのフォントにリンクする　　( ★ )"
        Me.ToolTip1.SetToolTip(Me.Label14, "「すべてのフォントにリンクする」の設定変更に関する機能は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RosettaCalc では不要なため、ここでは提供して" & _
                "いません。")
        '
        'ButtonRosettGaiji_ReInstall
        '
        Me.ButtonRosettGaiji_ReInstall.Location = New System.Drawing.Point(486, 6)
        Me.ButtonRosettGaiji_ReInstall.Name = "ButtonRosettGaiji_ReInstall"
        Me.ButtonRosettGaiji_ReInstall.Size = New System.Drawing.Size(220, 20)
        Me.ButtonRosettGaiji_ReInstall.TabIndex = 8
        Me.ButtonRosettGaiji_ReInstall.Text = "付属外字ファイルの再インストール"
        Me.ToolTip1.SetToolTip(Me.ButtonRosettGaiji_ReInstall, "RosettaCalc に付属する外字ファイル [ RosettaCalcTokuteiGaiji ] を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "再インストール（上書き）できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリのインストール時に特定外字のインストールをしなかった場合や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタなどで誤って外字を書き換えてしまった" & _
                "などの場合にご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonRosettGaiji_ReInstall.UseVisualStyleBackColor = True
        '
        'Label_IndicatorALL
        '
        Me.Label_IndicatorALL.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label_IndicatorALL, 3)
        Me.Label_IndicatorALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_IndicatorALL.Location = New System.Drawing.Point(4, 43)
        Me.Label_IndicatorALL.Name = "Label_IndicatorALL"
        Me.Label_IndicatorALL.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label_IndicatorALL.Size = New System.Drawing.Size(233, 20)
        Me.Label_IndicatorALL.TabIndex = 12
        Me.Label_IndicatorALL.Text = "★「すべてのフォントにリンクする」 が有効です"
        Me.Label_IndicatorALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_IndicatorALL, "システム規定の外字ファイルが有効かどうかを示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（フォント自体が持つ外字（ベンダー外字）や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　個別に設けた外字ファイルに設定した外字よりも" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　優先度は一般に低くなります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ベンダー外字の優先度はベンダー外字自身の設定により異なります）")
        '
        'Label_ShiftJIS
        '
        Me.Label_ShiftJIS.AutoSize = True
        Me.Label_ShiftJIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ShiftJIS.Location = New System.Drawing.Point(145, 22)
        Me.Label_ShiftJIS.Name = "Label_ShiftJIS"
        Me.Label_ShiftJIS.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_ShiftJIS.Size = New System.Drawing.Size(92, 20)
        Me.Label_ShiftJIS.TabIndex = 11
        Me.Label_ShiftJIS.Text = "Label_ShiftJIS"
        Me.Label_ShiftJIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_ShiftJIS, "現在表示位置の Shift_JIS での１６進コードポイントです。")
        '
        'RadioButton_Unicode
        '
        Me.RadioButton_Unicode.AutoSize = True
        Me.RadioButton_Unicode.Checked = True
        Me.RadioButton_Unicode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_Unicode.Location = New System.Drawing.Point(4, 1)
        Me.RadioButton_Unicode.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_Unicode.Name = "RadioButton_Unicode"
        Me.RadioButton_Unicode.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_Unicode.Size = New System.Drawing.Size(81, 20)
        Me.RadioButton_Unicode.TabIndex = 8
        Me.RadioButton_Unicode.TabStop = True
        Me.RadioButton_Unicode.Text = "Unicode"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Unicode, "Unicode 私用領域（PUA : Private Use Area）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+E000　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　U+F8FF　　　6400字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "00～FF＝16×16＝256" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0～F8＝16+9＝25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25×256＝6400字")
        Me.RadioButton_Unicode.UseVisualStyleBackColor = True
        '
        'RadioButton_ShiftJIS
        '
        Me.RadioButton_ShiftJIS.AutoSize = True
        Me.RadioButton_ShiftJIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_ShiftJIS.Location = New System.Drawing.Point(4, 22)
        Me.RadioButton_ShiftJIS.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_ShiftJIS.Name = "RadioButton_ShiftJIS"
        Me.RadioButton_ShiftJIS.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_ShiftJIS.Size = New System.Drawing.Size(81, 20)
        Me.RadioButton_ShiftJIS.TabIndex = 9
        Me.RadioButton_ShiftJIS.Text = "Shift_JIS"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ShiftJIS, "Shift_JIS 外字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF040  (= U+E000)　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　0xF9FC  (= U+E757)　　　1880字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4～F＝12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "40～FC（内" & _
                " 7F を除く。FD, FE, FF も除外）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(40～FF)-4＝12×16-4＝188" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F0～F9＝10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "188×10＝1880字")
        Me.RadioButton_ShiftJIS.UseVisualStyleBackColor = True
        '
        'Label_Unicode
        '
        Me.Label_Unicode.AutoSize = True
        Me.Label_Unicode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Unicode.Location = New System.Drawing.Point(145, 1)
        Me.Label_Unicode.Name = "Label_Unicode"
        Me.Label_Unicode.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_Unicode.Size = New System.Drawing.Size(92, 20)
        Me.Label_Unicode.TabIndex = 10
        Me.Label_Unicode.Text = "Label_Unicode"
        Me.Label_Unicode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Unicode, "現在表示位置の Unicode での１６進コードポイントです。")
        '
        'Label_IndicatorEudc
        '
        Me.Label_IndicatorEudc.AutoSize = True
        Me.Label_IndicatorEudc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_IndicatorEudc.Location = New System.Drawing.Point(3, 0)
        Me.Label_IndicatorEudc.Name = "Label_IndicatorEudc"
        Me.Label_IndicatorEudc.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label_IndicatorEudc.Size = New System.Drawing.Size(233, 20)
        Me.Label_IndicatorEudc.TabIndex = 13
        Me.Label_IndicatorEudc.Text = "●「指定したフォントにリンクする」 が有効です"
        Me.Label_IndicatorEudc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_IndicatorEudc, "個別に設けた外字ファイルが有効かどうかを示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（システム規定の外字ファイルに設定した外字よりも 優先度は高くなります。" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォント自体が持つ外字（ベンダー外字）に対する 優先度は一般に低くなります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ベンダー外字の優先度はベンダー外字自身の設定により異なります）")
        '
        'ComboBoxFonts
        '
        Me.ComboBoxFonts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxFonts.DropDownWidth = 190
        Me.ComboBoxFonts.FormattingEnabled = True
        Me.ComboBoxFonts.Location = New System.Drawing.Point(0, 0)
        Me.ComboBoxFonts.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxFonts.Name = "ComboBoxFonts"
        Me.ComboBoxFonts.Size = New System.Drawing.Size(55, 20)
        Me.ComboBoxFonts.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.ComboBoxFonts, resources.GetString("ComboBoxFonts.ToolTip"))
        '
        'Label_EudcFileName
        '
        Me.Label_EudcFileName.AutoSize = True
        Me.Label_EudcFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_EudcFileName.Location = New System.Drawing.Point(3, 0)
        Me.Label_EudcFileName.Name = "Label_EudcFileName"
        Me.Label_EudcFileName.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.Label_EudcFileName.Size = New System.Drawing.Size(76, 20)
        Me.Label_EudcFileName.TabIndex = 14
        Me.Label_EudcFileName.Text = "Label_EudcFileName"
        Me.Label_EudcFileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_EudcFileName, "選択したフォントにリンクが登録されている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "個別に設けた外字ファイル名を表示しています。")
        '
        'Label_ALLFileName
        '
        Me.Label_ALLFileName.AutoSize = True
        Me.Label_ALLFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ALLFileName.Location = New System.Drawing.Point(244, 43)
        Me.Label_ALLFileName.Name = "Label_ALLFileName"
        Me.Label_ALLFileName.Size = New System.Drawing.Size(78, 20)
        Me.Label_ALLFileName.TabIndex = 24
        Me.Label_ALLFileName.Text = "Label_ALLFileName"
        Me.Label_ALLFileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_ALLFileName, "システム規定の外字ファイル名です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（このファイル名は「外字エディタ」では表示されません。）")
        '
        'Label_Track2Value
        '
        Me.Label_Track2Value.AutoSize = True
        Me.Label_Track2Value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Track2Value.Location = New System.Drawing.Point(1, 1)
        Me.Label_Track2Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Track2Value.Name = "Label_Track2Value"
        Me.Label_Track2Value.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_Track2Value.Size = New System.Drawing.Size(24, 18)
        Me.Label_Track2Value.TabIndex = 7
        Me.Label_Track2Value.Text = "1"
        Me.Label_Track2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label_Track2Value, "ページ")
        '
        'TrackBar2
        '
        Me.TrackBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(0, 20)
        Me.TrackBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar2.Maximum = 24
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(26, 190)
        Me.TrackBar2.TabIndex = 6
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBar2, resources.GetString("TrackBar2.ToolTip"))
        Me.TrackBar2.Value = 24
        '
        'DataGridViewExEUDC
        '
        Me.DataGridViewExEUDC.AllowUserToAddRows = False
        Me.DataGridViewExEUDC.AllowUserToDeleteRows = False
        Me.DataGridViewExEUDC.AllowUserToResizeRows = False
        Me.DataGridViewExEUDC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewExEUDC.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewExEUDC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewExEUDC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExEUDC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewExEUDC.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewExEUDC.Location = New System.Drawing.Point(1, 1)
        Me.DataGridViewExEUDC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewExEUDC.MultiSelect = False
        Me.DataGridViewExEUDC.Name = "DataGridViewExEUDC"
        Me.DataGridViewExEUDC.ReadOnly = True
        Me.DataGridViewExEUDC.RowHeadersVisible = False
        Me.DataGridViewExEUDC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewExEUDC.RowTemplate.Height = 21
        Me.DataGridViewExEUDC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewExEUDC.Size = New System.Drawing.Size(98, 73)
        Me.DataGridViewExEUDC.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DataGridViewExEUDC, "現在有効な外字ファイル名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★ すべてのフォントにリンクする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "● 指定したフォントにリンクする")
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CtrlToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 26)
        '
        'CtrlToolStripMenuItem
        '
        Me.CtrlToolStripMenuItem.Name = "CtrlToolStripMenuItem"
        Me.CtrlToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CtrlToolStripMenuItem.Text = "コピー （ctrl + C）"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(148, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(744, 413)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.SplitContainer8)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(736, 387)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "フォントとのリンク"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer8.Location = New System.Drawing.Point(3, 26)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Padding = New System.Windows.Forms.Padding(14, 10, 14, 5)
        Me.SplitContainer8.Panel1Collapsed = True
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.TableLayoutPanel18)
        Me.SplitContainer8.Size = New System.Drawing.Size(730, 358)
        Me.SplitContainer8.SplitterDistance = 162
        Me.SplitContainer8.TabIndex = 14
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 6
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcOFF1, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcON1, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.CheckBoxHINT2, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_EudcReset1, 3, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Button_LinkMEMO, 5, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(730, 358)
        Me.TableLayoutPanel18.TabIndex = 37
        '
        'Panel6
        '
        Me.TableLayoutPanel18.SetColumnSpan(Me.Panel6, 6)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.ButtonRosettGaiji_ReInstall)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(14, 35, 14, 5)
        Me.Panel6.Size = New System.Drawing.Size(730, 338)
        Me.Panel6.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(42, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(197, 12)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "指定したフォントにリンクする　　( ● )"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(736, 387)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "一覧"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer6)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(730, 381)
        Me.SplitContainer1.SplitterDistance = 210
        Me.SplitContainer1.TabIndex = 10
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.DGVEx_PUA)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.TableLayoutPanel11)
        Me.SplitContainer6.Panel2MinSize = 0
        Me.SplitContainer6.Size = New System.Drawing.Size(730, 210)
        Me.SplitContainer6.SplitterDistance = 700
        Me.SplitContainer6.TabIndex = 7
        '
        'DGVEx_PUA
        '
        Me.DGVEx_PUA.AllowUserToAddRows = False
        Me.DGVEx_PUA.AllowUserToDeleteRows = False
        Me.DGVEx_PUA.AllowUserToResizeColumns = False
        Me.DGVEx_PUA.AllowUserToResizeRows = False
        Me.DGVEx_PUA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVEx_PUA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVEx_PUA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEx_PUA.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVEx_PUA.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVEx_PUA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVEx_PUA.GridColor = System.Drawing.SystemColors.Control
        Me.DGVEx_PUA.Location = New System.Drawing.Point(0, 0)
        Me.DGVEx_PUA.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVEx_PUA.MultiSelect = False
        Me.DGVEx_PUA.Name = "DGVEx_PUA"
        Me.DGVEx_PUA.ReadOnly = True
        Me.DGVEx_PUA.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVEx_PUA.RowTemplate.Height = 21
        Me.DGVEx_PUA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVEx_PUA.Size = New System.Drawing.Size(700, 210)
        Me.DGVEx_PUA.TabIndex = 21
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel12, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.TrackBar2, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(26, 210)
        Me.TableLayoutPanel11.TabIndex = 7
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label_Track2Value, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(26, 20)
        Me.TableLayoutPanel12.TabIndex = 9
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer9)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.SplitContainer2.Panel2MinSize = 0
        Me.SplitContainer2.Size = New System.Drawing.Size(730, 167)
        Me.SplitContainer2.SplitterDistance = 534
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.SplitContainer_OpenClose)
        Me.SplitContainer9.Panel1MinSize = 0
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.TableLayoutPanel7)
        Me.SplitContainer9.Size = New System.Drawing.Size(534, 167)
        Me.SplitContainer9.SplitterDistance = 204
        Me.SplitContainer9.TabIndex = 12
        '
        'SplitContainer_OpenClose
        '
        Me.SplitContainer_OpenClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_OpenClose.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer_OpenClose.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_OpenClose.Name = "SplitContainer_OpenClose"
        Me.SplitContainer_OpenClose.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_OpenClose.Panel1
        '
        Me.SplitContainer_OpenClose.Panel1.Controls.Add(Me.TableLayoutPanelEUDC)
        Me.SplitContainer_OpenClose.Panel1.Controls.Add(Me.ListBoxFonts)
        '
        'SplitContainer_OpenClose.Panel2
        '
        Me.SplitContainer_OpenClose.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer_OpenClose.Panel2MinSize = 0
        Me.SplitContainer_OpenClose.Size = New System.Drawing.Size(204, 167)
        Me.SplitContainer_OpenClose.SplitterDistance = 138
        Me.SplitContainer_OpenClose.TabIndex = 11
        '
        'TableLayoutPanelEUDC
        '
        Me.TableLayoutPanelEUDC.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelEUDC.ColumnCount = 1
        Me.TableLayoutPanelEUDC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelEUDC.Controls.Add(Me.DataGridViewExEUDC, 0, 0)
        Me.TableLayoutPanelEUDC.Location = New System.Drawing.Point(101, 7)
        Me.TableLayoutPanelEUDC.Name = "TableLayoutPanelEUDC"
        Me.TableLayoutPanelEUDC.RowCount = 1
        Me.TableLayoutPanelEUDC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelEUDC.Size = New System.Drawing.Size(100, 75)
        Me.TableLayoutPanelEUDC.TabIndex = 9
        '
        'ListBoxFonts
        '
        Me.ListBoxFonts.FormattingEnabled = True
        Me.ListBoxFonts.ItemHeight = 12
        Me.ListBoxFonts.Location = New System.Drawing.Point(0, 6)
        Me.ListBoxFonts.Name = "ListBoxFonts"
        Me.ListBoxFonts.Size = New System.Drawing.Size(95, 76)
        Me.ListBoxFonts.TabIndex = 6
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcOFF3, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcON3, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBoxHINT4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_EudcReset3, 3, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 5)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(204, 20)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.21475!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.25528!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.63356!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.89641!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label_Description, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonDGVDN, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ButtonDGVUP, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_IndicatorALL, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_ShiftJIS, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_Unicode, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton_ShiftJIS, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_Unicode, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel4, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel10, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.Label_ALLFileName, 3, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 5
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(326, 167)
        Me.TableLayoutPanel7.TabIndex = 11
        '
        'Label_Description
        '
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label_Description, 4)
        Me.Label_Description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Description.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Description.Location = New System.Drawing.Point(1, 105)
        Me.Label_Description.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Description.Name = "Label_Description"
        Me.Label_Description.Padding = New System.Windows.Forms.Padding(3)
        Me.Label_Description.Size = New System.Drawing.Size(324, 61)
        Me.Label_Description.TabIndex = 12
        Me.Label_Description.Text = "Label_Description"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBoxMode)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(241, 64)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel4.Size = New System.Drawing.Size(84, 40)
        Me.Panel4.TabIndex = 22
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel7.SetColumnSpan(Me.TableLayoutPanel10, 3)
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label_IndicatorEudc, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(1, 64)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(239, 40)
        Me.TableLayoutPanel10.TabIndex = 23
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TableLayoutPanel_IndicatorFont)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel_IndicatorSelect)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 20)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel7.Size = New System.Drawing.Size(239, 20)
        Me.Panel7.TabIndex = 21
        '
        'TableLayoutPanel_IndicatorFont
        '
        Me.TableLayoutPanel_IndicatorFont.ColumnCount = 2
        Me.TableLayoutPanel_IndicatorFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel_IndicatorFont.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel_IndicatorFont.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel_IndicatorFont.Controls.Add(Me.ComboBoxFonts, 0, 0)
        Me.TableLayoutPanel_IndicatorFont.Location = New System.Drawing.Point(145, 3)
        Me.TableLayoutPanel_IndicatorFont.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IndicatorFont.Name = "TableLayoutPanel_IndicatorFont"
        Me.TableLayoutPanel_IndicatorFont.RowCount = 1
        Me.TableLayoutPanel_IndicatorFont.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IndicatorFont.Size = New System.Drawing.Size(85, 20)
        Me.TableLayoutPanel_IndicatorFont.TabIndex = 25
        '
        'TableLayoutPanel_IndicatorSelect
        '
        Me.TableLayoutPanel_IndicatorSelect.ColumnCount = 2
        Me.TableLayoutPanel_IndicatorSelect.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel_IndicatorSelect.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel_IndicatorSelect.Controls.Add(Me.Label_EudcFileName, 0, 0)
        Me.TableLayoutPanel_IndicatorSelect.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel_IndicatorSelect.Location = New System.Drawing.Point(5, 3)
        Me.TableLayoutPanel_IndicatorSelect.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_IndicatorSelect.Name = "TableLayoutPanel_IndicatorSelect"
        Me.TableLayoutPanel_IndicatorSelect.RowCount = 1
        Me.TableLayoutPanel_IndicatorSelect.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_IndicatorSelect.Size = New System.Drawing.Size(127, 20)
        Me.TableLayoutPanel_IndicatorSelect.TabIndex = 23
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLnm, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelPUA, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLDN, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonLBLUP, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(192, 167)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'LabelPUA
        '
        Me.LabelPUA.BackColor = System.Drawing.Color.Black
        Me.LabelPUA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPUA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPUA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelPUA.Location = New System.Drawing.Point(25, 0)
        Me.LabelPUA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelPUA.Name = "LabelPUA"
        Me.TableLayoutPanel6.SetRowSpan(Me.LabelPUA, 3)
        Me.LabelPUA.Size = New System.Drawing.Size(167, 167)
        Me.LabelPUA.TabIndex = 7
        Me.LabelPUA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'ColorDialog1
        '
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(327, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 12)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "UniCharFinder に付属する外字ファイル名：[ UniCharFinderSampleGaiji ]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimerBlink
        '
        Me.TimerBlink.Interval = 650
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 413)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UniCharFinder 外字リンク （管理者）"
        Me.TopMost = True
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewExEUDC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.DGVEx_PUA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer_OpenClose.Panel1.ResumeLayout(False)
        Me.SplitContainer_OpenClose.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_OpenClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_OpenClose.ResumeLayout(False)
        Me.TableLayoutPanelEUDC.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.TableLayoutPanel_IndicatorFont.ResumeLayout(False)
        Me.TableLayoutPanel_IndicatorSelect.ResumeLayout(False)
        Me.TableLayoutPanel_IndicatorSelect.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
