Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonLargeSize = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxOptionHINT = New System.Windows.Forms.CheckBox()
        Me.ButtonMyOwnSize = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonDialogPicture = New System.Windows.Forms.Button()
        Me.ButtonWindow = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CheckBoxFrameHINT = New System.Windows.Forms.CheckBox()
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
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_tgtA = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_tgtA = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_ColorA = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_A = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonCenterX = New System.Windows.Forms.RadioButton()
        Me.LabelSZ = New System.Windows.Forms.Label()
        Me.RadioButtonCenterW = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterD = New System.Windows.Forms.RadioButton()
        Me.LabelPT = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBoxCENTER = New System.Windows.Forms.CheckBox()
        Me.ButtonCTR2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonFileSize = New System.Windows.Forms.Button()
        Me.ButtonPastSize = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBoxSIZE = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownSizeHeight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeWidth = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonTateYoko = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDownPointX = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonPointCT = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPointLT = New System.Windows.Forms.RadioButton()
        Me.CheckBoxPOINT = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDownPointY = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonSound = New System.Windows.Forms.Button()
        Me.CheckBoxSound = New System.Windows.Forms.CheckBox()
        Me.ComboBoxSound = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBoxAUTOSAVE = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarCount = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarInterval = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDownCount = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDownInterval = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxBURST = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonJoWAY3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonJoWAY2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonJoWAY1 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarJOSUU = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownJOSUU = New System.Windows.Forms.NumericUpDown()
        Me.ButtonResetRGB = New System.Windows.Forms.Button()
        Me.ButtonInitAGS = New System.Windows.Forms.Button()
        Me.ButtonResetAGS = New System.Windows.Forms.Button()
        Me.ButtonInitRGBplus = New System.Windows.Forms.Button()
        Me.ButtonResetALL = New System.Windows.Forms.Button()
        Me.ButtonInitRGB = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ButtonInitBCS = New System.Windows.Forms.Button()
        Me.ButtonResetBCS = New System.Windows.Forms.Button()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarXB = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownXB = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarXG = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownXG = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarXR = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownXR = New System.Windows.Forms.NumericUpDown()
        Me.ButtonResetRGBplus = New System.Windows.Forms.Button()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBplusB = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBplusB = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBplusG = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBplusG = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBplusR = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBplusR = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ButtonReverseGAMMA = New System.Windows.Forms.Button()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonBW5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW8 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW9 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBW0 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarSIKII = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownSIKII = New System.Windows.Forms.NumericUpDown()
        Me.ButtonInitALL = New System.Windows.Forms.Button()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarGAMMA = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownGAMMA = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBb = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBb = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBg = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBg = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarRGBr = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownRGBr = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonParam3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam8 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonParam0 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarContrast = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownContrast = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarBrightness = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownBrightness = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarSATURATION = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownSATURATION = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxDiagPicHINT = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CheckBoxThreeMins = New System.Windows.Forms.CheckBox()
        Me.CheckBoxColorChange = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoReSize = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonSimul08 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul07 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul10 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul09 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul03 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul06 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul02 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul04 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul01 = New System.Windows.Forms.RadioButton()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.RadioButtonSimul05 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSimul00 = New System.Windows.Forms.RadioButton()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonGETfile = New System.Windows.Forms.Button()
        Me.CheckBoxGammaMINUS = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZoomUP = New System.Windows.Forms.CheckBox()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonResetPic = New System.Windows.Forms.Button()
        Me.ButtonGETpic = New System.Windows.Forms.Button()
        Me.ButtonDUPpic = New System.Windows.Forms.Button()
        Me.CheckBoxGammaPLUS = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        Me.GroupBox12.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        CType(Me.TrackBar_tgtA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_tgtA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.TrackBar_ColorA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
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
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.TrackBarCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.TrackBarInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        CType(Me.TrackBarJOSUU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownJOSUU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel27.SuspendLayout()
        CType(Me.TrackBarXB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel26.SuspendLayout()
        CType(Me.TrackBarXG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel25.SuspendLayout()
        CType(Me.TrackBarXR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel22.SuspendLayout()
        CType(Me.TrackBarRGBplusB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBplusB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.TrackBarRGBplusG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBplusG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.TrackBarRGBplusR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBplusR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        CType(Me.TrackBarSIKII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSIKII, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.TrackBarGAMMA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGAMMA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.TrackBarRGBb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.TrackBarRGBg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.TrackBarRGBr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRGBr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.TrackBarContrast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownContrast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.TrackBarBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownBrightness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.TrackBarSATURATION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSATURATION, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1294, 433)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonLargeSize, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCancel, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonOK, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBoxOptionHINT, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonMyOwnSize, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 385)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1288, 45)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'ButtonLargeSize
        '
        Me.ButtonLargeSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLargeSize.Location = New System.Drawing.Point(0, 25)
        Me.ButtonLargeSize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonLargeSize.Name = "ButtonLargeSize"
        Me.ButtonLargeSize.Size = New System.Drawing.Size(40, 20)
        Me.ButtonLargeSize.TabIndex = 61
        Me.ButtonLargeSize.TabStop = False
        Me.ButtonLargeSize.Text = "拡張"
        Me.ToolTip1.SetToolTip(Me.ButtonLargeSize, "［拡張］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当オプション画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "　すべての項目が隠れない程度の大きさにまで拡げます。")
        Me.ButtonLargeSize.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(976, 3)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.TableLayoutPanel2.SetRowSpan(Me.ButtonCancel, 2)
        Me.ButtonCancel.Size = New System.Drawing.Size(308, 39)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(662, 3)
        Me.ButtonOK.Name = "ButtonOK"
        Me.TableLayoutPanel2.SetRowSpan(Me.ButtonOK, 2)
        Me.ButtonOK.Size = New System.Drawing.Size(308, 39)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "ＯＫ"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(80, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(579, 45)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "[撮影･保存]は設定のみです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "他の項目の多くは、ただちに実施されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一部の項目は 毎回 初期値に戻ります。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxOptionHINT
        '
        Me.CheckBoxOptionHINT.AutoSize = True
        Me.CheckBoxOptionHINT.Checked = True
        Me.CheckBoxOptionHINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBoxOptionHINT, 2)
        Me.CheckBoxOptionHINT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxOptionHINT.Location = New System.Drawing.Point(3, 4)
        Me.CheckBoxOptionHINT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 0)
        Me.CheckBoxOptionHINT.Name = "CheckBoxOptionHINT"
        Me.CheckBoxOptionHINT.Size = New System.Drawing.Size(74, 21)
        Me.CheckBoxOptionHINT.TabIndex = 60
        Me.CheckBoxOptionHINT.TabStop = False
        Me.CheckBoxOptionHINT.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOptionHINT, "［ヒント］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ボタン等にマウスのポインタ矢印を重ねると表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ツ" & _
        "ールチップヒント（この文面など）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示／非表示を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "（この切替は当オプション画面内の項目に対してのみ有効です。）")
        Me.CheckBoxOptionHINT.UseVisualStyleBackColor = True
        '
        'ButtonMyOwnSize
        '
        Me.ButtonMyOwnSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMyOwnSize.Location = New System.Drawing.Point(40, 25)
        Me.ButtonMyOwnSize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMyOwnSize.Name = "ButtonMyOwnSize"
        Me.ButtonMyOwnSize.Size = New System.Drawing.Size(40, 20)
        Me.ButtonMyOwnSize.TabIndex = 62
        Me.ButtonMyOwnSize.TabStop = False
        Me.ButtonMyOwnSize.Text = "当初"
        Me.ToolTip1.SetToolTip(Me.ButtonMyOwnSize, "［当初］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当オプション画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　コン" & _
        "パクトな当初の大きさに戻します。")
        Me.ButtonMyOwnSize.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonDialogPicture)
        Me.Panel2.Controls.Add(Me.ButtonWindow)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1288, 382)
        Me.Panel2.TabIndex = 2
        '
        'ButtonDialogPicture
        '
        Me.ButtonDialogPicture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDialogPicture.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDialogPicture.Location = New System.Drawing.Point(1217, 0)
        Me.ButtonDialogPicture.Name = "ButtonDialogPicture"
        Me.ButtonDialogPicture.Size = New System.Drawing.Size(70, 26)
        Me.ButtonDialogPicture.TabIndex = 51
        Me.ButtonDialogPicture.TabStop = False
        Me.ButtonDialogPicture.Text = "再確認"
        Me.ToolTip1.SetToolTip(Me.ButtonDialogPicture, "［再確認］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　撮影画像の確認画面を再表示できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（撮影画像が" & _
        "ない場合は表示できません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　保存して表示が消えてしまった場合や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　自動保存した画像を再確認したい場合などに" & _
        "ご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※確認画面が消えてしまわないようにするには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面の下" & _
        "段側にある「自動消去」のチェックを外します。")
        Me.ButtonDialogPicture.UseVisualStyleBackColor = True
        '
        'ButtonWindow
        '
        Me.ButtonWindow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonWindow.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonWindow.Location = New System.Drawing.Point(1146, 0)
        Me.ButtonWindow.Name = "ButtonWindow"
        Me.ButtonWindow.Size = New System.Drawing.Size(70, 26)
        Me.ButtonWindow.TabIndex = 50
        Me.ButtonWindow.TabStop = False
        Me.ButtonWindow.Text = "対象選択"
        Me.ToolTip1.SetToolTip(Me.ButtonWindow, resources.GetString("ButtonWindow.ToolTip"))
        Me.ButtonWindow.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(90, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1288, 382)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel28)
        Me.TabPage1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.TabPage1.Size = New System.Drawing.Size(1280, 344)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "フレーム"
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 1
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox5, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox12, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox8, 0, 1)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 3
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(1274, 335)
        Me.TableLayoutPanel28.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.CheckBoxFrameHINT)
        Me.GroupBox5.Controls.Add(Me.LabelColorSample)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox5.Controls.Add(Me.ButtonColorDialog)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1259, 163)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "色 (フレーム)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(232, 54)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(260, 12)
        Me.Label47.TabIndex = 16
        Me.Label47.Text = "（色を直接選ぶ場合は[標準]ボタンをご利用ください。）"
        '
        'CheckBoxFrameHINT
        '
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
        Me.ToolTip1.SetToolTip(Me.CheckBoxFrameHINT, "［ヒント］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ボタン等にマウスのポインタ矢印を重ねると表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ツ" & _
        "ールチップヒント（この文面など）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示／非表示を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "（この切替はフレーム本体画面の項目に対してのみ有効です。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxFrameHINT.UseVisualStyleBackColor = True
        '
        'LabelColorSample
        '
        Me.LabelColorSample.AutoSize = True
        Me.LabelColorSample.BackColor = System.Drawing.Color.White
        Me.LabelColorSample.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelColorSample.Location = New System.Drawing.Point(28, 18)
        Me.LabelColorSample.Name = "LabelColorSample"
        Me.LabelColorSample.Size = New System.Drawing.Size(343, 15)
        Me.LabelColorSample.TabIndex = 14
        Me.LabelColorSample.Text = "　　[ R=255,G=255,B=255 ]　　　( #FFFFFF )　　"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(153, 148)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(338, 12)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "（RGB３色は[連動]ボタンを押すと任意の組み合わせで連動できます。）"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(38, 38)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(435, 12)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "RGB 10進[0～255], 16進[00～FF]。　初期値 [R=171, G=171, B=171] ( #ABABAB ) 。"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel13.ColumnCount = 5
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label49, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label48, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Bx, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Gx, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Rx, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorB, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorG, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_R, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_G, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_B, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorR, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button_ColorTrackSync, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label46, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(55, 69)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(374, 76)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(0, 50)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 26)
        Me.Label49.TabIndex = 68
        Me.Label49.Text = "B"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(0, 25)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 25)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "G"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Bx
        '
        Me.NumericUpDown_Bx.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_Bx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Bx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Bx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Bx.Hexadecimal = True
        Me.NumericUpDown_Bx.Location = New System.Drawing.Point(76, 50)
        Me.NumericUpDown_Bx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Bx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Bx.Name = "NumericUpDown_Bx"
        Me.NumericUpDown_Bx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Bx.TabIndex = 6
        Me.NumericUpDown_Bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_Gx
        '
        Me.NumericUpDown_Gx.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown_Gx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Gx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Gx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Gx.Hexadecimal = True
        Me.NumericUpDown_Gx.Location = New System.Drawing.Point(76, 25)
        Me.NumericUpDown_Gx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Gx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Gx.Name = "NumericUpDown_Gx"
        Me.NumericUpDown_Gx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Gx.TabIndex = 4
        Me.NumericUpDown_Gx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_Rx
        '
        Me.NumericUpDown_Rx.BackColor = System.Drawing.Color.Red
        Me.NumericUpDown_Rx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Rx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Rx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Rx.Hexadecimal = True
        Me.NumericUpDown_Rx.Location = New System.Drawing.Point(76, 0)
        Me.NumericUpDown_Rx.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_Rx.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Rx.Name = "NumericUpDown_Rx"
        Me.NumericUpDown_Rx.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Rx.TabIndex = 2
        Me.NumericUpDown_Rx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_ColorB
        '
        Me.TrackBar_ColorB.BackColor = System.Drawing.Color.Blue
        Me.TrackBar_ColorB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorB.LargeChange = 1
        Me.TrackBar_ColorB.Location = New System.Drawing.Point(121, 50)
        Me.TrackBar_ColorB.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorB.Maximum = 255
        Me.TrackBar_ColorB.Name = "TrackBar_ColorB"
        Me.TrackBar_ColorB.Size = New System.Drawing.Size(230, 26)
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
        Me.TrackBar_ColorG.Location = New System.Drawing.Point(121, 25)
        Me.TrackBar_ColorG.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorG.Maximum = 255
        Me.TrackBar_ColorG.Name = "TrackBar_ColorG"
        Me.TrackBar_ColorG.Size = New System.Drawing.Size(230, 25)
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
        Me.NumericUpDown_R.Location = New System.Drawing.Point(23, 0)
        Me.NumericUpDown_R.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_R.Name = "NumericUpDown_R"
        Me.NumericUpDown_R.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_R.TabIndex = 1
        Me.NumericUpDown_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_G
        '
        Me.NumericUpDown_G.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_G.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_G.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_G.Location = New System.Drawing.Point(23, 25)
        Me.NumericUpDown_G.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_G.Name = "NumericUpDown_G"
        Me.NumericUpDown_G.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_G.TabIndex = 3
        Me.NumericUpDown_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_B
        '
        Me.NumericUpDown_B.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_B.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_B.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_B.Location = New System.Drawing.Point(23, 50)
        Me.NumericUpDown_B.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
