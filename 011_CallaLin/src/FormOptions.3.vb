Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'NumericUpDown_Bx
        '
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
        'GroupBox8
        '
        Me.TableLayoutPanel28.SetColumnSpan(Me.GroupBox8, 2)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(499, 77)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "透明度"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(134, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(284, 12)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "（透過量、[不]透明度。）パーセント表記、初期値［65％］。"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(78, 52)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(400, 24)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "ここでは［0％］も試せますが、実際には、完全な透明では操作不能に陥り危険なため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＯＫボタンの時点で［20％］未満は有効" &
    "化できないよう、安全化対策を施しています。"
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
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(78, 22)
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
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(520, 343)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "窓枠"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 257.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.GroupBox6, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.GroupBox4, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.GroupBox12, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 168.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(514, 337)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.AutoSize = True
        Me.GroupBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel6.SetColumnSpan(Me.GroupBox6, 2)
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox6.Controls.Add(Me.Panel3)
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox6.Controls.Add(Me.CheckBox_mgsw)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 171)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(499, 163)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "動作等"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label35, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label38, 0, 0)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(117, -1)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(363, 20)
        Me.TableLayoutPanel17.TabIndex = 46
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Info
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(207, 1)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 18)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "修飾キー(shift/ctrl/alt)つき"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Info
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(52, 1)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(154, 18)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "そのまま（修飾キーなし）"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Info
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(1, 1)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 18)
        Me.Label38.TabIndex = 19
        Me.Label38.Text = "キー"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.TableLayoutPanel15)
        Me.Panel3.Location = New System.Drawing.Point(117, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(380, 143)
        Me.Panel3.TabIndex = 45
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label103, 1, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Label102, 0, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Label101, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label60, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label95, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label72, 2, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Label71, 2, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Label53, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label52, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label51, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label100, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label99, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label98, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label97, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label96, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label94, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label93, 2, 24)
        Me.TableLayoutPanel15.Controls.Add(Me.Label92, 2, 23)
        Me.TableLayoutPanel15.Controls.Add(Me.Label91, 2, 22)
        Me.TableLayoutPanel15.Controls.Add(Me.Label90, 2, 21)
        Me.TableLayoutPanel15.Controls.Add(Me.Label89, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Label88, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label87, 2, 20)
        Me.TableLayoutPanel15.Controls.Add(Me.Label86, 2, 19)
        Me.TableLayoutPanel15.Controls.Add(Me.Label85, 1, 23)
        Me.TableLayoutPanel15.Controls.Add(Me.Label84, 1, 21)
        Me.TableLayoutPanel15.Controls.Add(Me.Label83, 1, 19)
        Me.TableLayoutPanel15.Controls.Add(Me.Label82, 0, 23)
        Me.TableLayoutPanel15.Controls.Add(Me.Label81, 0, 21)
        Me.TableLayoutPanel15.Controls.Add(Me.Label80, 0, 19)
        Me.TableLayoutPanel15.Controls.Add(Me.Label79, 2, 18)
        Me.TableLayoutPanel15.Controls.Add(Me.Label78, 1, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Label77, 1, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Label76, 0, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.Label75, 0, 16)
        Me.TableLayoutPanel15.Controls.Add(Me.Label74, 0, 15)
        Me.TableLayoutPanel15.Controls.Add(Me.Label73, 1, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Label70, 2, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.Label69, 1, 17)
        Me.TableLayoutPanel15.Controls.Add(Me.Label68, 2, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label67, 1, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label66, 2, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Label65, 1, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Label64, 2, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Label63, 1, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Label62, 2, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label61, 1, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label59, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label58, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label57, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label56, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label55, 0, 14)
        Me.TableLayoutPanel15.Controls.Add(Me.Label50, 0, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label45, 0, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label44, 0, 10)
        Me.TableLayoutPanel15.Controls.Add(Me.Label43, 0, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.Label42, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label41, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label33, 1, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label30, 0, 5)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 25
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(363, 556)
        Me.TableLayoutPanel15.TabIndex = 43
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label103, 2)
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(52, 274)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label103.Size = New System.Drawing.Size(310, 20)
        Me.Label103.TabIndex = 84
        Me.Label103.Text = "図示内「操作ガイド」のページ送り"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.Info
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(1, 274)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(50, 20)
        Me.Label102.TabIndex = 83
        Me.Label102.Text = "F7"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(207, 43)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(155, 20)
        Me.Label101.TabIndex = 82
        Me.Label101.Text = "穴あき/図示"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(207, 22)
        Me.Label60.Margin = New System.Windows.Forms.Padding(0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(155, 20)
        Me.Label60.TabIndex = 81
        Me.Label60.Text = "追尾/固定"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(207, 85)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label95.Size = New System.Drawing.Size(155, 20)
        Me.Label95.TabIndex = 80
        Me.Label95.Text = "ctrl/alt ：　メニューを表示"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(207, 357)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(155, 30)
        Me.Label72.TabIndex = 79
        Me.Label72.Text = "縮小 ： 窓枠を上下と左右に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10ピクセルず" &
    "つ「狭く」する"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(207, 326)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(155, 30)
        Me.Label71.TabIndex = 78
        Me.Label71.Text = "拡張 ： 窓枠を上下と左右に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10ピクセルずつ" &
    "「広く」する"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(207, 64)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label53.Size = New System.Drawing.Size(155, 20)
        Me.Label53.TabIndex = 77
        Me.Label53.Text = "shift　　：　簡易パネルを表示"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Info
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(1, 64)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.TableLayoutPanel15.SetRowSpan(Me.Label52, 2)
        Me.Label52.Size = New System.Drawing.Size(50, 41)
        Me.Label52.TabIndex = 76
        Me.Label52.Text = "home"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Info
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(1, 43)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(50, 20)
        Me.Label51.TabIndex = 75
        Me.Label51.Text = "space"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.Menu
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(52, 64)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel15.SetRowSpan(Me.Label100, 2)
        Me.Label100.Size = New System.Drawing.Size(154, 41)
        Me.Label100.TabIndex = 74
        Me.Label100.Text = "設定画面を表示"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel15.SetColumnSpan(Me.Label99, 2)
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(52, 1)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(310, 20)
        Me.Label99.TabIndex = 73
        Me.Label99.Text = "メイン画面を最小化（非表示）　(BS=BackSpace も可)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.Info
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(1, 22)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(50, 20)
        Me.Label98.TabIndex = 72
        Me.Label98.Text = "Enter"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.Info
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(1, 1)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(50, 20)
        Me.Label97.TabIndex = 71
        Me.Label97.Text = "delete"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(207, 106)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "Label96"
        Me.Label96.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label96.Size = New System.Drawing.Size(155, 20)
        Me.Label96.TabIndex = 70
        Me.Label96.Text = "shift　　：　簡易パネルを表示"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(52, 22)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(154, 20)
        Me.Label94.TabIndex = 68
        Me.Label94.Text = "穴あき/図示"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(207, 535)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label93.Size = New System.Drawing.Size(155, 20)
        Me.Label93.TabIndex = 67
        Me.Label93.Text = "ctrl/alt ：　メイン画面を右へ"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(207, 514)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label92.Size = New System.Drawing.Size(155, 20)
        Me.Label92.TabIndex = 66
        Me.Label92.Text = "shift　　：　窓枠を左右に拡張"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(207, 493)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label91.Size = New System.Drawing.Size(155, 20)
        Me.Label91.TabIndex = 65
        Me.Label91.Text = "ctrl/alt ：　メイン画面を左へ"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(207, 472)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label90.Size = New System.Drawing.Size(155, 20)
        Me.Label90.TabIndex = 64
        Me.Label90.Text = "shift　　：　窓枠を左右に縮小"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.Menu
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(207, 127)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label89.Size = New System.Drawing.Size(155, 20)
        Me.Label89.TabIndex = 63
        Me.Label89.Text = "ctrl/alt ：　設定画面を表示"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(52, 106)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel15.SetRowSpan(Me.Label88, 2)
        Me.Label88.Size = New System.Drawing.Size(154, 41)
        Me.Label88.TabIndex = 62
        Me.Label88.Text = "メニューを表示"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(207, 451)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label87.Size = New System.Drawing.Size(155, 20)
        Me.Label87.TabIndex = 61
        Me.Label87.Text = "ctrl/alt ：　メイン画面を下へ"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(207, 430)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label86.Size = New System.Drawing.Size(155, 20)
        Me.Label86.TabIndex = 60
        Me.Label86.Text = "shift　　：　窓枠を上下に縮小"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(52, 514)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel15.SetRowSpan(Me.Label85, 2)
    End Sub

End Class
