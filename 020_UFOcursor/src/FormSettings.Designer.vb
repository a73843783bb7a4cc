Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Button_AppEXIT = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_OK = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonBrowser = New System.Windows.Forms.Button
        Me.ButtonDescription = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.LabelMetronome = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.RadioButtonThird1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonThird0 = New System.Windows.Forms.RadioButton
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownCycleRepeat = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonCycleMeter1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCycleMeter4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCycleMeter3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCycleMeter2 = New System.Windows.Forms.RadioButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HScrollBar_miliSec = New System.Windows.Forms.HScrollBar
        Me.CheckBoxPrecisionTimer = New System.Windows.Forms.CheckBox
        Me.TrackBar_miliSec = New System.Windows.Forms.TrackBar
        Me.ButtonMetroRingOrgan = New System.Windows.Forms.Button
        Me.ButtonMetroRingWood = New System.Windows.Forms.Button
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label_MetroTempo = New System.Windows.Forms.Label
        Me.Label_miliSec = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_TempoDisp = New System.Windows.Forms.Label
        Me.TrackBar_organ = New System.Windows.Forms.TrackBar
        Me.TrackBar_perco = New System.Windows.Forms.TrackBar
        Me.TrackBar_perca = New System.Windows.Forms.TrackBar
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.NumericUpDown_Area2Yoko = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Area2Tate = New System.Windows.Forms.NumericUpDown
        Me.Label260 = New System.Windows.Forms.Label
        Me.NumericUpDown_ClickDepth2 = New System.Windows.Forms.NumericUpDown
        Me.Label256 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.NumericUpDownP1x = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownP2y = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownP1y = New System.Windows.Forms.NumericUpDown
        Me.Button_MyScreenSizeSetting = New System.Windows.Forms.Button
        Me.NumericUpDownP2x = New System.Windows.Forms.NumericUpDown
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.LabelMyScreenSize = New System.Windows.Forms.Label
        Me.CheckBox_SelectedAreaSW = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox_AreaModeSW = New System.Windows.Forms.CheckBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RadioButton_AreaRoadOneWay = New System.Windows.Forms.RadioButton
        Me.RadioButton_AreaRoadZigZag = New System.Windows.Forms.RadioButton
        Me.CheckBoxSoundArea = New System.Windows.Forms.CheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.NumericUpDown_Area1Tate = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_Area1Yoko = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.RadioButtonParts4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonParts2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonPartsN = New System.Windows.Forms.RadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.RadioButtonAreaNext_BrinkCarpet = New System.Windows.Forms.RadioButton
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.RadioButtonAreaNext_UFOscaner = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaNext_UFOcursor = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.RadioButtonAreaClockWorkReverse = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaClockWorkNormal = New System.Windows.Forms.RadioButton
        Me.Label_AreaClockWorkDisp = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox_AreaNZworkDisp = New System.Windows.Forms.PictureBox
        Me.RadioButtonAreaNZworkZR = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaNZworkNN = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaNZworkNR = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaNZworkZZ = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButtonNZwork = New System.Windows.Forms.RadioButton
        Me.RadioButtonClockWork = New System.Windows.Forms.RadioButton
        Me.NumericUpDown_ClickDepth = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.LabelCarpetWHsample = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonAreaMsgTL = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaMsgTR = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaMsgBR = New System.Windows.Forms.RadioButton
        Me.RadioButtonAreaMsgBL = New System.Windows.Forms.RadioButton
        Me.Label242 = New System.Windows.Forms.Label
        Me.CheckBox_AreaButtonsDisp = New System.Windows.Forms.CheckBox
        Me.CheckBox_AreaMessageDisp = New System.Windows.Forms.CheckBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.LabelAreaSimulatoinSample = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.NumericUpDown_LineWidth = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxRectFill = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label_Opacity5 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.HScrollBar_Opacity5 = New System.Windows.Forms.HScrollBar
        Me.Label72 = New System.Windows.Forms.Label
        Me.ButtonAreaLineColorSet = New System.Windows.Forms.Button
        Me.LabelAreaLineSample = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.LabelAreaSample = New System.Windows.Forms.Label
        Me.ButtonAreaColorSet = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.HScrollBar_Opacity2 = New System.Windows.Forms.HScrollBar
        Me.Label_Opacity2 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.CheckBoxSoundArea2 = New System.Windows.Forms.CheckBox
        Me.Label_lineTempoDisp = New System.Windows.Forms.Label
        Me.NumericUpDown_lineSlower = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonAreaDriverManual = New System.Windows.Forms.RadioButton
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.RadioButtonAreaDriverAuto = New System.Windows.Forms.RadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.ButtonCarpetMessageColorSet = New System.Windows.Forms.Button
        Me.CheckBoxCarpetMessageDisp = New System.Windows.Forms.CheckBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.CheckBoxCarpetSpeedMeter = New System.Windows.Forms.CheckBox
        Me.ButtonCarpetSpeedmeterColorSet = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.CheckBoxSoundCarpet = New System.Windows.Forms.CheckBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBoxCarpetNorm = New System.Windows.Forms.CheckBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.LabelCarpetSample = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.ButtonCarpetColorSet = New System.Windows.Forms.Button
        Me.NumericUpDown_brinkSlower = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.HScrollBar_Opacity3 = New System.Windows.Forms.HScrollBar
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label_Opacity3 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label_carpetTempoDisp = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.PanelCarpetBlinkSample = New System.Windows.Forms.Panel
        Me.LabelCarpetSpeedmeter = New System.Windows.Forms.Label
        Me.LabelCarpetMessage = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label117 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonTransmission8 = New System.Windows.Forms.RadioButton
        Me.RadioButtonTransmission1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonTransmission4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonTransmission2 = New System.Windows.Forms.RadioButton
        Me.Label191 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_DisplayXY = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.HScrollBar_idouRyou = New System.Windows.Forms.HScrollBar
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label_idouRyou = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HScrollBar_nanoSec = New System.Windows.Forms.HScrollBar
        Me.Label_nanoSec = New System.Windows.Forms.Label
        Me.NumericUpDown_through = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_speed = New System.Windows.Forms.NumericUpDown
        Me.Label_filmFrames = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelMovCsrSmpl = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.LabelLengthSample = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.ButtonCSP_DeleteAll = New System.Windows.Forms.Button
        Me.LabelCSP = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.ButtonCSP_InsertRow = New System.Windows.Forms.Button
        Me.CheckBoxCyclePatternSW = New System.Windows.Forms.CheckBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.DataGridViewCSP = New System.Windows.Forms.DataGridView
        Me.column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.column5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ButtonCSP_AddRow = New System.Windows.Forms.Button
        Me.ButtonCSP_DeleteRow = New System.Windows.Forms.Button
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.ComboBoxCyclePattern = New System.Windows.Forms.ComboBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.RadioButtonCursorClockWorkReverse = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorClockWorkNormal = New System.Windows.Forms.RadioButton
        Me.Label_CursorClockWorkDisp = New System.Windows.Forms.Label
        Me.CheckBoxWarp = New System.Windows.Forms.CheckBox
        Me.CheckBox_MovingLimitCarpet = New System.Windows.Forms.CheckBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.LabelScannerCursorMoveSample = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.RadioButtonScannerNext_AreaSelect = New System.Windows.Forms.RadioButton
        Me.Label188 = New System.Windows.Forms.Label
        Me.RadioButtonScannerNext_UFOcursor = New System.Windows.Forms.RadioButton
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox_CursorNZworkDisp = New System.Windows.Forms.PictureBox
        Me.RadioButtonCursorNZworkZR = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorNZworkNN = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorNZworkNR = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorNZworkZZ = New System.Windows.Forms.RadioButton
        Me.NumericUpDown_ScannerSlower = New System.Windows.Forms.NumericUpDown
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.RadioButton_CursorRoadOneWay = New System.Windows.Forms.RadioButton
        Me.RadioButton_CursorRoadZigZag = New System.Windows.Forms.RadioButton
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioButton_ScanModeSmooth = New System.Windows.Forms.RadioButton
        Me.RadioButton_ScanModeRough = New System.Windows.Forms.RadioButton
        Me.LabelCarpetAreaSample = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckBoxGijiDeka = New System.Windows.Forms.CheckBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCursorCharCuneiform = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorCharNone = New System.Windows.Forms.RadioButton
        Me.CheckBoxCursorCharBigger = New System.Windows.Forms.CheckBox
        Me.RadioButtonCursorCharArrow = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorCharTriangle = New System.Windows.Forms.RadioButton
        Me.Label160 = New System.Windows.Forms.Label
        Me.Labelxxxxx = New System.Windows.Forms.Label
        Me.CheckBoxMouseCursorMover = New System.Windows.Forms.CheckBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_UFOslower = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label_UFOtempoDisp = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.RadioButtonArrowsDriverAuto = New System.Windows.Forms.RadioButton
        Me.RadioButtonArrowsDriverManual = New System.Windows.Forms.RadioButton
        Me.CheckBoxSoundCursor = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCursorShapeS5 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.RadioButtonCursorShapeS4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorShapeS0 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCursorShapeL0 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorShapeL9 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorShapeL8 = New System.Windows.Forms.RadioButton
        Me.Label162 = New System.Windows.Forms.Label
        Me.RadioButtonCursorShapeL5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonCursorShapeL4 = New System.Windows.Forms.RadioButton
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelCursorSample = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.ButtonCursorForeColorSet = New System.Windows.Forms.Button
        Me.ButtonCursorColorSet = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.HScrollBar_Opacity4 = New System.Windows.Forms.HScrollBar
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label_Opacity4 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.ButtonUFOsSpeedmeterColorSet = New System.Windows.Forms.Button
        Me.CheckBoxUFOSpeedMeter = New System.Windows.Forms.CheckBox
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.RadioButtonUFOshape0 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUFOshape9 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUFOshape8 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUFOshape5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUFOshape4 = New System.Windows.Forms.RadioButton
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.ButtonUFOsSampleSelect = New System.Windows.Forms.Button
        Me.TrackBarUFOcenter = New System.Windows.Forms.TrackBar
        Me.Label_UFOsize = New System.Windows.Forms.Label
        Me.ButtonUFOsForeColorSet = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.HScrollBar_UFOsize = New System.Windows.Forms.HScrollBar
        Me.ButtonUFOsColorSet = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.ButtonUFOsSampleNormal = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label_Opacity1 = New System.Windows.Forms.Label
        Me.HScrollBar_Opacity1 = New System.Windows.Forms.HScrollBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.CheckBoxSoundSupporter = New System.Windows.Forms.CheckBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCharXROS_Cuneiform = New System.Windows.Forms.RadioButton
        Me.CheckBoxCharXROS_Bigger = New System.Windows.Forms.CheckBox
        Me.RadioButtonCharXROS_Arrow = New System.Windows.Forms.RadioButton
        Me.CheckBoxCharXROS_Centering = New System.Windows.Forms.CheckBox
        Me.RadioButtonCharXROS_None = New System.Windows.Forms.RadioButton
        Me.RadioButtonCharXROS_Triangle = New System.Windows.Forms.RadioButton
        Me.PanelUFOsizeSample = New System.Windows.Forms.Panel
        Me.Label126 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCharPLUS_Cuneiform = New System.Windows.Forms.RadioButton
        Me.CheckBoxCharPLUS_Bigger = New System.Windows.Forms.CheckBox
        Me.RadioButtonCharPLUS_Arrow = New System.Windows.Forms.RadioButton
        Me.RadioButtonCharPLUS_None = New System.Windows.Forms.RadioButton
        Me.CheckBoxCharPLUS_Centering = New System.Windows.Forms.CheckBox
        Me.RadioButtonCharPLUS_Triangle = New System.Windows.Forms.RadioButton
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label264 = New System.Windows.Forms.Label
        Me.CheckBox_ClickMouseUP = New System.Windows.Forms.CheckBox
        Me.CheckBoxWarp2 = New System.Windows.Forms.CheckBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label249 = New System.Windows.Forms.Label
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksArea600 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea623 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea622 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea621 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea611 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea613 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea612 = New System.Windows.Forms.RadioButton
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksArea500 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea523 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea522 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea521 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea511 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea513 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea512 = New System.Windows.Forms.RadioButton
        Me.Label253 = New System.Windows.Forms.Label
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel
        Me.Label248 = New System.Windows.Forms.Label
        Me.LabelClicksArea2 = New System.Windows.Forms.Label
        Me.LabelClicksArea1 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksArea400 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea423 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea422 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea421 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea411 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea413 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea412 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksArea300 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea323 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea313 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea322 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea321 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea312 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea311 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksArea200 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea223 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea222 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea221 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea211 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea213 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea212 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonDummyArea100 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyArea123 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea111 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyArea122 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea112 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyArea121 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksArea113 = New System.Windows.Forms.RadioButton
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksCrsr600 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr623 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr622 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr621 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr611 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr613 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr612 = New System.Windows.Forms.RadioButton
        Me.Label245 = New System.Windows.Forms.Label
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksCrsr500 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr523 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr522 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr521 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr511 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr513 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr512 = New System.Windows.Forms.RadioButton
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksCrsr400 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr423 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr422 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr421 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr411 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr413 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr412 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksCrsr300 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr323 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr322 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr321 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr311 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr313 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr312 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksCrsr200 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr223 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr222 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr221 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr213 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr212 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr211 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonDummyCrsr100 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyCrsr123 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyCrsr122 = New System.Windows.Forms.RadioButton
        Me.RadioButtonDummyCrsr121 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr113 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr111 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksCrsr112 = New System.Windows.Forms.RadioButton
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ButtonMacroRinging = New System.Windows.Forms.Button
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.RadioButtonMacroSampleBackImageV = New System.Windows.Forms.RadioButton
        Me.RadioButtonMacroSampleBackImageX = New System.Windows.Forms.RadioButton
        Me.RadioButtonMacroSampleBackImage0 = New System.Windows.Forms.RadioButton
        Me.LabelMacroSample = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label266 = New System.Windows.Forms.Label
        Me.CheckBoxSoundMacro = New System.Windows.Forms.CheckBox
        Me.ButtonMacroClear = New System.Windows.Forms.Button
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.NumericUpDownMacroCharPts = New System.Windows.Forms.NumericUpDown
        Me.Label202 = New System.Windows.Forms.Label
        Me.NumericUpDown_MacroSlower = New System.Windows.Forms.NumericUpDown
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label_MacroTempoDisp = New System.Windows.Forms.Label
        Me.NumericUpDownMacroLineWidth = New System.Windows.Forms.NumericUpDown
        Me.Label200 = New System.Windows.Forms.Label
        Me.ButtonMacroColorSet = New System.Windows.Forms.Button
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.ButtonMacroLineColorSet = New System.Windows.Forms.Button
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.ButtonMacroForeColorSet = New System.Windows.Forms.Button
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksMacro423 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro422 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro421 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro411 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro413 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro412 = New System.Windows.Forms.RadioButton
        Me.Label231 = New System.Windows.Forms.Label
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksMacro223 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro222 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro221 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro211 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro213 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro212 = New System.Windows.Forms.RadioButton
        Me.Label228 = New System.Windows.Forms.Label
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksMacro323 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro322 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro321 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro313 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro312 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro311 = New System.Windows.Forms.RadioButton
        Me.Label_Opacity6 = New System.Windows.Forms.Label
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButtonClicksMacro123 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro122 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro121 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro113 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro111 = New System.Windows.Forms.RadioButton
        Me.RadioButtonClicksMacro112 = New System.Windows.Forms.RadioButton
        Me.HScrollBar_Opacity6 = New System.Windows.Forms.HScrollBar
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.CheckBoxMacroWarpSW = New System.Windows.Forms.CheckBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.CheckBoxMacroNumberingSW = New System.Windows.Forms.CheckBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.RadioButtonMacroSampleBackImage10 = New System.Windows.Forms.RadioButton
        Me.RadioButtonMacroSampleBackImage8 = New System.Windows.Forms.RadioButton
        Me.RadioButtonMacroSampleBackImage7 = New System.Windows.Forms.RadioButton
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.CheckBoxSettingsAllowToEndUser = New System.Windows.Forms.CheckBox
        Me.ButtonDoubleClickGroupBoxOpen = New System.Windows.Forms.Button
        Me.ButtonAllSettingsInitialize = New System.Windows.Forms.Button
        Me.Label155 = New System.Windows.Forms.Label
        Me.Button_AutoExecDisable = New System.Windows.Forms.Button
        Me.Label156 = New System.Windows.Forms.Label
        Me.Button_AutoExec = New System.Windows.Forms.Button
        Me.Label157 = New System.Windows.Forms.Label
        Me.GroupBoxDoubleClick = New System.Windows.Forms.GroupBox
        Me.ButtonDoubleClickGroupBoxClose = New System.Windows.Forms.Button
        Me.Label_miliSecMacro = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label_nanoSecScanner = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label_nanoSec2 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label_miliSecAreaCarpet = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label_ControlDoubleClick = New System.Windows.Forms.Label
        Me.Label_miliSecUFO = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label_miliSecAreaLine = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label_miliSec2 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.ButtonControlpanelMouse = New System.Windows.Forms.Button
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2_nanoSec = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1_miliSec = New System.Windows.Forms.Timer(Me.components)
        Me.ExButtonCenter = New UFOcursor.ExButton
        Me.ExButtonUL = New UFOcursor.ExButton
        Me.ExButtonBL = New UFOcursor.ExButton
        Me.ExButtonBR = New UFOcursor.ExButton
        Me.ExButtonML = New UFOcursor.ExButton
        Me.ExButtonUM = New UFOcursor.ExButton
        Me.ExButtonMR = New UFOcursor.ExButton
        Me.ExButtonBM = New UFOcursor.ExButton
        Me.ExButtonUR = New UFOcursor.ExButton
        Me.Timer1_miliSecDX = New UFOcursor.HongliangSoft.Utilities.MultimediaTimer
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDownCycleRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar_miliSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_organ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_perco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_perca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        CType(Me.NumericUpDown_Area2Yoko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Area2Tate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ClickDepth2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDownP1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownP2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownP1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownP2x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown_Area1Tate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Area1Yoko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox_AreaNZworkDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown_ClickDepth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.NumericUpDown_LineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.NumericUpDown_lineSlower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown_brinkSlower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCarpetBlinkSample.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown_through, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_speed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.DataGridViewCSP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PictureBox_CursorNZworkDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ScannerSlower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown_UFOslower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.TrackBarUFOcenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.PanelUFOsizeSample.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.NumericUpDownMacroCharPts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_MacroSlower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMacroLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBoxDoubleClick.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button_AppEXIT, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Cancel, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_OK, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 610)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button_AppEXIT
        '
        Me.Button_AppEXIT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_AppEXIT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_AppEXIT.Location = New System.Drawing.Point(3, 573)
        Me.Button_AppEXIT.Name = "Button_AppEXIT"
        Me.Button_AppEXIT.Size = New System.Drawing.Size(72, 34)
        Me.Button_AppEXIT.TabIndex = 3
        Me.Button_AppEXIT.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.Button_AppEXIT, "設定値の変更を保存せずに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "そのまま終了します。")
        Me.Button_AppEXIT.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Cancel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(543, 573)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(238, 34)
        Me.Button_Cancel.TabIndex = 5
        Me.Button_Cancel.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.Button_Cancel, "設定値の変更を保存せずに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期エリア選択画面から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "そのま" & _
                "ま再開します。")
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_OK.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_OK.Location = New System.Drawing.Point(300, 573)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(237, 34)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.Button_OK, "設定値の変更を保存した上で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期エリア選択画面から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "再開します。")
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 4)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 89.72081!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.27919!))
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonBrowser, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDescription, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label41, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label43, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(778, 49)
        Me.TableLayoutPanel2.TabIndex = 94
        '
        'ButtonBrowser
        '
        Me.ButtonBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBrowser.Location = New System.Drawing.Point(701, 24)
        Me.ButtonBrowser.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonBrowser.Name = "ButtonBrowser"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub
End Class
