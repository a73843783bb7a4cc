Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ：この手続きは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        '
        'RadioButtonBW2
        '
        Me.RadioButtonBW2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW2.Location = New System.Drawing.Point(103, 0)
        Me.RadioButtonBW2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW2.Name = "RadioButtonBW2"
        Me.RadioButtonBW2.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW2.TabIndex = 2
        Me.RadioButtonBW2.Text = "網版"
        Me.RadioButtonBW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW2, "［網版］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　オーダード・ディザリングという手法を用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　昔の新聞などに見られた網版写真のような、粗めの白黒画像を作ります。")
        Me.RadioButtonBW2.UseVisualStyleBackColor = True
        '
        'RadioButtonBW1
        '
        Me.RadioButtonBW1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW1.AutoSize = True
        Me.RadioButtonBW1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW1.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW1.Location = New System.Drawing.Point(63, 0)
        Me.RadioButtonBW1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW1.Name = "RadioButtonBW1"
        Me.RadioButtonBW1.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW1.TabIndex = 1
        Me.RadioButtonBW1.Text = "砂絵"
        Me.RadioButtonBW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW1, "［砂絵］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　ランダム・ディザリングという手法を用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　ザラザラした砂絵（もしくは砂嵐）のような、粗い白黒画像を作ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "描画に乱数を用いているため、描画する度に多少異なる結果となります。")
        Me.RadioButtonBW1.UseVisualStyleBackColor = True
        '
        'RadioButtonBW0
        '
        Me.RadioButtonBW0.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW0.AutoSize = True
        Me.RadioButtonBW0.Checked = True
        Me.RadioButtonBW0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW0.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW0.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW0.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW0.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonBW0.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW0.Name = "RadioButtonBW0"
        Me.RadioButtonBW0.Size = New System.Drawing.Size(63, 21)
        Me.RadioButtonBW0.TabIndex = 0
        Me.RadioButtonBW0.TabStop = True
        Me.RadioButtonBW0.Text = "しきい値"
        Me.RadioButtonBW0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW0, resources.GetString("RadioButtonBW0.ToolTip"))
        Me.RadioButtonBW0.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.TrackBarSIKII, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.NumericUpDownSIKII, 0, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(774, 75)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel18.TabIndex = 21
        '
        'TrackBarSIKII
        '
        Me.TrackBarSIKII.BackColor = System.Drawing.Color.White
        Me.TrackBarSIKII.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarSIKII.LargeChange = 10
        Me.TrackBarSIKII.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarSIKII.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarSIKII.Maximum = 100
        Me.TrackBarSIKII.Name = "TrackBarSIKII"
        Me.TrackBarSIKII.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarSIKII.TabIndex = 68
        Me.TrackBarSIKII.TabStop = False
        Me.TrackBarSIKII.TickFrequency = 10
        Me.TrackBarSIKII.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownSIKII
        '
        Me.NumericUpDownSIKII.BackColor = System.Drawing.Color.White
        Me.NumericUpDownSIKII.DecimalPlaces = 2
        Me.NumericUpDownSIKII.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSIKII.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSIKII.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownSIKII.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownSIKII.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownSIKII.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSIKII.Name = "NumericUpDownSIKII"
        Me.NumericUpDownSIKII.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownSIKII.TabIndex = 66
        Me.NumericUpDownSIKII.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonInitALL
        '
        Me.ButtonInitALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonInitALL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInitALL.Location = New System.Drawing.Point(1155, 124)
        Me.ButtonInitALL.Name = "ButtonInitALL"
        Me.ButtonInitALL.Size = New System.Drawing.Size(99, 21)
        Me.ButtonInitALL.TabIndex = 44
        Me.ButtonInitALL.TabStop = False
        Me.ButtonInitALL.Text = "すべて初期値"
        Me.ToolTip1.SetToolTip(Me.ButtonInitALL, "［すべて初期値］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　本項（白枠内および画質調整）のすべての項目を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　わかりやすさのために設けた初期値に戻します。")
        Me.ButtonInitALL.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.TrackBarGAMMA, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.NumericUpDownGAMMA, 0, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(774, 49)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel16.TabIndex = 19
        '
        'TrackBarGAMMA
        '
        Me.TrackBarGAMMA.BackColor = System.Drawing.Color.White
        Me.TrackBarGAMMA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarGAMMA.LargeChange = 10
        Me.TrackBarGAMMA.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarGAMMA.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarGAMMA.Maximum = 400
        Me.TrackBarGAMMA.Name = "TrackBarGAMMA"
        Me.TrackBarGAMMA.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarGAMMA.TabIndex = 68
        Me.TrackBarGAMMA.TabStop = False
        Me.TrackBarGAMMA.TickFrequency = 25
        Me.TrackBarGAMMA.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownGAMMA
        '
        Me.NumericUpDownGAMMA.BackColor = System.Drawing.Color.White
        Me.NumericUpDownGAMMA.DecimalPlaces = 2
        Me.NumericUpDownGAMMA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownGAMMA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownGAMMA.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownGAMMA.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownGAMMA.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownGAMMA.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownGAMMA.Name = "NumericUpDownGAMMA"
        Me.NumericUpDownGAMMA.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownGAMMA.TabIndex = 66
        Me.NumericUpDownGAMMA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.TrackBarRGBb, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.NumericUpDownRGBb, 0, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(293, 75)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel11.TabIndex = 9
        Me.TableLayoutPanel11.TabStop = True
        '
        'TrackBarRGBb
        '
        Me.TrackBarRGBb.BackColor = System.Drawing.Color.Blue
        Me.TrackBarRGBb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBb.LargeChange = 10
        Me.TrackBarRGBb.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarRGBb.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBb.Maximum = 1000
        Me.TrackBarRGBb.Name = "TrackBarRGBb"
        Me.TrackBarRGBb.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBb.TabIndex = 68
        Me.TrackBarRGBb.TabStop = False
        Me.TrackBarRGBb.TickFrequency = 100
        Me.TrackBarRGBb.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBb
        '
        Me.NumericUpDownRGBb.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDownRGBb.DecimalPlaces = 2
        Me.NumericUpDownRGBb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBb.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBb.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownRGBb.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBb.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBb.Name = "NumericUpDownRGBb"
        Me.NumericUpDownRGBb.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownRGBb.TabIndex = 66
        Me.NumericUpDownRGBb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.TrackBarRGBg, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.NumericUpDownRGBg, 0, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(293, 49)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel10.TabIndex = 8
        Me.TableLayoutPanel10.TabStop = True
        '
        'TrackBarRGBg
        '
        Me.TrackBarRGBg.BackColor = System.Drawing.Color.Green
        Me.TrackBarRGBg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBg.LargeChange = 10
        Me.TrackBarRGBg.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarRGBg.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBg.Maximum = 1000
        Me.TrackBarRGBg.Name = "TrackBarRGBg"
        Me.TrackBarRGBg.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBg.TabIndex = 68
        Me.TrackBarRGBg.TabStop = False
        Me.TrackBarRGBg.TickFrequency = 100
        Me.TrackBarRGBg.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBg
        '
        Me.NumericUpDownRGBg.BackColor = System.Drawing.Color.Green
        Me.NumericUpDownRGBg.DecimalPlaces = 2
        Me.NumericUpDownRGBg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBg.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownRGBg.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBg.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBg.Name = "NumericUpDownRGBg"
        Me.NumericUpDownRGBg.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownRGBg.TabIndex = 66
        Me.NumericUpDownRGBg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TrackBarRGBr, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.NumericUpDownRGBr, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(293, 23)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel5.TabIndex = 7
        Me.TableLayoutPanel5.TabStop = True
        '
        'TrackBarRGBr
        '
        Me.TrackBarRGBr.BackColor = System.Drawing.Color.Red
        Me.TrackBarRGBr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBr.LargeChange = 10
        Me.TrackBarRGBr.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarRGBr.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBr.Maximum = 1000
        Me.TrackBarRGBr.Name = "TrackBarRGBr"
        Me.TrackBarRGBr.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBr.TabIndex = 68
        Me.TrackBarRGBr.TabStop = False
        Me.TrackBarRGBr.TickFrequency = 100
        Me.TrackBarRGBr.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBr
        '
        Me.NumericUpDownRGBr.BackColor = System.Drawing.Color.Red
        Me.NumericUpDownRGBr.DecimalPlaces = 2
        Me.NumericUpDownRGBr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBr.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBr.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBr.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownRGBr.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBr.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBr.Name = "NumericUpDownRGBr"
        Me.NumericUpDownRGBr.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownRGBr.TabIndex = 66
        Me.NumericUpDownRGBr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 9
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.5!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.5!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.5!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam3, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam8, 8, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam7, 7, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam1, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam6, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam5, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam4, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam2, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButtonParam0, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(62, 101)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(431, 21)
        Me.TableLayoutPanel9.TabIndex = 6
        '
        'RadioButtonParam3
        '
        Me.RadioButtonParam3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam3.AutoSize = True
        Me.RadioButtonParam3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam3.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam3.Location = New System.Drawing.Point(134, 0)
        Me.RadioButtonParam3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam3.Name = "RadioButtonParam3"
        Me.RadioButtonParam3.Size = New System.Drawing.Size(45, 21)
        Me.RadioButtonParam3.TabIndex = 4
        Me.RadioButtonParam3.Text = "ex601"
        Me.RadioButtonParam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam3, "[ex601]　標準画質テレビ(SDTV)の係数を粗くしたもの。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "（SDTV,ex601,NTSC-1,2,3 は数値的に近いため、明確な違いはありません。）")
        Me.RadioButtonParam3.UseVisualStyleBackColor = True
        '
        'RadioButtonParam8
        '
        Me.RadioButtonParam8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam8.AutoSize = True
        Me.RadioButtonParam8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam8.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam8.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam8.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam8.Location = New System.Drawing.Point(389, 0)
        Me.RadioButtonParam8.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam8.Name = "RadioButtonParam8"
        Me.RadioButtonParam8.Size = New System.Drawing.Size(42, 21)
        Me.RadioButtonParam8.TabIndex = 9
        Me.RadioButtonParam8.Text = "任意"
        Me.RadioButtonParam8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam8, "[任意]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　係数を自分で調節している場合。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.5　（初期値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "係数（任意）の数値入力欄は、当画面の右のほうにあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "はじめは見えていませんので、下段の「拡張」ボタンを押すか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "当画面の右側の外枠を右方向へドラッグして、画面を拡げてご利用ください。")
        Me.RadioButtonParam8.UseVisualStyleBackColor = True
        '
        'RadioButtonParam7
        '
        Me.RadioButtonParam7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam7.AutoSize = True
        Me.RadioButtonParam7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam7.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam7.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam7.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam7.Location = New System.Drawing.Point(338, 0)
        Me.RadioButtonParam7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam7.Name = "RadioButtonParam7"
        Me.RadioButtonParam7.Size = New System.Drawing.Size(51, 21)
        Me.RadioButtonParam7.TabIndex = 8
        Me.RadioButtonParam7.Text = "YCgCo"
        Me.RadioButtonParam7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam7, "[YCgCo]　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "YCgCo色空間で使われる係数。")
        Me.RadioButtonParam7.UseVisualStyleBackColor = True
        '
        'RadioButtonParam1
        '
        Me.RadioButtonParam1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam1.AutoSize = True
        Me.RadioButtonParam1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam1.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam1.Location = New System.Drawing.Point(40, 0)
        Me.RadioButtonParam1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam1.Name = "RadioButtonParam1"
        Me.RadioButtonParam1.Size = New System.Drawing.Size(47, 21)
        Me.RadioButtonParam1.TabIndex = 1
        Me.RadioButtonParam1.Text = "HDTV"
        Me.RadioButtonParam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam1, resources.GetString("RadioButtonParam1.ToolTip"))
        Me.RadioButtonParam1.UseVisualStyleBackColor = True
        '
        'RadioButtonParam6
        '
        Me.RadioButtonParam6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam6.AutoSize = True
        Me.RadioButtonParam6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam6.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam6.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam6.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam6.Location = New System.Drawing.Point(285, 0)
        Me.RadioButtonParam6.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam6.Name = "RadioButtonParam6"
        Me.RadioButtonParam6.Size = New System.Drawing.Size(53, 21)
        Me.RadioButtonParam6.TabIndex = 7
        Me.RadioButtonParam6.Text = "NTSC3"
        Me.RadioButtonParam6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam6, "[NTSC3]　NTSC方式・その３（海外のアナログテレビ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.298839" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.586811" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.114350" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "海外におけるNTSCでよく使われるとされる係数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "（SDTV,ex601,NTSC-1,2,3 は数値的に近いため、明確な違いはありません。）")
        Me.RadioButtonParam6.UseVisualStyleBackColor = True
        '
        'RadioButtonParam5
        '
        Me.RadioButtonParam5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam5.AutoSize = True
        Me.RadioButtonParam5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam5.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam5.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam5.Location = New System.Drawing.Point(232, 0)
        Me.RadioButtonParam5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam5.Name = "RadioButtonParam5"
        Me.RadioButtonParam5.Size = New System.Drawing.Size(53, 21)
        Me.RadioButtonParam5.TabIndex = 6
        Me.RadioButtonParam5.Text = "NTSC2"
        Me.RadioButtonParam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam5, "[NTSC2]　NTSC方式・その２（日本のアナログテレビ-2）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.298912" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.586611" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.114478" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "日本国内でもっとも一般に使われていると見られる係数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "（SDTV,ex601,NTSC-1,2,3 は数値的に近いため、明確な違いはありません。）")
        Me.RadioButtonParam5.UseVisualStyleBackColor = True
        '
        'RadioButtonParam4
        '
        Me.RadioButtonParam4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam4.AutoSize = True
        Me.RadioButtonParam4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam4.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam4.Location = New System.Drawing.Point(179, 0)
        Me.RadioButtonParam4.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam4.Name = "RadioButtonParam4"
        Me.RadioButtonParam4.Size = New System.Drawing.Size(53, 21)
        Me.RadioButtonParam4.TabIndex = 5
        Me.RadioButtonParam4.Text = "NTSC1"
        Me.RadioButtonParam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam4, resources.GetString("RadioButtonParam4.ToolTip"))
        Me.RadioButtonParam4.UseVisualStyleBackColor = True
        '
        'RadioButtonParam2
        '
        Me.RadioButtonParam2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam2.AutoSize = True
        Me.RadioButtonParam2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam2.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam2.Location = New System.Drawing.Point(87, 0)
        Me.RadioButtonParam2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam2.Name = "RadioButtonParam2"
        Me.RadioButtonParam2.Size = New System.Drawing.Size(47, 21)
        Me.RadioButtonParam2.TabIndex = 3
        Me.RadioButtonParam2.Text = "SDTV"
        Me.RadioButtonParam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam2, resources.GetString("RadioButtonParam2.ToolTip"))
        Me.RadioButtonParam2.UseVisualStyleBackColor = True
        '
        'RadioButtonParam0
        '
        Me.RadioButtonParam0.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonParam0.AutoSize = True
        Me.RadioButtonParam0.Checked = True
        Me.RadioButtonParam0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonParam0.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonParam0.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonParam0.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonParam0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonParam0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonParam0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonParam0.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonParam0.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonParam0.Name = "RadioButtonParam0"
        Me.RadioButtonParam0.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonParam0.TabIndex = 0
        Me.RadioButtonParam0.TabStop = True
        Me.RadioButtonParam0.Text = "標準"
        Me.RadioButtonParam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonParam0, "[標準]　パソコンでデジタル画像を扱う際の標準とされる係数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　R　0.3086" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　G　0.6094" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　B　0.0820")
        Me.RadioButtonParam0.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TrackBarContrast, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.NumericUpDownContrast, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(62, 49)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel8.TabIndex = 2
        Me.TableLayoutPanel8.TabStop = True
        '
        'TrackBarContrast
        '
        Me.TrackBarContrast.BackColor = System.Drawing.Color.White
        Me.TrackBarContrast.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarContrast.LargeChange = 10
        Me.TrackBarContrast.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarContrast.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarContrast.Maximum = 100
        Me.TrackBarContrast.Minimum = -100
        Me.TrackBarContrast.Name = "TrackBarContrast"
        Me.TrackBarContrast.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarContrast.TabIndex = 68
        Me.TrackBarContrast.TabStop = False
        Me.TrackBarContrast.TickFrequency = 10
        Me.TrackBarContrast.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownContrast
        '
        Me.NumericUpDownContrast.BackColor = System.Drawing.Color.White
        Me.NumericUpDownContrast.DecimalPlaces = 1
        Me.NumericUpDownContrast.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownContrast.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownContrast.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownContrast.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownContrast.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownContrast.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownContrast.Name = "NumericUpDownContrast"
        Me.NumericUpDownContrast.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownContrast.TabIndex = 2
        Me.NumericUpDownContrast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(9, 101)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 36)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "係数選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・彩度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・白黒/係数（優先）"
        Me.ToolTip1.SetToolTip(Me.Label41, "［係数選択］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　画像を白黒に変換する際に、RGB値に掛ける「係数」を選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "この選択は次の調整方式において有効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　• 彩度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　• 白黒/係数（優先）")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(33, 77)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 31
        Me.Label40.Text = "彩度"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(28, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 12)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "明るさ"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.TrackBarBrightness, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.NumericUpDownBrightness, 0, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(62, 23)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel7.TabIndex = 1
        Me.TableLayoutPanel7.TabStop = True
        '
        'TrackBarBrightness
        '
        Me.TrackBarBrightness.BackColor = System.Drawing.Color.White
        Me.TrackBarBrightness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarBrightness.LargeChange = 10
        Me.TrackBarBrightness.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarBrightness.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarBrightness.Maximum = 100
        Me.TrackBarBrightness.Minimum = -100
        Me.TrackBarBrightness.Name = "TrackBarBrightness"
        Me.TrackBarBrightness.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarBrightness.TabIndex = 68
        Me.TrackBarBrightness.TabStop = False
        Me.TrackBarBrightness.TickFrequency = 10
        Me.TrackBarBrightness.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownBrightness
        '
        Me.NumericUpDownBrightness.BackColor = System.Drawing.Color.White
        Me.NumericUpDownBrightness.DecimalPlaces = 1
        Me.NumericUpDownBrightness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownBrightness.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownBrightness.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownBrightness.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownBrightness.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownBrightness.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownBrightness.Name = "NumericUpDownBrightness"
        Me.NumericUpDownBrightness.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownBrightness.TabIndex = 1
        Me.NumericUpDownBrightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TrackBarSATURATION, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.NumericUpDownSATURATION, 0, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(62, 75)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel6.TabIndex = 3
        Me.TableLayoutPanel6.TabStop = True
        '
        'TrackBarSATURATION
        '
        Me.TrackBarSATURATION.BackColor = System.Drawing.Color.White
        Me.TrackBarSATURATION.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarSATURATION.LargeChange = 1
        Me.TrackBarSATURATION.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarSATURATION.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarSATURATION.Maximum = 100
        Me.TrackBarSATURATION.Minimum = -100
        Me.TrackBarSATURATION.Name = "TrackBarSATURATION"
        Me.TrackBarSATURATION.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarSATURATION.TabIndex = 68
        Me.TrackBarSATURATION.TabStop = False
        Me.TrackBarSATURATION.TickFrequency = 10
        Me.TrackBarSATURATION.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownSATURATION
        '
        Me.NumericUpDownSATURATION.BackColor = System.Drawing.Color.White
        Me.NumericUpDownSATURATION.DecimalPlaces = 1
        Me.NumericUpDownSATURATION.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSATURATION.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSATURATION.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSATURATION.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownSATURATION.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownSATURATION.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownSATURATION.Name = "NumericUpDownSATURATION"
        Me.NumericUpDownSATURATION.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownSATURATION.TabIndex = 3
        Me.NumericUpDownSATURATION.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 12)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "コントラスト"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(280, 81)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 12)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "B"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(280, 55)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 12)
        Me.Label44.TabIndex = 39
        Me.Label44.Text = "G"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(280, 29)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 12)
        Me.Label43.TabIndex = 37
        Me.Label43.Text = "R"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(505, 101)
        Me.Label58.Name = "Label58"
    End Sub

End Class
