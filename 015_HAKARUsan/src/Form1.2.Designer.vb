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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.定規ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_OuterFrame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Setting2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Scale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Location = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_TSKB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Maximize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Minimize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Normalize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_TaisyouSentaku = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.位置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCU = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LCR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LSC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LWC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LET = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LEB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LEL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LER = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_LE1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_LE2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.大きさToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MEV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MEH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_MRV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_MRH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_MZS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_SizeInit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_SizeVGA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_SizeXGA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_SizeWXGA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Setting1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.換算表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_EXIT = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_Option = New System.Windows.Forms.CheckBox()
        Me.RadioButton_inch4 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButton_inch3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_snWH = New System.Windows.Forms.RadioButton()
        Me.RadioButton_snCN = New System.Windows.Forms.RadioButton()
        Me.RadioButton_angle = New System.Windows.Forms.RadioButton()
        Me.RadioButton_snJP = New System.Windows.Forms.RadioButton()
        Me.RadioButton_inch5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_centi = New System.Windows.Forms.RadioButton()
        Me.RadioButton_pixel = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_dummyB = New System.Windows.Forms.Label()
        Me.Label_dummyT = New System.Windows.Forms.Label()
        Me.Label_dummyC = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_BL = New System.Windows.Forms.RadioButton()
        Me.Label_dummyL = New System.Windows.Forms.Label()
        Me.RadioButton_TL = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton_BR = New System.Windows.Forms.RadioButton()
        Me.RadioButton_TR = New System.Windows.Forms.RadioButton()
        Me.Label_dummyR = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_Option = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_Extra = New System.Windows.Forms.CheckBox()
        Me.Label_XGA = New System.Windows.Forms.Label()
        Me.Label_WXGA = New System.Windows.Forms.Label()
        Me.Label_Change = New System.Windows.Forms.Label()
        Me.CheckBox_Center = New System.Windows.Forms.CheckBox()
        Me.Label_Minus1 = New System.Windows.Forms.Label()
        Me.Label_Plus1 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label_Minus1000 = New System.Windows.Forms.Label()
        Me.Label_Plus1000 = New System.Windows.Forms.Label()
        Me.Label_Minus10 = New System.Windows.Forms.Label()
        Me.Label_Plus10 = New System.Windows.Forms.Label()
        Me.Label_Minus100 = New System.Windows.Forms.Label()
        Me.Label_Plus100 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label_Reset2 = New System.Windows.Forms.Label()
        Me.Label_Reset1 = New System.Windows.Forms.Label()
        Me.Label_AS43 = New System.Windows.Forms.Label()
        Me.Label_VGA = New System.Windows.Forms.Label()
        Me.CheckBox_pixelX = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Scale = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel_Control = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Center = New System.Windows.Forms.Label()
        Me.Label_mvBR = New System.Windows.Forms.Label()
        Me.Label_mvB = New System.Windows.Forms.Label()
        Me.Label_mvBL = New System.Windows.Forms.Label()
        Me.Label_mvR = New System.Windows.Forms.Label()
        Me.Label_mvL = New System.Windows.Forms.Label()
        Me.Label_mvTR = New System.Windows.Forms.Label()
        Me.Label_mvT = New System.Windows.Forms.Label()
        Me.Label_mvTL = New System.Windows.Forms.Label()
        Me.Label_dnB = New System.Windows.Forms.Label()
        Me.Label_dnR = New System.Windows.Forms.Label()
        Me.Label_dnT = New System.Windows.Forms.Label()
        Me.Label_dnL = New System.Windows.Forms.Label()
        Me.Label_upR = New System.Windows.Forms.Label()
        Me.Label_upL = New System.Windows.Forms.Label()
        Me.Label_upB = New System.Windows.Forms.Label()
        Me.Label_upT = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_Formats = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_Location = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel_Settings = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel_Base = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_L = New System.Windows.Forms.Panel()
        Me.Panel_R = New System.Windows.Forms.Panel()
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel_Option.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_Control.SuspendLayout()
        Me.TableLayoutPanel_Formats.SuspendLayout()
        Me.TableLayoutPanel_Settings.SuspendLayout()
        Me.TableLayoutPanel_Base.SuspendLayout()
        Me.SuspendLayout()
        'Label1
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 95)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.定規ToolStripMenuItem, Me.ToolStripMenuItem_Maximize, Me.ToolStripMenuItem_Minimize, Me.ToolStripMenuItem_Normalize, Me.ToolStripSeparator2, Me.ToolStripMenuItem_TaisyouSentaku, Me.ToolStripSeparator11, Me.位置ToolStripMenuItem, Me.大きさToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolStripMenuItem_Copy, Me.ToolStripSeparator1, Me.ToolStripMenuItem_Setting1, Me.換算表ToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripMenuItem_EXIT})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(197, 298)
        '定規ToolStripMenuItem
        Me.定規ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_OuterFrame, Me.ToolStripMenuItem_Setting2, Me.ToolStripSeparator12, Me.ToolStripMenuItem_Scale, Me.ToolStripMenuItem_Location, Me.ToolStripSeparator13, Me.ToolStripMenuItem_TSKB})
        Me.定規ToolStripMenuItem.Name = "定規ToolStripMenuItem"
        Me.定規ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.定規ToolStripMenuItem.Text = "定規 (外観)"
        'ToolStripMenuItem_OuterFrame
        Me.ToolStripMenuItem_OuterFrame.Name = "ToolStripMenuItem_OuterFrame"
        Me.ToolStripMenuItem_OuterFrame.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_OuterFrame.Text = "外枠"
        Me.ToolStripMenuItem_OuterFrame.ToolTipText = "定規画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるように" & _
    "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画面が通常の大きさのときのみ有効）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アイコン外周部クリックでも切替可" & _
    "）"
        'ToolStripMenuItem_Setting2
        Me.ToolStripMenuItem_Setting2.Name = "ToolStripMenuItem_Setting2"
        Me.ToolStripMenuItem_Setting2.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Setting2.Text = "設定"
        Me.ToolStripMenuItem_Setting2.ToolTipText = "定規の目盛り間隔の微調整をおこなう「倍率」など" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "簡易的な調整項目を追加表示します。"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        'ToolStripMenuItem_Scale
        Me.ToolStripMenuItem_Scale.Name = "ToolStripMenuItem_Scale"
        Me.ToolStripMenuItem_Scale.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Scale.Text = "目盛り"
        Me.ToolStripMenuItem_Scale.ToolTipText = "目盛り : 目盛りの有無を切り替えます。（四辺の長さおよび分度器）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　サイズを変更するなどの場" & _
    "合、目盛りが無いほうが素早く処理できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　長さの目盛りは、むやみに細かく" & _
    "すると処理上の負荷が高くなり" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パソコンの性能によっては動作に支障をきたすことがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　倍率を小さ" & _
    "く設定する場合には、目盛りを描画しないようお勧めします。"
        'ToolStripMenuItem_Location
        Me.ToolStripMenuItem_Location.Name = "ToolStripMenuItem_Location"
        Me.ToolStripMenuItem_Location.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_Location.Text = "座標"
        Me.ToolStripMenuItem_Location.ToolTipText = "座標：当アプリ定規画面の四隅の点の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　お使いのモニタ画面の左上隅の点を基準と" & _
    "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　座標で表示します。（Ｘ：横軸、Ｙ：縦軸、単位：ピクセル）"
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(181, 6)
        'ToolStripMenuItem_TSKB
        Me.ToolStripMenuItem_TSKB.Name = "ToolStripMenuItem_TSKB"
        Me.ToolStripMenuItem_TSKB.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem_TSKB.Text = "タスクバーアイコン"
        Me.ToolStripMenuItem_TSKB.ToolTipText = "スクリーン最下段のタスクバー領域に表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリのアイコン（文字列なし）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表" & _
    "示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（インジケータ領域のアイコンは常に表示）"
        'ToolStripMenuItem_Maximize
        Me.ToolStripMenuItem_Maximize.Name = "ToolStripMenuItem_Maximize"
        Me.ToolStripMenuItem_Maximize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Maximize.Text = "　最大化（外枠なし）"
        Me.ToolStripMenuItem_Maximize.ToolTipText = "定規画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの大きさに合わせます。"
        'ToolStripMenuItem_Minimize
        Me.ToolStripMenuItem_Minimize.Name = "ToolStripMenuItem_Minimize"
        Me.ToolStripMenuItem_Minimize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Minimize.Text = "　最小化（非表示）"
        Me.ToolStripMenuItem_Minimize.ToolTipText = "定規画面を最小化して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見えないようにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（再表示するには、スクリーン右下の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　インジケータ領域にある" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリのアイコンをクリックします）"
        'ToolStripMenuItem_Normalize
        Me.ToolStripMenuItem_Normalize.Name = "ToolStripMenuItem_Normalize"
        Me.ToolStripMenuItem_Normalize.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Normalize.Text = "　通常の大きさ"
        Me.ToolStripMenuItem_Normalize.ToolTipText = "定規画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大化でも最小化でもない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常の大きさに戻します。"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(193, 6)
        'ToolStripMenuItem_TaisyouSentaku
        Me.ToolStripMenuItem_TaisyouSentaku.Name = "ToolStripMenuItem_TaisyouSentaku"
        Me.ToolStripMenuItem_TaisyouSentaku.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_TaisyouSentaku.Text = "対象選択"
        Me.ToolStripMenuItem_TaisyouSentaku.ToolTipText = "対象として選択する、別アプリ等の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ウインドウの大きさに合わせます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画" & _
    "面が通常の大きさのときのみ有効）"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(193, 6)
        '位置ToolStripMenuItem
        Me.位置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_LCU, Me.ToolStripMenuItem_LCD, Me.ToolStripMenuItem_LCL, Me.ToolStripMenuItem_LCR, Me.ToolStripSeparator10, Me.ToolStripMenuItem_LSC, Me.ToolStripMenuItem_LWC, Me.ToolStripSeparator5, Me.ToolStripMenuItem_LET, Me.ToolStripMenuItem_LEB, Me.ToolStripMenuItem_LEL, Me.ToolStripMenuItem_LER, Me.ToolStripSeparator6, Me.ToolStripMenuItem_LE1, Me.ToolStripMenuItem_LE4, Me.ToolStripMenuItem_LE3, Me.ToolStripMenuItem_LE2})
        Me.位置ToolStripMenuItem.Name = "位置ToolStripMenuItem"
        Me.位置ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.位置ToolStripMenuItem.Text = "位置"
        'ToolStripMenuItem_LCU
        Me.ToolStripMenuItem_LCU.Name = "ToolStripMenuItem_LCU"
        Me.ToolStripMenuItem_LCU.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCU.Text = "↑ 上へ (10px)"
        Me.ToolStripMenuItem_LCU.ToolTipText = "定規画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LCD
        Me.ToolStripMenuItem_LCD.Name = "ToolStripMenuItem_LCD"
        Me.ToolStripMenuItem_LCD.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCD.Text = "↓ 下へ (10px)"
        Me.ToolStripMenuItem_LCD.ToolTipText = "定規画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LCL
        Me.ToolStripMenuItem_LCL.Name = "ToolStripMenuItem_LCL"
        Me.ToolStripMenuItem_LCL.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCL.Text = "← 左へ (10px)"
        Me.ToolStripMenuItem_LCL.ToolTipText = "定規画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LCR
        Me.ToolStripMenuItem_LCR.Name = "ToolStripMenuItem_LCR"
        Me.ToolStripMenuItem_LCR.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LCR.Text = "→ 右へ (10px)"
        Me.ToolStripMenuItem_LCR.ToolTipText = "定規画面の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右へ 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(157, 6)
        'ToolStripMenuItem_LSC
        Me.ToolStripMenuItem_LSC.Name = "ToolStripMenuItem_LSC"
        Me.ToolStripMenuItem_LSC.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LSC.Text = "スクリーン中央"
        Me.ToolStripMenuItem_LSC.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域も含んだ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LWC
        Me.ToolStripMenuItem_LWC.Name = "ToolStripMenuItem_LWC"
        Me.ToolStripMenuItem_LWC.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LWC.Text = "作業領域中央"
        Me.ToolStripMenuItem_LWC.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最下段のタスクバー領域を除いた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作業領域の中央へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(157, 6)
        'ToolStripMenuItem_LET
        Me.ToolStripMenuItem_LET.Name = "ToolStripMenuItem_LET"
        Me.ToolStripMenuItem_LET.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LET.Text = "⇧ 上端へ"
        Me.ToolStripMenuItem_LET.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの上端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LEB
        Me.ToolStripMenuItem_LEB.Name = "ToolStripMenuItem_LEB"
        Me.ToolStripMenuItem_LEB.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LEB.Text = "⇩ 下端へ"
        Me.ToolStripMenuItem_LEB.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの下端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LEL
        Me.ToolStripMenuItem_LEL.Name = "ToolStripMenuItem_LEL"
        Me.ToolStripMenuItem_LEL.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LEL.Text = "⇦ 左端へ"
        Me.ToolStripMenuItem_LEL.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LER
        Me.ToolStripMenuItem_LER.Name = "ToolStripMenuItem_LER"
        Me.ToolStripMenuItem_LER.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LER.Text = "　 右端へ ⇨"
        Me.ToolStripMenuItem_LER.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右端へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(157, 6)
        'ToolStripMenuItem_LE1
        Me.ToolStripMenuItem_LE1.Name = "ToolStripMenuItem_LE1"
        Me.ToolStripMenuItem_LE1.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE1.Text = "↖ 左上隅"
        Me.ToolStripMenuItem_LE1.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LE4
        Me.ToolStripMenuItem_LE4.Name = "ToolStripMenuItem_LE4"
        Me.ToolStripMenuItem_LE4.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE4.Text = "　 右上隅 ↗"
        Me.ToolStripMenuItem_LE4.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右上隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LE3
        Me.ToolStripMenuItem_LE3.Name = "ToolStripMenuItem_LE3"
        Me.ToolStripMenuItem_LE3.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE3.Text = "　 右下隅 ↘"
        Me.ToolStripMenuItem_LE3.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの右下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        'ToolStripMenuItem_LE2
        Me.ToolStripMenuItem_LE2.Name = "ToolStripMenuItem_LE2"
        Me.ToolStripMenuItem_LE2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem_LE2.Text = "↙ 左下隅"
        Me.ToolStripMenuItem_LE2.ToolTipText = "定規の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スクリーンの左下隅へ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動します。"
        '大きさToolStripMenuItem
        Me.大きさToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_MEV, Me.ToolStripMenuItem_MEH, Me.ToolStripSeparator7, Me.ToolStripMenuItem_MRV, Me.ToolStripMenuItem_MRH, Me.ToolStripSeparator8, Me.ToolStripMenuItem_MZS, Me.ToolStripSeparator9, Me.ToolStripMenuItem_SizeInit, Me.ToolStripMenuItem_SizeVGA, Me.ToolStripMenuItem_SizeXGA, Me.ToolStripMenuItem_SizeWXGA})
        Me.大きさToolStripMenuItem.Name = "大きさToolStripMenuItem"
        Me.大きさToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.大きさToolStripMenuItem.Text = "大きさ"
        'ToolStripMenuItem_MEV
        Me.ToolStripMenuItem_MEV.Name = "ToolStripMenuItem_MEV"
        Me.ToolStripMenuItem_MEV.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_MEV.Text = "上下拡張 (＋50px)"
        Me.ToolStripMenuItem_MEV.ToolTipText = "定規画面を 上下方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は左上隅を基準に下辺を下へ）拡げます。"
        'ToolStripMenuItem_MEH
        Me.ToolStripMenuItem_MEH.Name = "ToolStripMenuItem_MEH"
        Me.ToolStripMenuItem_MEH.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_MEH.Text = "左右拡張 (＋50px)"
        Me.ToolStripMenuItem_MEH.ToolTipText = "定規画面を 左右方向に 50ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は左上隅を基準に右辺を右へ）拡げます。"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(183, 6)
        'ToolStripMenuItem_MRV
        Me.ToolStripMenuItem_MRV.Name = "ToolStripMenuItem_MRV"
        Me.ToolStripMenuItem_MRV.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_MRV.Text = "上下縮小 (－10px)"
        Me.ToolStripMenuItem_MRV.ToolTipText = "定規画面を 上下方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は左上隅を基準に下辺を上へ）縮めます。"
        'ToolStripMenuItem_MRH
        Me.ToolStripMenuItem_MRH.Name = "ToolStripMenuItem_MRH"
        Me.ToolStripMenuItem_MRH.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_MRH.Text = "左右縮小 (－10px)"
        Me.ToolStripMenuItem_MRH.ToolTipText = "定規画面を 左右方向に 10ピクセル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（通常は左上隅を基準に右辺を左へ）縮めます。"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(183, 6)
        'ToolStripMenuItem_MZS
        Me.ToolStripMenuItem_MZS.Name = "ToolStripMenuItem_MZS"
        Me.ToolStripMenuItem_MZS.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_MZS.Text = "縦横を入れ替え"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(183, 6)
        'ToolStripMenuItem_SizeInit
        Me.ToolStripMenuItem_SizeInit.Name = "ToolStripMenuItem_SizeInit"
        Me.ToolStripMenuItem_SizeInit.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_SizeInit.Text = "初期 (500×300)"
        'ToolStripMenuItem_SizeVGA
        Me.ToolStripMenuItem_SizeVGA.Name = "ToolStripMenuItem_SizeVGA"
        Me.ToolStripMenuItem_SizeVGA.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_SizeVGA.Text = "VGA (640×480)"
        'ToolStripMenuItem_SizeXGA
        Me.ToolStripMenuItem_SizeXGA.Name = "ToolStripMenuItem_SizeXGA"
        Me.ToolStripMenuItem_SizeXGA.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_SizeXGA.Text = "XGA (1024×768)"
        'ToolStripMenuItem_SizeWXGA
        Me.ToolStripMenuItem_SizeWXGA.Name = "ToolStripMenuItem_SizeWXGA"
        Me.ToolStripMenuItem_SizeWXGA.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem_SizeWXGA.Text = "WXGA (1280×800)"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(193, 6)
        'ToolStripMenuItem_Copy
        Me.ToolStripMenuItem_Copy.Name = "ToolStripMenuItem_Copy"
        Me.ToolStripMenuItem_Copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_Copy.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Copy.Text = "コピー"
        Me.ToolStripMenuItem_Copy.ToolTipText = "計測結果として表示されている文字列をコピーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メモ帳などの別アプリに貼り付け" & _
    "て利用）"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        'ToolStripMenuItem_Setting1
        Me.ToolStripMenuItem_Setting1.Name = "ToolStripMenuItem_Setting1"
        Me.ToolStripMenuItem_Setting1.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_Setting1.Text = "設定"
        Me.ToolStripMenuItem_Setting1.ToolTipText = "定規の目盛り間隔の微調整をおこなう「倍率」など" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "簡易的な調整項目を追加表示します。"
        '換算表ToolStripMenuItem
        Me.換算表ToolStripMenuItem.Name = "換算表ToolStripMenuItem"
        Me.換算表ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.換算表ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.換算表ToolStripMenuItem.Text = "換算表"
        Me.換算表ToolStripMenuItem.ToolTipText = "国や地域・用途などで異なる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "長さの各種単位を換算できる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「換算表」を" & _
    "表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アイコン中央部クリック／[F1] キー でも表示）"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(193, 6)
        'ToolStripMenuItem_EXIT
        Me.ToolStripMenuItem_EXIT.Name = "ToolStripMenuItem_EXIT"
        Me.ToolStripMenuItem_EXIT.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_EXIT.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem_EXIT.Text = "終了"
        Me.ToolStripMenuItem_EXIT.ToolTipText = "当アプリを終了します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[F9] キー または [end] キー でも可）"
        'NotifyIcon1
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "HAKARUsan（ハカルさん）[圖]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最小化した場合はここをクリックすると再表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　右クリックでメニュー" & _
    "を表示"
        Me.NotifyIcon1.Visible = True
        'TableLayoutPanel1
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 126)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(214, 124)
        Me.TableLayoutPanel1.TabIndex = 1
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox_Option, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_inch4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_inch3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_snWH, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_snCN, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_angle, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_snJP, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_inch5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_centi, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButton_pixel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(96, 4)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel1.SetRowSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(116, 120)
        Me.TableLayoutPanel2.TabIndex = 2
        Me.TableLayoutPanel2.TabStop = True
        'CheckBox_Option
        Me.CheckBox_Option.AutoSize = True
        Me.CheckBox_Option.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_Option.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_Option.Location = New System.Drawing.Point(61, 0)
        Me.CheckBox_Option.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBox_Option.Name = "CheckBox_Option"
        Me.CheckBox_Option.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.CheckBox_Option.Size = New System.Drawing.Size(55, 18)
        Me.CheckBox_Option.TabIndex = 9
        Me.CheckBox_Option.Text = "設定"
        Me.ToolTip1.SetToolTip(Me.CheckBox_Option, "設定 : 設定用パネルの表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　目盛り調整用の倍率や、代表的な" & _
    "画面サイズへの変更を容易にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　また、縦と横との切替ボタンや、用紙などの定型サイズの選択肢、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　さらに画面の大きさや位置を１ピクセル単位で微調整" & _
    "できるボタンも表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　実寸との調整が済んでいれば、画面上に実寸大の定型サイズが表示できるので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　用途に応じた適切なサイズ選択が容易になります。")
        Me.CheckBox_Option.UseVisualStyleBackColor = True
        'RadioButton_inch4
        Me.RadioButton_inch4.AutoSize = True
        Me.RadioButton_inch4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_inch4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_inch4.Location = New System.Drawing.Point(3, 53)
        Me.RadioButton_inch4.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_inch4.Name = "RadioButton_inch4"
        Me.RadioButton_inch4.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_inch4.TabIndex = 3
        Me.RadioButton_inch4.Text = "inch4"
        Me.ToolTip1.SetToolTip(Me.RadioButton_inch4, resources.GetString("RadioButton_inch4.ToolTip"))
        Me.RadioButton_inch4.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label2, 2)
        Me.Label2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 26)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'RadioButton_inch3
        Me.RadioButton_inch3.AutoSize = True
        Me.RadioButton_inch3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_inch3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_inch3.Location = New System.Drawing.Point(3, 36)
        Me.RadioButton_inch3.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_inch3.Name = "RadioButton_inch3"
        Me.RadioButton_inch3.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_inch3.TabIndex = 2
        Me.RadioButton_inch3.Text = "inch3"
        Me.ToolTip1.SetToolTip(Me.RadioButton_inch3, resources.GetString("RadioButton_inch3.ToolTip"))
        Me.RadioButton_inch3.UseVisualStyleBackColor = True
        'RadioButton_snWH
        Me.RadioButton_snWH.AutoSize = True
        Me.RadioButton_snWH.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_snWH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_snWH.Location = New System.Drawing.Point(61, 53)
        Me.RadioButton_snWH.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_snWH.Name = "RadioButton_snWH"
        Me.RadioButton_snWH.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_snWH.TabIndex = 7
        Me.RadioButton_snWH.Text = "鯨寸"
        Me.ToolTip1.SetToolTip(Me.RadioButton_snWH, resources.GetString("RadioButton_snWH.ToolTip"))
        Me.RadioButton_snWH.UseVisualStyleBackColor = True
        'RadioButton_snCN
        Me.RadioButton_snCN.AutoSize = True
        Me.RadioButton_snCN.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_snCN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_snCN.Location = New System.Drawing.Point(61, 36)
        Me.RadioButton_snCN.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_snCN.Name = "RadioButton_snCN"
        Me.RadioButton_snCN.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_snCN.TabIndex = 6
        Me.RadioButton_snCN.Text = "寸.cn"
        Me.ToolTip1.SetToolTip(Me.RadioButton_snCN, resources.GetString("RadioButton_snCN.ToolTip"))
        Me.RadioButton_snCN.UseVisualStyleBackColor = True
        'RadioButton_angle
        Me.RadioButton_angle.AutoSize = True
        Me.RadioButton_angle.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_angle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_angle.Location = New System.Drawing.Point(61, 70)
        Me.RadioButton_angle.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_angle.Name = "RadioButton_angle"
        Me.RadioButton_angle.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_angle.TabIndex = 8
        Me.RadioButton_angle.Text = "角度"
        Me.ToolTip1.SetToolTip(Me.RadioButton_angle, resources.GetString("RadioButton_angle.ToolTip"))
        Me.RadioButton_angle.UseVisualStyleBackColor = True
        'RadioButton_snJP
        Me.RadioButton_snJP.AutoSize = True
        Me.RadioButton_snJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_snJP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_snJP.Location = New System.Drawing.Point(61, 19)
        Me.RadioButton_snJP.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_snJP.Name = "RadioButton_snJP"
        Me.RadioButton_snJP.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_snJP.TabIndex = 5
        Me.RadioButton_snJP.Text = "寸.jp"
        Me.ToolTip1.SetToolTip(Me.RadioButton_snJP, resources.GetString("RadioButton_snJP.ToolTip"))
        Me.RadioButton_snJP.UseVisualStyleBackColor = True
        'RadioButton_inch5
        Me.RadioButton_inch5.AutoSize = True
        Me.RadioButton_inch5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_inch5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_inch5.Location = New System.Drawing.Point(3, 70)
        Me.RadioButton_inch5.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_inch5.Name = "RadioButton_inch5"
        Me.RadioButton_inch5.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_inch5.TabIndex = 4
        Me.RadioButton_inch5.Text = "inch5"
        Me.ToolTip1.SetToolTip(Me.RadioButton_inch5, resources.GetString("RadioButton_inch5.ToolTip"))
        Me.RadioButton_inch5.UseVisualStyleBackColor = True
        'RadioButton_centi
        Me.RadioButton_centi.AutoSize = True
        Me.RadioButton_centi.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_centi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_centi.Location = New System.Drawing.Point(3, 19)
        Me.RadioButton_centi.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_centi.Name = "RadioButton_centi"
        Me.RadioButton_centi.Size = New System.Drawing.Size(55, 16)
        Me.RadioButton_centi.TabIndex = 1
        Me.RadioButton_centi.Text = "cm"
        Me.ToolTip1.SetToolTip(Me.RadioButton_centi, resources.GetString("RadioButton_centi.ToolTip"))
        Me.RadioButton_centi.UseVisualStyleBackColor = True
        'RadioButton_pixel
        Me.RadioButton_pixel.AutoSize = True
        Me.RadioButton_pixel.Checked = True
        Me.RadioButton_pixel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton_pixel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_pixel.Location = New System.Drawing.Point(3, 1)
        Me.RadioButton_pixel.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.RadioButton_pixel.Name = "RadioButton_pixel"
        Me.RadioButton_pixel.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton_pixel.TabIndex = 0
        Me.RadioButton_pixel.TabStop = True
        Me.RadioButton_pixel.Text = "pixel"
        Me.ToolTip1.SetToolTip(Me.RadioButton_pixel, "pixel : ピクセル単位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※モニタ（ディスプレイ）のハードウェアによって表示し" & _
    "ている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　物理的なピクセル（画素）の個数です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パソコン等のデジタル機器に" & _
    "おける、表示系の基本単位です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※１ピクセルごとに目盛りを描くと判別できなくなるため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最小目盛りは 10 ピクセル" & _
    " ごとにしています。（目盛りは 5, 10 区切り）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　赤い正方形は 100 ピクセルです。")
        Me.RadioButton_pixel.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(7, 2, 7, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(82, 82)
        Me.Panel1.TabIndex = 3
        'TableLayoutPanel3
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.BackgroundImage = My.Resources.Resources.HAKARUsan_70
        Me.TableLayoutPanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TableLayoutPanel3.Controls.Add(Me.Label_dummyB, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_dummyT, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_dummyC, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 2, 0)
        Me.TableLayoutPanel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(82, 82)
        Me.TableLayoutPanel3.TabIndex = 4
        'Label_dummyB
        Me.Label_dummyB.AutoSize = True
        Me.Label_dummyB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dummyB.Location = New System.Drawing.Point(20, 54)
        Me.Label_dummyB.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dummyB.Name = "Label_dummyB"
        Me.Label_dummyB.Size = New System.Drawing.Size(41, 28)
        Me.Label_dummyB.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Label_dummyB, "定規画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるように" & _
        "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画面が通常の大きさのときのみ有効）")
        'Label_dummyT
        Me.Label_dummyT.AutoSize = True
        Me.Label_dummyT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dummyT.Location = New System.Drawing.Point(20, 0)
        Me.Label_dummyT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dummyT.Name = "Label_dummyT"
        Me.Label_dummyT.Size = New System.Drawing.Size(41, 27)
        Me.Label_dummyT.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Label_dummyT, "定規画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるように" & _
        "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画面が通常の大きさのときのみ有効）")
        'Label_dummyC
        Me.Label_dummyC.AutoSize = True
        Me.Label_dummyC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_dummyC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dummyC.Location = New System.Drawing.Point(20, 27)
        Me.Label_dummyC.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dummyC.Name = "Label_dummyC"
        Me.Label_dummyC.Size = New System.Drawing.Size(41, 27)
        Me.Label_dummyC.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Label_dummyC, "国や地域・用途などで異なる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "長さの各種単位を換算できる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「換算表」を" & _
        "表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[F1] キー でも表示）")
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton_BL, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label_dummyL, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton_TL, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel4, 3)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(20, 82)
        Me.TableLayoutPanel4.TabIndex = 10
        'RadioButton_BL
        Me.RadioButton_BL.AutoSize = True
        Me.RadioButton_BL.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.RadioButton_BL.Checked = True
        Me.RadioButton_BL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_BL.Location = New System.Drawing.Point(0, 61)
        Me.RadioButton_BL.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_BL.Name = "RadioButton_BL"
        Me.RadioButton_BL.Padding = New System.Windows.Forms.Padding(5, 0, 0, 4)
        Me.RadioButton_BL.Size = New System.Drawing.Size(20, 21)
        Me.RadioButton_BL.TabIndex = 3
        Me.RadioButton_BL.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton_BL, "対角線の始点と終点を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左下隅から右上隅までに定めます。")
        Me.RadioButton_BL.UseVisualStyleBackColor = True
        'Label_dummyL
        Me.Label_dummyL.AutoSize = True
        Me.Label_dummyL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dummyL.Location = New System.Drawing.Point(0, 20)
        Me.Label_dummyL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dummyL.Name = "Label_dummyL"
        Me.Label_dummyL.Size = New System.Drawing.Size(20, 41)
        Me.Label_dummyL.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Label_dummyL, "定規画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるように" & _
        "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画面が通常の大きさのときのみ有効）")
        'RadioButton_TL
        Me.RadioButton_TL.AutoSize = True
        Me.RadioButton_TL.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton_TL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_TL.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_TL.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_TL.Name = "RadioButton_TL"
        Me.RadioButton_TL.Padding = New System.Windows.Forms.Padding(5, 2, 0, 0)
        Me.RadioButton_TL.Size = New System.Drawing.Size(20, 20)
        Me.RadioButton_TL.TabIndex = 1
        Me.RadioButton_TL.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton_TL, "目盛りの始点を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左上隅と右下隅からに定めます。")
        Me.RadioButton_TL.UseVisualStyleBackColor = True
        'TableLayoutPanel5
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton_BR, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton_TR, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label_dummyR, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(61, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel5, 3)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(21, 82)
        Me.TableLayoutPanel5.TabIndex = 11
        'RadioButton_BR
        Me.RadioButton_BR.AutoSize = True
        Me.RadioButton_BR.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RadioButton_BR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_BR.Location = New System.Drawing.Point(0, 61)
        Me.RadioButton_BR.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_BR.Name = "RadioButton_BR"
        Me.RadioButton_BR.Padding = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.RadioButton_BR.Size = New System.Drawing.Size(21, 21)
        Me.RadioButton_BR.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.RadioButton_BR, "目盛りの始点を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右下隅と左上隅からに定めます。")
        Me.RadioButton_BR.UseVisualStyleBackColor = True
        'RadioButton_TR
        Me.RadioButton_TR.AutoSize = True
        Me.RadioButton_TR.CheckAlign = System.Drawing.ContentAlignment.TopRight
        Me.RadioButton_TR.Checked = True
        Me.RadioButton_TR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_TR.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_TR.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_TR.Name = "RadioButton_TR"
        Me.RadioButton_TR.Padding = New System.Windows.Forms.Padding(0, 2, 4, 0)
        Me.RadioButton_TR.Size = New System.Drawing.Size(21, 20)
        Me.RadioButton_TR.TabIndex = 4
        Me.RadioButton_TR.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton_TR, "目盛りの始点を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右上隅と左下隅からに定めます。")
        Me.RadioButton_TR.UseVisualStyleBackColor = True
        'Label_dummyR
        Me.Label_dummyR.AutoSize = True
        Me.Label_dummyR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dummyR.Location = New System.Drawing.Point(0, 20)
        Me.Label_dummyR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dummyR.Name = "Label_dummyR"
        Me.Label_dummyR.Size = New System.Drawing.Size(21, 41)
        Me.Label_dummyR.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Label_dummyR, "定規画面の周囲で マウスのドラッグ操作により" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の大きさを自由に変更できるように" & _
        "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠の表示/非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（定規画面が通常の大きさのときのみ有効）")
        'TableLayoutPanel_Option
        Me.TableLayoutPanel_Option.ColumnCount = 4
        Me.TableLayoutPanel_Option.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.06897!))
        Me.TableLayoutPanel_Option.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.34217!))
        Me.TableLayoutPanel_Option.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.5252!))
        Me.TableLayoutPanel_Option.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.06366!))
        Me.TableLayoutPanel_Option.Controls.Add(Me.CheckBox_Extra, 0, 5)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_XGA, 3, 3)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_WXGA, 3, 4)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Change, 3, 5)
        Me.TableLayoutPanel_Option.Controls.Add(Me.CheckBox_Center, 2, 5)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Minus1, 3, 2)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Plus1, 2, 2)
        Me.TableLayoutPanel_Option.Controls.Add(Me.NumericUpDown2, 2, 0)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Minus1000, 1, 2)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Plus1000, 0, 2)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Minus10, 1, 4)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Plus10, 0, 4)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Minus100, 1, 3)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Plus100, 0, 3)
        Me.TableLayoutPanel_Option.Controls.Add(Me.NumericUpDown1, 0, 0)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Reset2, 2, 1)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_Reset1, 0, 1)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_AS43, 2, 3)
        Me.TableLayoutPanel_Option.Controls.Add(Me.Label_VGA, 2, 4)
        Me.TableLayoutPanel_Option.Controls.Add(Me.CheckBox_pixelX, 0, 6)
        Me.TableLayoutPanel_Option.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel_Option.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Option.Location = New System.Drawing.Point(123, 0)
        Me.TableLayoutPanel_Option.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Option.Name = "TableLayoutPanel_Option"
        Me.TableLayoutPanel_Option.RowCount = 7
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_Option.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_Option.Size = New System.Drawing.Size(187, 126)
        Me.TableLayoutPanel_Option.TabIndex = 11
        'CheckBox_Extra
        Me.CheckBox_Extra.AutoSize = True
        Me.CheckBox_Extra.Checked = True
        Me.CheckBox_Extra.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.CheckBox_Extra, 2)
        Me.CheckBox_Extra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_Extra.Location = New System.Drawing.Point(0, 84)
        Me.CheckBox_Extra.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_Extra.Name = "CheckBox_Extra"
        Me.CheckBox_Extra.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CheckBox_Extra.Size = New System.Drawing.Size(91, 21)
        Me.CheckBox_Extra.TabIndex = 12
        Me.CheckBox_Extra.Text = "倍率を適用"
        Me.CheckBox_Extra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_Extra, "倍率を適用 : 倍率の数値をリセットしなくても" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　倍率を適用するかしないかを切り替え" & _
        "できます。")
        Me.CheckBox_Extra.UseVisualStyleBackColor = True
        'Label_XGA
        Me.Label_XGA.AutoSize = True
        Me.Label_XGA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_XGA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_XGA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_XGA.Location = New System.Drawing.Point(140, 54)
        Me.Label_XGA.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_XGA.Name = "Label_XGA"
        Me.Label_XGA.Size = New System.Drawing.Size(47, 15)
        Me.Label_XGA.TabIndex = 23
        Me.Label_XGA.Text = "XGA"
        Me.Label_XGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_XGA, "XGA : eXtended Graphics Array" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリの画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1024×7" & _
        "68 ピクセルの XGAサイズ にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アスペクト比 4:3 ）")
        'Label_WXGA
        Me.Label_WXGA.AutoSize = True
        Me.Label_WXGA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_WXGA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_WXGA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_WXGA.Location = New System.Drawing.Point(140, 69)
        Me.Label_WXGA.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_WXGA.Name = "Label_WXGA"
        Me.Label_WXGA.Size = New System.Drawing.Size(47, 15)
        Me.Label_WXGA.TabIndex = 22
        Me.Label_WXGA.Text = "WXGA"
        Me.Label_WXGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_WXGA, "WXGA : Wide eXtended Graphics Array (8:5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリの画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "　1280×800 ピクセルの WXGAサイズ にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アスペクト比 8:5 (16:10) ）")
        'Label_Change
        Me.Label_Change.AutoSize = True
        Me.Label_Change.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Change.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Change.Location = New System.Drawing.Point(140, 84)
        Me.Label_Change.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Change.Name = "Label_Change"
        Me.TableLayoutPanel_Option.SetRowSpan(Me.Label_Change, 2)
        Me.Label_Change.Size = New System.Drawing.Size(47, 42)
        Me.Label_Change.TabIndex = 24
        Me.Label_Change.Text = "縦横" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "切替"
        Me.Label_Change.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Change, "縦と横の長さをを切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（画面左上の点が基準になります。）")
        'CheckBox_Center
        Me.CheckBox_Center.AutoSize = True
        Me.CheckBox_Center.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_Center.Location = New System.Drawing.Point(91, 84)
        Me.CheckBox_Center.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_Center.Name = "CheckBox_Center"
        Me.CheckBox_Center.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.TableLayoutPanel_Option.SetRowSpan(Me.CheckBox_Center, 2)
        Me.CheckBox_Center.Size = New System.Drawing.Size(49, 42)
        Me.CheckBox_Center.TabIndex = 14
        Me.CheckBox_Center.Text = "常に中央"
        Me.CheckBox_Center.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_Center, "常に中央：お使いのモニタ画面の中央に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリの画面が常に配置されるよう" & _
        "にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（移動系の機能は当機能により制限されます。）")
        Me.CheckBox_Center.UseVisualStyleBackColor = True
        'Label_Minus1
        Me.Label_Minus1.AutoSize = True
        Me.Label_Minus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Minus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Minus1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Minus1.Location = New System.Drawing.Point(140, 39)
        Me.Label_Minus1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Minus1.Name = "Label_Minus1"
        Me.Label_Minus1.Size = New System.Drawing.Size(47, 15)
        Me.Label_Minus1.TabIndex = 20
        Me.Label_Minus1.Text = "- 1.0"
        Me.Label_Minus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Minus1, "－1.0 : 縮尺倍率を減らします。")
        'Label_Plus1
        Me.Label_Plus1.AutoSize = True
        Me.Label_Plus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Plus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Plus1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Plus1.Location = New System.Drawing.Point(91, 39)
        Me.Label_Plus1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Plus1.Name = "Label_Plus1"
        Me.Label_Plus1.Size = New System.Drawing.Size(49, 15)
        Me.Label_Plus1.TabIndex = 19
        Me.Label_Plus1.Text = "+ 1.0"
        Me.Label_Plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Plus1, "+1.0 : 縮尺倍率を増やします。")
        'NumericUpDown2
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.NumericUpDown2, 2)
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(91, 0)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(96, 23)
        Me.NumericUpDown2.TabIndex = 11
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "縮尺倍率：調整を含んだ上で、単純に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　拡大 または 縮小 するための倍率を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0.1 ～ 1.0 " & _
        "～ 10.0 の範囲の 0.1 単位で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　指定できます。（数字は直接入力もできます。）")
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label_Minus1000
        Me.Label_Minus1000.AutoSize = True
        Me.Label_Minus1000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Minus1000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Minus1000.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Minus1000.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Minus1000.Location = New System.Drawing.Point(48, 39)
        Me.Label_Minus1000.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Minus1000.Name = "Label_Minus1000"
        Me.Label_Minus1000.Size = New System.Drawing.Size(43, 15)
        Me.Label_Minus1000.TabIndex = 13
        Me.Label_Minus1000.Text = " - 1.0 "
        Me.Label_Minus1000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Minus1000, "－1.0 : 調整倍率を減らします。")
        'Label_Plus1000
        Me.Label_Plus1000.AutoSize = True
        Me.Label_Plus1000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Plus1000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Plus1000.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Plus1000.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Plus1000.Location = New System.Drawing.Point(0, 39)
        Me.Label_Plus1000.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Plus1000.Name = "Label_Plus1000"
        Me.Label_Plus1000.Size = New System.Drawing.Size(48, 15)
        Me.Label_Plus1000.TabIndex = 12
        Me.Label_Plus1000.Text = " + 1.0 "
        Me.Label_Plus1000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Plus1000, "+1.0 : 調整倍率を増やします。")
        'Label_Minus10
        Me.Label_Minus10.AutoSize = True
        Me.Label_Minus10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Minus10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Minus10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Minus10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Minus10.Location = New System.Drawing.Point(48, 69)
        Me.Label_Minus10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Minus10.Name = "Label_Minus10"
        Me.Label_Minus10.Size = New System.Drawing.Size(43, 15)
        Me.Label_Minus10.TabIndex = 11
        Me.Label_Minus10.Text = " - 0.01"
        Me.Label_Minus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Minus10, "－0.01 : 調整倍率を減らします。")
        'Label_Plus10
        Me.Label_Plus10.AutoSize = True
        Me.Label_Plus10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Plus10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Plus10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Plus10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Plus10.Location = New System.Drawing.Point(0, 69)
        Me.Label_Plus10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Plus10.Name = "Label_Plus10"
        Me.Label_Plus10.Size = New System.Drawing.Size(48, 15)
        Me.Label_Plus10.TabIndex = 10
        Me.Label_Plus10.Text = " + 0.01"
        Me.Label_Plus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Plus10, "+0.01 : 調整倍率を増やします。")
        'Label_Minus100
        Me.Label_Minus100.AutoSize = True
        Me.Label_Minus100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Minus100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Minus100.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Minus100.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Minus100.Location = New System.Drawing.Point(48, 54)
        Me.Label_Minus100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Minus100.Name = "Label_Minus100"
        Me.Label_Minus100.Size = New System.Drawing.Size(43, 15)
        Me.Label_Minus100.TabIndex = 9
        Me.Label_Minus100.Text = " - 0.1 "
        Me.Label_Minus100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Minus100, "－0.1 : 調整倍率を減らします。")
        'Label_Plus100
        Me.Label_Plus100.AutoSize = True
        Me.Label_Plus100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Plus100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Plus100.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Plus100.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Plus100.Location = New System.Drawing.Point(0, 54)
        Me.Label_Plus100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Plus100.Name = "Label_Plus100"
        Me.Label_Plus100.Size = New System.Drawing.Size(48, 15)
        Me.Label_Plus100.TabIndex = 8
        Me.Label_Plus100.Text = " + 0.1 "
        Me.Label_Plus100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Plus100, "+0.1 : 調整倍率を増やします。")
        'NumericUpDown1
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.NumericUpDown1, 2)
        Me.NumericUpDown1.DecimalPlaces = 3
        Me.NumericUpDown1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown1.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(91, 23)
        Me.NumericUpDown1.TabIndex = 10
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, resources.GetString("NumericUpDown1.ToolTip"))
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label_Reset2
        Me.Label_Reset2.AutoSize = True
        Me.Label_Reset2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.Label_Reset2, 2)
        Me.Label_Reset2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Reset2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Reset2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Reset2.Location = New System.Drawing.Point(91, 23)
        Me.Label_Reset2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Reset2.Name = "Label_Reset2"
        Me.Label_Reset2.Size = New System.Drawing.Size(96, 16)
        Me.Label_Reset2.TabIndex = 16
        Me.Label_Reset2.Text = "リセット"
        Me.Label_Reset2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Reset2, "リセット : 縮尺倍率を 標準値である" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１倍 (1.0倍) にリセットします。")
        'Label_Reset1
        Me.Label_Reset1.AutoSize = True
        Me.Label_Reset1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.Label_Reset1, 2)
        Me.Label_Reset1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Reset1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Reset1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Reset1.Location = New System.Drawing.Point(0, 23)
        Me.Label_Reset1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Reset1.Name = "Label_Reset1"
        Me.Label_Reset1.Size = New System.Drawing.Size(91, 16)
        Me.Label_Reset1.TabIndex = 6
        Me.Label_Reset1.Text = "リセット"
        Me.Label_Reset1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Reset1, "リセット : 調整倍率を 標準値である" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　１倍 (1.000倍) にリセットします。")
        'Label_AS43
        Me.Label_AS43.AutoSize = True
        Me.Label_AS43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AS43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_AS43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_AS43.Location = New System.Drawing.Point(91, 54)
        Me.Label_AS43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_AS43.Name = "Label_AS43"
        Me.Label_AS43.Size = New System.Drawing.Size(49, 15)
        Me.Label_AS43.TabIndex = 17
        Me.Label_AS43.Text = "初期"
        Me.Label_AS43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_AS43, "初期 : 当アプリの画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　インストール直後と同じ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　500×300 ピクセルの大きさにします。")
        'Label_VGA
        Me.Label_VGA.AutoSize = True
        Me.Label_VGA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_VGA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_VGA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_VGA.Location = New System.Drawing.Point(91, 69)
        Me.Label_VGA.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_VGA.Name = "Label_VGA"
        Me.Label_VGA.Size = New System.Drawing.Size(49, 15)
        Me.Label_VGA.TabIndex = 7
        Me.Label_VGA.Text = "VGA"
        Me.Label_VGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_VGA, "VGA : Video Graphics Array" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリの画面の大きさを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "　640×480 ピクセルの VGAサイズ にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（黎明期のパソコンで採用されていた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　アスペクト比 4:3 の標準" & _
        "的な画面サイズです）")
        'CheckBox_pixelX
        Me.CheckBox_pixelX.AutoSize = True
        Me.TableLayoutPanel_Option.SetColumnSpan(Me.CheckBox_pixelX, 2)
        Me.CheckBox_pixelX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_pixelX.Location = New System.Drawing.Point(0, 105)
        Me.CheckBox_pixelX.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_pixelX.Name = "CheckBox_pixelX"
        Me.CheckBox_pixelX.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.CheckBox_pixelX.Size = New System.Drawing.Size(91, 21)
        Me.CheckBox_pixelX.TabIndex = 13
        Me.CheckBox_pixelX.Text = "pixelも調整"
        Me.CheckBox_pixelX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_pixelX, "pixelも調整 : ピクセルの目盛りは通常は固定しておくべきですが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　用途によっては倍率で調整したい場合もあろ" & _
        "うかと思われます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　そのような場合にご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※物理的なピクセル" & _
        "を拡大・縮小するものではありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ピクセル数で割り切れない位置にくる目盛りは必ずズレます。")
        Me.CheckBox_pixelX.UseVisualStyleBackColor = True
        'CheckBox_Scale
        Me.CheckBox_Scale.AutoSize = True
        Me.CheckBox_Scale.Checked = True
        Me.CheckBox_Scale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.CheckBox_Scale, 2)
        Me.CheckBox_Scale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_Scale.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox_Scale.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_Scale.Name = "CheckBox_Scale"
        Me.CheckBox_Scale.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.CheckBox_Scale.Size = New System.Drawing.Size(96, 23)
        Me.CheckBox_Scale.TabIndex = 15
        Me.CheckBox_Scale.Text = "目盛りを描画"
        Me.CheckBox_Scale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_Scale, "目盛り : 目盛りの有無を切り替えます。（四辺の長さおよび分度器）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　サイズを変更するなどの場" & _
        "合、目盛りが無いほうが素早く処理できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　長さの目盛りは、むやみに細かく" & _
        "すると処理上の負荷が高くなり" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パソコンの性能によっては動作に支障をきたすことがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　倍率を小さ" & _
        "く設定する場合には、目盛りを描画しないようお勧めします。")
        Me.CheckBox_Scale.UseVisualStyleBackColor = True
        'ComboBox1
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.ComboBox1, 2)
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DropDownHeight = 300
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 500
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"画面サイズ　：　代表的なサイズは以下からも選択できます。", "----- [HD] High-definition", "【640×360】 nHD (one Nineth of full HD | FHD/9) [16:9]", "【960×540】 qHD (one Quarter of full HD | FHD/4) [16:9]", "【1280×720】 HD (High Definition)● [16:9]、720p、HD 720、Android等", "【1600×900】 HD+ (HD plus) [16:9]、900p", "【1920×1080】 FHD (Full HD)■ [16:9]、1080p、HD 1080、iMac 21.5インチ、Android等", "【2048×1080】 DCI 2K [256:135](≒17:9)、デジタルシネマ2K", "【2160×1080】 (smartphones) [2:1](18:9)", "【2340×1080】 FHD+ (Full HD plus) [13:6] (smartphones)", "【2560×1080】 UW-FHD (UltraWide Full HD) [64:27](≒7:3)", "【2560×1440】 QHD (Quad HD | HD*4) [16:9]、WQHD (Wide Quad HD)、1440p", "【2960×1440】 (smartphones) [37:18](18.5:9)", "【3200×1800】 QHD+ (Quad HD plus) [16:9]、WQHD+ (Wide Quad HD plus)", "【3440×1440】 UW-QHD (UltraWide Quad HD) [43:18](≒21:9)", "【3840×1600】 UW-QHD+ (UltraWide Quad HD plus) [12:5]、UW4K、WQHD+、QHD+", "【3840×2160】 4K UHD (4K Ultra HD) [16:9]、QFHD (Quad Full HD | FHD*4)", "【4096×2160】 DCI 4K [256:135](≒17:9)、デジタルシネマ4K", "【5120×2880】 5K [16:9]、iMac 27インチRetina5K、iMac Pro (Black)", "【7680×4320】 8K UHD (8K Ultra HD) [16:9]、FUHD (Full Ultra HD)", "【8192×4320】 DCI 8K [256:135](≒17:9)、デジタルシネマ8K", "【10240×4320】 10K [64:27](≒21:9)", "----- [VGA] Video Graphics Array", "【160×120】 QQVGA (Quarter Quarter VGA | VGA/16) [4:3]", "【240×160】 HQVGA (Half Quarter VGA) [3:2]", "【320×240】 QVGA (Quarter VGA | VGA/4) [4:3]、ワンセグ", "【360×240】 WQVGA (Wide Quarter VGA) [3:2]", "【384×240】 WQVGA (Wide Quarter VGA) [8:5](16:10)", "【400×240】 WQVGA (Wide Quarter VGA) [5:3]", "【428×240】 WQVGA (Wide Quarter VGA) [107:60](≒16:9)", "【432×240】 WQVGA (Wide Quarter VGA) [9:5]、iPod Nano 7G", "【480×270】 WQVGA (Wide Quarter VGA) [16:9]、HVGA", "【400×300】 QSVGA (Quarter Super VGA) [4:3]", "【480×320】 HVGA (Half-size VGA) [3:2]", "【480×360】 HVGA (Half-size VGA) [4:3]", "【640×240】 HVGA (Half-size VGA) [8:3]", "【640×480】 VGA (Video Graphics Array)● [4:3]、SD、Mac 13インチ、BlackBerry", "【640×360】 WVGA (Wide VGA) [16:9]", "【720×480】 WVGA (Wide VGA) [3:2]", "【768×480】 WVGA (Wide VGA) [8:5](16:10)", "【800×450】 WVGA (Wide VGA) [16:9]", "【800×480】 WVGA (Wide VGA) [5:3]", "【854×480】 FWVGA (Full Wide VGA) [427:240](≒16:9)", "【864×480】 FWVGA+ (Full Wide VGA plus) [9:5]", "【800×600】 SVGA (Super VGA)、UVGA (Ultra VGA) [4:3]", "【960×640】 DVGA (Double-size VGA) [3:2]", "【1024×480】 UWVGA (Ultra Wide VGA) [32:15](≒17:8)", "【1024×576】 WSVGA (Wide Super VGA) [16:9]", "【1024×600】 WSVGA (Wide Super VGA) [128:75](≒17:10)", "【1280×600】 UWSVGA (Ultra Wide Super VGA) [32:15](≒17:8)", "【1280×960】 QVGA (Quad VGA | VGA*4) [4:3] <NOTE: not a consistent usage>", "----- [XGA] Extended Graphics Array", "【1024×768】 XGA (eXtended Graphics Array)● [4:3]", "【1152×768】 WXGA (Wide XGA) [3:2]", "【1280×720】 WXGA (Wide XGA) [16:9]", "【1280×768】 WXGA (Wide XGA) [5:3]", "【1280×800】 WXGA (Wide XGA) [8:5](16:10)", "【1344×768】 WXGA (Wide XGA) [7:4]", "【1360×768】 WXGA (Wide XGA) [85:48](≒16:9)", "【1366×768】 FWXGA (Full Wide XGA) [683:384](≒16:9)、WXGA、HD、フルワイドXGA", "【1152×864】 XGA+ (XGA plus) [4:3]", "【1152×870】 XGA+ (XGA plus) [192:145](≒4:3)、Mac 21インチ", "【1152×900】 XGA+ (XGA plus) [32:25](≒4:3)、Sun 21インチ", "【1120×832】 XGA+ (XGA plus) [35:26](≒11:8)、NeXT 21インチ", "【1440×900】 WXGA+ (Wide XGA plus) [8:5](16:10)、WSXGA (Widescreen Super XGA)", _
                "【1440×960】 WSXGA (Widescreen Super XGA) [3:2]", "【1600×900】 WXGA++ (Wide XGA plus plus) [16:9]", "【1280×960】 SXGA- (Super XGA minus) [4:3]", "【1280×1024】 SXGA (Super XGA) [5:4]", "【1400×1050】 SXGA+ (Super XGA plus) [4:3]", "【1600×1024】 WSXGA (Widescreen Super XGA) [25:16](≒8:5)", "【1680×1050】 WSXGA+ (Widescreen Super XGA plus) [8:5](16:10)", "【1600×1200】 UXGA (Ultra XGA) [4:3]、UGA", "【1920×1200】 WUXGA (Widescreen Ultra XGA) [8:5](16:10)、iMac 24インチ、Androidタブレット等", "【2560×1080】 UW-UXGA (UltraWide Ultra XGA) [64:27](≒7:3)", "----- [QXGA] Quad Extended Graphics Array", "【2048×1152】 QWXGA (Quad Wide XGA) [16:9]", "【2048×1536】 QXGA (Quad XGA)● [4:3]", "【2560×1600】 WQXGA (Wide Quad XGA) [8:5](16:10)", "【2880×1800】 QWXGA+ (Quad Wide XGA plus) [8:5](16:10)", "【2560×2048】 QSXGA (Quad Super XGA) [5:4]", "【3200×2048】 WQSXGA (Wide Quad Super XGA) [25:16](≒8:5)", "【3200×2400】 QUXGA (Quad Ultra XGA) [4:3]", "【3840×2400】 WQUXGA (Wide Quad Ultra XGA) [8:5](16:10)", _
                "----- [HXGA] Hyper Extended Graphics Array", "【4096×3072】 HXGA (Hex[adecatuple] XGA)● [4:3]", "【5120×3200】 WHXGA (Wide Hex[adecatuple] XGA) [8:5](16:10)", "【5120×4096】 HSXGA (Hex[adecatuple] Super XGA) [5:4]", "【6400×4096】 WHSXGA (Wide Hex[adecatuple] Super XGA) [25:16](≒8:5)", "【6400×4800】 HUXGA (Hex[adecatuple] Ultra XGA) [4:3]", "【7680×4800】 WHUXGA (Wide Hex[adecatuple] Ultra XGA) [8:5](16:10)", "----- [Television] Analog TV standards", "【520×576】 PAL、SECAM [※4:3] (65:72)", "【520×576】 PALplus [※4:3] (65:72)", "【520×432】 Undecoded PALplus [※4:3] (65:54)", "【440×486】 NTSC [※4:3] (220:243)", "【320×486】 Betamax、VHS [※4:3] (160:243)、(NTSC)", "【310×576】 Betamax、VHS [※4:3] (155:288)、(PAL、SECAM)", "【380×486】 Betamax Superbeta [※4:3] (190:243)、(NTSC)", "【370×576】 Betamax Superbeta [※4:3] (185:288)、(PAL、SECAM)", "【580×486】 Laserdisc [※4:3] (290:243)、(NTSC)", "【570×576】 Laserdisc [※4:3] (95:96)、(PAL、SECAM)", "【1920×1035】 Hi-Vision (1035i) [※16:9] (128:69)、アナログハイビジョン(MUSE)", _
                "----- [Television] Didital TV standards", "【120×90】 PixelVision (PXL-2000, 1987) [4:3]", "【352×240】 Video CD [※4:3] (22:15)、(NTSC)", "【352×288】 Video CD [※4:3] (11:9)、(PAL)", "【480×272】 UMD (Universal Media Disc) [～16:9] (30:17)", "【352×480】 China Video Disc [※4:3/16:9] (1:1)、(NTSC)", "【352×576】 China Video Disc [※4:3/16:9] (5:6)、(PAL)", "【480×480】 SVCD (Super Video CD) [※4:3/16:9] (1:1)、(NTSC)", "【480×576】 SVCD (Super Video CD) [※4:3/16:9] (5:6)、(PAL)", "【352×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (11:15)", "【528×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (11:10)", "【544×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (17:15)", "【640×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (4:3)", "【704×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (22:15)", "【720×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (3:2)", "【480×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (5:6)", "【544×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (17:18)", "【704×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (11:9)", "【720×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (5:4)", "【720×480】 DVD (Digital Versatile Disc) [※4:3/16:" & _
                "9] (3:2)、(NTSC)", "【720×576】 DVD (Digital Versatile Disc) [※4:3/16:9] (5:4)、(PAL)", "【1280×720】 720p (HDTV) [16:9]、ハイビジョン", "【1366×768】 720p (HDTV) [※16:9] (683:384)、FWXGA", "【1440×1080】 1080i, 1080p (HDTV, Blu-ray) [4:3]、ハイビジョン", "【1920×1080】 1080i, 1080p (HDTV, Blu-ray) [16:9] (ITU-R 勧告 BT.709)、2K、フルハイビジョン", "【3840×2160】 4K UHDTV (2160p) [16:9] (ITU-R 勧告 BT.2020)、4K、4xフルHD", "【7680×4320】 8K UHDTV (4320p) [16:9] (ITU-R 勧告 BT.2020)、8K、スーパーハイビジョン", "【15360×8640】 16K UHDTV (8640p) [16:9]", "----- [Film" & _
                "s] Digital film standards", "【2048×858】 Digital cinema 2x [2.39:1] (1024:429)", "【1998×1080】 Digital cinema 2x [1.85:1] (37:20)", "【1828×1332】 Academy 2x [1.37:1] (457:333)", "【2048×1556】 Full Aperture Native 2x [1.32:1] (512:389)", "【4096×1714】 Digital cinema 4x [2.39:1] (2048:857)", "【3996×2160】 Digital cinema 4x [1.85:1] (37:20)", "【4096×2160】 Digital Cinema Initiatives 4x (native resolution) [1.90:1] (256:135)", "【3656×2664】 Academy 4x [1.37:1] (457:333)", "【4096×3112】 Full Aperture 4x [1.32:1] (512:389)", "【6144×3160】 6K [1.94:1] (768:395)", "【5616×4096】 IMAX Digital [1.37:1] (351:256)", "【28000×93" & _
                "34】 Red Epic 617 [3:1] (14000:4667)", "----- [Films] Post-production digital working resolutions", "【720×480】 DV NTSC [4:3] (3:2)", "【720×486】 D1 NTSC [4:3] (40:27)", "【720×576】 DV PAL [4:3] (5:4)", "【720×576】 D1 PAL [4:3] (5:4)", "【960×720】 Panasonic DVCPRO HD 720p [16:9] (4:3)", "【1280×1080】 Panasonic DVCPRO HD 1080, 59.94i [16:9] (32:27)", "【1440×1080】 Panasonic DVCPRO HD 1080, 50i [16:9] (4:3)", "【1440×1080】 HDV 1080i/1080p [16:9] (4:3)", "【1440×1080】 Sony HDCAM (1080) [16:9] (4:3)", "【1920×1080】 Sony HDC" & _
                "AM SR (1080) [16:9] (16:9)", "【1828×1332】 Academy 2x [1.37:1] (457:333)", "【2048×1556】 Full Aperture Native 2x [4:3] (512:389)", "【3656×2664】 Academy 4x [1.37:1] (457:333)", "【4096×3112】 Full Aperture 4x [4:3] (512:389)", "----- [CIF] Common Intermediate Format", "【128×96】 SQCIF (Sub Quarter CIF) [4:3]", "【176×144】 QCIF (Quarter CIF) [11:9](≒4:3)", "【352×240】 SIF (Source Input Format、MPEG-1) [22:15](≒4:3) (525, NTSC)", "【352×288】 CIF (Common Intermediate Format) [11:9]、SIF (625, PAL/SECAM)", "【704×480】 4SIF (4 × SIF) [22:15](≒4:3) (525, NTSC)", _
                "【704×576】 4CIF (4 × CIF) [11:9]、4SIF (625, PAL/SECAM)", "【1408×1152】 16CIF (16 × CIF) [11:9]", "----- [IBM] Standard Video Display Card (1981-, with Family)", "【160×100】 CGA (Color Graphics Adapter) [8:5](16:10) <1981> (Extended graphics mode)", "【160×100】 Plantronics Colorplus [8:5](16:10) <1982> (Extended graphics mode)", "【160×200】 TGA (Tandy Graphics Adapter) [16:5] <1984>", "【320×200】 CGA (Color Graphics Adapter) [8:5](16:10) <1981>", "【320×200】 Plantronics Colorplus [8:5](16:10) <1982>", "【320×200】 TGA (Tandy Gr" & _
                "aphics Adapter) [8:5](16:10) <1984>、EGA <1984>", "【320×200】 MCGA (Multi-Color Graphics Array) [8:5](16:10) <1987>", "【640×200】 CGA (Color Graphics Adapter) [16:5] <1981>", "【640×200】 Plantronics Colorplus [16:5] <1982>", "【640×200】 TGA (Tandy Graphics Adapter) [16:5] <1984>、EGA <1984>", "【640×350】 EGA (Enhanced Graphics Adapter) [64:35](≒9:5) <1984>", "【720×348】 HGC (Hercules Graphics Card) [60:29](※1:1.55) <1982>", "【720×350】 MDA (Monochrome Display Adapter) [72:35](≠4:3) <1981>", "【720×350】 Orchid Graphics Adapter [72:35](※1:1.55) <1982>", "【" & _
                "640×400】 DCGA (Double-Scan CGA) [8:5](16:10)、PC-98", "【640×480】 PGC (Professional Graphics Controller) [4:3] <1984>", "【640×480】 JEGA (Japanese Enhanced Graphics Adapter) [4:3] <1986>", "【640×480】 MCGA (Multi-Color Graphics Array) [4:3] <1987>", "【640×480】 VGA (Video Graphics Array)● [4:3] <1987>", "【800×600】 SVGA (Super VGA)、UVGA (Ultra VGA) [4:3] <1987>", "【1024×768】 8514 (8514/A、IBM 8514) [4:3] <1987>", "【1024×768】 XGA (eXtended Graphics Array)● [4:3] <1990>", "----- [Apple] mobile devices", "【136×170】 AppleWatch 38mm(1,2" & _
                ",3) [4:5] (1.32インチ)", "【156×195】 AppleWatch 42mm(1,2,3) [4:5] (1.5インチ)", "【162×197】 AppleWatch 40mm(4) [162:197](≒1:1.2) (角丸)", "【184×224】 AppleWatch 44mm(4) [23:28](≒1:1.2) (角丸)", "【272×340】 AppleWatch 38mm(1,2,3) [4:5] (Retina2)", "【312×390】 AppleWatch 42mm(1,2,3) [4:5] (Retina2)", "【324×394】 AppleWatch 40mm(4) [162:197](≒1:1.2) (Retina2)", "【368×448】 AppleWatch 44mm(4) [23:28](≒1:1.2) (Retina2)", "【160×128】 iPod (1G) <Mono> [5:4] (2インチ、Scroll Wheel)", "【160×128】 iPod (2G) <Mono> [5:" & _
                "4] (2インチ、Touch Wheel)", "【160×128】 iPod (3G) <Mono> [5:4] (2インチ、Dock Connector)", "【160×128】 iPod (4G) <Mono> [5:4] (2インチ、Click Wheel)", "【220×176】 iPod (4G) <Color> [5:4] (2インチ、-photo、-with color display)", "【320×240】 iPod (5G) <Color> [4:3] (2.5インチ、-with video)、QVGA", "【320×240】 iPod classic (6G) <Color> [4:3] (2.5インチ)、QVGA", "【138×110】 iPod mini <Mono> [69:55]", "【176×132】 iPod nano 1G/2G <Color> [4:3]", "【320×240】 iPod nano 3G [4:3]、QVGA", "【240×320】 iPod nano 4G [3:4]、QVGA", "【240×376】 iPod nano 5G" & _
                " [30:47](≒9:14)", "【240×240】 iPod nano 6G [1:1]", "【240×432】 iPod nano 7G [5:9]、WQVGA", "【320×480】 iPod touch 1G/2G/3G 3.5インチ [3:2]、HVGA", "【640×960】 iPod touch 4G 3.5インチ Retina [3:2]、DVGA", "【640×1136】 iPod touch 5G/6G 4インチ Retina [71:40]", "【320×480】 iPhone (2G),3G,3GS,4,4s [2:3] (3.5インチ)、HVGA", "【320×568】 iPhone 5,5s,5c,SE [40:71](≒9:16) (4インチ)", "【375×667】 iPhone 6,6s,7,8 [375:667](≒9:16) (4.7インチ)", "【4" & _
                "14×736】 iPhone 6,6s,7,8<plus> [9:16] (5.5インチ)", "【375×812】 iPhone X [375:812](≒9:19.5) (5.8インチ)", "【375×667】 iPhone X,XS [375:667](≒9:16) (5.8インチ)", "【414×896】 iPhone XR,XSMax [207:448](≒9:19.5) (6.1/6.5インチ)", "【640×960】 iPhone 4,4s [2:3] (Retina2)", "【640×1136】 iPhone 5,5s,5c,SE [40:71](≒9:16) (Retina2)", "【750×1334】 iPhone 6,6s,7,8 [375:667](≒9:16) (Retina2)", "【828×1792】 iPhone XR [207:448](≒9:19.5) (Retina2)", "【1080×1920】 iPhone 6,6s,7,8<plus> [9:16] (互換/拡大)", "【12" & _
                "42×2208】 iPhone 6,6s,7,8<plus> [9:16] (Retina3)", "【1125×2436】 iPhone X [375:812](≒9:19.5) (Retina3)", "【1125×2001】 iPhone X,XS [375:667](≒9:16) (Retina3)", "【1242×2688】 iPhone XSMax [207:448](≒9:19.5) (Retina3)", "【768×1024】 iPad (1),2,3,4、-mini (1),2,3,4,5、-Air (1),2、-Pro 9.7 [3:4] (7.9/9.7インチ)", "【834×1112】 iPad Pro 10.5、-Air 3 [3:4] (10.5インチ)", "【834×1194】 iPad Pro 11 [139:199](≒1:1.43) (11.0インチ)", "【1024×1366】 iPad Pro 12.9 [512:683]" & _
                "(≒3:4) (12.9インチ)", "【1536×2048】 iPad 3,4、-mini 2,3,4,5、-Air (_),2、-Pro 9.7 [3:4] (Retina2)", "【1668×2224】 iPad Pro 10.5、-Air 3 [3:4] (Retina2)", "【1668×2388】 iPad Pro 11 [139:199](≒1:1.43) (Retina2)", "【2048×2732】 iPad Pro 12.9 [512:683](≒3:4) (Retina2)", "----- [Mac] notebook computers", "【800×600】 PowerBook G3 12.1インチ [4:3]、SVGA", "【1024×768】 PowerBook G3 14.1インチ、-G4 12.1インチ [4:3]、XGA", "【1152×768】 PowerBook G4 15.2インチ [3:2]、WXGA", "【1280×854】 PowerB" & _
                "ook G4 15.2インチ [640:427](≒3:4)", "【1440×900】 PowerBook G4 17インチ [8:5](16:10)、WXGA+", "【1440×960】 PowerBook G4 15.2インチ [3:2]、WSXGA", "【1680×1050】 PowerBook G4 17インチ [8:5](16:10)、WSXGA+", "【800×600】 iBook G3 12.1インチ [4:3]、SVGA", "【1024×768】 iBook G3/G4 12.1/14.1インチ [4:3]、XGA", "【1280×800】 MacBook (-2010)、-Air (-2009) 13.3インチ [8:5](16:10)", "【1366×768】 MacBook Air (2010-) 11.6インチ [683:384](≒16:9)", "【1440×900】 MacBook Pro (-2012) 15.4インチ、-Air 13.3インチ [8:5](16:10)、WXGA+", "【1680×1050】 MacBook Pr" & _
                "o (-2012) 15.4インチ <BTO> [8:5](16:10)、WSXGA+", "【1920×1200】 MacBook Pro (-2011) 17インチ [8:5](16:10)、WUXGA、Androidタブレット等", "【2304×1440】 MacBook (2015-) 12インチ Retina [8:5](16:10)", "【2560×1600】 MacBook Pro (2012-)、-Air (2018-) 13.3インチ Retina [8:5](16:10)、WQXGA", "【2880×1800】 MacBook Pro (2012-) 15.4インチ Retina [8:5](16:10)、QWXGA+", "----- [Mac] desktop computers", "【512×342】 Mac Mono 9インチ [256:171](≒3:2)", "【512×384】 Mac Color 10インチ/12インチ [4:3]", "【6" & _
                "40×480】 Mac 13インチ [4:3]、VGA、SD、BlackBerry", "【832×624】 Mac 15/16インチ [4:3]", "【1152×870】 Mac 21インチ [192:145](≒4:3)、XGA+", "【1024×768】 iMac G3/G4 15インチ [4:3]、XGA", "【1440×900】 iMac G4/G5/intel 17インチ [8:5](16:10)、WXGA+", "【1680×1050】 iMac G4/G5/intel 20インチ [8:5](16:10)、WSXGA+", "【1920×1080】 iMac 21.5インチ [16:9]、HDTV(1080i, 1080p)、2K、フルハイビジョン", "【1920×1200】 iMac 24インチ [8:5](16:10)、WUXGA、Androidタブレット等", "【2560×1440】 iMac 27インチ [16:9]、QHD、WQHD、1440" & _
                "p", "【4096×2304】 iMac 21.5インチ Retina4K [16:9]", "【5120×2880】 iMac 27インチ Retina5K、-Pro (Black) [16:9]、5K", "----- [others] その他", "【320×180】 ワンセグ [16:9]", "【320×240】 ワンセグ [4:3]、QVGA", "【720×483】 NTSC (SDTV、標準NTSC-M) [240:161](≒3:2)、PAL-M (南米)", "【700×525】 NTSC (SDTV、日本版NTSC-J) [4:3] ", "【853×480】 480p [853:480](≒16:9)、NTSC (SDTV)", "【854×480】 SDTV (480p) [427:240](≒16:9)", "【700×625】 NTSC [28:25] ", "【768×576】 576i/576p [4:3] PAL、SECAM (SDTV <576i>、EDTV " & _
                "<576p>)", "【768×625】 PAL (Phase Alternating Line) [768:625]", "【1024×576】 576i/576p [16:9] PAL、SECAM  (SDTV <576i>、EDTV <576p>)", "【1120×750】 PC-98ハイレゾ [112:75](≒3:2)", "【2304×1728】 4M [4:3]", "【3840×1600】 UW4K (Ultra-Wide 4K) [12:5]", "【5120×2160】 UW5K (Ultra-Wide 5K) [64:27](≒21:9)", "【7680×3200】 UW8K (Ultra-Wide 8K) [12:5]"})
        Me.ComboBox1.Location = New System.Drawing.Point(0, 43)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox1.TabIndex = 21
        'TableLayoutPanel_Control
        Me.TableLayoutPanel_Control.ColumnCount = 9
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_Center, 4, 5)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvBR, 5, 6)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvB, 4, 6)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvBL, 3, 6)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvR, 5, 5)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvL, 3, 5)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvTR, 5, 4)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvT, 4, 4)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_mvTL, 3, 4)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_dnB, 2, 8)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_dnR, 7, 3)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_dnT, 2, 2)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_dnL, 1, 3)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_upR, 8, 2)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_upL, 0, 2)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_upB, 1, 9)
        Me.TableLayoutPanel_Control.Controls.Add(Me.Label_upT, 1, 1)
        Me.TableLayoutPanel_Control.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TableLayoutPanel_Control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Control.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Control.Margin = New System.Windows.Forms.Padding(0, 0, 5, 8)
        Me.TableLayoutPanel_Control.Name = "TableLayoutPanel_Control"
        Me.TableLayoutPanel_Control.RowCount = 10
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel_Control.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Control.Size = New System.Drawing.Size(118, 118)
        Me.TableLayoutPanel_Control.TabIndex = 13
        'Label_Center
        Me.Label_Center.AutoSize = True
        Me.Label_Center.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_Center.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Center.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Center.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_Center.Location = New System.Drawing.Point(49, 49)
        Me.Label_Center.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Center.Name = "Label_Center"
        Me.Label_Center.Size = New System.Drawing.Size(20, 20)
        Me.Label_Center.TabIndex = 28
        Me.Label_Center.Text = "□"
        Me.Label_Center.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Center, "当アプリの定規画面を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別アプリ等のウインドウに合わせる、" & _
                "もしくは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "お使いのモニタ画面の中央へ配置できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（中央への配置は一時的な移動です。" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　常時中央へ配置するには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「常に中央」にチェックを入れます。）")
        'Label_mvBR
        Me.Label_mvBR.AutoSize = True
        Me.Label_mvBR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvBR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvBR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvBR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvBR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvBR.Location = New System.Drawing.Point(69, 69)
        Me.Label_mvBR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvBR.Name = "Label_mvBR"
        Me.Label_mvBR.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvBR.TabIndex = 23
        Me.Label_mvBR.Text = "↘"
        Me.Label_mvBR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvBR, "右下に１ピクセルずつ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（右へ１ピクセル・下へ１ピクセル）")
        'Label_mvB
        Me.Label_mvB.AutoSize = True
        Me.Label_mvB.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvB.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvB.Location = New System.Drawing.Point(49, 69)
        Me.Label_mvB.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvB.Name = "Label_mvB"
        Me.Label_mvB.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvB.TabIndex = 22
        Me.Label_mvB.Text = "↓"
        Me.Label_mvB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvB, "下へ１ピクセル移動します。")
        'Label_mvBL
        Me.Label_mvBL.AutoSize = True
        Me.Label_mvBL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvBL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvBL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvBL.Location = New System.Drawing.Point(29, 69)
        Me.Label_mvBL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvBL.Name = "Label_mvBL"
        Me.Label_mvBL.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvBL.TabIndex = 21
        Me.Label_mvBL.Text = "↙"
        Me.Label_mvBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvBL, "左下に１ピクセルずつ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左へ１ピクセル・下へ１ピクセル）")
        'Label_mvR
        Me.Label_mvR.AutoSize = True
        Me.Label_mvR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvR.Location = New System.Drawing.Point(69, 49)
        Me.Label_mvR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvR.Name = "Label_mvR"
        Me.Label_mvR.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvR.TabIndex = 20
        Me.Label_mvR.Text = "→"
        Me.Label_mvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvR, "右へ１ピクセル移動します。")
        'Label_mvL
        Me.Label_mvL.AutoSize = True
        Me.Label_mvL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvL.Location = New System.Drawing.Point(29, 49)
        Me.Label_mvL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvL.Name = "Label_mvL"
        Me.Label_mvL.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvL.TabIndex = 19
        Me.Label_mvL.Text = "←"
        Me.Label_mvL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvL, "左へ１ピクセル移動します。")
        'Label_mvTR
        Me.Label_mvTR.AutoSize = True
        Me.Label_mvTR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvTR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvTR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvTR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvTR.Location = New System.Drawing.Point(69, 29)
        Me.Label_mvTR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvTR.Name = "Label_mvTR"
        Me.Label_mvTR.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvTR.TabIndex = 18
        Me.Label_mvTR.Text = "↗"
        Me.Label_mvTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvTR, "右上に１ピクセルずつ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（右へ１ピクセル・上へ１ピクセル）")
        'Label_mvT
        Me.Label_mvT.AutoSize = True
        Me.Label_mvT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvT.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvT.Location = New System.Drawing.Point(49, 29)
        Me.Label_mvT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvT.Name = "Label_mvT"
        Me.Label_mvT.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvT.TabIndex = 17
        Me.Label_mvT.Text = "↑"
        Me.Label_mvT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvT, "上へ１ピクセル移動します。")
        'Label_mvTL
        Me.Label_mvTL.AutoSize = True
        Me.Label_mvTL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_mvTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_mvTL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_mvTL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_mvTL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_mvTL.Location = New System.Drawing.Point(29, 29)
        Me.Label_mvTL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_mvTL.Name = "Label_mvTL"
        Me.Label_mvTL.Size = New System.Drawing.Size(20, 20)
        Me.Label_mvTL.TabIndex = 16
        Me.Label_mvTL.Text = "↖"
        Me.Label_mvTL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_mvTL, "左上に１ピクセルずつ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（左へ１ピクセル・上へ１ピクセル）")
        'Label_dnB
        Me.Label_dnB.AutoSize = True
        Me.Label_dnB.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_dnB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Control.SetColumnSpan(Me.Label_dnB, 5)
        Me.Label_dnB.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_dnB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dnB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_dnB.Location = New System.Drawing.Point(22, 96)
        Me.Label_dnB.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dnB.Name = "Label_dnB"
        Me.Label_dnB.Size = New System.Drawing.Size(74, 11)
        Me.Label_dnB.TabIndex = 15
        Me.Label_dnB.Text = "▵　▵"
        Me.Label_dnB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_dnB, "下辺を内側へ１ピクセル狭めます。")
        'Label_dnR
        Me.Label_dnR.AutoSize = True
        Me.Label_dnR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_dnR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_dnR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_dnR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dnR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_dnR.Location = New System.Drawing.Point(96, 22)
        Me.Label_dnR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dnR.Name = "Label_dnR"
        Me.TableLayoutPanel_Control.SetRowSpan(Me.Label_dnR, 5)
        Me.Label_dnR.Size = New System.Drawing.Size(11, 74)
        Me.Label_dnR.TabIndex = 14
        Me.Label_dnR.Text = "◁" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◁"
        Me.Label_dnR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_dnR, "右辺を内側へ１ピクセル狭めます。")
        'Label_dnT
        Me.Label_dnT.AutoSize = True
        Me.Label_dnT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_dnT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Control.SetColumnSpan(Me.Label_dnT, 5)
        Me.Label_dnT.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_dnT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dnT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_dnT.Location = New System.Drawing.Point(22, 11)
        Me.Label_dnT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dnT.Name = "Label_dnT"
        Me.Label_dnT.Size = New System.Drawing.Size(74, 11)
        Me.Label_dnT.TabIndex = 13
        Me.Label_dnT.Text = "▿　▿"
        Me.Label_dnT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_dnT, "上辺を内側へ１ピクセル狭めます。")
        'Label_dnL
        Me.Label_dnL.AutoSize = True
        Me.Label_dnL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_dnL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_dnL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_dnL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_dnL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_dnL.Location = New System.Drawing.Point(11, 22)
        Me.Label_dnL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_dnL.Name = "Label_dnL"
        Me.TableLayoutPanel_Control.SetRowSpan(Me.Label_dnL, 5)
        Me.Label_dnL.Size = New System.Drawing.Size(11, 74)
        Me.Label_dnL.TabIndex = 12
        Me.Label_dnL.Text = "▷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▷"
        Me.Label_dnL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_dnL, "左辺を内側へ１ピクセル狭めます。")
        'Label_upR
        Me.Label_upR.AutoSize = True
        Me.Label_upR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_upR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_upR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_upR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_upR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_upR.Location = New System.Drawing.Point(107, 11)
        Me.Label_upR.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_upR.Name = "Label_upR"
        Me.TableLayoutPanel_Control.SetRowSpan(Me.Label_upR, 7)
        Me.Label_upR.Size = New System.Drawing.Size(11, 96)
        Me.Label_upR.TabIndex = 11
        Me.Label_upR.Text = "▷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▷"
        Me.Label_upR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_upR, "右辺を外側へ１ピクセル拡げます。")
        'Label_upL
        Me.Label_upL.AutoSize = True
        Me.Label_upL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_upL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_upL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_upL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_upL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_upL.Location = New System.Drawing.Point(0, 11)
        Me.Label_upL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_upL.Name = "Label_upL"
        Me.TableLayoutPanel_Control.SetRowSpan(Me.Label_upL, 7)
        Me.Label_upL.Size = New System.Drawing.Size(11, 96)
        Me.Label_upL.TabIndex = 10
        Me.Label_upL.Text = "◁" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◁"
        Me.Label_upL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_upL, "左辺を外側へ１ピクセル拡げます。")
        'Label_upB
        Me.Label_upB.AutoSize = True
        Me.Label_upB.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_upB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Control.SetColumnSpan(Me.Label_upB, 7)
        Me.Label_upB.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_upB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_upB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_upB.Location = New System.Drawing.Point(11, 107)
        Me.Label_upB.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_upB.Name = "Label_upB"
        Me.Label_upB.Size = New System.Drawing.Size(96, 11)
        Me.Label_upB.TabIndex = 9
        Me.Label_upB.Text = "▿　▿"
        Me.Label_upB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_upB, "下辺を外側へ１ピクセル拡げます。")
        'Label_upT
        Me.Label_upT.AutoSize = True
        Me.Label_upT.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label_upT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel_Control.SetColumnSpan(Me.Label_upT, 7)
        Me.Label_upT.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_upT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_upT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_upT.Location = New System.Drawing.Point(11, 0)
        Me.Label_upT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_upT.Name = "Label_upT"
        Me.Label_upT.Size = New System.Drawing.Size(96, 11)
        Me.Label_upT.TabIndex = 8
        Me.Label_upT.Text = "▵　▵"
        Me.Label_upT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_upT, "上辺を外側へ１ピクセル拡げます。")
        'TableLayoutPanel_Formats
        Me.TableLayoutPanel_Formats.ColumnCount = 2
        Me.TableLayoutPanel_Formats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Formats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel_Formats.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.Controls.Add(Me.CheckBox_Location, 0, 1)
        Me.TableLayoutPanel_Formats.Controls.Add(Me.ComboBox2, 0, 4)
        Me.TableLayoutPanel_Formats.Controls.Add(Me.CheckBox_Scale, 0, 0)
        Me.TableLayoutPanel_Formats.Controls.Add(Me.ComboBox3, 0, 5)
        Me.TableLayoutPanel_Formats.Controls.Add(Me.ComboBox4, 0, 3)
        Me.TableLayoutPanel_Formats.Controls.Add(Me.ComboBox1, 0, 2)
        Me.TableLayoutPanel_Formats.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel_Formats.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Formats.Location = New System.Drawing.Point(214, 126)
        Me.TableLayoutPanel_Formats.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Formats.Name = "TableLayoutPanel_Formats"
        Me.TableLayoutPanel_Formats.RowCount = 7
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Formats.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Formats.Size = New System.Drawing.Size(96, 124)
        Me.TableLayoutPanel_Formats.TabIndex = 29
        'CheckBox_Location
        Me.CheckBox_Location.AutoSize = True
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.CheckBox_Location, 2)
        Me.CheckBox_Location.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_Location.Location = New System.Drawing.Point(0, 23)
        Me.CheckBox_Location.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_Location.Name = "CheckBox_Location"
        Me.CheckBox_Location.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox_Location.TabIndex = 16
        Me.CheckBox_Location.Text = "座標を描画"
        Me.CheckBox_Location.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBox_Location, "座標：当アプリ定規画面の四隅の点の位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　お使いのモニタ画面の左上隅の点を基準と" & _
                "する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　座標で表示します。（Ｘ：横軸、Ｙ：縦軸、単位：ピクセル）")
        Me.CheckBox_Location.UseVisualStyleBackColor = True
        'ComboBox2
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.ComboBox2, 2)
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.DropDownHeight = 300
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.DropDownWidth = 300
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.Items.AddRange(New Object() {"ミリ系規格用紙サイズ（A<C<Bi<Bj）[ 1.414≒√2 ]", "４Ａ０ (DIN)　2378×1682 mm", "２Ａ０ (DIN)　1682×1189 mm", "Ａ０ (ISO/DIN/JIS)　1189×841 mm（Ａ倍）", "Ａ１ (ISO/DIN/JIS)　841×594 mm（Ａ全）", "Ａ２ (ISO/DIN/JIS)　594×420 mm", "Ａ３ (ISO/DIN/JIS)　420×297 mm", "Ａ４*(ISO/DIN/JIS)　297×210 mm", "Ａ５ (ISO/DIN/JIS)　210×148 mm", "Ａ６ (ISO/DIN/JIS)　148×105 mm（文庫本）", "Ａ７ (ISO/DIN/JIS)　105×74 mm", "Ａ８ (ISO/DIN/JIS)　74×52 mm", "Ａ９ (ISO/DIN/JIS)　52×37 mm", "Ａ10 (ISO/DIN/JIS)　37×26 mm", "Ａ11 (ISO/DIN/JIS)　26×18 mm", "Ａ12 (ISO/DIN/JIS)　18×13 mm", "Ｂ０ (JIS)　1456×1030 mm", "Ｂ１ (JIS)　1030×728 mm", "Ｂ２ (JIS)　728×515 mm", "Ｂ３ (JIS)　515×364 mm", "Ｂ４ (JIS)　364×257 mm", "Ｂ５*(JIS)　257×182 mm", "Ｂ６ (JIS)　182×128 mm", "Ｂ７ (JIS)　128×91 mm", "Ｂ８ (JIS)　91×64 mm", "Ｂ９ (JIS)　64×45 mm", "Ｂ10 (JIS)　45×32 mm", "Ｂ11 (JIS)　32×22 mm", "Ｂ12 (JIS)　22×16 mm", "Ｂ０ (ISO)　1414×1000 mm", "Ｂ１ (ISO)　1000×707 mm", "Ｂ２ (ISO)　707×500 mm", "Ｂ３ (ISO)　500×353 mm", "Ｂ４ (ISO)　353×250 mm", "Ｂ５ (ISO)　250×176 mm", "Ｂ６ (ISO)　176×125 mm", "Ｂ７ (ISO)　125×88 mm", "Ｂ８ (ISO)　88×63 mm", "Ｂ９ (ISO)　63×44 mm", "Ｂ10 (ISO)　44×31 mm", "Ｃ０ (ISO)　1297×917 mm", "Ｃ１ (ISO)　917×648 mm", "Ｃ２ (ISO)　648×458 mm", "Ｃ３ (ISO)　458×324 mm", "Ｃ４ (ISO)　324×229 mm", "Ｃ５ (ISO)　229×162 mm", "Ｃ６ (ISO)　162×114 mm", "Ｃ７ (ISO)　114×81 mm", "Ｃ８ (ISO)　81×57 mm", "Ｃ９ (ISO)　57×40 mm", "Ｃ10 (ISO)　40×28 mm"})
        Me.ComboBox2.Location = New System.Drawing.Point(0, 83)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox2.TabIndex = 23
        'ComboBox3
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.ComboBox3, 2)
        Me.ComboBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox3.DropDownHeight = 300
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.DropDownWidth = 300
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.IntegralHeight = False
        Me.ComboBox3.Items.AddRange(New Object() {"その他ミリ系の定形サイズ (mm)", "55×91  名刺", "54×85.6  運転免許証（1994年以降の現行サイズ）", "148×100  はがき（年賀状、(旧)官製はがき）", "148×200  往復はがき", "170×95   バイブルサイズ（システム手帳などの６穴用紙）", "172×95   リフィル", "279.4×215.9  レター (Letter ; LTR)、ANSI A  [1.294]", "355.6×215.9  リーガル (Legal ; LGL) [1.647]", "40×30   [証明写真] 履歴書用", "45×35   [証明写真] パスポート用", "50×40   [証明写真] 国際運転免許証用", "89×119   [写真] DSC（[3:4] デジタルカメラ） [1.333] [4:3]", "89×127   [写真] Ｌ判（サービスサイズ） [1.429] [10:7]", "89×158   [写真] ＨＶ（[16:9] ハイビジョンサイズ）", "89×254   [写真] Ｐ（パノラマサイズ）", "102×152  [写真] KG（≒ハガキ）  [1.500] [3:2]", "127×169  [写真] DSCW（[3:4]でDSCの２倍の面積）", "127×178  [写真] ２Ｌ判（Ｌ判の横２倍） [1.400] [7:5]", "203×254  [写真] 六ツ切（大全紙の１/６） [1.250] [5:4]", "203×305  [写真] 六ツ切ワイド  [1.500] [3:2]", "254×305  [写真] 四ツ切（大全紙の１/４） [1.200] [6:5]", "279" & _
                "×355  [写真] 大四ツ切  [1.272] [14:11]", "356×432  [写真] 半切  [1.214] [17:14]", "329×483  [写真] Ａ３ノビ（Ａ３＋） [1.462] [19:13]", "457×560  [写真] 全紙  [1.222] [11:9]", "508×610  [写真] 大全紙  [1.200] [6:5]", "382×287  [封筒] 角形０号（Ｋ０）", "382×270  [封筒] 角形１号（Ｋ１）", "332×240  [封筒] 角形２号（Ｋ２）", "277×216  [封筒] 角形３号（Ｋ３）", "267×197  [封筒] 角形４号（Ｋ４）", "240×190  [封筒] 角形５号（Ｋ５）", "229×162  [封筒] 角形６号（Ｋ６）", "205×142  [封筒] 角形７号（Ｋ７）", "197×119  [封筒] 角形８号（Ｋ８）", "324×229  [封筒] 角形20号（Ｋ20）", "490×335  [封筒] 角形Ａ３号", "312×2" & _
                "28  [封筒] 角形Ａ４号", "525×375  [封筒] 角形Ｂ３号", "382×290  [封筒] 角形０号マチ付", "335×250  [封筒] 角形２号マチ付", "277×218  [封筒] 角形３号マチ付", "440×320  [封筒] 角形Ａ３号マチ付", "510×435  [封筒] 角形ジャンボ", "332×142  [封筒] 長形１号（Ｎ１）", "277×119  [封筒] 長形２号（Ｎ２）", "235×120  [封筒] 長形３号（Ｎ３）*", "205×90   [封筒] 長形４号（Ｎ４）*", "220×110  [封筒] 長形６号（Ｎ６）", "197×119   [封筒] 長形８号（Ｎ８）（＝角形８号）", "235×105  [封筒] 長形13号（Ｎ13）", "217×95   [封筒] 長形14号（Ｎ14）", "235×92   [封筒] 長形30号（Ｎ30）", "225×90   [封筒] 長形40号（Ｎ40）", "120×235  [封筒] 洋形０号（Ｙ０）", "120×176  [封筒] " & _
                "洋形１号（Ｙ１）", "114×162  [封筒] 洋形２号（Ｙ２）", "98×148   [封筒] 洋形３号（Ｙ３）", "105×235  [封筒] 洋形４号（Ｙ４）", "95×217   [封筒] 洋形５号（Ｙ５）", "98×190   [封筒] 洋形６号（Ｙ６）", "92×165   [封筒] 洋形７号（Ｙ７）", "120×235  [封筒] 洋形８号（Ｙ８）（＝洋形０号）", "162×114  [封筒] 洋形２号タテ形", "235×105  [封筒] 洋形４号タテ形", "217×95   [封筒] 洋形５号タテ形", "190×98   [封筒] 洋形６号タテ形", "138×198  [封筒] 洋形特１号", "120×235  [封筒] 洋形長３号（洋長３号）（＝洋形０号）", "90×205   [封筒] 洋形長４号", "120×170  [封筒] 洋形東京３号", "250×353  [封筒] ISO Ｂ４", "176×250  [封筒] " & _
                "ISO Ｂ５", "125×176  [封筒] ISO Ｂ６", "324×458  [封筒] ISO Ｃ３", "229×324  [封筒] ISO Ｃ４", "162×229  [封筒] ISO Ｃ５", "162×114  [封筒] ISO Ｃ６", "220×110  [封筒] ISO ＤＬ", "125×324  [封筒] ISO Ｂ６/Ｃ４", "170×120  [封筒] 東京３号", "170×120  [封筒] 東京型", "229×324  [封筒] 国際Ａ４（＝角形20号）", "440×570  [封筒] ビッグ１", "385×450  [封筒] ビッグ２", "385×400  [封筒] ビッグ３", "65×105   [封筒] 名刺入封筒９", "71×109   [封筒] 名刺入封筒13", "86×120   [封筒] 名刺入封筒16", "115×80   [封筒] プリペイド封筒（Ｌ）", "100×68   [封筒] プリペイド封筒（Ｓ）", "297×210  [書籍等] Ａ４判（写真集・美" & _
                "術全集など）", "210×148  [書籍等] Ａ５判（文芸誌・教科書）", "148×105  [書籍等] Ａ６判（文庫）", "364×257  [書籍等] Ｂ４判（画集・グラフ誌など）", "257×182  [書籍等] Ｂ５判（週刊誌）", "182×128  [書籍等] Ｂ６判（単行本）", "174×112  [書籍等] 小Ｂ６判（コンパクト判・漫画単行本）", "304×227  [書籍等] 菊倍判", "304×218  [書籍等] 菊倍判", "279.4×215.9  [書籍等] 国際判（Ａ４変形・8.5×11インチ）", "257×210  [書籍等] ＡＢ判（ワイド判） [1.225]", "227×152  [書籍等] 菊判（学術書等の単行本）", "218×152  [書籍等] 菊判（学術書等の単行本） [1.434]", "206×182  [書籍等] 重箱判（絵本など）", "188×127  [書籍等] 四六判（文芸書等の単行本）" & _
                " [1.480]", "184×106  [書籍等] ポケット・ブック判", "182×103  [書籍等] Ｂ40判（新書判） [1.768]", "173×106  [書籍等] 新書判", "148×105  [書籍等] 文庫判（＝Ａ６）", "148×84   [書籍等] 三五判（三寸・五寸の略） [1.768]", "900×1200  [全紙] ハトロン判", "880×1085  [全紙] ＡＢ判", "788×1091  [全紙] 四六判", "765×1085  [全紙] Ｂ列本判", "636×939  [全紙] 菊判", "625×880  [全紙] Ａ列本判", "406×545  [新聞:国内紙] ブランケット判", "273×406  [新聞:国内紙] タブロイド判", "469×636  [新聞:国内紙] 菊判（菊半裁）", "318×469  [新聞:国内紙] 菊判（菊四裁）", "235×315  [新聞:国際紙] タブロイド判 (Tabloid) [S" & _
                "]", "285×400  [新聞:国際紙] タブロイド判 (Tabloid) [L]", "230×310  [新聞:国際紙] ハーフ・ベルリナー判 (Half Berliner) [S]", "240×320  [新聞:国際紙] ハーフ・ベルリナー判 (Half Berliner) [L]", "240×330  [新聞:国際紙] ハーフ・スイス判 (Half Schweizer Format)", "255×365  [新聞:国際紙] ハーフ・レニッシュ判 (Half Rheinisch) [S]", "265×370  [新聞:国際紙] ハーフ・レニッシュ判 (Half Rheinisch) [L]", "260×325  [新聞:国際紙] ハーフ・レニッシュ判 (Half Rheinisch) [X]", "300×375  [新聞:国際紙] ハーフ・ブロードシート判 (Half Broadsheet)", "305×455  [新聞:国際紙] タブ" & _
                "ロイド・エクストラ判 (Tabloid Extra)", "315×470  [新聞:国際紙] ベルリナー判 (Berliner)", "230×475  [新聞:国際紙] スイス判 (NZZ判、Schweizer Format)", "350×510  [新聞:国際紙] レニッシュ判 (Rheinisch) [S]", "350×520  [新聞:国際紙] レニッシュ判 (Rheinisch) [M]", "360×530  [新聞:国際紙] レニッシュ判 (Rheinisch) [L]", "400×570  [新聞:国際紙] ノルディッシュ判 (Nordisch)", "375×600  [新聞:国際紙] ブロードシート判 (Broadsheet)"})
        Me.ComboBox3.Location = New System.Drawing.Point(0, 103)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox3.TabIndex = 24
        'ComboBox4
        Me.TableLayoutPanel_Formats.SetColumnSpan(Me.ComboBox4, 2)
        Me.ComboBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox4.DropDownHeight = 300
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.DropDownWidth = 400
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.IntegralHeight = False
        Me.ComboBox4.Items.AddRange(New Object() {"インチ系用紙サイズ(inch)", "5.5×8.5 " & Global.Microsoft.VisualBasic.ChrW(9) & "ステイトメント・ハーフレター (Statement Half Letter ; STMT) [1.545]", "7.25×10.5 エクゼクティヴ (Exective ; EXEC) [1.448]", "8.27×13 " & Global.Microsoft.VisualBasic.ChrW(9) & "フォリオ (Folio) [1.625]", "8.5×11 " & Global.Microsoft.VisualBasic.ChrW(9) & "レター (Letter ; LTR)、ANSI A  [1.294]", "8.5×14 " & Global.Microsoft.VisualBasic.ChrW(9) & "リーガル (Legal ; LGL) [1.647]", "9×11 " & Global.Microsoft.VisualBasic.ChrW(9) & "クォート (Quarto) [1.222]", "11×17 " & Global.Microsoft.VisualBasic.ChrW(9) & "タブロイド・レジャー (Tabloid Ledger ; LDR)、ANSI B  [1.546]", "17×22 " & Global.Microsoft.VisualBasic.ChrW(9) & "ANSI C  [1.294]", "22×34 " & Global.Microsoft.VisualBasic.ChrW(9) & "ANSI D  [1.546]", "34×44 " & Global.Microsoft.VisualBasic.ChrW(9) & "ANSI E  [1.294]", "3.5×4.69  [写真] DSC（[3:4] デジタルカメラ）", "3.5×5  [写真] Ｌ判（サービスサイズ）", "4×6  [写真] KG（≒ハガキ）", "5×7  [写真] ２Ｌ判（Ｌ判の横２倍）", "8×10  [写真] 六ツ切（大全紙の１/６）", "8×12  [写真] 六ツ切ワイド", "10×12  [写真] 四ツ切（大全紙の１/４）", "11×14  [写真] 大四ツ切", "14×17  [写真] 半切", "13×19  [写真] Ａ３ノビ（Ａ３＋）", "18×22  [写真] 全紙", "20×24  [写真] 大全紙", "9.25×12.5  [新聞] タブロイド判 (Tabloid) [S]", "11.25×15.75  [新聞] タブロイド判 (Tabloid) [L]", "9×12.25  [新聞] ハーフ・ベルリナー判 (Half Berliner) [" & _
                "S]", "9.25×12.5  [新聞] ハーフ・ベルリナー判 (Half Berliner) [L]", "9.5×13  [新聞] ハーフ・スイス判 (Half Schweizer Format)", "10×14.5  [新聞] ハーフ・レニッシュ判 (Half Rheinisch) [S]", "10.5×14.5  [新聞] ハーフ・レニッシュ判 (Half Rheinisch) [L]", "10.25×12.75  [新聞] ハーフ・レニッシュ判 (Half Rheinisch) [X]", "12×14.75  [新聞] ハーフ・ブロードシート判 (Half Broadsheet)", "12×18  [新聞] タブロイド・エクストラ判 (Tabloid Extra)", "12.375×18.5  [新聞] ベルリナー判 (Berliner)"})
        Me.ComboBox4.Location = New System.Drawing.Point(0, 63)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox4.TabIndex = 22
        'ToolTip1
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        'TableLayoutPanel_Settings
        Me.TableLayoutPanel_Settings.ColumnCount = 2
        Me.TableLayoutPanel_Base.SetColumnSpan(Me.TableLayoutPanel_Settings, 2)
        Me.TableLayoutPanel_Settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.67742!))
        Me.TableLayoutPanel_Settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.32258!))
        Me.TableLayoutPanel_Settings.Controls.Add(Me.TableLayoutPanel_Control, 0, 0)
        Me.TableLayoutPanel_Settings.Controls.Add(Me.TableLayoutPanel_Option, 1, 0)
        Me.TableLayoutPanel_Settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Settings.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Settings.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Settings.Name = "TableLayoutPanel_Settings"
        Me.TableLayoutPanel_Settings.RowCount = 1
        Me.TableLayoutPanel_Settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Settings.Size = New System.Drawing.Size(310, 126)
        Me.TableLayoutPanel_Settings.TabIndex = 12
        'TableLayoutPanel_Base
        Me.TableLayoutPanel_Base.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel_Base.ColumnCount = 2
        Me.TableLayoutPanel_Base.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 214.0!))
        Me.TableLayoutPanel_Base.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Base.Controls.Add(Me.TableLayoutPanel_Formats, 1, 1)
        Me.TableLayoutPanel_Base.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel_Base.Controls.Add(Me.TableLayoutPanel_Settings, 0, 0)
        Me.TableLayoutPanel_Base.Location = New System.Drawing.Point(90, 22)
        Me.TableLayoutPanel_Base.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Base.Name = "TableLayoutPanel_Base"
        Me.TableLayoutPanel_Base.RowCount = 11
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.Size = New System.Drawing.Size(310, 251)
        Me.TableLayoutPanel_Base.TabIndex = 13
        'Panel_L
        Me.Panel_L.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_L.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_L.Location = New System.Drawing.Point(0, 0)
        Me.Panel_L.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_L.Name = "Panel_L"
        Me.Panel_L.Size = New System.Drawing.Size(7, 300)
        Me.Panel_L.TabIndex = 16
        Me.Panel_L.Visible = False
        'Panel_R
        Me.Panel_R.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_R.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_R.Location = New System.Drawing.Point(493, 0)
        Me.Panel_R.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_R.Name = "Panel_R"
        Me.Panel_R.Size = New System.Drawing.Size(7, 300)
        Me.Panel_R.TabIndex = 17
        Me.Panel_R.Visible = False
        'Panel_B
        Me.Panel_B.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_B.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_B.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_B.Location = New System.Drawing.Point(7, 293)
        Me.Panel_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(486, 7)
        Me.Panel_B.TabIndex = 19
        Me.Panel_B.Visible = False
        'Form1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_B)
        Me.Controls.Add(Me.Panel_R)
        Me.Controls.Add(Me.Panel_L)
        Me.Controls.Add(Me.TableLayoutPanel_Base)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(30, 30)
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel_Option.ResumeLayout(False)
        Me.TableLayoutPanel_Option.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_Control.ResumeLayout(False)
        Me.TableLayoutPanel_Control.PerformLayout()
        Me.TableLayoutPanel_Formats.ResumeLayout(False)
        Me.TableLayoutPanel_Formats.PerformLayout()
        Me.TableLayoutPanel_Settings.ResumeLayout(False)
        Me.TableLayoutPanel_Base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
