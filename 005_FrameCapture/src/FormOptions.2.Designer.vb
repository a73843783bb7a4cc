Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        '
        'NumericUpDown_B
        '
        Me.NumericUpDown_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_B.Name = "NumericUpDown_B"
        Me.NumericUpDown_B.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_B.TabIndex = 5
        Me.NumericUpDown_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_ColorR
        '
        Me.TrackBar_ColorR.BackColor = System.Drawing.Color.Red
        Me.TrackBar_ColorR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorR.LargeChange = 1
        Me.TrackBar_ColorR.Location = New System.Drawing.Point(121, 0)
        Me.TrackBar_ColorR.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorR.Maximum = 255
        Me.TrackBar_ColorR.Name = "TrackBar_ColorR"
        Me.TrackBar_ColorR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar_ColorR.Size = New System.Drawing.Size(230, 25)
        Me.TrackBar_ColorR.TabIndex = 52
        Me.TrackBar_ColorR.TabStop = False
        Me.TrackBar_ColorR.TickFrequency = 64
        Me.TrackBar_ColorR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Button_ColorTrackSync
        '
        Me.Button_ColorTrackSync.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ColorTrackSync.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ColorTrackSync.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_ColorTrackSync.Location = New System.Drawing.Point(351, 0)
        Me.Button_ColorTrackSync.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ColorTrackSync.Name = "Button_ColorTrackSync"
        Me.TableLayoutPanel13.SetRowSpan(Me.Button_ColorTrackSync, 3)
        Me.Button_ColorTrackSync.Size = New System.Drawing.Size(23, 76)
        Me.Button_ColorTrackSync.TabIndex = 7
        Me.Button_ColorTrackSync.Text = "⏋" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "┤" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⏌"
        Me.Button_ColorTrackSync.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 25)
        Me.Label46.TabIndex = 66
        Me.Label46.Text = "R"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonColorDialog
        '
        Me.ButtonColorDialog.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonColorDialog.Location = New System.Drawing.Point(446, 68)
        Me.ButtonColorDialog.Name = "ButtonColorDialog"
        Me.ButtonColorDialog.Size = New System.Drawing.Size(47, 21)
        Me.ButtonColorDialog.TabIndex = 3
        Me.ButtonColorDialog.Text = "標準"
        Me.ButtonColorDialog.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TableLayoutPanel32)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label38)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 255)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1259, 77)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "透明度 (照準)"
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel32.ColumnCount = 2
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.TrackBar_tgtA, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.NumericUpDown_tgtA, 0, 0)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(78, 20)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 1
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(328, 25)
        Me.TableLayoutPanel32.TabIndex = 5
        '
        'TrackBar_tgtA
        '
        Me.TrackBar_tgtA.BackColor = System.Drawing.Color.White
        Me.TrackBar_tgtA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_tgtA.LargeChange = 1
        Me.TrackBar_tgtA.Location = New System.Drawing.Point(53, 0)
        Me.TrackBar_tgtA.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_tgtA.Maximum = 100
        Me.TrackBar_tgtA.Name = "TrackBar_tgtA"
        Me.TrackBar_tgtA.Size = New System.Drawing.Size(275, 25)
        Me.TrackBar_tgtA.TabIndex = 68
        Me.TrackBar_tgtA.TabStop = False
        Me.TrackBar_tgtA.TickFrequency = 10
        Me.TrackBar_tgtA.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_tgtA.Value = 100
        '
        'NumericUpDown_tgtA
        '
        Me.NumericUpDown_tgtA.BackColor = System.Drawing.Color.White
        Me.NumericUpDown_tgtA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_tgtA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_tgtA.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown_tgtA.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown_tgtA.Name = "NumericUpDown_tgtA"
        Me.NumericUpDown_tgtA.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_tgtA.TabIndex = 0
        Me.NumericUpDown_tgtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_tgtA, "［透明度］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　照準の透明度を変更できます。")
        Me.NumericUpDown_tgtA.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(132, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(284, 12)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "（透過量、[不]透明度。）パーセント表記、初期値［50％］。"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(78, 50)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(405, 24)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "「照準を表示」ボタンで撮影対象域に引くことのできる、ガイドラインの目盛りなどです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更の結果は再表示してご確認ください。なお、こちらも実質［25" & _
            "％］までとしています。"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1259, 77)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "透明度 (フレーム)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(134, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(284, 12)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "（透過量、[不]透明度。）パーセント表記、初期値［85％］。"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(78, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(400, 24)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "ここでは［0％］も試せますが、実際には、完全な透明では操作不能に陥り危険なため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＯＫボタンの時点で［25％］未満は有効化できな" & _
            "いよう、安全化対策を施しています。"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.TrackBar_ColorA, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.NumericUpDown_A, 0, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(78, 20)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(328, 25)
        Me.TableLayoutPanel14.TabIndex = 4
        '
        'TrackBar_ColorA
        '
        Me.TrackBar_ColorA.BackColor = System.Drawing.Color.White
        Me.TrackBar_ColorA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorA.LargeChange = 1
        Me.TrackBar_ColorA.Location = New System.Drawing.Point(53, 0)
        Me.TrackBar_ColorA.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorA.Maximum = 100
        Me.TrackBar_ColorA.Name = "TrackBar_ColorA"
        Me.TrackBar_ColorA.Size = New System.Drawing.Size(275, 25)
        Me.TrackBar_ColorA.TabIndex = 68
        Me.TrackBar_ColorA.TabStop = False
        Me.TrackBar_ColorA.TickFrequency = 10
        Me.TrackBar_ColorA.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_ColorA.Value = 100
        '
        'NumericUpDown_A
        '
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
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel29)
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.TabPage2.Size = New System.Drawing.Size(1280, 344)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "対象域"
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(-1199, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(117, 12)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "（数値はすべてピクセル）"
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 1
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox11, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox3, 0, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.GroupBox2, 0, 2)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 4
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(1274, 335)
        Me.TableLayoutPanel29.TabIndex = 37
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label54)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1259, 50)
        Me.GroupBox11.TabIndex = 36
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "ウインドウで選択"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(50, 35)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(348, 12)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "（撮影範囲を対象ウインドウの枠内にするか外枠を含めるかが選べます。）"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(33, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(363, 12)
        Me.Label53.TabIndex = 52
        Me.Label53.Text = "右上に設置してある［対象選択］ボタンをご利用ください。 （一部対象外あり）"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxCENTER)
        Me.GroupBox3.Controls.Add(Me.ButtonCTR2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(8, 254)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1259, 78)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "　　　　　　　　　"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Info
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(410, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 12)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "注：中央について"
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        '
        'TableLayoutPanel3
        '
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
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(186, 55)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(307, 21)
        Me.TableLayoutPanel3.TabIndex = 21
        '
        'RadioButtonCenterX
        '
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
        '
        'LabelSZ
        '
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
        '
        'RadioButtonCenterW
        '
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
        '
        'RadioButtonCenterD
        '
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
        '
        'LabelPT
        '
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
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(46, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 12)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "中央移動先の詳細："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBoxCENTER
        '
        Me.CheckBoxCENTER.AutoSize = True
        Me.CheckBoxCENTER.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCENTER.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxCENTER.Name = "CheckBoxCENTER"
        Me.CheckBoxCENTER.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxCENTER.TabIndex = 20
        Me.CheckBoxCENTER.Text = "中央へ移動"
        Me.CheckBoxCENTER.UseVisualStyleBackColor = True
        '
        'ButtonCTR2
        '
        Me.ButtonCTR2.Enabled = False
        Me.ButtonCTR2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCTR2.Location = New System.Drawing.Point(100, 33)
        Me.ButtonCTR2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCTR2.Name = "ButtonCTR2"
        Me.ButtonCTR2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonCTR2.TabIndex = 15
        Me.ButtonCTR2.TabStop = False
        Me.ButtonCTR2.Text = "□"
        Me.ButtonCTR2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "チェックを入れてＯＫを押すと、撮影対象域を、画面の中央部へ移動します。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(426, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "（本体画面の　　　（「中央へ移動」ボタン）を押した場合も、以下の選択が適用されます。）"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonFileSize)
        Me.GroupBox1.Controls.Add(Me.ButtonPastSize)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSIZE)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownSizeHeight)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownSizeWidth)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1259, 105)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "　　　　　　　"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownHeight = 300
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 500
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"画面サイズ　：　代表的なサイズは以下からも選択できます。", "----- [HD] High-definition", "【640×360】 nHD (one Nineth of full HD | FHD/9) [16:9]", "【960×540】 qHD (one Quarter of full HD | FHD/4) [16:9]", "【1280×720】 HD (High Definition)● [16:9]、720p、HD 720、Android等", "【1600×900】 HD+ (HD plus) [16:9]、900p", "【1920×1080】 FHD (Full HD)■ [16:9]、1080p、HD 1080、iMa" & _
                    "c 21.5インチ、Android等", "【2048×1080】 DCI 2K [256:135](≒17:9)、デジタルシネマ2K", "【2160×1080】 (smartphones) [2:1](18:9)", "【2340×1080】 FHD+ (Full HD plus) [13:6] (smartphones)", "【2560×1080】 UW-FHD (UltraWide Full HD) [64:27](≒7:3)", "【2560×1440】 QHD (Quad HD | HD*4) [16:9]、WQHD (Wide Quad HD)、1440p", "【2960×1440】 (smartphones) [37:18](18.5:9)", "【3200×1800】 QHD+ (Quad HD plus) [16:9]、WQHD+ (Wide " & _
                    "Quad HD plus)", "【3440×1440】 UW-QHD (UltraWide Quad HD) [43:18](≒21:9)", "【3840×1600】 UW-QHD+ (UltraWide Quad HD plus) [12:5]、UW4K、WQHD+、QHD+", "【3840×2160】 4K UHD (4K Ultra HD) [16:9]、QFHD (Quad Full HD | FHD*4)", "【4096×2160】 DCI 4K [256:135](≒17:9)、デジタルシネマ4K", "【5120×2880】 5K [16:9]、iMac 27インチRetina5K、iMac Pro (Black)", "【7680×4320】 8K UHD (8K Ultra HD) [16:9]、FUHD (Full Ultra HD)", "【8" & _
                    "192×4320】 DCI 8K [256:135](≒17:9)、デジタルシネマ8K", "【10240×4320】 10K [64:27](≒21:9)", "----- [VGA] Video Graphics Array", "【160×120】 QQVGA (Quarter Quarter VGA | VGA/16) [4:3]", "【240×160】 HQVGA (Half Quarter VGA) [3:2]", "【320×240】 QVGA (Quarter VGA | VGA/4) [4:3]、ワンセグ", "【360×240】 WQVGA (Wide Quarter VGA) [3:2]", "【384×240】 WQVGA (Wide Quarter VGA) [8:5](16:10)", "【400×240】 WQVGA (Wide Quarter VGA) [5:3]", "" & _
                    "【428×240】 WQVGA (Wide Quarter VGA) [107:60](≒16:9)", "【432×240】 WQVGA (Wide Quarter VGA) [9:5]、iPod Nano 7G", "【480×270】 WQVGA (Wide Quarter VGA) [16:9]、HVGA", "【400×300】 QSVGA (Quarter Super VGA) [4:3]", "【480×320】 HVGA (Half-size VGA) [3:2]", "【480×360】 HVGA (Half-size VGA) [4:3]", "【640×240】 HVGA (Half-size VGA) [8:3]", "【640×480】 VGA (Video Graphics Array)● [4:3]、SD、Mac 13インチ、BlackBerry", "【640×360】 WVGA (Wide VGA) [16:9]" & _
                    "", "【720×480】 WVGA (Wide VGA) [3:2]", "【768×480】 WVGA (Wide VGA) [8:5](16:10)", "【800×450】 WVGA (Wide VGA) [16:9]", "【800×480】 WVGA (Wide VGA) [5:3]", "【854×480】 FWVGA (Full Wide VGA) [427:240](≒16:9)", "【864×480】 FWVGA+ (Full Wide VGA plus) [9:5]", "【800×600】 SVGA (Super VGA)、UVGA (Ultra VGA) [4:3]", "【960×640】 DVGA (Double-size VGA) [3:2]", "【1024×480】 UWVGA (Ultra Wide VGA) [32:15](≒17:8)", "【1024×576】 WSVGA (Wide Super VGA) [16:9]", "【10" & _
                    "24×600】 WSVGA (Wide Super VGA) [128:75](≒17:10)", "【1280×600】 UWSVGA (Ultra Wide Super VGA) [32:15](≒17:8)", "【1280×960】 QVGA (Quad VGA | VGA*4) [4:3] <NOTE: not a consistent usage>", "----- [XGA] Extended Graphics Array", "【1024×768】 XGA (eXtended Graphics Array)● [4:3]", "【1152×768】 WXGA (Wide XGA) [3:2]", "【1280×720】 WXGA (Wide XGA) [16:9]", "【1280×768】 WXGA (Wide XGA) [5:3]", "【1280×800】 WXGA (Wide XGA) [8:5](16:" & _
                    "10)", "【1344×768】 WXGA (Wide XGA) [7:4]", "【1360×768】 WXGA (Wide XGA) [85:48](≒16:9)", "【1366×768】 FWXGA (Full Wide XGA) [683:384](≒16:9)、WXGA、HD、フルワイドXGA", "【1152×864】 XGA+ (XGA plus) [4:3]", "【1152×870】 XGA+ (XGA plus) [192:145](≒4:3)、Mac 21インチ", "【1152×900】 XGA+ (XGA plus) [32:25](≒4:3)、Sun 21インチ", "【1120×832】 XGA+ (XGA plus) [35:26](≒11:8)、NeXT 21インチ", "【1440×900】 WXGA+" & _
                    " (Wide XGA plus) [8:5](16:10)、WSXGA (Widescreen Super XGA)", "【1440×960】 WSXGA (Widescreen Super XGA) [3:2]", "【1600×900】 WXGA++ (Wide XGA plus plus) [16:9]", "【1280×960】 SXGA- (Super XGA minus) [4:3]", "【1280×1024】 SXGA (Super XGA) [5:4]", "【1400×1050】 SXGA+ (Super XGA plus) [4:3]", "【1600×1024】 WSXGA (Widescreen Super XGA) [25:16](≒8:5)", "【1680×1050】 WSXGA+ (Widescreen Super XGA plus) [8:5](16:10)", "【1600×1200】 UXGA (Ultra XGA) [4:3]、UGA", "【1" & _
                    "920×1200】 WUXGA (Widescreen Ultra XGA) [8:5](16:10)、iMac 24インチ、Androidタブレット等", "【2560×1080】 UW-UXGA (UltraWide Ultra XGA) [64:27](≒7:3)", "----- [QXGA] Quad Extended Graphics Array", "【2048×1152】 QWXGA (Quad Wide XGA) [16:9]", "【2048×1536】 QXGA (Quad XGA)● [4:3]", "【2560×1600】 WQXGA (Wide Quad XGA) [8:5](16:10)", "【2880×1800】 QWXGA+ (Quad Wide XGA plus) [8:5](16:10)", "【2560×2048】 QSXGA (Quad Super XGA) [5:4]", "【3200×2048】 WQSXGA (Wide Quad Super XGA) [25:16](≒8:5)" & _
                    "", "【3200×2400】 QUXGA (Quad Ultra XGA) [4:3]", "【3840×2400】 WQUXGA (Wide Quad Ultra XGA) [8:5](16:10)", "----- [HXGA] Hyper Extended Graphics Array", "【4096×3072】 HXGA (Hex[adecatuple] XGA)● [4:3]", "【5120×3200】 WHXGA (Wide Hex[adecatuple] XGA) [8:5](16:10)", "【5120×4096】 HSXGA (Hex[adecatuple] Super XGA) [5:4]", "【6400×4096】 WHSXGA (Wide Hex[adecatuple] Super XGA) [25:16](≒8:5)", "【6400×4800】 HUXGA (Hex[adecatuple] Ultra XGA) [4:3]", "【7680×4800】 WH" & _
                    "UXGA (Wide Hex[adecatuple] Ultra XGA) [8:5](16:10)", "----- [Television] Analog TV standards", "【520×576】 PAL、SECAM [※4:3] (65:72)", "【520×576】 PALplus [※4:3] (65:72)", "【520×432】 Undecoded PALplus [※4:3] (65:54)", "【440×486】 NTSC [※4:3] (220:243)", "【320×486】 Betamax、VHS [※4:3] (160:243)、(NTSC)", "【310×576】 Betamax、VHS [※4:3] (155:288)、(PAL、SECAM)", "【380×486】 Betamax Superbeta [※4:3] (190:243)、(NTSC)", "【370×576】 Betamax Superbeta [※4:3] (185:288)、(PAL、SEC" & _
                    "AM)", "【580×486】 Laserdisc [※4:3] (290:243)、(NTSC)", "【570×576】 Laserdisc [※4:3] (95:96)、(PAL、SECAM)", "【1920×1035】 Hi-Vision (1035i) [※16:9] (128:69)、アナログハイビジョン(MUSE)", "----- [Television] Didital TV standards", "【120×90】 PixelVision (PXL-2000, 1987) [4:3]", "【352×240】 Video CD [※4:3] (22:15)、(NTSC)", "【352×288】 Video CD [※4:3] (11:9)、(PAL)", "【480×272】 UMD (Universal Media Disc) [～16:9] (30:17)", "【352×480】 China Video Disc [※4:3/16:9] (1:1)、(NTS" & _
                    "C)", "【352×576】 China Video Disc [※4:3/16:9] (5:6)、(PAL)", "【480×480】 SVCD (Super Video CD) [※4:3/16:9] (1:1)、(NTSC)", "【480×576】 SVCD (Super Video CD) [※4:3/16:9] (5:6)、(PAL)", "【352×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (11:15)", "【528×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (11:10)", "【544×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (17:15)", "【640×480】 SDTV 480i, EDTV 480p, SM" & _
                    "PTE 293M (NTSC) [※4:3/16:9/3:2] (4:3)", "【704×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (22:15)", "【720×480】 SDTV 480i, EDTV 480p, SMPTE 293M (NTSC) [※4:3/16:9/3:2] (3:2)", "【480×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (5:6)", "【544×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (17:18)", "【704×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (11:9)", "【720×576】 SDTV 576i, EDTV 576p (PAL、SECAM) [※4:3/16:9] (5:" & _
                    "4)", "【720×480】 DVD (Digital Versatile Disc) [※4:3/16:9] (3:2)、(NTSC)", "【720×576】 DVD (Digital Versatile Disc) [※4:3/16:9] (5:4)、(PAL)", "【1280×720】 720p (HDTV) [16:9]、ハイビジョン", "【1366×768】 720p (HDTV) [※16:9] (683:384)、FWXGA", "【1440×1080】 1080i, 1080p (HDTV, Blu-ray) [4:3]、ハイビジョン", "【1920×1080】 1080i, 1080p (HDTV, Blu-ray) [16:9] (ITU-R 勧告 BT.709)、2K、フルハイビジョン", "【3840×2160】 4K UHDTV (2160p) [16" & _
                    ":9] (ITU-R 勧告 BT.2020)、4K、4xフルHD", "【7680×4320】 8K UHDTV (4320p) [16:9] (ITU-R 勧告 BT.2020)、8K、スーパーハイビジョン", "【15360×8640】 16K UHDTV (8640p) [16:9]", "----- [Films] Digital film standards", "【2048×858】 Digital cinema 2x [2.39:1] (1024:429)", "【1998×1080】 Digital cinema 2x [1.85:1] (37:20)", "【1828×1332】 Academy 2x [1.37:1] (457:333)", "【2048×1556】 Full Aperture Native 2x [1.32:1] (512:389)", "【4096×1714】 Digital cinema 4x [2.39:1] (2048:857" & _
                    ")", "【3996×2160】 Digital cinema 4x [1.85:1] (37:20)", "【4096×2160】 Digital Cinema Initiatives 4x (native resolution) [1.90:1] (256:135)", "【3656×2664】 Academy 4x [1.37:1] (457:333)", "【4096×3112】 Full Aperture 4x [1.32:1] (512:389)", "【6144×3160】 6K [1.94:1] (768:395)", "【5616×4096】 IMAX Digital [1.37:1] (351:256)", "【28000×9334】 Red Epic 617 [3:1] (14000:4667)", "----- [Films] Post-production digital working resolutions", "【720×480】 DV NTSC [4:3] (3:2)", "【720×486】 D1 NTSC [4:3] (40:27)", "【720×576】 DV PAL [4:3] (5:4" & _
                    ")", "【720×576】 D1 PAL [4:3] (5:4)", "【960×720】 Panasonic DVCPRO HD 720p [16:9] (4:3)", "【1280×1080】 Panasonic DVCPRO HD 1080, 59.94i [16:9] (32:27)", "【1440×1080】 Panasonic DVCPRO HD 1080, 50i [16:9] (4:3)", "【1440×1080】 HDV 1080i/1080p [16:9] (4:3)", "【1440×1080】 Sony HDCAM (1080) [16:9] (4:3)", "【1920×1080】 Sony HDCAM SR (1080) [16:9] (16:9)", "【1828×1332】 Academy 2x [1.37:1] (457:333)", "【2048×1556】 Full Aperture Native 2x [4:3] (512:389)", "【3656×2664】 Academy 4x [1.37:1] (457:333)", "【4096×3" & _
                    "112】 Full Aperture 4x [4:3] (512:389)", "----- [CIF] Common Intermediate Format", "【128×96】 SQCIF (Sub Quarter CIF) [4:3]", "【176×144】 QCIF (Quarter CIF) [11:9](≒4:3)", "【352×240】 SIF (Source Input Format、MPEG-1) [22:15](≒4:3) (525, NTSC)", "【352×288】 CIF (Common Intermediate Format) [11:9]、SIF (625, PAL/SECAM)", "【704×480】 4SIF (4 × SIF) [22:15](≒4:3) (525, NTSC)", "【704×576】 4CIF (4 × CIF) [11:9]、4SIF (625, PAL/SECAM)", "【1408×1152】 16CIF (16 × CIF) [11:9]", "-----" & _
                    " [IBM] Standard Video Display Card (1981-, with Family)", "【160×100】 CGA (Color Graphics Adapter) [8:5](16:10) <1981> (Extended graphics mode)", "【160×100】 Plantronics Colorplus [8:5](16:10) <1982> (Extended graphics mode)", "【160×200】 TGA (Tandy Graphics Adapter) [16:5] <1984>", "【320×200】 CGA (Color Graphics Adapter) [8:5](16:10) <1981>", "【320×200】 Plantronics Colorplus [8:5](16:10) <1982>", "【320×200】 TGA (Tandy Graphics Adapter) [8:5](16:10) <1984>、EGA <1984>", "【320×200】 MCGA (Multi-Color Graphics Array) [8:5]" & _
                    "(16:10) <1987>", "【640×200】 CGA (Color Graphics Adapter) [16:5] <1981>", "【640×200】 Plantronics Colorplus [16:5] <1982>", "【640×200】 TGA (Tandy Graphics Adapter) [16:5] <1984>、EGA <1984>", "【640×350】 EGA (Enhanced Graphics Adapter) [64:35](≒9:5) <1984>", "【720×348】 HGC (Hercules Graphics Card) [60:29](※1:1.55) <1982>", "【720×350】 MDA (Monochrome Display Adapter) [72:35](≠4:3) <1981>", "【720×350】 Orchid Graphics Adapter [72:35](※1:1.55" & _
                    ") <1982>", "【640×400】 DCGA (Double-Scan CGA) [8:5](16:10)、PC-98", "【640×480】 PGC (Professional Graphics Controller) [4:3] <1984>", "【640×480】 JEGA (Japanese Enhanced Graphics Adapter) [4:3] <1986>", "【640×480】 MCGA (Multi-Color Graphics Array) [4:3] <1987>", "【640×480】 VGA (Video Graphics Array)● [4:3] <1987>", "【800×600】 SVGA (Super VGA)、UVGA (Ultra VGA) [4:3] <1987>", "【1024×768】 8514 (8514/A、IBM 8514) [4:3] <1987>", "【1024×768】 XGA (eXtended Graphics Array)● [4:3] <" & _
                    "1990>", "----- [Apple] mobile devices", "【136×170】 AppleWatch 38mm(1,2,3) [4:5] (1.32インチ)", "【156×195】 AppleWatch 42mm(1,2,3) [4:5] (1.5インチ)", "【162×197】 AppleWatch 40mm(4) [162:197](≒1:1.2) (角丸)", "【184×224】 AppleWatch 44mm(4) [23:28](≒1:1.2) (角丸)", "【272×340】 AppleWatch 38mm(1,2,3) [4:5] (Retina2)", "【312×390】 AppleWatch 42mm(1,2,3) [4:5] (Retina2)", "【324×394】 AppleWatch 40mm(4) [162:197](≒1:1.2) (Retina2)", "【368×448】 AppleWa" & _
                    "tch 44mm(4) [23:28](≒1:1.2) (Retina2)", "【160×128】 iPod (1G) <Mono> [5:4] (2インチ、Scroll Wheel)", "【160×128】 iPod (2G) <Mono> [5:4] (2インチ、Touch Wheel)", "【160×128】 iPod (3G) <Mono> [5:4] (2インチ、Dock Connector)", "【160×128】 iPod (4G) <Mono> [5:4] (2インチ、Click Wheel)", "【220×176】 iPod (4G) <Color> [5:4] (2インチ、-photo、-with color display)", "【320×240】 iPod (5G) <Color> [4:3] (2.5インチ、-with video)、QVGA", "【320×240】 iPod class" & _
                    "ic (6G) <Color> [4:3] (2.5インチ)、QVGA", "【138×110】 iPod mini <Mono> [69:55]", "【176×132】 iPod nano 1G/2G <Color> [4:3]", "【320×240】 iPod nano 3G [4:3]、QVGA", "【240×320】 iPod nano 4G [3:4]、QVGA", "【240×376】 iPod nano 5G [30:47](≒9:14)", "【240×240】 iPod nano 6G [1:1]", "【240×432】 iPod nano 7G [5:9]、WQVGA", "【320×480】 iPod touch 1G/2G/3G 3.5インチ [3:2]、HVGA", "【640×960】 iPod touch 4G 3.5インチ Retina [3:2]、DVGA", "【640×1136】 iPod" & _
                    " touch 5G/6G 4インチ Retina [71:40]", "【320×480】 iPhone (2G),3G,3GS,4,4s [2:3] (3.5インチ)、HVGA", "【320×568】 iPhone 5,5s,5c,SE [40:71](≒9:16) (4インチ)", "【375×667】 iPhone 6,6s,7,8 [375:667](≒9:16) (4.7インチ)", "【414×736】 iPhone 6,6s,7,8<plus> [9:16] (5.5インチ)", "【375×812】 iPhone X [375:812](≒9:19.5) (5.8インチ)", "【375×667】 iPhone X,XS [375:667](≒9:16) (5.8インチ)", "【414×896】 iPhone XR,XSMax [207:448](≒9:19.5) (6.1/6.5インチ)", "【640×960】 iPhone 4,4" & _
                    "s [2:3] (Retina2)", "【640×1136】 iPhone 5,5s,5c,SE [40:71](≒9:16) (Retina2)", "【750×1334】 iPhone 6,6s,7,8 [375:667](≒9:16) (Retina2)", "【828×1792】 iPhone XR [207:448](≒9:19.5) (Retina2)", "【1080×1920】 iPhone 6,6s,7,8<plus> [9:16] (互換/拡大)", "【1242×2208】 iPhone 6,6s,7,8<plus> [9:16] (Retina3)", "【1125×2436】 iPhone X [375:812](≒9:19.5) (Retina3)", "【1125×2001】 iPhone X,XS [375:667](≒9:16) (Retina3)", "【1242×2688】 iPhone " & _
                    "XSMax [207:448](≒9:19.5) (Retina3)", "【768×1024】 iPad (1),2,3,4、-mini (1),2,3,4,5、-Air (1),2、-Pro 9.7 [3:4] (7.9/9.7インチ)", "【834×1112】 iPad Pro 10.5、-Air 3 [3:4] (10.5インチ)", "【834×1194】 iPad Pro 11 [139:199](≒1:1.43) (11.0インチ)", "【1024×1366】 iPad Pro 12.9 [512:683](≒3:4) (12.9インチ)", "【1536×2048】 iPad 3,4、-mini 2,3,4,5、-Air (_),2、-Pro 9.7 [3:4] (Retina2)", "【1668×2224】 iPad Pro 10.5、-Air 3 [3:4] (Retina2)", "【1668×2388】 iPad Pro 1" & _
                    "1 [139:199](≒1:1.43) (Retina2)", "【2048×2732】 iPad Pro 12.9 [512:683](≒3:4) (Retina2)", "----- [Mac] notebook computers", "【800×600】 PowerBook G3 12.1インチ [4:3]、SVGA", "【1024×768】 PowerBook G3 14.1インチ、-G4 12.1インチ [4:3]、XGA", "【1152×768】 PowerBook G4 15.2インチ [3:2]、WXGA", "【1280×854】 PowerBook G4 15.2インチ [640:427](≒3:4)", "【1440×900】 PowerBook G4 17インチ [8:5](16:10)、WXGA+", "【1440×960】 PowerBook G4 15.2インチ [3:2]、WSXGA", "【1680×1050】 PowerBook G4 17インチ [8:5](16:10)、W" & _
                    "SXGA+", "【800×600】 iBook G3 12.1インチ [4:3]、SVGA", "【1024×768】 iBook G3/G4 12.1/14.1インチ [4:3]、XGA", "【1280×800】 MacBook (-2010)、-Air (-2009) 13.3インチ [8:5](16:10)", "【1366×768】 MacBook Air (2010-) 11.6インチ [683:384](≒16:9)", "【1440×900】 MacBook Pro (-2012) 15.4インチ、-Air 13.3インチ [8:5](16:10)、WXGA+", "【1680×1050】 MacBook Pro (-2012) 15.4インチ <BTO> [8:5](16:10)、WSXGA+", "【1920×1200】 MacBook " & _
                    "Pro (-2011) 17インチ [8:5](16:10)、WUXGA、Androidタブレット等", "【2304×1440】 MacBook (2015-) 12インチ Retina [8:5](16:10)", "【2560×1600】 MacBook Pro (2012-)、-Air (2018-) 13.3インチ Retina [8:5](16:10)、WQXGA", "【2880×1800】 MacBook Pro (2012-) 15.4インチ Retina [8:5](16:10)、QWXGA+", "----- [Mac] desktop computers", "【512×342】 Mac Mono 9インチ [256:171](≒3:2)", "【512×384】 Mac Color 10インチ/12インチ [4:3]", "【640×480】 Mac 13インチ [4:3]" & _
                    "、VGA、SD、BlackBerry", "【832×624】 Mac 15/16インチ [4:3]", "【1152×870】 Mac 21インチ [192:145](≒4:3)、XGA+", "【1024×768】 iMac G3/G4 15インチ [4:3]、XGA", "【1440×900】 iMac G4/G5/intel 17インチ [8:5](16:10)、WXGA+", "【1680×1050】 iMac G4/G5/intel 20インチ [8:5](16:10)、WSXGA+", "【1920×1080】 iMac 21.5インチ [16:9]、HDTV(1080i, 1080p)、2K、フルハイビジョン", "【1920×1200】 iMac 24インチ [8:5](16:10)、WUXGA、Androidタブレット等", "【2560×1440】 iMac 27イン" & _
                    "チ [16:9]、QHD、WQHD、1440p", "【4096×2304】 iMac 21.5インチ Retina4K [16:9]", "【5120×2880】 iMac 27インチ Retina5K、-Pro (Black) [16:9]、5K", "----- [others] その他", "【320×180】 ワンセグ [16:9]", "【320×240】 ワンセグ [4:3]、QVGA", "【720×483】 NTSC (SDTV、標準NTSC-M) [240:161](≒3:2)、PAL-M (南米)", "【700×525】 NTSC (SDTV、日本版NTSC-J) [4:3] ", "【853×480】 480p [853:480](≒16:9)、NTSC (SDTV)", "【854×480】 SDTV (480p) [427:240](≒16:9)", "【700×625】 N" & _
                    "TSC [28:25] ", "【768×576】 576i/576p [4:3] PAL、SECAM (SDTV <576i>、EDTV <576p>)", "【768×625】 PAL (Phase Alternating Line) [768:625]", "【1024×576】 576i/576p [16:9] PAL、SECAM  (SDTV <576i>、EDTV <576p>)", "【1120×750】 PC-98ハイレゾ [112:75](≒3:2)", "【2304×1728】 4M [4:3]", "【3840×1600】 UW4K (Ultra-Wide 4K) [12:5]", "【5120×2160】 UW5K (Ultra-Wide 5K) [64:27](≒21:9)", "【7680×3200】 UW8K (Ultra-Wide 8K) [12:5]"})
        Me.ComboBox1.Location = New System.Drawing.Point(398, 13)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
    End Sub

End Class
