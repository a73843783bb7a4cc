Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    'メモ： 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelTXT = New System.Windows.Forms.Label()
        Me.cbxOUT = New System.Windows.Forms.CheckBox()
        Me.btnINN = New System.Windows.Forms.Button()
        Me.btnOUT = New System.Windows.Forms.Button()
        Me.cbxINN = New System.Windows.Forms.CheckBox()
        Me.rbYPbPr_02 = New System.Windows.Forms.RadioButton()
        Me.rbYPbPr_01 = New System.Windows.Forms.RadioButton()
        Me.LabelYPbPr_r = New System.Windows.Forms.Label()
        Me.LabelYPbPr_b = New System.Windows.Forms.Label()
        Me.LabelYPbPr_Y = New System.Windows.Forms.Label()
        Me.rbYCbCr_02 = New System.Windows.Forms.RadioButton()
        Me.rbYCbCr_01 = New System.Windows.Forms.RadioButton()
        Me.LabelYCbCr_r = New System.Windows.Forms.Label()
        Me.LabelYCbCr_b = New System.Windows.Forms.Label()
        Me.LabelYCbCr_Y = New System.Windows.Forms.Label()
        Me.rbYUV_02 = New System.Windows.Forms.RadioButton()
        Me.rbYUV_01 = New System.Windows.Forms.RadioButton()
        Me.LabelYUV_V = New System.Windows.Forms.Label()
        Me.LabelYUV_U = New System.Windows.Forms.Label()
        Me.LabelYUV_Y = New System.Windows.Forms.Label()
        Me.rbLab_02 = New System.Windows.Forms.RadioButton()
        Me.rbLab_01 = New System.Windows.Forms.RadioButton()
        Me.LabelLab_b = New System.Windows.Forms.Label()
        Me.LabelLab_a = New System.Windows.Forms.Label()
        Me.LabelLab_L = New System.Windows.Forms.Label()
        Me.rbXYZ_02 = New System.Windows.Forms.RadioButton()
        Me.rbXYZ_01 = New System.Windows.Forms.RadioButton()
        Me.LabelXYZ_Z = New System.Windows.Forms.Label()
        Me.LabelXYZ_Y = New System.Windows.Forms.Label()
        Me.LabelXYZ_X = New System.Windows.Forms.Label()
        Me.rbALPHA2 = New System.Windows.Forms.RadioButton()
        Me.rbALPHA1 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_V3 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_V2 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_V1 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_S3 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_S2 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_S1 = New System.Windows.Forms.RadioButton()
        Me.LabelHSV_V = New System.Windows.Forms.Label()
        Me.LabelHSV_S = New System.Windows.Forms.Label()
        Me.LabelHSV_H = New System.Windows.Forms.Label()
        Me.rbHSV_H4 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_H5 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_H2 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_H3 = New System.Windows.Forms.RadioButton()
        Me.rbHSV_H1 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_I3 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_I2 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_I1 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_S3 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_S2 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_S1 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_H4 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_H5 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_H2 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_H3 = New System.Windows.Forms.RadioButton()
        Me.rbHSI_H1 = New System.Windows.Forms.RadioButton()
        Me.LabelHSI_I = New System.Windows.Forms.Label()
        Me.LabelHSI_S = New System.Windows.Forms.Label()
        Me.LabelHSI_H = New System.Windows.Forms.Label()
        Me.rbHSL_L3 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_L9 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_L2 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_L1 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_S3 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_S9 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_S2 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_S1 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H9 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H4 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H5 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H2 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H3 = New System.Windows.Forms.RadioButton()
        Me.rbHSL_H1 = New System.Windows.Forms.RadioButton()
        Me.LabelHSL_L = New System.Windows.Forms.Label()
        Me.LabelHSL_S = New System.Windows.Forms.Label()
        Me.LabelHSL_H = New System.Windows.Forms.Label()
        Me.LabelCMYK_K = New System.Windows.Forms.Label()
        Me.LabelCMYK_Y = New System.Windows.Forms.Label()
        Me.LabelCMYK_M = New System.Windows.Forms.Label()
        Me.LabelCMYK_C = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_Base = New System.Windows.Forms.TableLayoutPanel()
        Me.DblBfrPanel1 = New ColorCodeResearcher.dblBfrPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBoxYs = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDEBUG = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarYPbPr_r = New System.Windows.Forms.TrackBar()
        Me.TrackBarYPbPr_b = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownYPbPr_Y = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYPbPr_b = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYPbPr_r = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarYPbPr_Y = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarYCbCr_r = New System.Windows.Forms.TrackBar()
        Me.TrackBarYCbCr_b = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownYCbCr_Y = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYCbCr_b = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYCbCr_r = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarYCbCr_Y = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarYUV_V = New System.Windows.Forms.TrackBar()
        Me.TrackBarYUV_U = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownYUV_Y = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYUV_U = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownYUV_V = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarYUV_Y = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarLab_b = New System.Windows.Forms.TrackBar()
        Me.TrackBarLab_a = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownLab_L = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownLab_a = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownLab_b = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarLab_L = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarXYZ_Z = New System.Windows.Forms.TrackBar()
        Me.TrackBarXYZ_Y = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownXYZ_X = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownXYZ_Y = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownXYZ_Z = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarXYZ_X = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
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
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_ColorA = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown_A = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ax = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_DecimalPlaces = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarHSV_V = New System.Windows.Forms.TrackBar()
        Me.TrackBarHSV_S = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownHSV_H = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSV_S = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSV_V = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarHSV_H = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarHSI_I = New System.Windows.Forms.TrackBar()
        Me.TrackBarHSI_S = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownHSI_H = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSI_S = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSI_I = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarHSI_H = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanelHSL = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarHSL_L = New System.Windows.Forms.TrackBar()
        Me.TrackBarHSL_S = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownHSL_H = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSL_S = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHSL_L = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarHSL_H = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBarCMYK_K = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownCMYK_K = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarCMYK_Y = New System.Windows.Forms.TrackBar()
        Me.TrackBarCMYK_M = New System.Windows.Forms.TrackBar()
        Me.NumericUpDownCMYK_C = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownCMYK_M = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownCMYK_Y = New System.Windows.Forms.NumericUpDown()
        Me.TrackBarCMYK_C = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel_Base.SuspendLayout()
        Me.DblBfrPanel1.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        CType(Me.TrackBarYPbPr_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYPbPr_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYPbPr_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYPbPr_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYPbPr_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYPbPr_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        CType(Me.TrackBarYCbCr_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYCbCr_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYCbCr_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYCbCr_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYCbCr_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYCbCr_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.TrackBarYUV_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYUV_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYUV_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYUV_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYUV_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarYUV_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.TrackBarLab_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarLab_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLab_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLab_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLab_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarLab_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        CType(Me.TrackBarXYZ_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarXYZ_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXYZ_X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXYZ_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownXYZ_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarXYZ_X, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.TrackBar_ColorA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.TrackBarHSV_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSV_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSV_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSV_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSV_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSV_H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.TrackBarHSI_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSI_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSI_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSI_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSI_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSI_H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelHSL.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.TrackBarHSL_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSL_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSL_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSL_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHSL_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHSL_H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.TrackBarCMYK_K, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCMYK_K, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCMYK_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCMYK_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCMYK_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCMYK_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCMYK_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarCMYK_C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'LabelTXT
        '
        Me.LabelTXT.AutoSize = True
        Me.LabelTXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelTXT.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTXT.Location = New System.Drawing.Point(3, 3)
        Me.LabelTXT.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelTXT.Name = "LabelTXT"
        Me.LabelTXT.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.LabelTXT.Size = New System.Drawing.Size(286, 22)
        Me.LabelTXT.TabIndex = 2
        Me.LabelTXT.Text = "LabelTXT"
        Me.LabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelTXT, "色をあらわす数値を、下で選んだ形式で表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここでクリックすると、表示中の文字列をコピーできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択肢の中には、CSS でのみ 利" & _
                "用可能な形式もあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hsl(hsla) は、RGB を経由して求め直した「解析」では、誤差が生じる場合があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hsl(hsla) で、RGB を経由せずに 上に表示中の設定値を用いる場合は「指定」を選びます。")
        '
        'cbxOUT
        '
        Me.cbxOUT.AutoSize = True
        Me.cbxOUT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxOUT.Location = New System.Drawing.Point(315, 28)
        Me.cbxOUT.Name = "cbxOUT"
        Me.cbxOUT.Size = New System.Drawing.Size(89, 16)
        Me.cbxOUT.TabIndex = 5
        Me.cbxOUT.Text = "常に送り出し"
        Me.ToolTip1.SetToolTip(Me.cbxOUT, "【常に送り出し】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の色を、メイン画面の選択色へ、常に反映させます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面の色に対しては、" & _
                "最終的な変更はおこなわれません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このチェックを解除すると、メイン画面は元の色に戻ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メイン画面の変更を固定化する場合は、" & _
                "右のボタンを押します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（上の「常に受け取り」との同時利用はできません）")
        Me.cbxOUT.UseVisualStyleBackColor = True
        '
        'btnINN
        '
        Me.btnINN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnINN.Location = New System.Drawing.Point(407, 3)
        Me.btnINN.Margin = New System.Windows.Forms.Padding(0)
        Me.btnINN.Name = "btnINN"
        Me.btnINN.Size = New System.Drawing.Size(74, 22)
        Me.btnINN.TabIndex = 0
        Me.btnINN.Text = "受け取り"
        Me.ToolTip1.SetToolTip(Me.btnINN, "【受け取り】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の現在の選択色を、当画面へ取り込みます。")
        Me.btnINN.UseVisualStyleBackColor = True
        '
        'btnOUT
        '
        Me.btnOUT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOUT.Location = New System.Drawing.Point(407, 25)
        Me.btnOUT.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOUT.Name = "btnOUT"
        Me.btnOUT.Size = New System.Drawing.Size(74, 22)
        Me.btnOUT.TabIndex = 1
        Me.btnOUT.Text = "送り出し"
        Me.ToolTip1.SetToolTip(Me.btnOUT, "【送り出し】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の色を、メイン画面の選択色へ反映させて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更を固定化します。")
        Me.btnOUT.UseVisualStyleBackColor = True
        '
        'cbxINN
        '
        Me.cbxINN.AutoSize = True
        Me.cbxINN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxINN.Location = New System.Drawing.Point(315, 6)
        Me.cbxINN.Name = "cbxINN"
        Me.cbxINN.Size = New System.Drawing.Size(89, 16)
        Me.cbxINN.TabIndex = 4
        Me.cbxINN.Text = "常に受け取り"
        Me.ToolTip1.SetToolTip(Me.cbxINN, "【常に受け取り】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の選択色の状況を、常に当画面へ取り込みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各画面等の色の状況を、" & _
                "メイン画面を経由して数値化するのに向いています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（下の「常に送り出し」との同時利用はできません）")
        Me.cbxINN.UseVisualStyleBackColor = True
        '
        'rbYPbPr_02
        '
        Me.rbYPbPr_02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYPbPr_02.AutoSize = True
        Me.rbYPbPr_02.Checked = True
        Me.rbYPbPr_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYPbPr_02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYPbPr_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYPbPr_02.Location = New System.Drawing.Point(0, 36)
        Me.rbYPbPr_02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYPbPr_02.Name = "rbYPbPr_02"
        Me.rbYPbPr_02.Size = New System.Drawing.Size(38, 36)
        Me.rbYPbPr_02.TabIndex = 2
        Me.rbYPbPr_02.TabStop = True
        Me.rbYPbPr_02.Text = "b"
        Me.rbYPbPr_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYPbPr_02, "YCbCr色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cb：-100％～0～" & _
                "+100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cr：-100％～0～+100％")
        Me.rbYPbPr_02.UseVisualStyleBackColor = True
        '
        'rbYPbPr_01
        '
        Me.rbYPbPr_01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYPbPr_01.AutoSize = True
        Me.rbYPbPr_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYPbPr_01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYPbPr_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYPbPr_01.Location = New System.Drawing.Point(0, 0)
        Me.rbYPbPr_01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYPbPr_01.Name = "rbYPbPr_01"
        Me.rbYPbPr_01.Size = New System.Drawing.Size(38, 36)
        Me.rbYPbPr_01.TabIndex = 0
        Me.rbYPbPr_01.Text = "a"
        Me.rbYPbPr_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYPbPr_01, "YPbPr色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 値　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cb：-0.5～0～+0.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cr：-0.5～0～+0.5")
        Me.rbYPbPr_01.UseVisualStyleBackColor = True
        '
        'LabelYPbPr_r
        '
        Me.LabelYPbPr_r.AutoSize = True
        Me.LabelYPbPr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYPbPr_r.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYPbPr_r.Location = New System.Drawing.Point(1, 49)
        Me.LabelYPbPr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelYPbPr_r.Name = "LabelYPbPr_r"
        Me.LabelYPbPr_r.Size = New System.Drawing.Size(23, 24)
        Me.LabelYPbPr_r.TabIndex = 57
        Me.LabelYPbPr_r.Text = "Pr"
        Me.LabelYPbPr_r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYPbPr_r, "YPbPr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pr：R(赤)-Y(輝度)")
        '
        'LabelYPbPr_b
        '
        Me.LabelYPbPr_b.AutoSize = True
        Me.LabelYPbPr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYPbPr_b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYPbPr_b.Location = New System.Drawing.Point(1, 25)
        Me.LabelYPbPr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelYPbPr_b.Name = "LabelYPbPr_b"
        Me.LabelYPbPr_b.Size = New System.Drawing.Size(23, 23)
        Me.LabelYPbPr_b.TabIndex = 56
        Me.LabelYPbPr_b.Text = "Pb"
        Me.LabelYPbPr_b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYPbPr_b, "YPbPr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pb：B(青)-Y(輝度)")
        '
        'LabelYPbPr_Y
        '
        Me.LabelYPbPr_Y.AutoSize = True
        Me.LabelYPbPr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYPbPr_Y.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYPbPr_Y.Location = New System.Drawing.Point(4, 1)
        Me.LabelYPbPr_Y.Name = "LabelYPbPr_Y"
        Me.LabelYPbPr_Y.Size = New System.Drawing.Size(17, 23)
        Me.LabelYPbPr_Y.TabIndex = 55
        Me.LabelYPbPr_Y.Text = "Y"
        Me.LabelYPbPr_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYPbPr_Y, "YCbCr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y：輝度")
        '
        'rbYCbCr_02
        '
        Me.rbYCbCr_02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYCbCr_02.AutoSize = True
        Me.rbYCbCr_02.Checked = True
        Me.rbYCbCr_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYCbCr_02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYCbCr_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYCbCr_02.Location = New System.Drawing.Point(0, 36)
        Me.rbYCbCr_02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYCbCr_02.Name = "rbYCbCr_02"
        Me.rbYCbCr_02.Size = New System.Drawing.Size(38, 36)
        Me.rbYCbCr_02.TabIndex = 2
        Me.rbYCbCr_02.TabStop = True
        Me.rbYCbCr_02.Text = "b"
        Me.rbYCbCr_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYCbCr_02, "YCbCr色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cb：-100％～0～" & _
                "+100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cr：-100％～0～+100％")
        Me.rbYCbCr_02.UseVisualStyleBackColor = True
        '
        'rbYCbCr_01
        '
        Me.rbYCbCr_01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYCbCr_01.AutoSize = True
        Me.rbYCbCr_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYCbCr_01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYCbCr_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYCbCr_01.Location = New System.Drawing.Point(0, 0)
        Me.rbYCbCr_01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYCbCr_01.Name = "rbYCbCr_01"
        Me.rbYCbCr_01.Size = New System.Drawing.Size(38, 36)
        Me.rbYCbCr_01.TabIndex = 0
        Me.rbYCbCr_01.Text = "a"
        Me.rbYCbCr_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYCbCr_01, "YCbCr色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 値　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cb：-0.5～0～+0.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Cr：-0.5～0～+0.5")
        Me.rbYCbCr_01.UseVisualStyleBackColor = True
        '
        'LabelYCbCr_r
        '
        Me.LabelYCbCr_r.AutoSize = True
        Me.LabelYCbCr_r.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYCbCr_r.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYCbCr_r.Location = New System.Drawing.Point(1, 49)
        Me.LabelYCbCr_r.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelYCbCr_r.Name = "LabelYCbCr_r"
        Me.LabelYCbCr_r.Size = New System.Drawing.Size(23, 24)
        Me.LabelYCbCr_r.TabIndex = 57
        Me.LabelYCbCr_r.Text = "Cr"
        Me.LabelYCbCr_r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYCbCr_r, "YCbCr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cr：R(赤)-Y(輝度)")
        '
        'LabelYCbCr_b
        '
        Me.LabelYCbCr_b.AutoSize = True
        Me.LabelYCbCr_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYCbCr_b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYCbCr_b.Location = New System.Drawing.Point(1, 25)
        Me.LabelYCbCr_b.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelYCbCr_b.Name = "LabelYCbCr_b"
        Me.LabelYCbCr_b.Size = New System.Drawing.Size(23, 23)
        Me.LabelYCbCr_b.TabIndex = 56
        Me.LabelYCbCr_b.Text = "Cb"
        Me.LabelYCbCr_b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYCbCr_b, "YCbCr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cb：B(青)-Y(輝度)")
        '
        'LabelYCbCr_Y
        '
        Me.LabelYCbCr_Y.AutoSize = True
        Me.LabelYCbCr_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYCbCr_Y.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYCbCr_Y.Location = New System.Drawing.Point(4, 1)
        Me.LabelYCbCr_Y.Name = "LabelYCbCr_Y"
        Me.LabelYCbCr_Y.Size = New System.Drawing.Size(17, 23)
        Me.LabelYCbCr_Y.TabIndex = 55
        Me.LabelYCbCr_Y.Text = "Y"
        Me.LabelYCbCr_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYCbCr_Y, "YCbCr色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y：輝度")
        '
        'rbYUV_02
        '
        Me.rbYUV_02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYUV_02.AutoSize = True
        Me.rbYUV_02.Checked = True
        Me.rbYUV_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYUV_02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYUV_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYUV_02.Location = New System.Drawing.Point(0, 36)
        Me.rbYUV_02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYUV_02.Name = "rbYUV_02"
        Me.rbYUV_02.Size = New System.Drawing.Size(38, 36)
        Me.rbYUV_02.TabIndex = 2
        Me.rbYUV_02.TabStop = True
        Me.rbYUV_02.Text = "b"
        Me.rbYUV_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYUV_02, "YUV色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U：-100％～0～" & _
                "+100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　V：-100％～0～+100％")
        Me.rbYUV_02.UseVisualStyleBackColor = True
        '
        'rbYUV_01
        '
        Me.rbYUV_01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbYUV_01.AutoSize = True
        Me.rbYUV_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbYUV_01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbYUV_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbYUV_01.Location = New System.Drawing.Point(0, 0)
        Me.rbYUV_01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbYUV_01.Name = "rbYUV_01"
        Me.rbYUV_01.Size = New System.Drawing.Size(38, 36)
        Me.rbYUV_01.TabIndex = 0
        Me.rbYUV_01.Text = "a"
        Me.rbYUV_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbYUV_01, "YUV色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 値　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Y：0～0.9505" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U：-0.436～0～" & _
                "+0.436" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　V：-0.615～0～+0.615")
        Me.rbYUV_01.UseVisualStyleBackColor = True
        '
        'LabelYUV_V
        '
        Me.LabelYUV_V.AutoSize = True
        Me.LabelYUV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYUV_V.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYUV_V.Location = New System.Drawing.Point(4, 49)
        Me.LabelYUV_V.Name = "LabelYUV_V"
        Me.LabelYUV_V.Size = New System.Drawing.Size(17, 24)
        Me.LabelYUV_V.TabIndex = 57
        Me.LabelYUV_V.Text = "V"
        Me.LabelYUV_V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYUV_V, "YUV色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V：R(赤)-Y(輝度)")
        '
        'LabelYUV_U
        '
        Me.LabelYUV_U.AutoSize = True
        Me.LabelYUV_U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYUV_U.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYUV_U.Location = New System.Drawing.Point(4, 25)
        Me.LabelYUV_U.Name = "LabelYUV_U"
        Me.LabelYUV_U.Size = New System.Drawing.Size(17, 23)
        Me.LabelYUV_U.TabIndex = 56
        Me.LabelYUV_U.Text = "U"
        Me.LabelYUV_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYUV_U, "YUV色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U：B(青)-Y(輝度)")
        '
        'LabelYUV_Y
        '
        Me.LabelYUV_Y.AutoSize = True
        Me.LabelYUV_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelYUV_Y.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelYUV_Y.Location = New System.Drawing.Point(4, 1)
        Me.LabelYUV_Y.Name = "LabelYUV_Y"
        Me.LabelYUV_Y.Size = New System.Drawing.Size(17, 23)
        Me.LabelYUV_Y.TabIndex = 55
        Me.LabelYUV_Y.Text = "Y"
        Me.LabelYUV_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelYUV_Y, "YUV色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y：輝度")
        '
        'rbLab_02
        '
        Me.rbLab_02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLab_02.AutoSize = True
        Me.rbLab_02.Checked = True
        Me.rbLab_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbLab_02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbLab_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbLab_02.Location = New System.Drawing.Point(0, 36)
        Me.rbLab_02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbLab_02.Name = "rbLab_02"
        Me.rbLab_02.Size = New System.Drawing.Size(38, 36)
        Me.rbLab_02.TabIndex = 2
        Me.rbLab_02.TabStop = True
        Me.rbLab_02.Text = "b"
        Me.rbLab_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbLab_02, "L*a*b*色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　（a*,b* シフト100）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　L*座標：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　a*座標：-100％～0～+100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　b*座標：-100％～0～+100％")
        Me.rbLab_02.UseVisualStyleBackColor = True
        '
        'rbLab_01
        '
        Me.rbLab_01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbLab_01.AutoSize = True
        Me.rbLab_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbLab_01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbLab_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbLab_01.Location = New System.Drawing.Point(0, 0)
        Me.rbLab_01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbLab_01.Name = "rbLab_01"
        Me.rbLab_01.Size = New System.Drawing.Size(38, 36)
        Me.rbLab_01.TabIndex = 0
        Me.rbLab_01.Text = "a"
        Me.rbLab_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbLab_01, "L*a*b*色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 値　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　L*座標：0～100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　a*座標：-128～0～+127" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　b*座標：-128～0～+127")
        Me.rbLab_01.UseVisualStyleBackColor = True
        '
        'LabelLab_b
        '
        Me.LabelLab_b.AutoSize = True
        Me.LabelLab_b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLab_b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLab_b.Location = New System.Drawing.Point(4, 49)
        Me.LabelLab_b.Name = "LabelLab_b"
        Me.LabelLab_b.Size = New System.Drawing.Size(17, 24)
        Me.LabelLab_b.TabIndex = 57
        Me.LabelLab_b.Text = "b"
        Me.LabelLab_b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelLab_b, "Lab色空間　（White Point：D65）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（＝[CIELAB]＝[CIE 1976]=[L*a*b*色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（" & _
                "≠[Hunter 1948 Lab]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b* : beta （黄/青。blue<yellow）")
        '
        'LabelLab_a
        '
        Me.LabelLab_a.AutoSize = True
        Me.LabelLab_a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLab_a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLab_a.Location = New System.Drawing.Point(4, 25)
        Me.LabelLab_a.Name = "LabelLab_a"
        Me.LabelLab_a.Size = New System.Drawing.Size(17, 23)
        Me.LabelLab_a.TabIndex = 56
        Me.LabelLab_a.Text = "a"
        Me.LabelLab_a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelLab_a, "Lab色空間　（White Point：D65）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（＝[CIELAB]＝[CIE 1976]=[L*a*b*色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（" & _
                "≠[Hunter 1948 Lab]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a* : alpha （赤/緑。green<magenta）")
        '
        'LabelLab_L
        '
        Me.LabelLab_L.AutoSize = True
        Me.LabelLab_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelLab_L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLab_L.Location = New System.Drawing.Point(4, 1)
        Me.LabelLab_L.Name = "LabelLab_L"
        Me.LabelLab_L.Size = New System.Drawing.Size(17, 23)
        Me.LabelLab_L.TabIndex = 55
        Me.LabelLab_L.Text = "L"
        Me.LabelLab_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelLab_L, "Lab色空間　（White Point：D65）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（＝[CIELAB]＝[CIE 1976]=[L*a*b*色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（" & _
                "≠[Hunter 1948 Lab]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L* : 明度（Luminosity、Luminance）")
        '
        'rbXYZ_02
        '
        Me.rbXYZ_02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbXYZ_02.AutoSize = True
        Me.rbXYZ_02.Checked = True
        Me.rbXYZ_02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbXYZ_02.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbXYZ_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbXYZ_02.Location = New System.Drawing.Point(0, 36)
        Me.rbXYZ_02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbXYZ_02.Name = "rbXYZ_02"
        Me.rbXYZ_02.Size = New System.Drawing.Size(38, 36)
        Me.rbXYZ_02.TabIndex = 2
        Me.rbXYZ_02.TabStop = True
        Me.rbXYZ_02.Text = "B"
        Me.rbXYZ_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbXYZ_02, "XYZ色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　X成分：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　Y成分：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Z成分：0～100％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        Me.rbXYZ_02.UseVisualStyleBackColor = True
        '
        'rbXYZ_01
        '
        Me.rbXYZ_01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbXYZ_01.AutoSize = True
        Me.rbXYZ_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbXYZ_01.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbXYZ_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbXYZ_01.Location = New System.Drawing.Point(0, 0)
        Me.rbXYZ_01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbXYZ_01.Name = "rbXYZ_01"
        Me.rbXYZ_01.Size = New System.Drawing.Size(38, 36)
        Me.rbXYZ_01.TabIndex = 0
        Me.rbXYZ_01.Text = "A"
        Me.rbXYZ_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbXYZ_01, "XYZ色空間の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 値　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　X成分：0～0.9505" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　Y成分：0～1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Z成分：0～1.089")
        Me.rbXYZ_01.UseVisualStyleBackColor = True
        '
        'LabelXYZ_Z
        '
        Me.LabelXYZ_Z.AutoSize = True
        Me.LabelXYZ_Z.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelXYZ_Z.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelXYZ_Z.Location = New System.Drawing.Point(4, 49)
        Me.LabelXYZ_Z.Name = "LabelXYZ_Z"
        Me.LabelXYZ_Z.Size = New System.Drawing.Size(17, 24)
        Me.LabelXYZ_Z.TabIndex = 57
        Me.LabelXYZ_Z.Text = "Z"
        Me.LabelXYZ_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelXYZ_Z, "XYZ色空間　（＝[CIE XYZ]＝[CIE 1931 XYZ色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Z成分：近似的に青の成分、あるいはS錐体細胞の感度")
        '
        'LabelXYZ_Y
        '
        Me.LabelXYZ_Y.AutoSize = True
        Me.LabelXYZ_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelXYZ_Y.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelXYZ_Y.Location = New System.Drawing.Point(4, 25)
        Me.LabelXYZ_Y.Name = "LabelXYZ_Y"
        Me.LabelXYZ_Y.Size = New System.Drawing.Size(17, 23)
        Me.LabelXYZ_Y.TabIndex = 56
        Me.LabelXYZ_Y.Text = "Y"
        Me.LabelXYZ_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelXYZ_Y, "XYZ色空間　（＝[CIE XYZ]＝[CIE 1931 XYZ色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y成分：輝度")
        '
        'LabelXYZ_X
        '
        Me.LabelXYZ_X.AutoSize = True
        Me.LabelXYZ_X.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelXYZ_X.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelXYZ_X.Location = New System.Drawing.Point(4, 1)
        Me.LabelXYZ_X.Name = "LabelXYZ_X"
        Me.LabelXYZ_X.Size = New System.Drawing.Size(17, 23)
        Me.LabelXYZ_X.TabIndex = 55
        Me.LabelXYZ_X.Text = "X"
        Me.LabelXYZ_X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelXYZ_X, "XYZ色空間　（＝[CIE XYZ]＝[CIE 1931 XYZ色空間]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X成分：複数の錐体細胞の感度を混合（線形組み合わせ）したもの")
        '
        'rbALPHA2
        '
        Me.rbALPHA2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbALPHA2.AutoSize = True
        Me.rbALPHA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbALPHA2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbALPHA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbALPHA2.Location = New System.Drawing.Point(38, 0)
        Me.rbALPHA2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbALPHA2.Name = "rbALPHA2"
        Me.rbALPHA2.Size = New System.Drawing.Size(39, 25)
        Me.rbALPHA2.TabIndex = 1
        Me.rbALPHA2.Text = "B"
        Me.rbALPHA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbALPHA2, "透過量(アルファ値,不透明度)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）(RGBA)")
        Me.rbALPHA2.UseVisualStyleBackColor = True
        '
        'rbALPHA1
        '
        Me.rbALPHA1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbALPHA1.AutoSize = True
        Me.rbALPHA1.Checked = True
        Me.rbALPHA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbALPHA1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbALPHA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbALPHA1.Location = New System.Drawing.Point(0, 0)
        Me.rbALPHA1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbALPHA1.Name = "rbALPHA1"
        Me.rbALPHA1.Size = New System.Drawing.Size(38, 25)
        Me.rbALPHA1.TabIndex = 0
        Me.rbALPHA1.TabStop = True
        Me.rbALPHA1.Text = "A"
        Me.rbALPHA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbALPHA1, "透過量(アルファ値,不透明度)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 値　0～255　（Windows：ARGB）")
        Me.rbALPHA1.UseVisualStyleBackColor = True
        '
        'rbHSV_V3
        '
        Me.rbHSV_V3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_V3.AutoSize = True
        Me.rbHSV_V3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_V3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_V3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_V3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSV_V3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_V3.Name = "rbHSV_V3"
        Me.rbHSV_V3.Size = New System.Drawing.Size(25, 24)
        Me.rbHSV_V3.TabIndex = 7
        Me.rbHSV_V3.Text = "b"
        Me.rbHSV_V3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_V3, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSV_V3.UseVisualStyleBackColor = True
        '
        'rbHSV_V2
        '
        Me.rbHSV_V2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_V2.AutoSize = True
        Me.rbHSV_V2.Checked = True
        Me.rbHSV_V2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_V2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_V2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_V2.Location = New System.Drawing.Point(25, 0)
        Me.rbHSV_V2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_V2.Name = "rbHSV_V2"
        Me.rbHSV_V2.Size = New System.Drawing.Size(25, 24)
        Me.rbHSV_V2.TabIndex = 1
        Me.rbHSV_V2.TabStop = True
        Me.rbHSV_V2.Text = "B"
        Me.rbHSV_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_V2, "明度(Brightness, Value)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）（標準）")
        Me.rbHSV_V2.UseVisualStyleBackColor = True
        '
        'rbHSV_V1
        '
        Me.rbHSV_V1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_V1.AutoSize = True
        Me.rbHSV_V1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_V1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_V1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_V1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSV_V1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_V1.Name = "rbHSV_V1"
        Me.rbHSV_V1.Size = New System.Drawing.Size(25, 24)
        Me.rbHSV_V1.TabIndex = 0
        Me.rbHSV_V1.Text = "A"
        Me.rbHSV_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_V1, "明度(Brightness, Value)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSV_V1.UseVisualStyleBackColor = True
        '
        'rbHSV_S3
        '
        Me.rbHSV_S3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_S3.AutoSize = True
        Me.rbHSV_S3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_S3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_S3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_S3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSV_S3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_S3.Name = "rbHSV_S3"
        Me.rbHSV_S3.Size = New System.Drawing.Size(25, 23)
        Me.rbHSV_S3.TabIndex = 2
        Me.rbHSV_S3.Text = "b"
        Me.rbHSV_S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_S3, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSV_S3.UseVisualStyleBackColor = True
        '
        'rbHSV_S2
        '
        Me.rbHSV_S2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_S2.AutoSize = True
        Me.rbHSV_S2.Checked = True
        Me.rbHSV_S2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_S2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_S2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_S2.Location = New System.Drawing.Point(25, 0)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
