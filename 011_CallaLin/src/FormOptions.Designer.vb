Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxOptionHINT = New System.Windows.Forms.CheckBox()
        Me.ButtonWindow = New System.Windows.Forms.Button()
        Me.CheckBoxFrameHINT = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_A = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RadioButtonCenterX = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterW = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterD = New System.Windows.Forms.RadioButton()
        Me.ButtonTateYoko = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RadioButtonPointCT = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPointLT = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_otswF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_otswT = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelSZ = New System.Windows.Forms.Label()
        Me.LabelPT = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBoxCENTER = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBoxSIZE = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownSizeHeight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeWidth = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownPointX = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxPOINT = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDownPointY = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button_SWAP = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Follow = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Fixing = New System.Windows.Forms.RadioButton()
        Me.Button_Minimum = New System.Windows.Forms.Button()
        Me.Button_Init = New System.Windows.Forms.Button()
        Me.RadioButton_titbN = New System.Windows.Forms.RadioButton()
        Me.RadioButton_titbY = New System.Windows.Forms.RadioButton()
        Me.RadioButton_titbD = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_tskbF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_tskbT = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_mgsw = New System.Windows.Forms.CheckBox()
        Me.Button_Current = New System.Windows.Forms.Button()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelColorSample = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Bx = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Gx = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Rx = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ColorB = New System.Windows.Forms.TrackBar()
        Me.TrackBar_ColorG = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_R = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_G = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_B = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_ColorR = New System.Windows.Forms.TrackBar()
        Me.Button_ColorTrackSync = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ButtonColorDialog = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_ColorA = New System.Windows.Forms.TrackBar()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown_WH = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_WW = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        CType(Me.NumericUpDown_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownSizeHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownPointX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.NumericUpDownPointY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.NumericUpDown_Bx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Gx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Rx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ColorB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ColorG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_ColorR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.TrackBar_ColorA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_WH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_WW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        'ToolTip1
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        'CheckBoxOptionHINT
        Me.CheckBoxOptionHINT.AutoSize = True
        Me.CheckBoxOptionHINT.Checked = True
        Me.CheckBoxOptionHINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOptionHINT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxOptionHINT.Location = New System.Drawing.Point(3, 25)
        Me.CheckBoxOptionHINT.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxOptionHINT.Name = "CheckBoxOptionHINT"
        Me.CheckBoxOptionHINT.Size = New System.Drawing.Size(68, 20)
        Me.CheckBoxOptionHINT.TabIndex = 60
        Me.CheckBoxOptionHINT.TabStop = False
        Me.CheckBoxOptionHINT.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOptionHINT, "［ヒント］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ボタン等にマウスのポインタ矢印を重ねると表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ツールチップヒント（この文面な" & _
        "ど）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示／非表示を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この切替は当オプション画面内の項目に対してのみ" & _
        "有効です。）")
        Me.CheckBoxOptionHINT.UseVisualStyleBackColor = True
        'ButtonWindow
        Me.ButtonWindow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonWindow.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonWindow.Location = New System.Drawing.Point(48, 21)
        Me.ButtonWindow.Name = "ButtonWindow"
        Me.ButtonWindow.Size = New System.Drawing.Size(70, 26)
        Me.ButtonWindow.TabIndex = 50
        Me.ButtonWindow.TabStop = False
        Me.ButtonWindow.Text = "対象選択"
        Me.ToolTip1.SetToolTip(Me.ButtonWindow, resources.GetString("ButtonWindow.ToolTip"))
        Me.ButtonWindow.UseVisualStyleBackColor = True
        'CheckBoxFrameHINT
        Me.CheckBoxFrameHINT.AutoSize = True
        Me.CheckBoxFrameHINT.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxFrameHINT.Checked = True
        Me.CheckBoxFrameHINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFrameHINT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFrameHINT.Location = New System.Drawing.Point(444, 12)
        Me.CheckBoxFrameHINT.Name = "CheckBoxFrameHINT"
        Me.CheckBoxFrameHINT.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxFrameHINT.TabIndex = 1
        Me.CheckBoxFrameHINT.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxFrameHINT, "［ヒント］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ボタン等にマウスのポインタ矢印を重ねると表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ツールチップヒント（この文面な" & _
        "ど）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示／非表示を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この切替はメイン画面の項目に対してのみ有効です。" & _
        "）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxFrameHINT.UseVisualStyleBackColor = True
        'NumericUpDown_A
        Me.NumericUpDown_A.BackColor = System.Drawing.Color.White
        Me.NumericUpDown_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_A.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_A.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown_A.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown_A.Name = "NumericUpDown_A"
        Me.NumericUpDown_A.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_A.TabIndex = 0
        Me.NumericUpDown_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_A, resources.GetString("NumericUpDown_A.ToolTip"))
        Me.NumericUpDown_A.Value = New Decimal(New Integer() {100, 0, 0, 0})
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Info
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(410, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 12)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "注：中央について"
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        'RadioButtonCenterX
        Me.RadioButtonCenterX.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonCenterX.AutoSize = True
        Me.RadioButtonCenterX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonCenterX.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonCenterX.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonCenterX.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonCenterX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonCenterX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonCenterX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCenterX.Location = New System.Drawing.Point(40, 0)
        Me.RadioButtonCenterX.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonCenterX.Name = "RadioButtonCenterX"
        Me.RadioButtonCenterX.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonCenterX.TabIndex = 9
        Me.RadioButtonCenterX.Text = "Ｂ"
        Me.RadioButtonCenterX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonCenterX, "最大作業域の中央")
        Me.RadioButtonCenterX.UseVisualStyleBackColor = True
        'RadioButtonCenterW
        Me.RadioButtonCenterW.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonCenterW.AutoSize = True
        Me.RadioButtonCenterW.Checked = True
        Me.RadioButtonCenterW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonCenterW.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonCenterW.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonCenterW.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonCenterW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonCenterW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonCenterW.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCenterW.Location = New System.Drawing.Point(80, 0)
        Me.RadioButtonCenterW.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonCenterW.Name = "RadioButtonCenterW"
        Me.RadioButtonCenterW.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonCenterW.TabIndex = 10
        Me.RadioButtonCenterW.TabStop = True
        Me.RadioButtonCenterW.Text = "Ｃ"
        Me.RadioButtonCenterW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonCenterW, "作業領域の中央")
        Me.RadioButtonCenterW.UseVisualStyleBackColor = True
        'RadioButtonCenterD
        Me.RadioButtonCenterD.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonCenterD.AutoSize = True
        Me.RadioButtonCenterD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonCenterD.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonCenterD.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonCenterD.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonCenterD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonCenterD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonCenterD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCenterD.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonCenterD.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonCenterD.Name = "RadioButtonCenterD"
        Me.RadioButtonCenterD.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonCenterD.TabIndex = 8
        Me.RadioButtonCenterD.Text = "Ａ"
        Me.RadioButtonCenterD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonCenterD, "ディスプレイの中央")
        Me.RadioButtonCenterD.UseVisualStyleBackColor = True
        'ButtonTateYoko
        Me.ButtonTateYoko.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonTateYoko.Location = New System.Drawing.Point(33, 42)
        Me.ButtonTateYoko.Name = "ButtonTateYoko"
        Me.ButtonTateYoko.Size = New System.Drawing.Size(59, 20)
        Me.ButtonTateYoko.TabIndex = 7
        Me.ButtonTateYoko.Text = "入替"
        Me.ToolTip1.SetToolTip(Me.ButtonTateYoko, "[入替]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　縦と横の数値を入れ替えます。")
        Me.ButtonTateYoko.UseVisualStyleBackColor = True
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Info
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(410, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 12)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "注：中央について"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        'RadioButtonPointCT
        Me.RadioButtonPointCT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPointCT.AutoSize = True
        Me.RadioButtonPointCT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPointCT.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonPointCT.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonPointCT.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonPointCT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonPointCT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPointCT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonPointCT.Location = New System.Drawing.Point(60, 0)
        Me.RadioButtonPointCT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonPointCT.Name = "RadioButtonPointCT"
        Me.RadioButtonPointCT.Size = New System.Drawing.Size(61, 21)
        Me.RadioButtonPointCT.TabIndex = 10
        Me.RadioButtonPointCT.Text = "中央"
        Me.RadioButtonPointCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPointCT, "メイン画面の移動先を［中央］の座標で指定します。")
        Me.RadioButtonPointCT.UseVisualStyleBackColor = True
        'RadioButtonPointLT
        Me.RadioButtonPointLT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPointLT.AutoSize = True
        Me.RadioButtonPointLT.Checked = True
        Me.RadioButtonPointLT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPointLT.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonPointLT.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonPointLT.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonPointLT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonPointLT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPointLT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonPointLT.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonPointLT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonPointLT.Name = "RadioButtonPointLT"
        Me.RadioButtonPointLT.Size = New System.Drawing.Size(60, 21)
        Me.RadioButtonPointLT.TabIndex = 9
        Me.RadioButtonPointLT.TabStop = True
        Me.RadioButtonPointLT.Text = "左上"
        Me.RadioButtonPointLT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPointLT, "メイン画面の移動先を［左上］の座標で指定します。")
        Me.RadioButtonPointLT.UseVisualStyleBackColor = True
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel29)
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.TabPage2.Size = New System.Drawing.Size(520, 343)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "通常の大きさ"
        Me.ToolTip1.SetToolTip(Me.TabPage2, "通常の大きさ（ノーマルサイズ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ウインドウの大きさが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「最大化」「最小化」の状態を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常の画面サイズとして処理されます。")
        Me.TabPage2.ToolTipText = "通常の大きさ（ノーマルサイズ）"
        'Label29
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(-1959, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(117, 12)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "（数値はすべてピクセル）"
        'TableLayoutPanel29
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox7, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox11, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox3, 0, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox2, 0, 2)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 4
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(514, 334)
        Me.TableLayoutPanel29.TabIndex = 37
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(265, 3)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(242, 50)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "外枠の有無"
        Me.ToolTip1.SetToolTip(Me.GroupBox7, "メイン画面では [F5キー] で切替可")
        'TableLayoutPanel11
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton_otswF, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton_otswT, 1, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(21, 25)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(121, 21)
        Me.TableLayoutPanel11.TabIndex = 44
        'RadioButton_otswF
        Me.RadioButton_otswF.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_otswF.AutoSize = True
        Me.RadioButton_otswF.Checked = True
        Me.RadioButton_otswF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_otswF.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButton_otswF.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButton_otswF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButton_otswF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_otswF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_otswF.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_otswF.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_otswF.Name = "RadioButton_otswF"
        Me.RadioButton_otswF.Size = New System.Drawing.Size(60, 21)
        Me.RadioButton_otswF.TabIndex = 2
        Me.RadioButton_otswF.TabStop = True
        Me.RadioButton_otswF.Text = "非表示"
        Me.RadioButton_otswF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_otswF, "非表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリ メイン画面の周囲にある、サイズ変更用の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & _
                "外枠を取り払って、シンプルな表示にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面では [F5キー] で切替可）")
        Me.RadioButton_otswF.UseVisualStyleBackColor = True
        'RadioButton_otswT
        Me.RadioButton_otswT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_otswT.AutoSize = True
        Me.RadioButton_otswT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_otswT.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButton_otswT.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButton_otswT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButton_otswT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_otswT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_otswT.Location = New System.Drawing.Point(60, 0)
        Me.RadioButton_otswT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_otswT.Name = "RadioButton_otswT"
        Me.RadioButton_otswT.Size = New System.Drawing.Size(61, 21)
        Me.RadioButton_otswT.TabIndex = 1
        Me.RadioButton_otswT.Text = "表示"
        Me.RadioButton_otswT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_otswT, "表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリ メイン画面の周囲に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　マウスのドラッグ操作により自" & _
                "由なサイズ変更を可能にする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　外枠を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面では [F5キー] で切替可）")
        Me.RadioButton_otswT.UseVisualStyleBackColor = True
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(130, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 36)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "(メイン画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　マウスによる" & _
    "ドラッグ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　操作で変更可)"
        Me.ToolTip1.SetToolTip(Me.Label21, "メイン画面では [F5キー] で切替可")
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.ButtonWindow)
        Me.GroupBox11.Controls.Add(Me.Label54)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(242, 50)
        Me.GroupBox11.TabIndex = 36
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "ウインドウで選択"
        'Label54
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(114, 11)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(121, 36)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "（対象の枠内にするか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　外枠までにするかを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　選べます。）"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        'GroupBox3
        Me.TableLayoutPanel29.SetColumnSpan(Me.GroupBox3, 2)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxCENTER)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(8, 264)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(499, 67)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "　　　　　　　　　"
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonCenterX, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelSZ, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonCenterW, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonCenterD, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelPT, 3, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(186, 40)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(307, 21)
        Me.TableLayoutPanel3.TabIndex = 21
        'LabelSZ
        Me.LabelSZ.AutoSize = True
        Me.LabelSZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSZ.Location = New System.Drawing.Point(222, 0)
        Me.LabelSZ.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSZ.Name = "LabelSZ"
        Me.LabelSZ.Size = New System.Drawing.Size(85, 21)
        Me.LabelSZ.TabIndex = 11
        Me.LabelSZ.Text = "LabelSZ"
        Me.LabelSZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelPT
        Me.LabelPT.AutoSize = True
        Me.LabelPT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelPT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPT.Location = New System.Drawing.Point(120, 0)
        Me.LabelPT.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelPT.Name = "LabelPT"
        Me.LabelPT.Size = New System.Drawing.Size(102, 21)
        Me.LabelPT.TabIndex = 10
        Me.LabelPT.Text = "LabelPT"
        Me.LabelPT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(46, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 12)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "中央移動先の詳細："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CheckBoxCENTER
        Me.CheckBoxCENTER.AutoSize = True
        Me.CheckBoxCENTER.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCENTER.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxCENTER.Name = "CheckBoxCENTER"
        Me.CheckBoxCENTER.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxCENTER.TabIndex = 20
        Me.CheckBoxCENTER.Text = "中央へ移動"
        Me.CheckBoxCENTER.UseVisualStyleBackColor = True
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "チェックを入れてＯＫを押すと、メイン画面を、モニタの中央部へ移動します。"
        'GroupBox1
        Me.TableLayoutPanel29.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSIZE)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownSizeHeight)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownSizeWidth)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(499, 110)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "　　　　　　　"
        'ComboBox1
        Me.ComboBox1.DropDownHeight = 300
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 500
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
