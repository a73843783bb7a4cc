Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem_Exterior = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Colors = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CBK = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_CRD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CGR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CBL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_CNV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CYL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CGD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_CGB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_CWH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Darker = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Brighter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_OuterFrame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_TitleBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_TitleBarOrNot = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_TitleBarDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_TSKB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_TaisyouSentaku = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Location = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCU = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LSC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LWC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LET = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LEB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LEL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LE1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Size = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MEV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MEH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_MRV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MRH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_MZS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Maximize2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Minimize2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Normalize2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Maximize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Minimize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Normalize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Window = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WindowShapes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WSE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WSR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WS1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WS9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WSX = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WindowExpand10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WindowReduce10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WYL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WRD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WBL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WBK = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WNV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WWH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WindowLocatiion = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WMU = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WMD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WML = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WMR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WSC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WWC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WMC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WLT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WLB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WLL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WLR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WL1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WL4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WL3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WL2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WindowSize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WEV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WEH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WRV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WRH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WZS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WZI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WZM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WMX = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_OpCL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_FLFx = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_EasyPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WebAccess = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_EXIT = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label_ControlMaximize = New System.Windows.Forms.Label()
        Me.Label_ControlMinimize = New System.Windows.Forms.Label()
        Me.Label_ControlClose = New System.Windows.Forms.Label()
        Me.Panel_TitleBar = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_Control = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_ControlTitlebar = New System.Windows.Forms.Label()
        Me.Label_ControlIcon = New System.Windows.Forms.Label()
        Me.Panel_TR = New System.Windows.Forms.Panel()
        Me.Panel_TL = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.Panel_L = New System.Windows.Forms.Panel()
        Me.Panel_R = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel_TitleBar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel_Control.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 21)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1264, 763)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Exterior, Me.ToolStripMenuItem_Maximize, Me.ToolStripMenuItem_Minimize, Me.ToolStripMenuItem_Normalize, Me.ToolStripSeparator29, Me.ToolStripMenuItem_Window, Me.ToolStripMenuItem_OpCL, Me.ToolStripMenuItem_FLFx, Me.ToolStripMenuItem_EasyPanel, Me.ToolStripSeparator2, Me.ToolStripMenuItem_Settings, Me.ToolStripMenuItem_WebAccess, Me.ToolStripSeparator1, Me.ToolStripMenuItem_EXIT})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(197, 286)
        '
        'ToolStripMenuItem_Exterior
        '
        Me.ToolStripMenuItem_Exterior.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Colors, Me.ToolStripSeparator7, Me.ToolStripMenuItem_Darker, Me.ToolStripMenuItem_Brighter, Me.ToolStripSeparator6, Me.ToolStripMenuItem_OuterFrame, Me.ToolStripMenuItem_TitleBar, Me.ToolStripMenuItem_TSKB, Me.ToolStripSeparator12, Me.ToolStripMenuItem_TaisyouSentaku, Me.ToolStripSeparator20, Me.ToolStripMenuItem_Location, Me.ToolStripMenuItem_Size})
        Me.ToolStripMenuItem_Exterior.Name = "ToolStripMenuItem_Exterior"
        Me.ToolStripMenuItem_Exterior.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Exterior.Text = "メイン画面 (外観)"
        '
        'ToolStripMenuItem_Colors
        '
        Me.ToolStripMenuItem_Colors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_CBK, Me.ToolStripSeparator14, Me.ToolStripMenuItem_CRD, Me.ToolStripMenuItem_CGR, Me.ToolStripMenuItem_CBL, Me.ToolStripSeparator15, Me.ToolStripMenuItem_CNV, Me.ToolStripMenuItem_CYL, Me.ToolStripMenuItem_CGD, Me.ToolStripMenuItem_CGB, Me.ToolStripSeparator16, Me.ToolStripMenuItem_CWH})
        Me.ToolStripMenuItem_Colors.Name = "ToolStripMenuItem_Colors"
        Me.ToolStripMenuItem_Colors.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_Colors.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Colors.Text = "色"
        Me.ToolStripMenuItem_Colors.ToolTipText = "メイン画面の色を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（その他の色は設定画面でフルカラー1677万色に対応）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（透明度がある場合は 背景側の色も見えているため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　指定した色とは違って見えることがあります。）"
        '
        'ToolStripMenuItem_CBK
        '
        Me.ToolStripMenuItem_CBK.Name = "ToolStripMenuItem_CBK"
        Me.ToolStripMenuItem_CBK.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CBK.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CBK.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CBK.Text = "黒"
        Me.ToolStripMenuItem_CBK.ToolTipText = "BLACK"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem_CRD
        '
        Me.ToolStripMenuItem_CRD.Name = "ToolStripMenuItem_CRD"
        Me.ToolStripMenuItem_CRD.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CRD.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CRD.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CRD.Text = "赤"
        Me.ToolStripMenuItem_CRD.ToolTipText = "RED"
        '
        'ToolStripMenuItem_CGR
        '
        Me.ToolStripMenuItem_CGR.Name = "ToolStripMenuItem_CGR"
        Me.ToolStripMenuItem_CGR.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CGR.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CGR.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CGR.Text = "緑"
        Me.ToolStripMenuItem_CGR.ToolTipText = "GREEN"
        '
        'ToolStripMenuItem_CBL
        '
        Me.ToolStripMenuItem_CBL.Name = "ToolStripMenuItem_CBL"
        Me.ToolStripMenuItem_CBL.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CBL.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CBL.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CBL.Text = "青"
        Me.ToolStripMenuItem_CBL.ToolTipText = "BLUE"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem_CNV
        '
        Me.ToolStripMenuItem_CNV.Name = "ToolStripMenuItem_CNV"
        Me.ToolStripMenuItem_CNV.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CNV.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CNV.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CNV.Text = "濃紺"
        Me.ToolStripMenuItem_CNV.ToolTipText = "NAVY"
        '
        'ToolStripMenuItem_CYL
        '
        Me.ToolStripMenuItem_CYL.Name = "ToolStripMenuItem_CYL"
        Me.ToolStripMenuItem_CYL.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CYL.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CYL.Text = "黄色"
        '
        'ToolStripMenuItem_CGD
        '
        Me.ToolStripMenuItem_CGD.Name = "ToolStripMenuItem_CGD"
        Me.ToolStripMenuItem_CGD.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CGD.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CGD.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CGD.Text = "灰色 (暗)"
        Me.ToolStripMenuItem_CGD.ToolTipText = "DimGlay"
        '
        'ToolStripMenuItem_CGB
        '
        Me.ToolStripMenuItem_CGB.Name = "ToolStripMenuItem_CGB"
        Me.ToolStripMenuItem_CGB.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CGB.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CGB.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CGB.Text = "灰色 (明)"
        Me.ToolStripMenuItem_CGB.ToolTipText = "LightGlay"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem_CWH
        '
        Me.ToolStripMenuItem_CWH.Name = "ToolStripMenuItem_CWH"
        Me.ToolStripMenuItem_CWH.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_CWH.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_CWH.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem_CWH.Text = "白"
        Me.ToolStripMenuItem_CWH.ToolTipText = "White"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_Darker
        '
        Me.ToolStripMenuItem_Darker.Name = "ToolStripMenuItem_Darker"
        Me.ToolStripMenuItem_Darker.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Darker.Text = "濃く (＋10%)"
        Me.ToolStripMenuItem_Darker.ToolTipText = "不透明度を増加させて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の表示(存在感)を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "濃くします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（具体的な色の値は変わりません）"
        '
        'ToolStripMenuItem_Brighter
        '
        Me.ToolStripMenuItem_Brighter.Name = "ToolStripMenuItem_Brighter"
        Me.ToolStripMenuItem_Brighter.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Brighter.Text = "薄く (－10%)"
        Me.ToolStripMenuItem_Brighter.ToolTipText = "透明度を増加させて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の表示(存在感)を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "薄くします。（最小値 20％）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（具体的な色の値は変わりません）"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_OuterFrame
        '
        Me.ToolStripMenuItem_OuterFrame.Name = "ToolStripMenuItem_OuterFrame"
        Me.ToolStripMenuItem_OuterFrame.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_OuterFrame.Text = "外枠"
        Me.ToolStripMenuItem_OuterFrame.ToolTipText = "メイン画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるようにする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面が通常の大きさのときのみ有効）"
        '
        'ToolStripMenuItem_TitleBar
        '
        Me.ToolStripMenuItem_TitleBar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_TitleBarOrNot, Me.ToolStripMenuItem_TitleBarDetail})
        Me.ToolStripMenuItem_TitleBar.Name = "ToolStripMenuItem_TitleBar"
        Me.ToolStripMenuItem_TitleBar.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_TitleBar.Text = "タイトルバー"
        Me.ToolStripMenuItem_TitleBar.ToolTipText = "メイン画面上部のタイトルバー"
        '
        'ToolStripMenuItem_TitleBarOrNot
        '
        Me.ToolStripMenuItem_TitleBarOrNot.Name = "ToolStripMenuItem_TitleBarOrNot"
        Me.ToolStripMenuItem_TitleBarOrNot.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem_TitleBarOrNot.Text = "有無"
        '
        'ToolStripMenuItem_TitleBarDetail
        '
        Me.ToolStripMenuItem_TitleBarDetail.Name = "ToolStripMenuItem_TitleBarDetail"
        Me.ToolStripMenuItem_TitleBarDetail.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem_TitleBarDetail.Text = "詳細"
        '
        'ToolStripMenuItem_TSKB
        '
        Me.ToolStripMenuItem_TSKB.Name = "ToolStripMenuItem_TSKB"
        Me.ToolStripMenuItem_TSKB.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_TSKB.Text = "タスクバーアイコン"
        Me.ToolStripMenuItem_TSKB.ToolTipText = "スクリーン最下段のタスクバー領域に表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリのアイコン（文字列なし）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（インジケータ領域のアイコンは常に表示）"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_TaisyouSentaku
        '
        Me.ToolStripMenuItem_TaisyouSentaku.Name = "ToolStripMenuItem_TaisyouSentaku"
        Me.ToolStripMenuItem_TaisyouSentaku.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_TaisyouSentaku.Text = "対象選択"
        Me.ToolStripMenuItem_TaisyouSentaku.ToolTipText = "対象として選択する、別アプリ等の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ウインドウの大きさに合わせます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面が通常の大きさのときのみ有効）"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_Location
        '
        Me.ToolStripMenuItem_Location.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_LCU, Me.ToolStripMenuItem_LCD, Me.ToolStripMenuItem_LCL, Me.ToolStripMenuItem_LCR, Me.ToolStripSeparator21, Me.ToolStripMenuItem_LSC, Me.ToolStripMenuItem_LWC, Me.ToolStripSeparator26, Me.ToolStripMenuItem_LET, Me.ToolStripMenuItem_LEB, Me.ToolStripMenuItem_LEL, Me.ToolStripMenuItem_LER, Me.ToolStripSeparator27, Me.ToolStripMenuItem_LE1, Me.ToolStripMenuItem_LE4, Me.ToolStripMenuItem_LE3, Me.ToolStripMenuItem_LE2})
        Me.ToolStripMenuItem_Location.Name = "ToolStripMenuItem_Location"
        Me.ToolStripMenuItem_Location.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Location.Text = "位置"
        '
        'ToolStripMenuItem_LCU
        '
        Me.ToolStripMenuItem_LCU.Name = "ToolStripMenuItem_LCU"
        Me.ToolStripMenuItem_LCU.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCU.Text = "↑ 上へ (10px)"
        Me.ToolStripMenuItem_LCU.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LCD
        '
        Me.ToolStripMenuItem_LCD.Name = "ToolStripMenuItem_LCD"
        Me.ToolStripMenuItem_LCD.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCD.Text = "↓ 下へ (10px)"
        Me.ToolStripMenuItem_LCD.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LCL
        '
        Me.ToolStripMenuItem_LCL.Name = "ToolStripMenuItem_LCL"
        Me.ToolStripMenuItem_LCL.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCL.Text = "← 左へ (10px)"
        Me.ToolStripMenuItem_LCL.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LCR
        '
        Me.ToolStripMenuItem_LCR.Name = "ToolStripMenuItem_LCR"
        Me.ToolStripMenuItem_LCR.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCR.Text = "→ 右へ (10px)"
        Me.ToolStripMenuItem_LCR.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem_LSC
        '
        Me.ToolStripMenuItem_LSC.Name = "ToolStripMenuItem_LSC"
        Me.ToolStripMenuItem_LSC.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LSC.Text = "スクリーン中央"
        Me.ToolStripMenuItem_LSC.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域も含んだ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LWC
        '
        Me.ToolStripMenuItem_LWC.Name = "ToolStripMenuItem_LWC"
        Me.ToolStripMenuItem_LWC.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LWC.Text = "作業領域中央"
        Me.ToolStripMenuItem_LWC.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作業領域の中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem_LET
        '
        Me.ToolStripMenuItem_LET.Name = "ToolStripMenuItem_LET"
        Me.ToolStripMenuItem_LET.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LET.Text = "⇧ 上端へ"
        Me.ToolStripMenuItem_LET.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの上端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LEB
        '
        Me.ToolStripMenuItem_LEB.Name = "ToolStripMenuItem_LEB"
        Me.ToolStripMenuItem_LEB.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LEB.Text = "⇩ 下端へ"
        Me.ToolStripMenuItem_LEB.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの下端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LEL
        '
        Me.ToolStripMenuItem_LEL.Name = "ToolStripMenuItem_LEL"
        Me.ToolStripMenuItem_LEL.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LEL.Text = "⇦ 左端へ"
        Me.ToolStripMenuItem_LEL.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LER
        '
        Me.ToolStripMenuItem_LER.Name = "ToolStripMenuItem_LER"
        Me.ToolStripMenuItem_LER.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LER.Text = "　 右端へ ⇨"
        Me.ToolStripMenuItem_LER.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem_LE1
        '
        Me.ToolStripMenuItem_LE1.Name = "ToolStripMenuItem_LE1"
        Me.ToolStripMenuItem_LE1.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE1.Text = "↖ 左上隅"
        Me.ToolStripMenuItem_LE1.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LE4
        '
        Me.ToolStripMenuItem_LE4.Name = "ToolStripMenuItem_LE4"
        Me.ToolStripMenuItem_LE4.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE4.Text = "　 右上隅 ↗"
        Me.ToolStripMenuItem_LE4.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LE3
        '
        Me.ToolStripMenuItem_LE3.Name = "ToolStripMenuItem_LE3"
        Me.ToolStripMenuItem_LE3.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE3.Text = "　 右下隅 ↘"
        Me.ToolStripMenuItem_LE3.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_LE2
        '
        Me.ToolStripMenuItem_LE2.Name = "ToolStripMenuItem_LE2"
        Me.ToolStripMenuItem_LE2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE2.Text = "↙ 左下隅"
        Me.ToolStripMenuItem_LE2.ToolTipText = "メイン画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_Size
        '
        Me.ToolStripMenuItem_Size.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_MEV, Me.ToolStripMenuItem_MEH, Me.ToolStripSeparator22, Me.ToolStripMenuItem_MRV, Me.ToolStripMenuItem_MRH, Me.ToolStripSeparator24, Me.ToolStripMenuItem_MZS, Me.ToolStripSeparator25, Me.ToolStripMenuItem_Maximize2, Me.ToolStripMenuItem_Minimize2, Me.ToolStripMenuItem_Normalize2})
        Me.ToolStripMenuItem_Size.Name = "ToolStripMenuItem_Size"
        Me.ToolStripMenuItem_Size.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Size.Text = "大きさ"
        '
        'ToolStripMenuItem_MEV
        '
        Me.ToolStripMenuItem_MEV.Name = "ToolStripMenuItem_MEV"
        Me.ToolStripMenuItem_MEV.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_MEV.Text = "上下拡張 (＋50px)"
        Me.ToolStripMenuItem_MEV.ToolTipText = "メイン画面を 上下方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左上隅を基準に下辺を下へ）拡げます。"
        '
        'ToolStripMenuItem_MEH
        '
        Me.ToolStripMenuItem_MEH.Name = "ToolStripMenuItem_MEH"
        Me.ToolStripMenuItem_MEH.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_MEH.Text = "左右拡張 (＋50px)"
        Me.ToolStripMenuItem_MEH.ToolTipText = "メイン画面を 左右方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左上隅を基準に右辺を右へ）拡げます。"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_MRV
        '
        Me.ToolStripMenuItem_MRV.Name = "ToolStripMenuItem_MRV"
        Me.ToolStripMenuItem_MRV.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_MRV.Text = "上下縮小 (－10px)"
        Me.ToolStripMenuItem_MRV.ToolTipText = "メイン画面を 上下方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左上隅を基準に下辺を上へ）縮めます。"
        '
        'ToolStripMenuItem_MRH
        '
        Me.ToolStripMenuItem_MRH.Name = "ToolStripMenuItem_MRH"
        Me.ToolStripMenuItem_MRH.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_MRH.Text = "左右縮小 (－10px)"
        Me.ToolStripMenuItem_MRH.ToolTipText = "メイン画面を 左右方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左上隅を基準に右辺を左へ）縮めます。"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_MZS
        '
        Me.ToolStripMenuItem_MZS.Name = "ToolStripMenuItem_MZS"
        Me.ToolStripMenuItem_MZS.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_MZS.Text = "縦横を入れ替え"
        Me.ToolStripMenuItem_MZS.ToolTipText = "メイン画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦と横の長さを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入れ替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem_Maximize2
        '
        Me.ToolStripMenuItem_Maximize2.Name = "ToolStripMenuItem_Maximize2"
        Me.ToolStripMenuItem_Maximize2.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Maximize2.Text = "最大化（外枠なし）"
        Me.ToolStripMenuItem_Maximize2.ToolTipText = "メイン画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの大きさに合わせます。"
        '
        'ToolStripMenuItem_Minimize2
        '
        Me.ToolStripMenuItem_Minimize2.Name = "ToolStripMenuItem_Minimize2"
        Me.ToolStripMenuItem_Minimize2.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Minimize2.Text = "最小化（非表示）"
        Me.ToolStripMenuItem_Minimize2.ToolTipText = "メイン画面を最小化して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見えないようにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（再表示するには、スクリーン右下の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　インジケータ領域にある" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリのアイコンをクリックします）"
        '
        'ToolStripMenuItem_Normalize2
        '
        Me.ToolStripMenuItem_Normalize2.Name = "ToolStripMenuItem_Normalize2"
        Me.ToolStripMenuItem_Normalize2.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Normalize2.Text = "通常の大きさ"
        Me.ToolStripMenuItem_Normalize2.ToolTipText = "メイン画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大化でも最小化でもない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常の大きさに戻します。"
        '
        'ToolStripMenuItem_Maximize
        '
        Me.ToolStripMenuItem_Maximize.Name = "ToolStripMenuItem_Maximize"
        Me.ToolStripMenuItem_Maximize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Maximize.Text = "　最大化（外枠なし）"
        Me.ToolStripMenuItem_Maximize.ToolTipText = "メイン画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの大きさに合わせます。"
        '
        'ToolStripMenuItem_Minimize
        '
        Me.ToolStripMenuItem_Minimize.Name = "ToolStripMenuItem_Minimize"
        Me.ToolStripMenuItem_Minimize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Minimize.Text = "　最小化（非表示）"
        Me.ToolStripMenuItem_Minimize.ToolTipText = "メイン画面を最小化して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見えないようにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（再表示するには、スクリーン右下の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　インジケータ領域にある" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリのアイコンをクリックします）"
        '
        'ToolStripMenuItem_Normalize
        '
        Me.ToolStripMenuItem_Normalize.Name = "ToolStripMenuItem_Normalize"
        Me.ToolStripMenuItem_Normalize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Normalize.Text = "　通常の大きさ"
        Me.ToolStripMenuItem_Normalize.ToolTipText = "メイン画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大化でも最小化でもない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常の大きさに戻します。"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem_Window
        '
        Me.ToolStripMenuItem_Window.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WindowShapes, Me.色ToolStripMenuItem, Me.ToolStripSeparator18, Me.ToolStripMenuItem_WindowLocatiion, Me.ToolStripMenuItem_WindowSize, Me.ToolStripSeparator5, Me.ToolStripMenuItem_WindowExpand10, Me.ToolStripMenuItem_WindowReduce10})
        Me.ToolStripMenuItem_Window.Name = "ToolStripMenuItem_Window"
        Me.ToolStripMenuItem_Window.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Window.Text = "窓枠"
        '
        'ToolStripMenuItem_WindowShapes
        '
        Me.ToolStripMenuItem_WindowShapes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WSE, Me.ToolStripMenuItem_WSR, Me.ToolStripSeparator8, Me.ToolStripMenuItem_WS1, Me.ToolStripMenuItem_WS2, Me.ToolStripMenuItem_WS3, Me.ToolStripMenuItem_WS4, Me.ToolStripMenuItem_WS5, Me.ToolStripMenuItem_WS6, Me.ToolStripMenuItem_WS7, Me.ToolStripMenuItem_WS8, Me.ToolStripMenuItem_WS9, Me.ToolStripSeparator9, Me.ToolStripMenuItem_WSX})
        Me.ToolStripMenuItem_WindowShapes.Name = "ToolStripMenuItem_WindowShapes"
        Me.ToolStripMenuItem_WindowShapes.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WindowShapes.Text = "形状"
        Me.ToolStripMenuItem_WindowShapes.ToolTipText = "窓枠の形状を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（設定画面では模式図による選択も可能）"
        '
        'ToolStripMenuItem_WSE
        '
        Me.ToolStripMenuItem_WSE.Name = "ToolStripMenuItem_WSE"
        Me.ToolStripMenuItem_WSE.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WSE.Text = "楕円形"
        '
        'ToolStripMenuItem_WSR
        '
        Me.ToolStripMenuItem_WSR.Name = "ToolStripMenuItem_WSR"
        Me.ToolStripMenuItem_WSR.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WSR.Text = "四角形"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItem_WS1
        '
        Me.ToolStripMenuItem_WS1.Name = "ToolStripMenuItem_WS1"
        Me.ToolStripMenuItem_WS1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS1.Text = "基本の形"
        '
        'ToolStripMenuItem_WS2
        '
        Me.ToolStripMenuItem_WS2.Name = "ToolStripMenuItem_WS2"
        Me.ToolStripMenuItem_WS2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS2.Text = "縦線つき"
        '
        'ToolStripMenuItem_WS3
        '
        Me.ToolStripMenuItem_WS3.Name = "ToolStripMenuItem_WS3"
        Me.ToolStripMenuItem_WS3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS3.Text = "横線つき"
        '
        'ToolStripMenuItem_WS4
        '
        Me.ToolStripMenuItem_WS4.Name = "ToolStripMenuItem_WS4"
        Me.ToolStripMenuItem_WS4.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS4.Text = "縦横十字線"
        '
        'ToolStripMenuItem_WS5
        '
        Me.ToolStripMenuItem_WS5.Name = "ToolStripMenuItem_WS5"
        Me.ToolStripMenuItem_WS5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS5.Text = "横一本"
        '
        'ToolStripMenuItem_WS6
        '
        Me.ToolStripMenuItem_WS6.Name = "ToolStripMenuItem_WS6"
        Me.ToolStripMenuItem_WS6.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS6.Text = "縦一本"
        '
        'ToolStripMenuItem_WS7
        '
        Me.ToolStripMenuItem_WS7.Name = "ToolStripMenuItem_WS7"
        Me.ToolStripMenuItem_WS7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS7.Text = "十字路"
        '
        'ToolStripMenuItem_WS8
        '
        Me.ToolStripMenuItem_WS8.Name = "ToolStripMenuItem_WS8"
        Me.ToolStripMenuItem_WS8.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS8.Text = "横一本・縦線"
        '
        'ToolStripMenuItem_WS9
        '
        Me.ToolStripMenuItem_WS9.Name = "ToolStripMenuItem_WS9"
        Me.ToolStripMenuItem_WS9.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WS9.Text = "縦一本・横線"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItem_WSX
        '
        Me.ToolStripMenuItem_WSX.Name = "ToolStripMenuItem_WSX"
        Me.ToolStripMenuItem_WSX.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_WSX.Text = "有無"
        Me.ToolStripMenuItem_WSX.ToolTipText = "窓枠の有無を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（チェックあり＝窓枠あり）"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem_WindowExpand10
        '
        Me.ToolStripMenuItem_WindowExpand10.Name = "ToolStripMenuItem_WindowExpand10"
        Me.ToolStripMenuItem_WindowExpand10.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WindowExpand10.Text = "四方拡張 (＋10px)"
        Me.ToolStripMenuItem_WindowExpand10.ToolTipText = "窓枠を上下と左右に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10ピクセルずつ 拡げます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Shift]＆[＋]キー等でも拡張可）"
        '
        'ToolStripMenuItem_WindowReduce10
        '
        Me.ToolStripMenuItem_WindowReduce10.Name = "ToolStripMenuItem_WindowReduce10"
        Me.ToolStripMenuItem_WindowReduce10.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WindowReduce10.Text = "四方縮小 (－10px)"
        Me.ToolStripMenuItem_WindowReduce10.ToolTipText = "窓枠を上下と左右に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10ピクセルずつ 縮めます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Shift]＆[－]キー等でも縮小可）"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(175, 6)
        '
        '色ToolStripMenuItem
        '
        Me.色ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WYL, Me.ToolStripSeparator3, Me.ToolStripMenuItem_WRD, Me.ToolStripMenuItem_WGR, Me.ToolStripMenuItem_WBL, Me.ToolStripSeparator28, Me.ToolStripMenuItem_WBK, Me.ToolStripMenuItem_WNV, Me.ToolStripMenuItem_WGD, Me.ToolStripMenuItem_WGL, Me.ToolStripSeparator30, Me.ToolStripMenuItem_WWH})
        Me.色ToolStripMenuItem.Name = "色ToolStripMenuItem"
        Me.色ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.色ToolStripMenuItem.Text = "色"
        '
        'ToolStripMenuItem_WYL
        '
        Me.ToolStripMenuItem_WYL.Name = "ToolStripMenuItem_WYL"
        Me.ToolStripMenuItem_WYL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WYL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WYL.Text = "黄色"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WRD
        '
        Me.ToolStripMenuItem_WRD.Name = "ToolStripMenuItem_WRD"
        Me.ToolStripMenuItem_WRD.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WRD.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WRD.Text = "赤"
        '
        'ToolStripMenuItem_WGR
        '
        Me.ToolStripMenuItem_WGR.Name = "ToolStripMenuItem_WGR"
        Me.ToolStripMenuItem_WGR.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGR.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGR.Text = "緑"
        '
        'ToolStripMenuItem_WBL
        '
        Me.ToolStripMenuItem_WBL.Name = "ToolStripMenuItem_WBL"
        Me.ToolStripMenuItem_WBL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WBL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WBL.Text = "青"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WBK
        '
        Me.ToolStripMenuItem_WBK.Name = "ToolStripMenuItem_WBK"
        Me.ToolStripMenuItem_WBK.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WBK.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WBK.Text = "黒"
        '
        'ToolStripMenuItem_WNV
        '
        Me.ToolStripMenuItem_WNV.Name = "ToolStripMenuItem_WNV"
        Me.ToolStripMenuItem_WNV.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WNV.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WNV.Text = "濃紺"
        '
        'ToolStripMenuItem_WGD
        '
        Me.ToolStripMenuItem_WGD.Name = "ToolStripMenuItem_WGD"
        Me.ToolStripMenuItem_WGD.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGD.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGD.Text = "灰色 (暗)"
        '
        'ToolStripMenuItem_WGL
        '
        Me.ToolStripMenuItem_WGL.Name = "ToolStripMenuItem_WGL"
        Me.ToolStripMenuItem_WGL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGL.Text = "灰色 (明)"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WWH
        '
        Me.ToolStripMenuItem_WWH.Name = "ToolStripMenuItem_WWH"
        Me.ToolStripMenuItem_WWH.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WWH.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WWH.Text = "白"
        '
        'ToolStripMenuItem_WindowLocatiion
        '
        Me.ToolStripMenuItem_WindowLocatiion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WMU, Me.ToolStripMenuItem_WMD, Me.ToolStripMenuItem_WML, Me.ToolStripMenuItem_WMR, Me.ToolStripSeparator17, Me.ToolStripMenuItem_WSC, Me.ToolStripMenuItem_WWC, Me.ToolStripMenuItem_WMC, Me.ToolStripSeparator19, Me.ToolStripMenuItem_WLT, Me.ToolStripMenuItem_WLB, Me.ToolStripMenuItem_WLL, Me.ToolStripMenuItem_WLR, Me.ToolStripSeparator23, Me.ToolStripMenuItem_WL1, Me.ToolStripMenuItem_WL4, Me.ToolStripMenuItem_WL3, Me.ToolStripMenuItem_WL2})
        Me.ToolStripMenuItem_WindowLocatiion.Name = "ToolStripMenuItem_WindowLocatiion"
        Me.ToolStripMenuItem_WindowLocatiion.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WindowLocatiion.Text = "位置"
        Me.ToolStripMenuItem_WindowLocatiion.ToolTipText = "窓枠の位置を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[追尾]ではない[固定]の場合を想定しています。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（微妙な位置の設定には マウスを使う[追尾]が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[追尾]と[固定]の切り替えは Shift等 + ESC キー でも可）"
        '
        'ToolStripMenuItem_WMU
        '
        Me.ToolStripMenuItem_WMU.Name = "ToolStripMenuItem_WMU"
        Me.ToolStripMenuItem_WMU.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WMU.Text = "↑ 上へ (10px)"
        Me.ToolStripMenuItem_WMU.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WMD
        '
        Me.ToolStripMenuItem_WMD.Name = "ToolStripMenuItem_WMD"
        Me.ToolStripMenuItem_WMD.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WMD.Text = "↓ 下へ (10px)"
        Me.ToolStripMenuItem_WMD.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WML
        '
        Me.ToolStripMenuItem_WML.Name = "ToolStripMenuItem_WML"
        Me.ToolStripMenuItem_WML.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WML.Text = "← 左へ (10px)"
        Me.ToolStripMenuItem_WML.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WMR
        '
        Me.ToolStripMenuItem_WMR.Name = "ToolStripMenuItem_WMR"
        Me.ToolStripMenuItem_WMR.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WMR.Text = "→ 右へ (10px)"
        Me.ToolStripMenuItem_WMR.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem_WSC
        '
        Me.ToolStripMenuItem_WSC.Name = "ToolStripMenuItem_WSC"
        Me.ToolStripMenuItem_WSC.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WSC.Text = "スクリーン中央"
        Me.ToolStripMenuItem_WSC.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域も含んだ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WWC
        '
        Me.ToolStripMenuItem_WWC.Name = "ToolStripMenuItem_WWC"
        Me.ToolStripMenuItem_WWC.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WWC.Text = "作業領域中央"
        Me.ToolStripMenuItem_WWC.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作業領域の中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WMC
        '
        Me.ToolStripMenuItem_WMC.Name = "ToolStripMenuItem_WMC"
        Me.ToolStripMenuItem_WMC.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WMC.Text = "メイン画面の中央"
        Me.ToolStripMenuItem_WMC.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在のメイン画面（の位置と大きさ）の中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem_WLT
        '
        Me.ToolStripMenuItem_WLT.Name = "ToolStripMenuItem_WLT"
        Me.ToolStripMenuItem_WLT.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WLT.Text = "⇧ 上端へ"
        Me.ToolStripMenuItem_WLT.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の上端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WLB
        '
        Me.ToolStripMenuItem_WLB.Name = "ToolStripMenuItem_WLB"
        Me.ToolStripMenuItem_WLB.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WLB.Text = "⇩ 下端へ"
        Me.ToolStripMenuItem_WLB.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の下端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WLL
        '
        Me.ToolStripMenuItem_WLL.Name = "ToolStripMenuItem_WLL"
        Me.ToolStripMenuItem_WLL.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WLL.Text = "⇦ 左端へ"
        Me.ToolStripMenuItem_WLL.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の左端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WLR
        '
        Me.ToolStripMenuItem_WLR.Name = "ToolStripMenuItem_WLR"
        Me.ToolStripMenuItem_WLR.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WLR.Text = "　 右端へ ⇨"
        Me.ToolStripMenuItem_WLR.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の右端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem_WL1
        '
        Me.ToolStripMenuItem_WL1.Name = "ToolStripMenuItem_WL1"
        Me.ToolStripMenuItem_WL1.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WL1.Text = "↖ 左上隅"
        Me.ToolStripMenuItem_WL1.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の左上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WL4
        '
        Me.ToolStripMenuItem_WL4.Name = "ToolStripMenuItem_WL4"
        Me.ToolStripMenuItem_WL4.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WL4.Text = "　 右上隅 ↗"
        Me.ToolStripMenuItem_WL4.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の右上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WL3
        '
        Me.ToolStripMenuItem_WL3.Name = "ToolStripMenuItem_WL3"
        Me.ToolStripMenuItem_WL3.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WL3.Text = "　 右下隅 ↘"
        Me.ToolStripMenuItem_WL3.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の右下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WL2
        '
        Me.ToolStripMenuItem_WL2.Name = "ToolStripMenuItem_WL2"
        Me.ToolStripMenuItem_WL2.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem_WL2.Text = "↙ 左下隅"
        Me.ToolStripMenuItem_WL2.ToolTipText = "窓枠の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メイン画面の左下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '
        'ToolStripMenuItem_WindowSize
        '
        Me.ToolStripMenuItem_WindowSize.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WEV, Me.ToolStripMenuItem_WEH, Me.ToolStripSeparator11, Me.ToolStripMenuItem_WRV, Me.ToolStripMenuItem_WRH, Me.ToolStripSeparator10, Me.ToolStripMenuItem_WZS, Me.ToolStripSeparator13, Me.ToolStripMenuItem_WZI, Me.ToolStripMenuItem_WZM, Me.ToolStripMenuItem_WMX})
        Me.ToolStripMenuItem_WindowSize.Name = "ToolStripMenuItem_WindowSize"
        Me.ToolStripMenuItem_WindowSize.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WindowSize.Text = "大きさ"
        Me.ToolStripMenuItem_WindowSize.ToolTipText = "窓枠の大きさを変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（設定画面では１ピクセル単位で変更可）"
        '
        'ToolStripMenuItem_WEV
        '
        Me.ToolStripMenuItem_WEV.Name = "ToolStripMenuItem_WEV"
        Me.ToolStripMenuItem_WEV.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WEV.Text = "上下拡張 (＋50px)"
        Me.ToolStripMenuItem_WEV.ToolTipText = "窓枠を 上下方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（上と下に25ピクセルずつ）拡げます。"
        '
        'ToolStripMenuItem_WEH
        '
        Me.ToolStripMenuItem_WEH.Name = "ToolStripMenuItem_WEH"
        Me.ToolStripMenuItem_WEH.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WEH.Text = "左右拡張 (＋50px)"
        Me.ToolStripMenuItem_WEH.ToolTipText = "窓枠を 左右方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左と右に25ピクセルずつ）拡げます。"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem_WRV
        '
        Me.ToolStripMenuItem_WRV.Name = "ToolStripMenuItem_WRV"
        Me.ToolStripMenuItem_WRV.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WRV.Text = "上下縮小 (－10px)"
        Me.ToolStripMenuItem_WRV.ToolTipText = "窓枠を 上下方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（上と下に５ピクセルずつ）縮めます。"
        '
        'ToolStripMenuItem_WRH
        '
        Me.ToolStripMenuItem_WRH.Name = "ToolStripMenuItem_WRH"
        Me.ToolStripMenuItem_WRH.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WRH.Text = "左右縮小 (－10px)"
        Me.ToolStripMenuItem_WRH.ToolTipText = "窓枠を 左右方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左と右に５ピクセルずつ）縮めます。"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem_WZS
        '
        Me.ToolStripMenuItem_WZS.Name = "ToolStripMenuItem_WZS"
        Me.ToolStripMenuItem_WZS.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WZS.Text = "縦横を入れ替え"
        Me.ToolStripMenuItem_WZS.ToolTipText = "窓枠の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦と横の長さを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入れ替えます。"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(175, 6)
        '
        'ToolStripMenuItem_WZI
        '
        Me.ToolStripMenuItem_WZI.Name = "ToolStripMenuItem_WZI"
        Me.ToolStripMenuItem_WZI.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WZI.Text = "初期値 (800x300)"
        Me.ToolStripMenuItem_WZI.ToolTipText = "初期値" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　窓枠の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリのインストール直後と同じ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　横 800 x 縦 200 ピクセル にします。"
        '
        'ToolStripMenuItem_WZM
        '
        Me.ToolStripMenuItem_WZM.Name = "ToolStripMenuItem_WZM"
        Me.ToolStripMenuItem_WZM.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WZM.Text = "最小値 (20x20)"
        Me.ToolStripMenuItem_WZM.ToolTipText = "最小値" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　窓枠の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　縦横 20 ピクセルずつの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　正方形にします。"
        '
        'ToolStripMenuItem_WMX
        '
        Me.ToolStripMenuItem_WMX.Name = "ToolStripMenuItem_WMX"
        Me.ToolStripMenuItem_WMX.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem_WMX.Text = "最大値"
        Me.ToolStripMenuItem_WMX.ToolTipText = "最大値" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　窓枠の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　現在のメイン画面の大きさに合わせます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（基準点＝窓枠の中心位置 は保持されます）"
        '
        'ToolStripMenuItem_OpCL
        '
        Me.ToolStripMenuItem_OpCL.Name = "ToolStripMenuItem_OpCL"
        Me.ToolStripMenuItem_OpCL.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_OpCL.Text = "　穴あき/図示"
        '
        'ToolStripMenuItem_FLFx
        '
        Me.ToolStripMenuItem_FLFx.Name = "ToolStripMenuItem_FLFx"
        Me.ToolStripMenuItem_FLFx.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_FLFx.Text = "　追尾/固定"
        '
        'ToolStripMenuItem_EasyPanel
        '
        Me.ToolStripMenuItem_EasyPanel.Name = "ToolStripMenuItem_EasyPanel"
        Me.ToolStripMenuItem_EasyPanel.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_EasyPanel.Text = "　簡易パネル"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem_Settings
        '
        Me.ToolStripMenuItem_Settings.Name = "ToolStripMenuItem_Settings"
        Me.ToolStripMenuItem_Settings.ShortcutKeyDisplayString = "home"
        Me.ToolStripMenuItem_Settings.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Settings.Text = "設定画面"
        Me.ToolStripMenuItem_Settings.ToolTipText = "設定画面を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[home] キー でも可）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本メニューに掲載のない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "細かな設定も" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可能になる場合があります。"
        '
        'ToolStripMenuItem_WebAccess
        '
        Me.ToolStripMenuItem_WebAccess.Name = "ToolStripMenuItem_WebAccess"
        Me.ToolStripMenuItem_WebAccess.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WebAccess.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_WebAccess.Text = "説明"
        Me.ToolStripMenuItem_WebAccess.ToolTipText = "ご利用のWEBブラウザを用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ作成者のサイト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[https://author.example] 内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの 詳細ページ を開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        '
        'ToolStripMenuItem_EXIT
        '
        Me.ToolStripMenuItem_EXIT.Name = "ToolStripMenuItem_EXIT"
        Me.ToolStripMenuItem_EXIT.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem_EXIT.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_EXIT.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_EXIT.Text = "終了"
        Me.ToolStripMenuItem_EXIT.ToolTipText = "当アプリを終了します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[F9] キー または [end] キー でも可）"
        '
        'Label_ControlMaximize
        '
        Me.Label_ControlMaximize.AutoSize = True
        Me.Label_ControlMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlMaximize.Location = New System.Drawing.Point(1204, 0)
        Me.Label_ControlMaximize.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlMaximize.Name = "Label_ControlMaximize"
        Me.Label_ControlMaximize.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlMaximize.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlMaximize.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Label_ControlMaximize, "最大化")
        '
        'Label_ControlMinimize
        '
        Me.Label_ControlMinimize.AutoSize = True
        Me.Label_ControlMinimize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlMinimize.Location = New System.Drawing.Point(1181, 0)
        Me.Label_ControlMinimize.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlMinimize.Name = "Label_ControlMinimize"
        Me.Label_ControlMinimize.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlMinimize.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlMinimize.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Label_ControlMinimize, "最小化")
        '
        'Label_ControlClose
        '
        Me.Label_ControlClose.AutoSize = True
        Me.Label_ControlClose.BackColor = System.Drawing.Color.Red
        Me.Label_ControlClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlClose.Location = New System.Drawing.Point(1227, 0)
        Me.Label_ControlClose.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlClose.Name = "Label_ControlClose"
        Me.Label_ControlClose.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlClose.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlClose.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Label_ControlClose, "閉じる")
        '
        'Panel_TitleBar
        '
        Me.Panel_TitleBar.Controls.Add(Me.Panel1)
        Me.Panel_TitleBar.Controls.Add(Me.Panel_TR)
        Me.Panel_TitleBar.Controls.Add(Me.Panel_TL)
        Me.Panel_TitleBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_TitleBar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TitleBar.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_TitleBar.Name = "Panel_TitleBar"
        Me.Panel_TitleBar.Size = New System.Drawing.Size(1264, 21)
        Me.Panel_TitleBar.TabIndex = 17
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel_Control)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(7, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1250, 21)
        Me.Panel1.TabIndex = 22
        '
        'TableLayoutPanel_Control
        '
        Me.TableLayoutPanel_Control.ColumnCount = 6
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_ControlTitlebar, 1, 0)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_ControlIcon, 0, 0)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_ControlMaximize, 3, 0)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_ControlMinimize, 2, 0)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_ControlClose, 4, 0)
        Me.TableLayoutPanel_Control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Control.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Control.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Control.Name = "TableLayoutPanel_Control"
        Me.TableLayoutPanel_Control.RowCount = 1
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Control.Size = New System.Drawing.Size(1250, 21)
        Me.TableLayoutPanel_Control.TabIndex = 19
        '
        'Label_ControlTitlebar
        '
        Me.Label_ControlTitlebar.AutoSize = True
        Me.Label_ControlTitlebar.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label_ControlTitlebar.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Label_ControlTitlebar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlTitlebar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlTitlebar.Location = New System.Drawing.Point(20, 0)
        Me.Label_ControlTitlebar.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Label_ControlTitlebar.Name = "Label_ControlTitlebar"
        Me.Label_ControlTitlebar.Size = New System.Drawing.Size(1161, 20)
        Me.Label_ControlTitlebar.TabIndex = 6
        Me.Label_ControlTitlebar.Text = "CallaLin"
        '
        'Label_ControlIcon
        '
        Me.Label_ControlIcon.AutoSize = True
        Me.Label_ControlIcon.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label_ControlIcon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlIcon.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ControlIcon.Image = My.Resources.Resources.CallaLin16
        Me.Label_ControlIcon.Location = New System.Drawing.Point(0, 0)
        Me.Label_ControlIcon.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Label_ControlIcon.Name = "Label_ControlIcon"
        Me.Label_ControlIcon.Padding = New System.Windows.Forms.Padding(2, 0, 0, 2)
        Me.Label_ControlIcon.Size = New System.Drawing.Size(20, 19)
        Me.Label_ControlIcon.TabIndex = 5
        '
        'Panel_TR
        '
        Me.Panel_TR.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_TR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_TR.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_TR.Location = New System.Drawing.Point(1257, 0)
        Me.Panel_TR.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_TR.Name = "Panel_TR"
        Me.Panel_TR.Size = New System.Drawing.Size(7, 21)
        Me.Panel_TR.TabIndex = 21
        '
        'Panel_TL
        '
        Me.Panel_TL.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_TL.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_TL.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_TL.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TL.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_TL.Name = "Panel_TL"
        Me.Panel_TL.Size = New System.Drawing.Size(7, 21)
        Me.Panel_TL.TabIndex = 20
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "CallaLin（クラークさん）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここをクリックすると当アプリがアクティブになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　右クリックでメニューを表示"
        Me.NotifyIcon1.Visible = True
        '
        'Panel_B
        '
        Me.Panel_B.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_B.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_B.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_B.Location = New System.Drawing.Point(0, 777)
        Me.Panel_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(1264, 7)
        Me.Panel_B.TabIndex = 18
        '
        'Panel_L
        '
        Me.Panel_L.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_L.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_L.Location = New System.Drawing.Point(0, 21)
        Me.Panel_L.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_L.Name = "Panel_L"
        Me.Panel_L.Size = New System.Drawing.Size(7, 756)
        Me.Panel_L.TabIndex = 15
        '
        'Panel_R
        '
        Me.Panel_R.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_R.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_R.Location = New System.Drawing.Point(1257, 21)
        Me.Panel_R.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_R.Name = "Panel_R"
        Me.Panel_R.Size = New System.Drawing.Size(7, 756)
        Me.Panel_R.TabIndex = 16
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 784)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_R)
        Me.Controls.Add(Me.Panel_L)
        Me.Controls.Add(Me.Panel_B)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel_TitleBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.65R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "610, 715"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel_TitleBar.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel_Control.ResumeLayout(False)
        Me.TableLayoutPanel_Control.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
