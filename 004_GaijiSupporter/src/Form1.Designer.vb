Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RadioButtonPitch2 = New System.Windows.Forms.RadioButton
        Me.PictureBox2c = New System.Windows.Forms.PictureBox
        Me.CheckBoxHINT1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_PitchReCover = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox2b = New System.Windows.Forms.PictureBox
        Me.PictureBox2a = New System.Windows.Forms.PictureBox
        Me.RadioButtonPitch4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonPitch3 = New System.Windows.Forms.RadioButton
        Me.Button_EUDCedit1 = New System.Windows.Forms.Button
        Me.RadioButtonOption1x = New System.Windows.Forms.RadioButton
        Me.RadioButtonOption1d = New System.Windows.Forms.RadioButton
        Me.RadioButtonOption1c = New System.Windows.Forms.RadioButton
        Me.RadioButtonOption1b = New System.Windows.Forms.RadioButton
        Me.RadioButtonOption1a = New System.Windows.Forms.RadioButton
        Me.PictureBox1a = New System.Windows.Forms.PictureBox
        Me.PictureBox3a = New System.Windows.Forms.PictureBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox4a = New System.Windows.Forms.PictureBox
        Me.PictureBox1b = New System.Windows.Forms.PictureBox
        Me.PictureBox3b = New System.Windows.Forms.PictureBox
        Me.PictureBox4b = New System.Windows.Forms.PictureBox
        Me.PictureBox1c = New System.Windows.Forms.PictureBox
        Me.PictureBox3c = New System.Windows.Forms.PictureBox
        Me.PictureBox4c = New System.Windows.Forms.PictureBox
        Me.RadioButtonPitch1 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButton_SysFontsEudcRegistry = New System.Windows.Forms.RadioButton
        Me.RadioButton_SysFontsEudcFiles = New System.Windows.Forms.RadioButton
        Me.Label_SystemDefaultEUDCFont = New System.Windows.Forms.Label
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Panel_F = New System.Windows.Forms.Panel
        Me.Label_F = New System.Windows.Forms.Label
        Me.Panel_LBF = New System.Windows.Forms.Panel
        Me.ListBox_F = New System.Windows.Forms.ListBox
        Me.ButtonSystemEUDCfileReName = New System.Windows.Forms.Button
        Me.TextBoxSystemEUDCfileName = New System.Windows.Forms.TextBox
        Me.Label_systemEUDC_Indicator = New System.Windows.Forms.Label
        Me.Button_EudcOFF1 = New System.Windows.Forms.Button
        Me.Button_EudcON1 = New System.Windows.Forms.Button
        Me.CheckBoxHINT2 = New System.Windows.Forms.CheckBox
        Me.Button_EudcReset1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridViewEx1 = New DataGridViewEx
        Me.Label13 = New System.Windows.Forms.Label
        Me.ButtonEUDCfontADD = New System.Windows.Forms.Button
        Me.ButtonEUDCfontRemove = New System.Windows.Forms.Button
        Me.ButtonEUDCfontReplace = New System.Windows.Forms.Button
        Me.Button_LinkMEMO = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.RadioButton_InstallALL = New System.Windows.Forms.RadioButton
        Me.RadioButton_SaveALL = New System.Windows.Forms.RadioButton
        Me.RadioButton_CopyB = New System.Windows.Forms.RadioButton
        Me.RadioButton_CopyA = New System.Windows.Forms.RadioButton
        Me.RadioButton_DeleteA = New System.Windows.Forms.RadioButton
        Me.RadioButton_MoveBtoA = New System.Windows.Forms.RadioButton
        Me.RadioButton_MoveAtoB = New System.Windows.Forms.RadioButton
        Me.RadioButton_Save = New System.Windows.Forms.RadioButton
        Me.RadioButton_Install = New System.Windows.Forms.RadioButton
        Me.RadioButton_ReNameA = New System.Windows.Forms.RadioButton
        Me.RadioButton_ReNameB = New System.Windows.Forms.RadioButton
        Me.RadioButton_DeleteB = New System.Windows.Forms.RadioButton
        Me.TextBox_ReName = New System.Windows.Forms.TextBox
        Me.Button_EudcOFF2 = New System.Windows.Forms.Button
        Me.Button_EudcON2 = New System.Windows.Forms.Button
        Me.CheckBoxHINT3 = New System.Windows.Forms.CheckBox
        Me.Button_EudcReset2 = New System.Windows.Forms.Button
        Me.Label_B = New System.Windows.Forms.Label
        Me.Button_B_Document = New System.Windows.Forms.Button
        Me.Button_B_EUDC = New System.Windows.Forms.Button
        Me.Label_A = New System.Windows.Forms.Label
        Me.RadioButton_FontsFolder = New System.Windows.Forms.RadioButton
        Me.RadioButton_EUDCFolder = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_EudcOFF3 = New System.Windows.Forms.Button
        Me.Button_EudcON3 = New System.Windows.Forms.Button
        Me.CheckBoxHINT4 = New System.Windows.Forms.CheckBox
        Me.Button_EudcReset3 = New System.Windows.Forms.Button
        Me.ButtonDGVDN = New System.Windows.Forms.Button
        Me.ButtonDGVUP = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBoxMode = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ButtonLBLnm = New System.Windows.Forms.Button
        Me.ButtonLBLDN = New System.Windows.Forms.Button
        Me.ButtonLBLUP = New System.Windows.Forms.Button
        Me.Button_DescFolderOpen = New System.Windows.Forms.Button
        Me.Button_DescFileOpen = New System.Windows.Forms.Button
        Me.ComboBox_DescDefaultFont = New System.Windows.Forms.ComboBox
        Me.Button_DescSearch = New System.Windows.Forms.Button
        Me.CheckBox_DescSize = New System.Windows.Forms.CheckBox
        Me.Button_DescClear = New System.Windows.Forms.Button
        Me.Button_EudcReset4 = New System.Windows.Forms.Button
        Me.Button_EudcOFF4 = New System.Windows.Forms.Button
        Me.Button_EudcON4 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.RadioButton_DescSelect = New System.Windows.Forms.RadioButton
        Me.RadioButton_DescALL = New System.Windows.Forms.RadioButton
        Me.ComboBox_DescFont = New System.Windows.Forms.ComboBox
        Me.RadioButton_UnDescriptions = New System.Windows.Forms.RadioButton
        Me.RadioButton_Descriptions = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_DescSearch = New System.Windows.Forms.TextBox
        Me.BtnColorCurve = New System.Windows.Forms.Button
        Me.BtnColorFitting = New System.Windows.Forms.Button
        Me.BtnColorGrid = New System.Windows.Forms.Button
        Me.BtnColorReset = New System.Windows.Forms.Button
        Me.BtnColorInit = New System.Windows.Forms.Button
        Me.LabelColorCurve = New System.Windows.Forms.Label
        Me.LabelColorFitting = New System.Windows.Forms.Label
        Me.LabelColorGrid = New System.Windows.Forms.Label
        Me.CheckBoxFitting = New System.Windows.Forms.CheckBox
        Me.Button_PitchReset = New System.Windows.Forms.Button
        Me.Button_PaintExecute = New System.Windows.Forms.Button
        Me.Panel_B = New System.Windows.Forms.Panel
        Me.Panel_A = New System.Windows.Forms.Panel
        Me.Label_IndicatorALL = New System.Windows.Forms.Label
        Me.Label_ShiftJIS = New System.Windows.Forms.Label
        Me.RadioButton_Unicode = New System.Windows.Forms.RadioButton
        Me.RadioButton_ShiftJIS = New System.Windows.Forms.RadioButton
        Me.Label_Unicode = New System.Windows.Forms.Label
        Me.Label_IndicatorEudc = New System.Windows.Forms.Label
        Me.Label_EudcFileName = New System.Windows.Forms.Label
        Me.Label_ALLFileName = New System.Windows.Forms.Label
        Me.Button_B = New System.Windows.Forms.Button
        Me.Button_DescRefresh = New System.Windows.Forms.Button
        Me.Button_Hint = New System.Windows.Forms.Button
        Me.Label_Track2Value = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.DataGridViewExEUDC = New DataGridViewEx
        Me.DGVEx_EUDCfiles = New DataGridViewEx
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CtrlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButtonPitchX = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.Label14 = New System.Windows.Forms.Label
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label_ReName = New System.Windows.Forms.Label
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.Panel_LBB = New System.Windows.Forms.Panel
        Me.ListBox_B = New System.Windows.Forms.ListBox
        Me.Label_EUFfileName = New System.Windows.Forms.Label
        Me.Label_TTEfileName = New System.Windows.Forms.Label
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Panel_LBA = New System.Windows.Forms.Panel
        Me.ListBox_A = New System.Windows.Forms.ListBox
        Me.Label_PairFiles = New System.Windows.Forms.Label
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonAdvance = New System.Windows.Forms.Button
        Me.Label_Arrow = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.DGVEx_PUA = New DataGridViewEx
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer_OpenClose = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanelEUDC = New System.Windows.Forms.TableLayoutPanel
        Me.ListBoxFonts = New System.Windows.Forms.ListBox
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Label_Description = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel_IndicatorFont = New System.Windows.Forms.TableLayoutPanel
        Me.ComboBoxFonts = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel_IndicatorSelect = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelPUA = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel
        Me.Label18 = New System.Windows.Forms.Label
        Me.DGVEx_Description = New DataGridViewEx
        Me.Label17 = New System.Windows.Forms.Label
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.Panel_F.SuspendLayout()
        Me.Panel_LBF.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.DataGridViewEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_B.SuspendLayout()
        Me.Panel_A.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewExEUDC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVEx_EUDCfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.Panel_LBB.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.Panel_LBA.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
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
        Me.TabPage5.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.DGVEx_Description, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'RadioButtonPitch2
        '
        Me.RadioButtonPitch2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPitch2.AutoSize = True
        Me.RadioButtonPitch2.BackColor = System.Drawing.Color.RoyalBlue
        Me.RadioButtonPitch2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TableLayoutPanel1.SetColumnSpan(Me.RadioButtonPitch2, 5)
        Me.RadioButtonPitch2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPitch2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RadioButtonPitch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPitch2.Location = New System.Drawing.Point(301, 192)
        Me.RadioButtonPitch2.Name = "RadioButtonPitch2"
        Me.TableLayoutPanel1.SetRowSpan(Me.RadioButtonPitch2, 2)
        Me.RadioButtonPitch2.Size = New System.Drawing.Size(138, 46)
        Me.RadioButtonPitch2.TabIndex = 30
        Me.RadioButtonPitch2.Text = "96 × 96" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（中精度 " & _
            "9216 bit）"
        Me.RadioButtonPitch2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPitch2, "96 × 96（中精度 9216 bit）")
        Me.RadioButtonPitch2.UseVisualStyleBackColor = False
        '
        'PictureBox2c
        '
        Me.PictureBox2c.BackgroundImage = My.Resources.Resources.icon096
        Me.PictureBox2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2c.InitialImage = My.Resources.Resources.icon096
        Me.PictureBox2c.Location = New System.Drawing.Point(370, 123)
        Me.PictureBox2c.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2c.Name = "PictureBox2c"
        Me.PictureBox2c.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox2c.TabIndex = 29
        Me.PictureBox2c.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2c, "ここをクリックすると、外字エディタでの編集用に 96×96ビットの精度を選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、96×96ビットの精度で外字エディタを" & _
                "起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 96×96ビットで作成した外字を 64×64の大きさで表示" & _
                "したものです。（縮尺は近似値）")
        '
        'CheckBoxHINT1
        '
        Me.CheckBoxHINT1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHINT1.AutoSize = True
        Me.CheckBoxHINT1.Checked = True
        Me.CheckBoxHINT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT1.Location = New System.Drawing.Point(3, 4)
        Me.CheckBoxHINT1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 2)
        Me.CheckBoxHINT1.Name = "CheckBoxHINT1"
        Me.CheckBoxHINT1.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxHINT1.TabIndex = 37
        Me.CheckBoxHINT1.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT1, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT1.UseVisualStyleBackColor = False
        '
        'CheckBox_PitchReCover
        '
        Me.CheckBox_PitchReCover.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_PitchReCover.AutoSize = True
        Me.CheckBox_PitchReCover.Checked = True
        Me.CheckBox_PitchReCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PitchReCover.Location = New System.Drawing.Point(58, 4)
        Me.CheckBox_PitchReCover.Margin = New System.Windows.Forms.Padding(3, 0, 0, 2)
        Me.CheckBox_PitchReCover.Name = "CheckBox_PitchReCover"
        Me.CheckBox_PitchReCover.Size = New System.Drawing.Size(295, 16)
        Me.CheckBox_PitchReCover.TabIndex = 25
        Me.CheckBox_PitchReCover.Text = "当アプリの終了時、可能であれば標準値（64×64）に戻す"
        Me.CheckBox_PitchReCover.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBox_PitchReCover, resources.GetString("CheckBox_PitchReCover.ToolTip"))
        Me.CheckBox_PitchReCover.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(492, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(235, 22)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "「外字エディタ」は Windows 付属のソフトです。"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        '
        'PictureBox2b
        '
        Me.PictureBox2b.BackgroundImage = My.Resources.Resources.taito096
        Me.PictureBox2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox2b, 2)
        Me.PictureBox2b.InitialImage = My.Resources.Resources.taito096
        Me.PictureBox2b.Location = New System.Drawing.Point(304, 123)
        Me.PictureBox2b.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2b.Name = "PictureBox2b"
        Me.PictureBox2b.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox2b.TabIndex = 28
        Me.PictureBox2b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2b, "ここをクリックすると、外字エディタでの編集用に 96×96ビットの精度を選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、96×96ビットの精度で外字エディタを" & _
                "起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 96×96ビットで作成した外字を 64×64の大きさで表示" & _
                "したものです。（縮尺は近似値）")
        '
        'PictureBox2a
        '
        Me.PictureBox2a.BackgroundImage = My.Resources.Resources.bian096
        Me.PictureBox2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox2a, 2)
        Me.PictureBox2a.InitialImage = My.Resources.Resources.bian096
        Me.PictureBox2a.Location = New System.Drawing.Point(322, 25)
        Me.PictureBox2a.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2a.Name = "PictureBox2a"
        Me.PictureBox2a.Size = New System.Drawing.Size(98, 98)
        Me.PictureBox2a.TabIndex = 27
        Me.PictureBox2a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2a, "ここをクリックすると、外字エディタでの編集用に 96×96ビットの精度を選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、96×96ビットの精度で外字エディタを" & _
                "起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 96×96ビットで作成した外字を 96×96の大きさで表示し" & _
                "たものです。（縮尺は近似値）")
        '
        'RadioButtonPitch4
        '
        Me.RadioButtonPitch4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPitch4.AutoSize = True
        Me.RadioButtonPitch4.BackColor = System.Drawing.Color.RoyalBlue
        Me.RadioButtonPitch4.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TableLayoutPanel1.SetColumnSpan(Me.RadioButtonPitch4, 5)
        Me.RadioButtonPitch4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPitch4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RadioButtonPitch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPitch4.Location = New System.Drawing.Point(589, 192)
        Me.RadioButtonPitch4.Name = "RadioButtonPitch4"
        Me.TableLayoutPanel1.SetRowSpan(Me.RadioButtonPitch4, 2)
        Me.RadioButtonPitch4.Size = New System.Drawing.Size(138, 46)
        Me.RadioButtonPitch4.TabIndex = 7
        Me.RadioButtonPitch4.Text = "256 × 256" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（最高精度 65" & _
            "536 bit）"
        Me.RadioButtonPitch4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPitch4, "256 × 256（高精度 65536 bit）")
        Me.RadioButtonPitch4.UseVisualStyleBackColor = False
        '
        'RadioButtonPitch3
        '
        Me.RadioButtonPitch3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPitch3.AutoSize = True
        Me.RadioButtonPitch3.BackColor = System.Drawing.Color.RoyalBlue
        Me.RadioButtonPitch3.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TableLayoutPanel1.SetColumnSpan(Me.RadioButtonPitch3, 5)
        Me.RadioButtonPitch3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPitch3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RadioButtonPitch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPitch3.Location = New System.Drawing.Point(445, 192)
        Me.RadioButtonPitch3.Name = "RadioButtonPitch3"
        Me.TableLayoutPanel1.SetRowSpan(Me.RadioButtonPitch3, 2)
        Me.RadioButtonPitch3.Size = New System.Drawing.Size(138, 46)
        Me.RadioButtonPitch3.TabIndex = 6
        Me.RadioButtonPitch3.Text = "128 × 128" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（倍精度 163" & _
            "84 bit）"
        Me.RadioButtonPitch3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPitch3, "128 × 128（倍精度 16384 bit）")
        Me.RadioButtonPitch3.UseVisualStyleBackColor = False
        '
        'Button_EUDCedit1
        '
        Me.Button_EUDCedit1.BackgroundImage = My.Resources.Resources.EudcIcon36
        Me.Button_EUDCedit1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button_EUDCedit1, 5)
        Me.Button_EUDCedit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EUDCedit1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_EUDCedit1.Location = New System.Drawing.Point(299, 267)
        Me.Button_EUDCedit1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button_EUDCedit1.Name = "Button_EUDCedit1"
        Me.Button_EUDCedit1.Size = New System.Drawing.Size(142, 45)
        Me.Button_EUDCedit1.TabIndex = 9
        Me.Button_EUDCedit1.Text = "指定の色と精度で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタを起動"
        Me.Button_EUDCedit1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_EUDCedit1, resources.GetString("Button_EUDCedit1.ToolTip"))
        Me.Button_EUDCedit1.UseVisualStyleBackColor = True
        '
        'RadioButtonOption1x
        '
        Me.RadioButtonOption1x.AutoSize = True
        Me.RadioButtonOption1x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOption1x.Location = New System.Drawing.Point(0, 60)
        Me.RadioButtonOption1x.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1x.Name = "RadioButtonOption1x"
        Me.RadioButtonOption1x.Size = New System.Drawing.Size(278, 15)
        Me.RadioButtonOption1x.TabIndex = 4
        Me.RadioButtonOption1x.Text = "最初の文字(0xF040)の編集画面でマス目を確認"
        Me.ToolTip1.SetToolTip(Me.RadioButtonOption1x, resources.GetString("RadioButtonOption1x.ToolTip"))
        Me.RadioButtonOption1x.UseVisualStyleBackColor = True
        '
        'RadioButtonOption1d
        '
        Me.RadioButtonOption1d.AutoSize = True
        Me.RadioButtonOption1d.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOption1d.Location = New System.Drawing.Point(0, 30)
        Me.RadioButtonOption1d.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1d.Name = "RadioButtonOption1d"
        Me.RadioButtonOption1d.Size = New System.Drawing.Size(278, 15)
        Me.RadioButtonOption1d.TabIndex = 3
        Me.RadioButtonOption1d.Text = "起動したらすぐに終了"
        Me.ToolTip1.SetToolTip(Me.RadioButtonOption1d, "外字エディタが起動したら、すぐに終了させます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字ファイルの移動などで即座に変更が反映されない場合のリセットに使え" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（当アプリの別画面にある「リセット」ボタンと同様の効果が得られます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この追加的機能は、外字エディタの初回起動時などには反映されないことがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その" & _
                "場合は、外字エディタ側で操作をおこなってください。")
        Me.RadioButtonOption1d.UseVisualStyleBackColor = True
        '
        'RadioButtonOption1c
        '
        Me.RadioButtonOption1c.AutoSize = True
        Me.RadioButtonOption1c.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOption1c.Location = New System.Drawing.Point(0, 45)
        Me.RadioButtonOption1c.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1c.Name = "RadioButtonOption1c"
        Me.RadioButtonOption1c.Size = New System.Drawing.Size(278, 15)
        Me.RadioButtonOption1c.TabIndex = 2
        Me.RadioButtonOption1c.Text = "起動後すぐに「フォントのリンク」へ進む"
        Me.ToolTip1.SetToolTip(Me.RadioButtonOption1c, "「コードの選択」画面で「キャンセル」を押した上で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "プルダウンメニューから「フォントのリンク」を選ぶのと同様の効果" & _
                "が得られます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この追加的機能は、外字エディタの初回起動時などには反映されない" & _
                "ことがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その場合は、外字エディタ側で操作をおこなってください。")
        Me.RadioButtonOption1c.UseVisualStyleBackColor = True
        '
        'RadioButtonOption1b
        '
        Me.RadioButtonOption1b.AutoSize = True
        Me.RadioButtonOption1b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOption1b.Location = New System.Drawing.Point(0, 15)
        Me.RadioButtonOption1b.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1b.Name = "RadioButtonOption1b"
        Me.RadioButtonOption1b.Size = New System.Drawing.Size(278, 15)
        Me.RadioButtonOption1b.TabIndex = 1
        Me.RadioButtonOption1b.Text = "起動直後の「コードの選択」をキャンセル"
        Me.ToolTip1.SetToolTip(Me.RadioButtonOption1b, "「コードの選択」画面で単純に「キャンセル」を押すのと同様の効果が得" & _
                "られます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この追加的機能は、外字エディタの初回起動時などには反映されない" & _
                "ことがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その場合は、外字エディタ側で操作をおこなってください。")
        Me.RadioButtonOption1b.UseVisualStyleBackColor = True
        '
        'RadioButtonOption1a
        '
        Me.RadioButtonOption1a.AutoSize = True
        Me.RadioButtonOption1a.Checked = True
        Me.RadioButtonOption1a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonOption1a.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonOption1a.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonOption1a.Name = "RadioButtonOption1a"
        Me.RadioButtonOption1a.Size = New System.Drawing.Size(278, 15)
        Me.RadioButtonOption1a.TabIndex = 0
        Me.RadioButtonOption1a.TabStop = True
        Me.RadioButtonOption1a.Text = "起動のみ （通常起動、「コードの選択」から）"
        Me.ToolTip1.SetToolTip(Me.RadioButtonOption1a, "外字エディタの通常の起動方法です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "はじめは「コードの選択」画面になります。")
        Me.RadioButtonOption1a.UseVisualStyleBackColor = True
        '
        'PictureBox1a
        '
        Me.PictureBox1a.BackgroundImage = My.Resources.Resources.bian064
        Me.PictureBox1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox1a, 2)
        Me.PictureBox1a.InitialImage = My.Resources.Resources.bian064
        Me.PictureBox1a.Location = New System.Drawing.Point(178, 25)
        Me.PictureBox1a.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1a.Name = "PictureBox1a"
        Me.PictureBox1a.Size = New System.Drawing.Size(98, 98)
        Me.PictureBox1a.TabIndex = 11
        Me.PictureBox1a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1a, resources.GetString("PictureBox1a.ToolTip"))
        '
        'PictureBox3a
        '
        Me.PictureBox3a.BackgroundImage = My.Resources.Resources.bian128
        Me.PictureBox3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox3a, 2)
        Me.PictureBox3a.InitialImage = My.Resources.Resources.bian128
        Me.PictureBox3a.Location = New System.Drawing.Point(466, 25)
        Me.PictureBox3a.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3a.Name = "PictureBox3a"
        Me.PictureBox3a.Size = New System.Drawing.Size(98, 98)
        Me.PictureBox3a.TabIndex = 12
        Me.PictureBox3a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3a, "ここをクリックすると、外字エディタでの編集用に 128×128ビットの精度を選択で" & _
                "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、128×128ビットの精度で外字エディタを起動しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 128×128ビットで作成した外字を 96×96の大きさで表示したも" & _
                "のです。（縮尺は近似値）")
        '
        'TrackBar1
        '
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar1.LargeChange = 16
        Me.TrackBar1.Location = New System.Drawing.Point(1, 1)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 256
        Me.TrackBar1.Minimum = 16
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(215, 39)
        Me.TrackBar1.SmallChange = 2
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.TickFrequency = 16
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "ここでいう精度とは、外字エディタで編集する外字の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦×横の「マス目の数」のことです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "外字エディタで実質的に機能する値から求めたもので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16 から 256 までの範囲で自由に指定できます。（偶数のみ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタの標準値は 64×64ビットです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それより低い（荒い）精度は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "古い外字データからの互換用などであり、通常はお薦めできません。")
        Me.TrackBar1.Value = 64
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel4.SetColumnSpan(Me.NumericUpDown1, 2)
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(217, 1)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(74, 39)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, "ここでいう精度とは、外字エディタで編集する外字の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦×横の「マス目の数」のことです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "外字エディタで実質的に機能する値から求めたもので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16 から 256 までの範囲で自由に指定できます。（偶数のみ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタの標準値は 64×64ビットです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それより低い（荒い）精度は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "古い外字データからの互換用などであり、通常はお薦めできません。")
        Me.NumericUpDown1.Value = New Decimal(New Integer() {64, 0, 0, 0})
        '
        'PictureBox4a
        '
        Me.PictureBox4a.BackgroundImage = My.Resources.Resources.bian256
        Me.PictureBox4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox4a, 2)
        Me.PictureBox4a.InitialImage = My.Resources.Resources.bian256
        Me.PictureBox4a.Location = New System.Drawing.Point(610, 25)
        Me.PictureBox4a.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4a.Name = "PictureBox4a"
        Me.PictureBox4a.Size = New System.Drawing.Size(98, 98)
        Me.PictureBox4a.TabIndex = 13
        Me.PictureBox4a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4a, resources.GetString("PictureBox4a.ToolTip"))
        '
        'PictureBox1b
        '
        Me.PictureBox1b.BackgroundImage = My.Resources.Resources.taito064
        Me.PictureBox1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox1b, 2)
        Me.PictureBox1b.InitialImage = My.Resources.Resources.taito064
        Me.PictureBox1b.Location = New System.Drawing.Point(160, 123)
        Me.PictureBox1b.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1b.Name = "PictureBox1b"
        Me.PictureBox1b.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox1b.TabIndex = 17
        Me.PictureBox1b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1b, resources.GetString("PictureBox1b.ToolTip"))
        '
        'PictureBox3b
        '
        Me.PictureBox3b.BackgroundImage = My.Resources.Resources.taito128
        Me.PictureBox3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox3b, 2)
        Me.PictureBox3b.InitialImage = My.Resources.Resources.taito128
        Me.PictureBox3b.Location = New System.Drawing.Point(448, 123)
        Me.PictureBox3b.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3b.Name = "PictureBox3b"
        Me.PictureBox3b.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox3b.TabIndex = 18
        Me.PictureBox3b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3b, "ここをクリックすると、外字エディタでの編集用に 128×128ビットの精度を選択で" & _
                "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、128×128ビットの精度で外字エディタを起動しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 128×128ビットで作成した外字を 64×64の大きさで表示した" & _
                "ものです。（縮尺は近似値）")
        '
        'PictureBox4b
        '
        Me.PictureBox4b.BackgroundImage = My.Resources.Resources.taito256
        Me.PictureBox4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PictureBox4b, 2)
        Me.PictureBox4b.InitialImage = My.Resources.Resources.taito256
        Me.PictureBox4b.Location = New System.Drawing.Point(592, 123)
        Me.PictureBox4b.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4b.Name = "PictureBox4b"
        Me.PictureBox4b.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox4b.TabIndex = 19
        Me.PictureBox4b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4b, "ここをクリックすると、外字エディタでの編集用に 256×256ビットの精度を選択で" & _
                "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、256×256ビットの精度で外字エディタを起動しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 256×256ビットで作成した外字を 64×64の大きさで表示し" & _
                "たものです。（縮尺は近似値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（256×256ビットは外字エディタすなわち外字として登録可能な細かさの最" & _
                "大値です。）")
        '
        'PictureBox1c
        '
        Me.PictureBox1c.BackgroundImage = My.Resources.Resources.icon064
        Me.PictureBox1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1c.InitialImage = My.Resources.Resources.icon064
        Me.PictureBox1c.Location = New System.Drawing.Point(226, 123)
        Me.PictureBox1c.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1c.Name = "PictureBox1c"
        Me.PictureBox1c.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox1c.TabIndex = 20
        Me.PictureBox1c.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1c, "ここをクリックすると、外字エディタでの編集用に 64×64ビットの精度を選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、64×64ビットの精度で外字エディタを起動します" & _
                "。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 64×64ビットで作成した外字を 64×64の大きさで表示した" & _
                "ものです。（縮尺は近似値）")
        '
        'PictureBox3c
        '
        Me.PictureBox3c.BackgroundImage = My.Resources.Resources.icon128
        Me.PictureBox3c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3c.InitialImage = My.Resources.Resources.icon128
        Me.PictureBox3c.Location = New System.Drawing.Point(514, 123)
        Me.PictureBox3c.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3c.Name = "PictureBox3c"
        Me.PictureBox3c.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox3c.TabIndex = 21
        Me.PictureBox3c.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3c, "ここをクリックすると、外字エディタでの編集用に 128×128ビットの精度を選択で" & _
                "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、128×128ビットの精度で外字エディタを起動しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 128×128ビットで作成した外字を 64×64の大きさで表示した" & _
                "ものです。（縮尺は近似値）")
        '
        'PictureBox4c
        '
        Me.PictureBox4c.BackgroundImage = My.Resources.Resources.icon256
        Me.PictureBox4c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4c.InitialImage = My.Resources.Resources.icon256
        Me.PictureBox4c.Location = New System.Drawing.Point(658, 123)
        Me.PictureBox4c.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4c.Name = "PictureBox4c"
        Me.PictureBox4c.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox4c.TabIndex = 22
        Me.PictureBox4c.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4c, "ここをクリックすると、外字エディタでの編集用に 256×256ビットの精度を選択で" & _
                "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダブルクリックすると、256×256ビットの精度で外字エディタを起動しま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像は 256×256ビットで作成した外字を 64×64の大きさで表示し" & _
                "たものです。（縮尺は近似値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（256×256ビットは外字エディタすなわち外字として登録可能な細かさの最" & _
                "大値です。）")
        '
        'RadioButtonPitch1
        '
        Me.RadioButtonPitch1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPitch1.AutoSize = True
        Me.RadioButtonPitch1.BackColor = System.Drawing.Color.RoyalBlue
        Me.RadioButtonPitch1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButtonPitch1.Checked = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.RadioButtonPitch1, 5)
        Me.RadioButtonPitch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPitch1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RadioButtonPitch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPitch1.Location = New System.Drawing.Point(157, 192)
        Me.RadioButtonPitch1.Name = "RadioButtonPitch1"
        Me.TableLayoutPanel1.SetRowSpan(Me.RadioButtonPitch1, 2)
        Me.RadioButtonPitch1.Size = New System.Drawing.Size(138, 46)
        Me.RadioButtonPitch1.TabIndex = 5
        Me.RadioButtonPitch1.TabStop = True
        Me.RadioButtonPitch1.Text = "64 × 64" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（標準 4096 bit）"
        Me.RadioButtonPitch1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPitch1, "64 × 64（標準 4096 bit）")
        Me.RadioButtonPitch1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(730, 23)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "外字１文字あたりの精度（縦×横のマス目の数・解像度）を選んで、外字エディタを起動" & _
            "できます。"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TableLayoutPanel19)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(14, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(702, 110)
        Me.Panel3.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 9
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton_SysFontsEudcRegistry, 4, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton_SysFontsEudcFiles, 4, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label_SystemDefaultEUDCFont, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.SplitContainer5, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.ButtonSystemEUDCfileReName, 5, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.TextBoxSystemEUDCfileName, 4, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label_systemEUDC_Indicator, 4, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 6
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(700, 108)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
