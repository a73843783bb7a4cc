Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel_BC = New System.Windows.Forms.Panel
        Me.LabelFolderPath1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.RB_tif1 = New System.Windows.Forms.RadioButton
        Me.RB_png1 = New System.Windows.Forms.RadioButton
        Me.RB_jpg1 = New System.Windows.Forms.RadioButton
        Me.RB_gif1 = New System.Windows.Forms.RadioButton
        Me.RB_bmp1 = New System.Windows.Forms.RadioButton
        Me.NumericUpDownSec1 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxNumbering1 = New System.Windows.Forms.TextBox
        Me.TextBoxFileName1 = New System.Windows.Forms.TextBox
        Me.NumericUpDownKeta1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_BR = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_BR2 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonDiagPic1 = New System.Windows.Forms.Button
        Me.ButtonOption1 = New System.Windows.Forms.Button
        Me.ButtonSaveFolder1 = New System.Windows.Forms.Button
        Me.ButtonOpenFolder1 = New System.Windows.Forms.Button
        Me.CheckBoxFullScreen1 = New System.Windows.Forms.CheckBox
        Me.LabelSize1 = New System.Windows.Forms.Label
        Me.ButtonShutter1 = New System.Windows.Forms.Button
        Me.ButtonExTimer1 = New FrameCapture.ButtonEx
        Me.TableLayoutPanel_BL = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonTargetScope1 = New System.Windows.Forms.Button
        Me.CheckBoxCursor1 = New System.Windows.Forms.CheckBox
        Me.LabelCursor1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_1 = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonCTR1 = New System.Windows.Forms.Button
        Me.ButtonMBR1 = New System.Windows.Forms.Button
        Me.ButtonMRT1 = New System.Windows.Forms.Button
        Me.ButtonMTR1 = New System.Windows.Forms.Button
        Me.ButtonMTL1 = New System.Windows.Forms.Button
        Me.ButtonMLF1 = New System.Windows.Forms.Button
        Me.ButtonMBL1 = New System.Windows.Forms.Button
        Me.ButtonMTP1 = New System.Windows.Forms.Button
        Me.ButtonMBT1 = New System.Windows.Forms.Button
        Me.SplitContainer_B = New System.Windows.Forms.SplitContainer
        Me.SplitContainer_T = New System.Windows.Forms.SplitContainer
        Me.SplitContainerSub1L = New System.Windows.Forms.SplitContainer
        Me.PanelSub1L = New System.Windows.Forms.Panel
        Me.SplitContainerSub1R = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel_T = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonOTD = New System.Windows.Forms.Button
        Me.ButtonOTU = New System.Windows.Forms.Button
        Me.ButtonITU = New System.Windows.Forms.Button
        Me.ButtonITD = New System.Windows.Forms.Button
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_T1 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_T2 = New System.Windows.Forms.RadioButton
        Me.PanelSub1R = New System.Windows.Forms.Panel
        Me.SplitContainer_L = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel_L = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_L2 = New System.Windows.Forms.RadioButton
        Me.ButtonOLL = New System.Windows.Forms.Button
        Me.ButtonOLR = New System.Windows.Forms.Button
        Me.ButtonILL = New System.Windows.Forms.Button
        Me.ButtonILR = New System.Windows.Forms.Button
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_L1 = New System.Windows.Forms.RadioButton
        Me.SplitContainer_R = New System.Windows.Forms.SplitContainer
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel_R = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_R2 = New System.Windows.Forms.RadioButton
        Me.ButtonORR = New System.Windows.Forms.Button
        Me.ButtonORL = New System.Windows.Forms.Button
        Me.ButtonIRL = New System.Windows.Forms.Button
        Me.ButtonIRR = New System.Windows.Forms.Button
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_R1 = New System.Windows.Forms.RadioButton
        Me.SplitContainerSub2L = New System.Windows.Forms.SplitContainer
        Me.PanelSub2L = New System.Windows.Forms.Panel
        Me.SplitContainerSub2R = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel_B = New System.Windows.Forms.TableLayoutPanel
        Me.ButtonOBU = New System.Windows.Forms.Button
        Me.ButtonOBD = New System.Windows.Forms.Button
        Me.ButtonIBU = New System.Windows.Forms.Button
        Me.ButtonIBD = New System.Windows.Forms.Button
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_B1 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton_B2 = New System.Windows.Forms.RadioButton
        Me.PanelSub2R = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonMBR2 = New System.Windows.Forms.Button
        Me.ButtonMRT2 = New System.Windows.Forms.Button
        Me.ButtonMTR2 = New System.Windows.Forms.Button
        Me.ButtonMTL2 = New System.Windows.Forms.Button
        Me.ButtonMLF2 = New System.Windows.Forms.Button
        Me.ButtonMBL2 = New System.Windows.Forms.Button
        Me.ButtonMTP2 = New System.Windows.Forms.Button
        Me.ButtonMBT2 = New System.Windows.Forms.Button
        Me.ButtonTargetScope2 = New System.Windows.Forms.Button
        Me.RB_tif2 = New System.Windows.Forms.RadioButton
        Me.RB_png2 = New System.Windows.Forms.RadioButton
        Me.RB_jpg2 = New System.Windows.Forms.RadioButton
        Me.RB_gif2 = New System.Windows.Forms.RadioButton
        Me.RB_bmp2 = New System.Windows.Forms.RadioButton
        Me.ButtonOpenFolder2 = New System.Windows.Forms.Button
        Me.ButtonSaveFolder2 = New System.Windows.Forms.Button
        Me.NumericUpDownKeta2 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxFileName2 = New System.Windows.Forms.TextBox
        Me.TextBoxNumbering2 = New System.Windows.Forms.TextBox
        Me.ButtonMBR3 = New System.Windows.Forms.Button
        Me.ButtonMRT3 = New System.Windows.Forms.Button
        Me.ButtonMTR3 = New System.Windows.Forms.Button
        Me.ButtonMTL3 = New System.Windows.Forms.Button
        Me.ButtonMLF3 = New System.Windows.Forms.Button
        Me.ButtonMBL3 = New System.Windows.Forms.Button
        Me.ButtonMTP3 = New System.Windows.Forms.Button
        Me.ButtonMBT3 = New System.Windows.Forms.Button
        Me.ButtonTargetScope3 = New System.Windows.Forms.Button
        Me.RB_tif3 = New System.Windows.Forms.RadioButton
        Me.RB_png3 = New System.Windows.Forms.RadioButton
        Me.RB_jpg3 = New System.Windows.Forms.RadioButton
        Me.RB_gif3 = New System.Windows.Forms.RadioButton
        Me.RB_bmp3 = New System.Windows.Forms.RadioButton
        Me.ButtonOpenFolder3 = New System.Windows.Forms.Button
        Me.ButtonSaveFolder3 = New System.Windows.Forms.Button
        Me.NumericUpDownKeta3 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxFileName3 = New System.Windows.Forms.TextBox
        Me.TextBoxNumbering3 = New System.Windows.Forms.TextBox
        Me.ButtonMBR4 = New System.Windows.Forms.Button
        Me.ButtonMRT4 = New System.Windows.Forms.Button
        Me.ButtonMTR4 = New System.Windows.Forms.Button
        Me.ButtonMTL4 = New System.Windows.Forms.Button
        Me.ButtonMLF4 = New System.Windows.Forms.Button
        Me.ButtonMBL4 = New System.Windows.Forms.Button
        Me.ButtonMTP4 = New System.Windows.Forms.Button
        Me.ButtonMBT4 = New System.Windows.Forms.Button
        Me.ButtonTargetScope4 = New System.Windows.Forms.Button
        Me.RB_tif4 = New System.Windows.Forms.RadioButton
        Me.RB_png4 = New System.Windows.Forms.RadioButton
        Me.RB_jpg4 = New System.Windows.Forms.RadioButton
        Me.RB_gif4 = New System.Windows.Forms.RadioButton
        Me.RB_bmp4 = New System.Windows.Forms.RadioButton
        Me.ButtonOpenFolder4 = New System.Windows.Forms.Button
        Me.ButtonSaveFolder4 = New System.Windows.Forms.Button
        Me.NumericUpDownKeta4 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxFileName4 = New System.Windows.Forms.TextBox
        Me.TextBoxNumbering4 = New System.Windows.Forms.TextBox
        Me.NumericUpDownSec2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownSec4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownSec3 = New System.Windows.Forms.NumericUpDown
        Me.CheckBoxCursor2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxCursor3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxCursor4 = New System.Windows.Forms.CheckBox
        Me.LabelCursor2 = New System.Windows.Forms.Label
        Me.LabelCursor3 = New System.Windows.Forms.Label
        Me.LabelCursor4 = New System.Windows.Forms.Label
        Me.CheckBoxFullScreen4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullScreen3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxFullScreen2 = New System.Windows.Forms.CheckBox
        Me.ButtonShutter3 = New System.Windows.Forms.Button
        Me.ButtonShutter4 = New System.Windows.Forms.Button
        Me.ButtonShutter2 = New System.Windows.Forms.Button
        Me.ButtonCTR2 = New System.Windows.Forms.Button
        Me.ButtonCTR3 = New System.Windows.Forms.Button
        Me.ButtonCTR4 = New System.Windows.Forms.Button
        Me.ButtonOption4 = New System.Windows.Forms.Button
        Me.ButtonOption2 = New System.Windows.Forms.Button
        Me.ButtonOption3 = New System.Windows.Forms.Button
        Me.ButtonDiagPic4 = New System.Windows.Forms.Button
        Me.ButtonDiagPic3 = New System.Windows.Forms.Button
        Me.ButtonDiagPic2 = New System.Windows.Forms.Button
        Me.LabelFolderPath2 = New System.Windows.Forms.Label
        Me.LabelFolderPath3 = New System.Windows.Forms.Label
        Me.LabelFolderPath4 = New System.Windows.Forms.Label
        Me.ButtonExTimer2 = New FrameCapture.ButtonEx
        Me.ButtonExTimer3 = New FrameCapture.ButtonEx
        Me.ButtonExTimer4 = New FrameCapture.ButtonEx
        Me.Label_ControlMaximize = New System.Windows.Forms.Label
        Me.Label_ControlMinimize = New System.Windows.Forms.Label
        Me.Label_ControlClose = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainerBase_B = New System.Windows.Forms.SplitContainer
        Me.SplitContainerBase_T = New System.Windows.Forms.SplitContainer
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel_TC = New System.Windows.Forms.Panel
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_TR = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_TR2 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelSize2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_TL = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_2 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainerBase_L = New System.Windows.Forms.SplitContainer
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel_LC = New System.Windows.Forms.Panel
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_LB = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_LB2 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelSize3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_LT = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_3 = New System.Windows.Forms.TableLayoutPanel
        Me.SplitContainerBase_R = New System.Windows.Forms.SplitContainer
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel_RC = New System.Windows.Forms.Panel
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_RB = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_RB2 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelSize4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel_RT = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel_4 = New System.Windows.Forms.TableLayoutPanel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BurstTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_TitleBar = New System.Windows.Forms.Panel
        Me.TableLayoutPanel_Control = New System.Windows.Forms.TableLayoutPanel
        Me.Label_ControlTitlebar = New System.Windows.Forms.Label
        Me.Label_ControlIcon = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel_BC.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.NumericUpDownSec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKeta1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_BR.SuspendLayout()
        Me.TableLayoutPanel_BR2.SuspendLayout()
        Me.TableLayoutPanel_BL.SuspendLayout()
        Me.TableLayoutPanel_1.SuspendLayout()
        CType(Me.SplitContainer_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_B.Panel1.SuspendLayout()
        Me.SplitContainer_B.Panel2.SuspendLayout()
        Me.SplitContainer_B.SuspendLayout()
        CType(Me.SplitContainer_T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_T.Panel1.SuspendLayout()
        Me.SplitContainer_T.Panel2.SuspendLayout()
        Me.SplitContainer_T.SuspendLayout()
        CType(Me.SplitContainerSub1L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSub1L.Panel1.SuspendLayout()
        Me.SplitContainerSub1L.Panel2.SuspendLayout()
        Me.SplitContainerSub1L.SuspendLayout()
        CType(Me.SplitContainerSub1R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSub1R.Panel1.SuspendLayout()
        Me.SplitContainerSub1R.Panel2.SuspendLayout()
        Me.SplitContainerSub1R.SuspendLayout()
        Me.TableLayoutPanel_T.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SplitContainer_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_L.Panel1.SuspendLayout()
        Me.SplitContainer_L.Panel2.SuspendLayout()
        Me.SplitContainer_L.SuspendLayout()
        Me.TableLayoutPanel_L.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.SplitContainer_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_R.Panel1.SuspendLayout()
        Me.SplitContainer_R.Panel2.SuspendLayout()
        Me.SplitContainer_R.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_R.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.SplitContainerSub2L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSub2L.Panel1.SuspendLayout()
        Me.SplitContainerSub2L.Panel2.SuspendLayout()
        Me.SplitContainerSub2L.SuspendLayout()
        CType(Me.SplitContainerSub2R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSub2R.Panel1.SuspendLayout()
        Me.SplitContainerSub2R.Panel2.SuspendLayout()
        Me.SplitContainerSub2R.SuspendLayout()
        Me.TableLayoutPanel_B.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.NumericUpDownKeta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKeta3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownKeta4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSec4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSec3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainerBase_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBase_B.Panel1.SuspendLayout()
        Me.SplitContainerBase_B.Panel2.SuspendLayout()
        Me.SplitContainerBase_B.SuspendLayout()
        CType(Me.SplitContainerBase_T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBase_T.Panel1.SuspendLayout()
        Me.SplitContainerBase_T.Panel2.SuspendLayout()
        Me.SplitContainerBase_T.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_TC.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel_TR.SuspendLayout()
        Me.TableLayoutPanel_TR2.SuspendLayout()
        Me.TableLayoutPanel_TL.SuspendLayout()
        Me.TableLayoutPanel_2.SuspendLayout()
        CType(Me.SplitContainerBase_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBase_L.Panel1.SuspendLayout()
        Me.SplitContainerBase_L.Panel2.SuspendLayout()
        Me.SplitContainerBase_L.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_LC.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel_LB.SuspendLayout()
        Me.TableLayoutPanel_LB2.SuspendLayout()
        Me.TableLayoutPanel_LT.SuspendLayout()
        Me.TableLayoutPanel_3.SuspendLayout()
        CType(Me.SplitContainerBase_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerBase_R.Panel1.SuspendLayout()
        Me.SplitContainerBase_R.Panel2.SuspendLayout()
        Me.SplitContainerBase_R.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_RC.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel_RB.SuspendLayout()
        Me.TableLayoutPanel_RB2.SuspendLayout()
        Me.TableLayoutPanel_RT.SuspendLayout()
        Me.TableLayoutPanel_4.SuspendLayout()
        Me.Panel_TitleBar.SuspendLayout()
        Me.TableLayoutPanel_Control.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel_BC)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel_BR)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel_BL)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(814, 80)
        Me.Panel1.TabIndex = 9
        '
        'Panel_BC
        '
        Me.Panel_BC.Controls.Add(Me.LabelFolderPath1)
        Me.Panel_BC.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel_BC.Controls.Add(Me.NumericUpDownSec1)
        Me.Panel_BC.Controls.Add(Me.TextBoxNumbering1)
        Me.Panel_BC.Controls.Add(Me.TextBoxFileName1)
        Me.Panel_BC.Controls.Add(Me.NumericUpDownKeta1)
        Me.Panel_BC.Controls.Add(Me.Label1)
        Me.Panel_BC.Controls.Add(Me.Label5)
        Me.Panel_BC.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_BC.Location = New System.Drawing.Point(155, 0)
        Me.Panel_BC.Name = "Panel_BC"
        Me.Panel_BC.Size = New System.Drawing.Size(491, 80)
        Me.Panel_BC.TabIndex = 3
        '
        'LabelFolderPath1
        '
        Me.LabelFolderPath1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFolderPath1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFolderPath1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFolderPath1.Location = New System.Drawing.Point(221, 34)
        Me.LabelFolderPath1.Name = "LabelFolderPath1"
        Me.LabelFolderPath1.Size = New System.Drawing.Size(267, 19)
        Me.LabelFolderPath1.TabIndex = 18
        Me.LabelFolderPath1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelFolderPath1, "画像ファイルの保存先となるフォルダ（パス）を表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォルダパスは正しく入力される必要があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先が実在しなければ、保存はできません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックするか、右の「保存先の指定」ボタンから表示される画面" & _
                "で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォルダの階層構造をマウスで選べば、簡単・確実に設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先として新しくフォルダを設けることも可能です。")
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.ColumnCount = 5
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RB_tif1, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RB_png1, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RB_jpg1, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RB_gif1, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RB_bmp1, 0, 0)
        Me.TableLayoutPanel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(221, 8)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(266, 22)
        Me.TableLayoutPanel7.TabIndex = 3
        Me.TableLayoutPanel7.TabStop = True
        '
        'RB_tif1
        '
        Me.RB_tif1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_tif1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_tif1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_tif1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_tif1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_tif1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_tif1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_tif1.Location = New System.Drawing.Point(212, 0)
        Me.RB_tif1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_tif1.Name = "RB_tif1"
        Me.RB_tif1.Size = New System.Drawing.Size(54, 22)
        Me.RB_tif1.TabIndex = 4
        Me.RB_tif1.Text = "TIFF"
        Me.RB_tif1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_tif1, "画像ファイルの保存形式を、TIFF形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIFFは可逆圧縮の画像形式です。フ" & _
                "ァイルサイズはこの中で２番目に大きくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高機能な形式ですが、対応ソフトがやや少ない傾向があります。")
        Me.RB_tif1.UseVisualStyleBackColor = False
        '
        'RB_png1
        '
        Me.RB_png1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_png1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_png1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_png1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_png1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_png1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_png1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_png1.Location = New System.Drawing.Point(159, 0)
        Me.RB_png1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_png1.Name = "RB_png1"
        Me.RB_png1.Size = New System.Drawing.Size(53, 22)
        Me.RB_png1.TabIndex = 3
        Me.RB_png1.Text = "PNG"
        Me.RB_png1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_png1, "画像ファイルの保存形式を、PNG形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PNGは可逆圧縮の画像形式です。フ" & _
                "ァイルサイズはこの中での３番目になります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "劣化しませんが、JPEGほどには圧縮されません。")
        Me.RB_png1.UseVisualStyleBackColor = False
        '
        'RB_jpg1
        '
        Me.RB_jpg1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_jpg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_jpg1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_jpg1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_jpg1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_jpg1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_jpg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_jpg1.Location = New System.Drawing.Point(106, 0)
        Me.RB_jpg1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_jpg1.Name = "RB_jpg1"
        Me.RB_jpg1.Size = New System.Drawing.Size(53, 22)
        Me.RB_jpg1.TabIndex = 2
        Me.RB_jpg1.Text = "JPEG"
        Me.RB_jpg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_jpg1, resources.GetString("RB_jpg1.ToolTip"))
        Me.RB_jpg1.UseVisualStyleBackColor = False
        '
        'RB_gif1
        '
        Me.RB_gif1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_gif1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_gif1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_gif1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_gif1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_gif1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_gif1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_gif1.Location = New System.Drawing.Point(53, 0)
        Me.RB_gif1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_gif1.Name = "RB_gif1"
        Me.RB_gif1.Size = New System.Drawing.Size(53, 22)
        Me.RB_gif1.TabIndex = 1
        Me.RB_gif1.Text = "GIF"
        Me.RB_gif1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_gif1, resources.GetString("RB_gif1.ToolTip"))
        Me.RB_gif1.UseVisualStyleBackColor = False
        '
        'RB_bmp1
        '
        Me.RB_bmp1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_bmp1.Checked = True
        Me.RB_bmp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_bmp1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_bmp1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_bmp1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_bmp1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_bmp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_bmp1.Location = New System.Drawing.Point(0, 0)
        Me.RB_bmp1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_bmp1.Name = "RB_bmp1"
        Me.RB_bmp1.Size = New System.Drawing.Size(53, 22)
        Me.RB_bmp1.TabIndex = 0
        Me.RB_bmp1.TabStop = True
        Me.RB_bmp1.Text = "BMP"
        Me.RB_bmp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_bmp1, resources.GetString("RB_bmp1.ToolTip"))
        Me.RB_bmp1.UseVisualStyleBackColor = False
        '
        'NumericUpDownSec1
        '
        Me.NumericUpDownSec1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSec1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownSec1.Location = New System.Drawing.Point(452, 57)
        Me.NumericUpDownSec1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownSec1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSec1.Name = "NumericUpDownSec1"
        Me.NumericUpDownSec1.Size = New System.Drawing.Size(36, 19)
        Me.NumericUpDownSec1.TabIndex = 7
        Me.NumericUpDownSec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSec1, "タイマー撮影をおこなう場合の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実際の撮影がおこなわれるまでの時間を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "秒数で指定します。")
        Me.NumericUpDownSec1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'TextBoxNumbering1
        '
        Me.TextBoxNumbering1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumbering1.Location = New System.Drawing.Point(310, 57)
        Me.TextBoxNumbering1.Name = "TextBoxNumbering1"
        Me.TextBoxNumbering1.Size = New System.Drawing.Size(45, 19)
        Me.TextBoxNumbering1.TabIndex = 5
        Me.TextBoxNumbering1.Text = "000"
        Me.ToolTip1.SetToolTip(Me.TextBoxNumbering1, "ファイル名に付ける連番の開始番号を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番の桁数は、" & _
                "次の欄で指定します。")
        '
        'TextBoxFileName1
        '
        Me.TextBoxFileName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFileName1.Location = New System.Drawing.Point(221, 57)
        Me.TextBoxFileName1.Name = "TextBoxFileName1"
        Me.TextBoxFileName1.Size = New System.Drawing.Size(85, 19)
        Me.TextBoxFileName1.TabIndex = 4
        Me.TextBoxFileName1.Text = "FileName"
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName1, "保存する際の、ファイル名（の先頭部分）を入力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄に連番がある場合には、この欄の文字列に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄の連番とを合わせてファイル名とします" & _
                "。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は上段で選択済みの画像ファイル種別となります。")
        '
        'NumericUpDownKeta1
        '
        Me.NumericUpDownKeta1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKeta1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownKeta1.Location = New System.Drawing.Point(382, 57)
        Me.NumericUpDownKeta1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownKeta1.Name = "NumericUpDownKeta1"
        Me.NumericUpDownKeta1.Size = New System.Drawing.Size(36, 19)
        Me.NumericUpDownKeta1.TabIndex = 6
        Me.NumericUpDownKeta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownKeta1, "ファイル名に付ける連番の桁数を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影・保存する場合は 自動連番が便利です。" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１桁など少ない桁数では簡単に重複する可能性があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "なお、個別にファイル名を設定するなどで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番が不要な場合は、桁数をゼロに設定してください。")
        Me.NumericUpDownKeta1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(355, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "桁数"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(425, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "秒数"
        '
        'TableLayoutPanel_BR
        '
        Me.TableLayoutPanel_BR.ColumnCount = 5
        Me.TableLayoutPanel_BR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_BR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel_BR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel_BR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel_BR.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_BR.Controls.Add(Me.TableLayoutPanel_BR2, 0, 1)
        Me.TableLayoutPanel_BR.Controls.Add(Me.CheckBoxFullScreen1, 2, 2)
        Me.TableLayoutPanel_BR.Controls.Add(Me.LabelSize1, 2, 3)
        Me.TableLayoutPanel_BR.Controls.Add(Me.ButtonShutter1, 2, 1)
        Me.TableLayoutPanel_BR.Controls.Add(Me.ButtonExTimer1, 3, 2)
        Me.TableLayoutPanel_BR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_BR.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel_BR.Location = New System.Drawing.Point(646, 0)
        Me.TableLayoutPanel_BR.Name = "TableLayoutPanel_BR"
        Me.TableLayoutPanel_BR.RowCount = 5
        Me.TableLayoutPanel_BR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel_BR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_BR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_BR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel_BR.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel_BR.Size = New System.Drawing.Size(168, 80)
        Me.TableLayoutPanel_BR.TabIndex = 5
        '
        'TableLayoutPanel_BR2
        '
        Me.TableLayoutPanel_BR2.ColumnCount = 2
        Me.TableLayoutPanel_BR2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_BR2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_BR2.Controls.Add(Me.ButtonDiagPic1, 1, 2)
        Me.TableLayoutPanel_BR2.Controls.Add(Me.ButtonOption1, 0, 0)
        Me.TableLayoutPanel_BR2.Controls.Add(Me.ButtonSaveFolder1, 0, 1)
        Me.TableLayoutPanel_BR2.Controls.Add(Me.ButtonOpenFolder1, 0, 2)
        Me.TableLayoutPanel_BR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_BR2.Location = New System.Drawing.Point(0, 6)
        Me.TableLayoutPanel_BR2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_BR2.Name = "TableLayoutPanel_BR2"
        Me.TableLayoutPanel_BR2.RowCount = 4
        Me.TableLayoutPanel_BR.SetRowSpan(Me.TableLayoutPanel_BR2, 4)
        Me.TableLayoutPanel_BR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_BR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel_BR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel_BR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel_BR2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_BR2.Size = New System.Drawing.Size(76, 74)
        Me.TableLayoutPanel_BR2.TabIndex = 4
        '
        'ButtonDiagPic1
        '
        Me.ButtonDiagPic1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDiagPic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDiagPic1.Location = New System.Drawing.Point(36, 48)
        Me.ButtonDiagPic1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 1)
        Me.ButtonDiagPic1.Name = "ButtonDiagPic1"
        Me.ButtonDiagPic1.Size = New System.Drawing.Size(37, 23)
        Me.ButtonDiagPic1.TabIndex = 11
        Me.ButtonDiagPic1.TabStop = False
        Me.ButtonDiagPic1.Text = "確認"
        Me.ToolTip1.SetToolTip(Me.ButtonDiagPic1, "確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面を再表示できます。")
        Me.ButtonDiagPic1.UseVisualStyleBackColor = True
        '
        'ButtonOption1
        '
        Me.TableLayoutPanel_BR2.SetColumnSpan(Me.ButtonOption1, 2)
        Me.ButtonOption1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOption1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOption1.Location = New System.Drawing.Point(3, 0)
        Me.ButtonOption1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonOption1.Name = "ButtonOption1"
        Me.ButtonOption1.Size = New System.Drawing.Size(70, 23)
        Me.ButtonOption1.TabIndex = 8
        Me.ButtonOption1.Text = "オプション"
        Me.ToolTip1.SetToolTip(Me.ButtonOption1, "オプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプション機能の画面を表示して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各種の設定または調整等をおこないます。")
        Me.ButtonOption1.UseVisualStyleBackColor = True
        '
        'ButtonSaveFolder1
        '
        Me.TableLayoutPanel_BR2.SetColumnSpan(Me.ButtonSaveFolder1, 2)
        Me.ButtonSaveFolder1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSaveFolder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSaveFolder1.Location = New System.Drawing.Point(3, 24)
        Me.ButtonSaveFolder1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonSaveFolder1.Name = "ButtonSaveFolder1"
        Me.ButtonSaveFolder1.Size = New System.Drawing.Size(70, 23)
        Me.ButtonSaveFolder1.TabIndex = 9
        Me.ButtonSaveFolder1.TabStop = False
        Me.ButtonSaveFolder1.Text = "保存先"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveFolder1, "保存先" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像ファイルを保存する場所（フォルダ）を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ファイルはそのフォルダ内に「先頭名（＆連番）.bmp」の" & _
                "ように保存されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番は使わずにファイル名（先頭名）を個別に変えることもできますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は、自動連番化しておくと便利です。")
        Me.ButtonSaveFolder1.UseVisualStyleBackColor = True
        '
        'ButtonOpenFolder1
        '
        Me.ButtonOpenFolder1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOpenFolder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenFolder1.Location = New System.Drawing.Point(3, 48)
        Me.ButtonOpenFolder1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.ButtonOpenFolder1.Name = "ButtonOpenFolder1"
        Me.ButtonOpenFolder1.Size = New System.Drawing.Size(33, 23)
        Me.ButtonOpenFolder1.TabIndex = 10
        Me.ButtonOpenFolder1.TabStop = False
        Me.ButtonOpenFolder1.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.ButtonOpenFolder1, "開く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　保存先のフォルダを、エクスプローラ形式で開きます。")
        Me.ButtonOpenFolder1.UseVisualStyleBackColor = True
        '
        'CheckBoxFullScreen1
        '
        Me.CheckBoxFullScreen1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxFullScreen1.AutoSize = True
        Me.CheckBoxFullScreen1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxFullScreen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFullScreen1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Magenta
        Me.CheckBoxFullScreen1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxFullScreen1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFullScreen1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxFullScreen1.Location = New System.Drawing.Point(80, 37)
        Me.CheckBoxFullScreen1.Margin = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.CheckBoxFullScreen1.Name = "CheckBoxFullScreen1"
        Me.CheckBoxFullScreen1.Size = New System.Drawing.Size(40, 21)
        Me.CheckBoxFullScreen1.TabIndex = 13
        Me.CheckBoxFullScreen1.TabStop = False
        Me.CheckBoxFullScreen1.Tag = ""
        Me.CheckBoxFullScreen1.Text = "全体"
        Me.CheckBoxFullScreen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFullScreen1, resources.GetString("CheckBoxFullScreen1.ToolTip"))
        Me.CheckBoxFullScreen1.UseVisualStyleBackColor = True
        '
        'LabelSize1
        '
        Me.LabelSize1.AutoSize = True
        Me.TableLayoutPanel_BR.SetColumnSpan(Me.LabelSize1, 2)
        Me.LabelSize1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSize1.Location = New System.Drawing.Point(79, 59)
        Me.LabelSize1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelSize1.Name = "LabelSize1"
        Me.LabelSize1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSize1.Size = New System.Drawing.Size(87, 16)
        Me.LabelSize1.TabIndex = 8
        Me.LabelSize1.Text = "LabelSize1"
        Me.LabelSize1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonShutter1
        '
        Me.TableLayoutPanel_BR.SetColumnSpan(Me.ButtonShutter1, 2)
        Me.ButtonShutter1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonShutter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonShutter1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShutter1.Location = New System.Drawing.Point(79, 6)
        Me.ButtonShutter1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonShutter1.Name = "ButtonShutter1"
        Me.ButtonShutter1.Size = New System.Drawing.Size(87, 30)
        Me.ButtonShutter1.TabIndex = 12
        Me.ButtonShutter1.Text = "撮影"
        Me.ToolTip1.SetToolTip(Me.ButtonShutter1, resources.GetString("ButtonShutter1.ToolTip"))
        Me.ButtonShutter1.UseVisualStyleBackColor = True
        '
        'ButtonExTimer1
        '
        Me.ButtonExTimer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExTimer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExTimer1.Location = New System.Drawing.Point(120, 36)
        Me.ButtonExTimer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonExTimer1.Name = "ButtonExTimer1"
        Me.ButtonExTimer1.Size = New System.Drawing.Size(46, 23)
        Me.ButtonExTimer1.TabIndex = 14
        Me.ButtonExTimer1.TabStop = False
        Me.ButtonExTimer1.Text = "Timer"
        Me.ToolTip1.SetToolTip(Me.ButtonExTimer1, resources.GetString("ButtonExTimer1.ToolTip"))
        Me.ButtonExTimer1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_BL
        '
        Me.TableLayoutPanel_BL.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel_BL.ColumnCount = 4
        Me.TableLayoutPanel_BL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel_BL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel_BL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel_BL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_BL.Controls.Add(Me.ButtonTargetScope1, 1, 1)
        Me.TableLayoutPanel_BL.Controls.Add(Me.CheckBoxCursor1, 1, 2)
        Me.TableLayoutPanel_BL.Controls.Add(Me.LabelCursor1, 2, 2)
        Me.TableLayoutPanel_BL.Controls.Add(Me.TableLayoutPanel_1, 0, 1)
        Me.TableLayoutPanel_BL.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_BL.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel_BL.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_BL.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_BL.Name = "TableLayoutPanel_BL"
        Me.TableLayoutPanel_BL.RowCount = 4
        Me.TableLayoutPanel_BL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel_BL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel_BL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel_BL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel_BL.Size = New System.Drawing.Size(155, 80)
        Me.TableLayoutPanel_BL.TabIndex = 2
        '
        'ButtonTargetScope1
        '
        Me.TableLayoutPanel_BL.SetColumnSpan(Me.ButtonTargetScope1, 2)
        Me.ButtonTargetScope1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTargetScope1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTargetScope1.Location = New System.Drawing.Point(77, 6)
        Me.ButtonTargetScope1.Margin = New System.Windows.Forms.Padding(1, 4, 4, 0)
        Me.ButtonTargetScope1.Name = "ButtonTargetScope1"
        Me.ButtonTargetScope1.Size = New System.Drawing.Size(69, 34)
        Me.ButtonTargetScope1.TabIndex = 2
        Me.ButtonTargetScope1.Text = "照準を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.ToolTip1.SetToolTip(Me.ButtonTargetScope1, "位置決め用に、十字線による格子状のグリッドを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "枠のボタン位置に頼るよりも正確に、中央の位置合わせができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "も" & _
                "う一度押せば消去できます。撮影時には消去しておくと良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体の移動にも追従します。サイズ変更時はチラ" & _
                "つきますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一旦消去して、サイズ変更後に再度表示すると良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示がズレた場合も一旦消去後の再表示で正確性が回復します。")
        Me.ButtonTargetScope1.UseVisualStyleBackColor = True
        '
        'CheckBoxCursor1
        '
        Me.CheckBoxCursor1.AutoSize = True
        Me.CheckBoxCursor1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBoxCursor1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxCursor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCursor1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBoxCursor1.Location = New System.Drawing.Point(78, 43)
        Me.CheckBoxCursor1.Margin = New System.Windows.Forms.Padding(2, 3, 0, 0)
        Me.CheckBoxCursor1.Name = "CheckBoxCursor1"
        Me.CheckBoxCursor1.Size = New System.Drawing.Size(33, 32)
        Me.CheckBoxCursor1.TabIndex = 3
        Me.CheckBoxCursor1.TabStop = False
        Me.CheckBoxCursor1.Tag = "3"
        Me.CheckBoxCursor1.Text = "追加"
        Me.CheckBoxCursor1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxCursor1, "[ポインタ追加]　　マウスのポインタ（システムカーソル）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に追加する場合は、ここにチェックを入れておきます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全" & _
                "画面 または タイマー撮影 の際のみ、右に表示中のポインタが 追加されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（背景色などの状況により、色や位置などが若干異なる場合があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ポインタの種類は 右の画像をクリックして 選択肢から簡単に変更できます。")
        Me.CheckBoxCursor1.UseVisualStyleBackColor = True
        '
        'LabelCursor1
        '
        Me.LabelCursor1.AutoSize = True
        Me.LabelCursor1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCursor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCursor1.Location = New System.Drawing.Point(111, 40)
        Me.LabelCursor1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 0)
        Me.LabelCursor1.Name = "LabelCursor1"
        Me.LabelCursor1.Size = New System.Drawing.Size(35, 35)
        Me.LabelCursor1.TabIndex = 4
        Me.LabelCursor1.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.LabelCursor1, "[選択中の追加ポインタ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全" & _
                "画面 または タイマー撮影 用のマウスポインタ（システムカーソル）は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると 選択肢が表示されて 簡単に変更できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色が緑色　→　追加有効" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色が灰色　→　追加無効")
        '
        'TableLayoutPanel_1
        '
        Me.TableLayoutPanel_1.ColumnCount = 3
        Me.TableLayoutPanel_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_1.Controls.Add(Me.ButtonCTR1, 1, 1)
        Me.TableLayoutPanel_1.Controls.Add(Me.ButtonMBR1, 2, 2)
        Me.TableLayoutPanel_1.Controls.Add(Me.ButtonMRT1, 2, 1)
        Me.TableLayoutPanel_1.Controls.Add(Me.ButtonMTR1, 2, 0)
        Me.TableLayoutPanel_1.Controls.Add(Me.ButtonMTL1, 0, 0)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
