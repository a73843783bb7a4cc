Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'これは、Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        '
        'ButtonBrowser
        '
        Me.ButtonBrowser.Size = New System.Drawing.Size(74, 25)
        Me.ButtonBrowser.TabIndex = 2
        Me.ButtonBrowser.Text = "WEB説明"
        Me.ToolTip1.SetToolTip(Me.ButtonBrowser, "普段ご利用の WEBブラウザ（閲覧ソフト。インターネットエクスプローラ等）で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプ" & _
                "リの概要ページを開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詳細ページへは概要ページからのリンクをご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期エリア選択画面の背後に表示され" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "当アプリが終了した後も見れますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリの終了後にじっくり閲覧するのに向いています。")
        Me.ButtonBrowser.UseVisualStyleBackColor = True
        '
        'ButtonDescription
        '
        Me.ButtonDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDescription.Location = New System.Drawing.Point(701, 0)
        Me.ButtonDescription.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ButtonDescription.Name = "ButtonDescription"
        Me.ButtonDescription.Size = New System.Drawing.Size(74, 24)
        Me.ButtonDescription.TabIndex = 1
        Me.ButtonDescription.Text = "簡易説明"
        Me.ToolTip1.SetToolTip(Me.ButtonDescription, "初期説明の要旨を再確認できます。")
        Me.ButtonDescription.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(3, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(692, 24)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "ゲームセンターのクレーンゲーム機「○○キャッチャー」の要領で、マウスカーソルを動かします。"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(89, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(606, 25)
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "ゲーム感覚で楽しくコントロールしましょう。自分のペースや好みに合わせて、扱いやすく調節してください。"
        '
        'TabControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TabControl1, 4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(80, 70)
        Me.TabControl1.Location = New System.Drawing.Point(3, 58)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(778, 509)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 74)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(770, 431)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "【 メトロノーム 】"
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.LabelMetronome)
        Me.Panel9.Controls.Add(Me.GroupBox36)
        Me.Panel9.Controls.Add(Me.GroupBox28)
        Me.Panel9.Controls.Add(Me.GroupBox2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(770, 431)
        Me.Panel9.TabIndex = 87
        '
        'LabelMetronome
        '
        Me.LabelMetronome.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.LabelMetronome.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMetronome.Location = New System.Drawing.Point(10, 285)
        Me.LabelMetronome.Name = "LabelMetronome"
        Me.LabelMetronome.Size = New System.Drawing.Size(140, 140)
        Me.LabelMetronome.TabIndex = 127
        Me.LabelMetronome.Text = "LabelMetronome"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.RadioButtonThird1)
        Me.GroupBox36.Controls.Add(Me.RadioButtonThird0)
        Me.GroupBox36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox36.Location = New System.Drawing.Point(539, 358)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox36.TabIndex = 10
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "３拍以上の場合の３拍目"
        '
        'RadioButtonThird1
        '
        Me.RadioButtonThird1.AutoSize = True
        Me.RadioButtonThird1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonThird1.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonThird1.Name = "RadioButtonThird1"
        Me.RadioButtonThird1.Size = New System.Drawing.Size(143, 19)
        Me.RadioButtonThird1.TabIndex = 15
        Me.RadioButtonThird1.Text = "低い音を選択（コッ）"
        Me.RadioButtonThird1.UseVisualStyleBackColor = False
        '
        'RadioButtonThird0
        '
        Me.RadioButtonThird0.AutoSize = True
        Me.RadioButtonThird0.Checked = True
        Me.RadioButtonThird0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonThird0.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonThird0.Name = "RadioButtonThird0"
        Me.RadioButtonThird0.Size = New System.Drawing.Size(144, 19)
        Me.RadioButtonThird0.TabIndex = 14
        Me.RadioButtonThird0.TabStop = True
        Me.RadioButtonThird0.Text = "高い音を選択（カッ）"
        Me.RadioButtonThird0.UseVisualStyleBackColor = False
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.NumericUpDownCycleRepeat)
        Me.GroupBox28.Controls.Add(Me.RadioButtonCycleMeter1)
        Me.GroupBox28.Controls.Add(Me.RadioButtonCycleMeter4)
        Me.GroupBox28.Controls.Add(Me.RadioButtonCycleMeter3)
        Me.GroupBox28.Controls.Add(Me.RadioButtonCycleMeter2)
        Me.GroupBox28.Controls.Add(Me.Label28)
        Me.GroupBox28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(539, 285)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox28.TabIndex = 9
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "拍子のとり方"
        '
        'NumericUpDownCycleRepeat
        '
        Me.NumericUpDownCycleRepeat.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCycleRepeat.Location = New System.Drawing.Point(151, 22)
        Me.NumericUpDownCycleRepeat.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownCycleRepeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownCycleRepeat.Name = "NumericUpDownCycleRepeat"
        Me.NumericUpDownCycleRepeat.Size = New System.Drawing.Size(36, 26)
        Me.NumericUpDownCycleRepeat.TabIndex = 13
        Me.NumericUpDownCycleRepeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCycleRepeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButtonCycleMeter1
        '
        Me.RadioButtonCycleMeter1.AutoSize = True
        Me.RadioButtonCycleMeter1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCycleMeter1.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonCycleMeter1.Name = "RadioButtonCycleMeter1"
        Me.RadioButtonCycleMeter1.Size = New System.Drawing.Size(65, 19)
        Me.RadioButtonCycleMeter1.TabIndex = 9
        Me.RadioButtonCycleMeter1.Text = "１拍子"
        Me.RadioButtonCycleMeter1.UseVisualStyleBackColor = True
        '
        'RadioButtonCycleMeter4
        '
        Me.RadioButtonCycleMeter4.AutoSize = True
        Me.RadioButtonCycleMeter4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCycleMeter4.Location = New System.Drawing.Point(82, 44)
        Me.RadioButtonCycleMeter4.Name = "RadioButtonCycleMeter4"
        Me.RadioButtonCycleMeter4.Size = New System.Drawing.Size(65, 19)
        Me.RadioButtonCycleMeter4.TabIndex = 12
        Me.RadioButtonCycleMeter4.Text = "４拍子"
        Me.RadioButtonCycleMeter4.UseVisualStyleBackColor = True
        '
        'RadioButtonCycleMeter3
        '
        Me.RadioButtonCycleMeter3.AutoSize = True
        Me.RadioButtonCycleMeter3.Checked = True
        Me.RadioButtonCycleMeter3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCycleMeter3.Location = New System.Drawing.Point(82, 21)
        Me.RadioButtonCycleMeter3.Name = "RadioButtonCycleMeter3"
        Me.RadioButtonCycleMeter3.Size = New System.Drawing.Size(65, 19)
        Me.RadioButtonCycleMeter3.TabIndex = 10
        Me.RadioButtonCycleMeter3.TabStop = True
        Me.RadioButtonCycleMeter3.Text = "３拍子"
        Me.RadioButtonCycleMeter3.UseVisualStyleBackColor = True
        '
        'RadioButtonCycleMeter2
        '
        Me.RadioButtonCycleMeter2.AutoSize = True
        Me.RadioButtonCycleMeter2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCycleMeter2.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonCycleMeter2.Name = "RadioButtonCycleMeter2"
        Me.RadioButtonCycleMeter2.Size = New System.Drawing.Size(65, 19)
        Me.RadioButtonCycleMeter2.TabIndex = 11
        Me.RadioButtonCycleMeter2.Text = "２拍子"
        Me.RadioButtonCycleMeter2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(172, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 30)
        Me.Label28.TabIndex = 124
        Me.Label28.Text = "回ずつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "くりかえし"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HScrollBar_miliSec)
        Me.GroupBox2.Controls.Add(Me.CheckBoxPrecisionTimer)
        Me.GroupBox2.Controls.Add(Me.TrackBar_miliSec)
        Me.GroupBox2.Controls.Add(Me.ButtonMetroRingOrgan)
        Me.GroupBox2.Controls.Add(Me.ButtonMetroRingWood)
        Me.GroupBox2.Controls.Add(Me.Label222)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label185)
        Me.GroupBox2.Controls.Add(Me.Label184)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label_MetroTempo)
        Me.GroupBox2.Controls.Add(Me.Label_miliSec)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label_TempoDisp)
        Me.GroupBox2.Controls.Add(Me.TrackBar_organ)
        Me.GroupBox2.Controls.Add(Me.TrackBar_perco)
        Me.GroupBox2.Controls.Add(Me.TrackBar_perca)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label189)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "全体の拍子　　拍子（テンポ）と音（サウンド）によるメトロノーム"
        '
        'HScrollBar_miliSec
        '
        Me.HScrollBar_miliSec.Location = New System.Drawing.Point(73, 59)
        Me.HScrollBar_miliSec.Maximum = 249
        Me.HScrollBar_miliSec.Name = "HScrollBar_miliSec"
        Me.HScrollBar_miliSec.Size = New System.Drawing.Size(160, 20)
        Me.HScrollBar_miliSec.TabIndex = 2
        Me.HScrollBar_miliSec.TabStop = True
        '
        'CheckBoxPrecisionTimer
        '
        Me.CheckBoxPrecisionTimer.AutoSize = True
        Me.CheckBoxPrecisionTimer.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxPrecisionTimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxPrecisionTimer.Location = New System.Drawing.Point(689, 255)
        Me.CheckBoxPrecisionTimer.Name = "CheckBoxPrecisionTimer"
        Me.CheckBoxPrecisionTimer.Size = New System.Drawing.Size(71, 19)
        Me.CheckBoxPrecisionTimer.TabIndex = 8
        Me.CheckBoxPrecisionTimer.Text = "高精度"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrecisionTimer, resources.GetString("CheckBoxPrecisionTimer.ToolTip"))
        Me.CheckBoxPrecisionTimer.UseVisualStyleBackColor = False
        '
        'TrackBar_miliSec
        '
        Me.TrackBar_miliSec.AutoSize = False
        Me.TrackBar_miliSec.BackColor = System.Drawing.Color.DarkRed
        Me.TrackBar_miliSec.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.TrackBar_miliSec.LargeChange = 1
        Me.TrackBar_miliSec.Location = New System.Drawing.Point(16, 59)
        Me.TrackBar_miliSec.Maximum = 240
        Me.TrackBar_miliSec.Name = "TrackBar_miliSec"
        Me.TrackBar_miliSec.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_miliSec.Size = New System.Drawing.Size(45, 211)
        Me.TrackBar_miliSec.TabIndex = 1
        Me.TrackBar_miliSec.TickFrequency = 10
        Me.TrackBar_miliSec.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'ButtonMetroRingOrgan
        '
        Me.ButtonMetroRingOrgan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMetroRingOrgan.Location = New System.Drawing.Point(660, 197)
        Me.ButtonMetroRingOrgan.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMetroRingOrgan.Name = "ButtonMetroRingOrgan"
        Me.ButtonMetroRingOrgan.Size = New System.Drawing.Size(98, 45)
        Me.ButtonMetroRingOrgan.TabIndex = 7
        Me.ButtonMetroRingOrgan.Text = "音階付きで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "試聴"
        Me.ToolTip1.SetToolTip(Me.ButtonMetroRingOrgan, "１拍目は試聴ボタンを押した直後のタイミングになります。")
        Me.ButtonMetroRingOrgan.UseVisualStyleBackColor = True
        '
        'ButtonMetroRingWood
        '
        Me.ButtonMetroRingWood.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMetroRingWood.Location = New System.Drawing.Point(660, 150)
        Me.ButtonMetroRingWood.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMetroRingWood.Name = "ButtonMetroRingWood"
        Me.ButtonMetroRingWood.Size = New System.Drawing.Size(98, 45)
        Me.ButtonMetroRingWood.TabIndex = 6
        Me.ButtonMetroRingWood.Text = "音階なしで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "試聴"
        Me.ToolTip1.SetToolTip(Me.ButtonMetroRingWood, "１拍目は試聴ボタンを押した直後のタイミングになります。")
        Me.ButtonMetroRingWood.UseVisualStyleBackColor = True
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.Location = New System.Drawing.Point(135, 37)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(24, 16)
        Me.Label222.TabIndex = 123
        Me.Label222.Text = "＝"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(143, 247)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 12)
        Me.Label45.TabIndex = 121
        Me.Label45.Text = "（ＵＦＯカーソルのみ）"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(256, 144)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(171, 12)
        Me.Label185.TabIndex = 120
        Me.Label185.Text = "（パソコンの音量も調節してください）"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.Location = New System.Drawing.Point(256, 69)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(375, 12)
        Me.Label184.TabIndex = 119
        Me.Label184.Text = "（拍子のとり方により、相対的な感じ方は違ってきます。試聴してご確認ください）"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(631, 249)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(22, 15)
        Me.Label99.TabIndex = 118
        Me.Label99.Text = "大"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(252, 249)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(22, 15)
        Me.Label98.TabIndex = 117
        Me.Label98.Text = "小"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(213, 79)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 15)
        Me.Label95.TabIndex = 116
        Me.Label95.Text = "速"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(71, 79)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(22, 15)
        Me.Label94.TabIndex = 115
        Me.Label94.Text = "遅"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(160, 161)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 16)
        Me.Label74.TabIndex = 114
        Me.Label74.Text = "高（カッ）"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(629, 235)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(21, 13)
        Me.Label76.TabIndex = 112
        Me.Label76.Text = "+5"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(601, 235)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(21, 13)
        Me.Label77.TabIndex = 111
        Me.Label77.Text = "+4"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(575, 235)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(21, 13)
        Me.Label78.TabIndex = 110
        Me.Label78.Text = "+3"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(548, 235)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 13)
        Me.Label79.TabIndex = 109
        Me.Label79.Text = "+2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(521, 235)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 13)
        Me.Label80.TabIndex = 108
        Me.Label80.Text = "+1"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(250, 235)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(21, 13)
        Me.Label81.TabIndex = 107
        Me.Label81.Text = "-9"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(277, 235)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(21, 13)
        Me.Label82.TabIndex = 106
        Me.Label82.Text = "-8"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(304, 235)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(21, 13)
        Me.Label83.TabIndex = 105
        Me.Label83.Text = "-7"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(331, 235)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(21, 13)
        Me.Label84.TabIndex = 104
        Me.Label84.Text = "-6"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(358, 235)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(21, 13)
        Me.Label85.TabIndex = 103
        Me.Label85.Text = "-5"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(385, 235)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(21, 13)
        Me.Label86.TabIndex = 102
        Me.Label86.Text = "-4"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(412, 235)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(21, 13)
        Me.Label87.TabIndex = 101
        Me.Label87.Text = "-3"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(439, 235)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(21, 13)
        Me.Label90.TabIndex = 100
        Me.Label90.Text = "-2"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(467, 235)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(21, 13)
        Me.Label91.TabIndex = 99
        Me.Label91.Text = "-1"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(498, 235)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(14, 13)
        Me.Label92.TabIndex = 98
        Me.Label92.Text = "0"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(92, 161)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(56, 16)
        Me.Label93.TabIndex = 113
        Me.Label93.Text = "拍子木"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(241, 126)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(224, 16)
        Me.Label60.TabIndex = 95
        Me.Label60.Text = "各音量のバランスを調整できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(160, 189)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 16)
        Me.Label58.TabIndex = 93
        Me.Label58.Text = "低（コッ）"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(92, 217)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 16)
        Me.Label89.TabIndex = 92
        Me.Label89.Text = "音階"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(92, 189)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 16)
        Me.Label88.TabIndex = 91
        Me.Label88.Text = "拍子木"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(84, 126)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 16)
        Me.Label38.TabIndex = 55
        Me.Label38.Text = "音の大きさ"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(629, 38)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(51, 20)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "１拍="
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MetroTempo
        '
        Me.Label_MetroTempo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MetroTempo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_MetroTempo.Location = New System.Drawing.Point(162, 31)
        Me.Label_MetroTempo.Name = "Label_MetroTempo"
        Me.Label_MetroTempo.Size = New System.Drawing.Size(71, 26)
        Me.Label_MetroTempo.TabIndex = 32
        Me.Label_MetroTempo.Text = "Tempo"
        Me.Label_MetroTempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_miliSec
        '
        Me.Label_miliSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSec.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSec.Location = New System.Drawing.Point(680, 38)
        Me.Label_miliSec.Name = "Label_miliSec"
        Me.Label_miliSec.Size = New System.Drawing.Size(59, 20)
        Me.Label_miliSec.TabIndex = 34
        Me.Label_miliSec.Text = "0"
        Me.Label_miliSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(739, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 15)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(643, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(117, 20)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "小=速 大=遅" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(241, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(367, 32)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "基準となるメトロノームの、１拍分の速さを指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１分間の拍数（１秒１拍なら60拍）。小＝遅い、大＝速い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "拍子の速さ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(テンポ)"
        '
        'Label_TempoDisp
        '
        Me.Label_TempoDisp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_TempoDisp.Location = New System.Drawing.Point(126, 73)
        Me.Label_TempoDisp.Name = "Label_TempoDisp"
        Me.Label_TempoDisp.Size = New System.Drawing.Size(61, 35)
        Me.Label_TempoDisp.TabIndex = 96
        Me.Label_TempoDisp.Text = "●○"
        Me.Label_TempoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_organ
        '
        Me.TrackBar_organ.AutoSize = False
        Me.TrackBar_organ.LargeChange = 1
        Me.TrackBar_organ.Location = New System.Drawing.Point(248, 212)
        Me.TrackBar_organ.Maximum = 14
        Me.TrackBar_organ.Name = "TrackBar_organ"
        Me.TrackBar_organ.Size = New System.Drawing.Size(406, 45)
        Me.TrackBar_organ.TabIndex = 5
        Me.TrackBar_organ.Value = 9
        '
        'TrackBar_perco
        '
        Me.TrackBar_perco.AutoSize = False
        Me.TrackBar_perco.LargeChange = 1
        Me.TrackBar_perco.Location = New System.Drawing.Point(248, 184)
        Me.TrackBar_perco.Maximum = 14
        Me.TrackBar_perco.Name = "TrackBar_perco"
        Me.TrackBar_perco.Size = New System.Drawing.Size(406, 45)
        Me.TrackBar_perco.TabIndex = 4
        Me.TrackBar_perco.Value = 9
        '
        'TrackBar_perca
        '
        Me.TrackBar_perca.AutoSize = False
        Me.TrackBar_perca.LargeChange = 1
        Me.TrackBar_perca.Location = New System.Drawing.Point(248, 156)
        Me.TrackBar_perca.Maximum = 14
        Me.TrackBar_perca.Name = "TrackBar_perca"
        Me.TrackBar_perca.Size = New System.Drawing.Size(406, 45)
        Me.TrackBar_perca.TabIndex = 3
        Me.TrackBar_perca.Value = 9
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(134, 216)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(110, 32)
        Me.Label59.TabIndex = 94
        Me.Label59.Text = "ドレミファソラシド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ド  ミ  ソ  ド"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.Location = New System.Drawing.Point(106, 22)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(31, 40)
        Me.Label189.TabIndex = 122
        Me.Label189.Text = "♩"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 74)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(770, 431)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "初期エリア"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.Label261)
        Me.Panel8.Controls.Add(Me.Label125)
        Me.Panel8.Controls.Add(Me.Label51)
        Me.Panel8.Controls.Add(Me.GroupBox27)
        Me.Panel8.Controls.Add(Me.GroupBox1)
        Me.Panel8.Controls.Add(Me.LabelCarpetWHsample)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(770, 431)
        Me.Panel8.TabIndex = 129
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.Location = New System.Drawing.Point(272, 331)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(267, 36)
        Me.Label261.TabIndex = 136
        Me.Label261.Text = "（例示サイズが大きい場合に全体を確認するには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　追加表示されたスクロールバーでスクロー" & _
    "ルするか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当画面のワクをマウスのドラッグ操作で拡げてください。）"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(10, 285)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(434, 12)
        Me.Label125.TabIndex = 105
        Me.Label125.Text = "クリック回数分の画面分割で得られる、選択域の最終的な大きさ （予測概算値・ほぼ正確）"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(193, 302)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(346, 24)
        Me.Label51.TabIndex = 103
        Me.Label51.Text = "（この例示の大きさが [救出用カーペット] に引き継がれることになります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示を押しても [通常時] と [モー" & _
    "ド切替時] の選択を切替できます。）"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.GroupBox42)
        Me.GroupBox27.Controls.Add(Me.Label260)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown_ClickDepth2)
        Me.GroupBox27.Controls.Add(Me.Label256)
        Me.GroupBox27.Controls.Add(Me.Panel1)
        Me.GroupBox27.Controls.Add(Me.CheckBox_SelectedAreaSW)
        Me.GroupBox27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(539, 286)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(229, 142)
        Me.GroupBox27.TabIndex = 10
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "モード切替時"
        Me.ToolTip1.SetToolTip(Me.GroupBox27, "初期エリアの選択を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下記の範囲から開始できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択クリック回数と多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用として別個に指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これらは元になる領域が狭い場合を想定したもので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この他の項目は通常時と共用です。")
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Label173)
        Me.GroupBox42.Controls.Add(Me.Label171)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown_Area2Yoko)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown_Area2Tate)
        Me.GroupBox42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(130, 14)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(95, 52)
        Me.GroupBox42.TabIndex = 21
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "多分割"
        Me.ToolTip1.SetToolTip(Me.GroupBox42, "多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用に分割数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分" & _
        "割数を調節すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的になる場合があります。")
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label173.Location = New System.Drawing.Point(27, 15)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(17, 12)
        Me.Label173.TabIndex = 104
        Me.Label173.Text = "縦"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label173, "多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用に分割数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分割数を調節す" & _
        "ると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的になる場合があります。")
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label171.Location = New System.Drawing.Point(27, 37)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(17, 12)
        Me.Label171.TabIndex = 105
        Me.Label171.Text = "横"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label171, "多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用に分割数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分割" & _
        "数を調節すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的になる場合があります。")
        '
        'NumericUpDown_Area2Yoko
        '
        Me.NumericUpDown_Area2Yoko.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Area2Yoko.Location = New System.Drawing.Point(44, 29)
        Me.NumericUpDown_Area2Yoko.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_Area2Yoko.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_Area2Yoko.Name = "NumericUpDown_Area2Yoko"
        Me.NumericUpDown_Area2Yoko.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDown_Area2Yoko.TabIndex = 22
        Me.NumericUpDown_Area2Yoko.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Area2Yoko, "多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用に分割数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分割数を調節すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的になる場合があります。")
        Me.NumericUpDown_Area2Yoko.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown_Area2Tate
        '
        Me.NumericUpDown_Area2Tate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Area2Tate.Location = New System.Drawing.Point(44, 8)
        Me.NumericUpDown_Area2Tate.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_Area2Tate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_Area2Tate.Name = "NumericUpDown_Area2Tate"
        Me.NumericUpDown_Area2Tate.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDown_Area2Tate.TabIndex = 21
        Me.NumericUpDown_Area2Tate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Area2Tate, "多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用に分割数を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元になる領域が狭い場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分割数を調節すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "効率的になる場合があります。")
        Me.NumericUpDown_Area2Tate.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.Location = New System.Drawing.Point(90, 1)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(107, 12)
        Me.Label260.TabIndex = 114
        Me.Label260.Text = "（特定範囲から分割）"
        Me.ToolTip1.SetToolTip(Me.Label260, "初期エリアの選択を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下記の範囲から開始できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択クリック回数と多分割の場合に対しては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時用として別個に指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これらは元になる領域が狭い場合を想定したもので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この他の項目は通常時と共用です。")
        '
        'NumericUpDown_ClickDepth2
        '
        Me.NumericUpDown_ClickDepth2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_ClickDepth2.Location = New System.Drawing.Point(52, 30)
        Me.NumericUpDown_ClickDepth2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_ClickDepth2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_ClickDepth2.Name = "NumericUpDown_ClickDepth2"
        Me.NumericUpDown_ClickDepth2.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDown_ClickDepth2.TabIndex = 20
    End Sub

End Class
