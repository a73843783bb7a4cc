Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TrackBar_ColorG
        '
        Me.TrackBar_ColorG.BackColor = System.Drawing.Color.Green
        Me.TrackBar_ColorG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorG.LargeChange = 1
        Me.TrackBar_ColorG.Location = New System.Drawing.Point(98, 25)
        Me.TrackBar_ColorG.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorG.Maximum = 255
        Me.TrackBar_ColorG.Name = "TrackBar_ColorG"
        Me.TrackBar_ColorG.Size = New System.Drawing.Size(224, 25)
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
        Me.NumericUpDown_R.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown_R.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_R.Name = "NumericUpDown_R"
        Me.NumericUpDown_R.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_R.TabIndex = 42
        Me.NumericUpDown_R.TabStop = False
        Me.NumericUpDown_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_G
        '
        Me.NumericUpDown_G.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_G.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_G.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_G.Location = New System.Drawing.Point(0, 25)
        Me.NumericUpDown_G.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_G.Name = "NumericUpDown_G"
        Me.NumericUpDown_G.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_G.TabIndex = 43
        Me.NumericUpDown_G.TabStop = False
        Me.NumericUpDown_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_B
        '
        Me.NumericUpDown_B.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_B.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_B.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_B.Location = New System.Drawing.Point(0, 50)
        Me.NumericUpDown_B.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDown_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_B.Name = "NumericUpDown_B"
        Me.NumericUpDown_B.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_B.TabIndex = 44
        Me.NumericUpDown_B.TabStop = False
        Me.NumericUpDown_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_ColorR
        '
        Me.TrackBar_ColorR.BackColor = System.Drawing.Color.Red
        Me.TrackBar_ColorR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorR.LargeChange = 1
        Me.TrackBar_ColorR.Location = New System.Drawing.Point(98, 0)
        Me.TrackBar_ColorR.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorR.Maximum = 255
        Me.TrackBar_ColorR.Name = "TrackBar_ColorR"
        Me.TrackBar_ColorR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar_ColorR.Size = New System.Drawing.Size(224, 25)
        Me.TrackBar_ColorR.TabIndex = 52
        Me.TrackBar_ColorR.TabStop = False
        Me.TrackBar_ColorR.TickFrequency = 64
        Me.TrackBar_ColorR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Button_ColorTrackSync
        '
        Me.Button_ColorTrackSync.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ColorTrackSync.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ColorTrackSync.Location = New System.Drawing.Point(322, 0)
        Me.Button_ColorTrackSync.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_ColorTrackSync.Name = "Button_ColorTrackSync"
        Me.TableLayoutPanel13.SetRowSpan(Me.Button_ColorTrackSync, 3)
        Me.Button_ColorTrackSync.Size = New System.Drawing.Size(23, 75)
        Me.Button_ColorTrackSync.TabIndex = 62
        Me.Button_ColorTrackSync.TabStop = False
        Me.Button_ColorTrackSync.Text = "⏋" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "┤" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⏌"
        Me.Button_ColorTrackSync.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel14.ColumnCount = 5
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel17, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.TrackBar_ColorA, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.NumericUpDown_A, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.NumericUpDown_Ax, 1, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(34, 95)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(399, 25)
        Me.TableLayoutPanel14.TabIndex = 8
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel14.SetColumnSpan(Me.TableLayoutPanel17, 2)
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.rbALPHA2, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.rbALPHA1, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(322, 0)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(77, 25)
        Me.TableLayoutPanel17.TabIndex = 69
        '
        'TrackBar_ColorA
        '
        Me.TrackBar_ColorA.BackColor = System.Drawing.Color.White
        Me.TrackBar_ColorA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar_ColorA.LargeChange = 1
        Me.TrackBar_ColorA.Location = New System.Drawing.Point(98, 0)
        Me.TrackBar_ColorA.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_ColorA.Maximum = 255
        Me.TrackBar_ColorA.Name = "TrackBar_ColorA"
        Me.TrackBar_ColorA.Size = New System.Drawing.Size(224, 25)
        Me.TrackBar_ColorA.TabIndex = 68
        Me.TrackBar_ColorA.TabStop = False
        Me.TrackBar_ColorA.TickFrequency = 64
        Me.TrackBar_ColorA.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_ColorA.Value = 255
        '
        'NumericUpDown_A
        '
        Me.NumericUpDown_A.BackColor = System.Drawing.Color.White
        Me.NumericUpDown_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_A.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_A.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDown_A.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown_A.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_A.Name = "NumericUpDown_A"
        Me.NumericUpDown_A.Size = New System.Drawing.Size(53, 23)
        Me.NumericUpDown_A.TabIndex = 66
        Me.NumericUpDown_A.TabStop = False
        Me.NumericUpDown_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_A.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDown_Ax
        '
        Me.NumericUpDown_Ax.BackColor = System.Drawing.Color.White
        Me.NumericUpDown_Ax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Ax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Ax.Hexadecimal = True
        Me.NumericUpDown_Ax.Location = New System.Drawing.Point(53, 0)
        Me.NumericUpDown_Ax.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown_Ax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Ax.Name = "NumericUpDown_Ax"
        Me.NumericUpDown_Ax.Size = New System.Drawing.Size(45, 23)
        Me.NumericUpDown_Ax.TabIndex = 67
        Me.NumericUpDown_Ax.TabStop = False
        Me.NumericUpDown_Ax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Ax.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'CheckBox_DecimalPlaces
        '
        Me.CheckBox_DecimalPlaces.AutoSize = True
        Me.CheckBox_DecimalPlaces.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DecimalPlaces.Checked = True
        Me.CheckBox_DecimalPlaces.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DecimalPlaces.Location = New System.Drawing.Point(380, 123)
        Me.CheckBox_DecimalPlaces.Name = "CheckBox_DecimalPlaces"
        Me.CheckBox_DecimalPlaces.Size = New System.Drawing.Size(52, 16)
        Me.CheckBox_DecimalPlaces.TabIndex = 9
        Me.CheckBox_DecimalPlaces.Tag = "2"
        Me.CheckBox_DecimalPlaces.Text = "細かく"
        Me.CheckBox_DecimalPlaces.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelHSV_V, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelHSV_S, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBarHSV_V, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBarHSV_S, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.NumericUpDownHSV_H, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NumericUpDownHSV_S, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.NumericUpDownHSV_V, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBarHSV_H, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelHSV_H, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(34, 139)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(399, 74)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.rbHSV_V3, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.rbHSV_V2, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.rbHSV_V1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(323, 49)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(75, 24)
        Me.TableLayoutPanel5.TabIndex = 60
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Controls.Add(Me.rbHSV_S3, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.rbHSV_S2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.rbHSV_S1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(323, 25)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(75, 23)
        Me.TableLayoutPanel4.TabIndex = 59
        '
        'TrackBarHSV_V
        '
        Me.TrackBarHSV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSV_V.LargeChange = 1
        Me.TrackBarHSV_V.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarHSV_V.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSV_V.Maximum = 100
        Me.TrackBarHSV_V.Name = "TrackBarHSV_V"
        Me.TrackBarHSV_V.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarHSV_V.TabIndex = 54
        Me.TrackBarHSV_V.TabStop = False
        Me.TrackBarHSV_V.TickFrequency = 25
        Me.TrackBarHSV_V.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarHSV_S
        '
        Me.TrackBarHSV_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSV_S.LargeChange = 1
        Me.TrackBarHSV_S.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarHSV_S.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSV_S.Maximum = 100
        Me.TrackBarHSV_S.Name = "TrackBarHSV_S"
        Me.TrackBarHSV_S.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSV_S.TabIndex = 53
        Me.TrackBarHSV_S.TabStop = False
        Me.TrackBarHSV_S.TickFrequency = 25
        Me.TrackBarHSV_S.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownHSV_H
        '
        Me.NumericUpDownHSV_H.DecimalPlaces = 2
        Me.NumericUpDownHSV_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSV_H.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSV_H.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownHSV_H.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSV_H.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDownHSV_H.Name = "NumericUpDownHSV_H"
        Me.NumericUpDownHSV_H.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSV_H.TabIndex = 42
        Me.NumericUpDownHSV_H.TabStop = False
        Me.NumericUpDownHSV_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSV_S
        '
        Me.NumericUpDownHSV_S.DecimalPlaces = 2
        Me.NumericUpDownHSV_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSV_S.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSV_S.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownHSV_S.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSV_S.Name = "NumericUpDownHSV_S"
        Me.NumericUpDownHSV_S.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSV_S.TabIndex = 43
        Me.NumericUpDownHSV_S.TabStop = False
        Me.NumericUpDownHSV_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSV_V
        '
        Me.NumericUpDownHSV_V.DecimalPlaces = 2
        Me.NumericUpDownHSV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSV_V.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSV_V.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownHSV_V.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSV_V.Name = "NumericUpDownHSV_V"
        Me.NumericUpDownHSV_V.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSV_V.TabIndex = 44
        Me.NumericUpDownHSV_V.TabStop = False
        Me.NumericUpDownHSV_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarHSV_H
        '
        Me.TrackBarHSV_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSV_H.LargeChange = 1
        Me.TrackBarHSV_H.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarHSV_H.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSV_H.Maximum = 100
        Me.TrackBarHSV_H.Name = "TrackBarHSV_H"
        Me.TrackBarHSV_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarHSV_H.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSV_H.TabIndex = 52
        Me.TrackBarHSV_H.TabStop = False
        Me.TrackBarHSV_H.TickFrequency = 25
        Me.TrackBarHSV_H.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV_H4, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV_H5, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV_H2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV_H3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbHSV_H1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(75, 23)
        Me.TableLayoutPanel3.TabIndex = 58
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel11, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel10, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel9, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHSI_I, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHSI_S, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBarHSI_I, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBarHSI_S, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDownHSI_H, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDownHSI_S, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDownHSI_I, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TrackBarHSI_H, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHSI_H, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(34, 308)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(399, 74)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel11, 2)
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.rbHSI_I3, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.rbHSI_I2, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.rbHSI_I1, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(323, 49)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(75, 24)
        Me.TableLayoutPanel11.TabIndex = 62
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel10, 2)
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.rbHSI_S3, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.rbHSI_S2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.rbHSI_S1, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(323, 25)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(75, 23)
        Me.TableLayoutPanel10.TabIndex = 61
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 5
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.rbHSI_H4, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.rbHSI_H5, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.rbHSI_H2, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.rbHSI_H3, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.rbHSI_H1, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(75, 23)
        Me.TableLayoutPanel9.TabIndex = 60
        '
        'TrackBarHSI_I
        '
        Me.TrackBarHSI_I.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSI_I.LargeChange = 1
        Me.TrackBarHSI_I.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarHSI_I.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSI_I.Maximum = 100
        Me.TrackBarHSI_I.Name = "TrackBarHSI_I"
        Me.TrackBarHSI_I.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarHSI_I.TabIndex = 54
        Me.TrackBarHSI_I.TabStop = False
        Me.TrackBarHSI_I.TickFrequency = 25
        Me.TrackBarHSI_I.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarHSI_S
        '
        Me.TrackBarHSI_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSI_S.LargeChange = 1
        Me.TrackBarHSI_S.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarHSI_S.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSI_S.Maximum = 100
        Me.TrackBarHSI_S.Name = "TrackBarHSI_S"
        Me.TrackBarHSI_S.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSI_S.TabIndex = 53
        Me.TrackBarHSI_S.TabStop = False
        Me.TrackBarHSI_S.TickFrequency = 25
        Me.TrackBarHSI_S.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownHSI_H
        '
        Me.NumericUpDownHSI_H.DecimalPlaces = 2
        Me.NumericUpDownHSI_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSI_H.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSI_H.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownHSI_H.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDownHSI_H.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDownHSI_H.Name = "NumericUpDownHSI_H"
        Me.NumericUpDownHSI_H.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSI_H.TabIndex = 42
        Me.NumericUpDownHSI_H.TabStop = False
        Me.NumericUpDownHSI_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSI_S
        '
        Me.NumericUpDownHSI_S.DecimalPlaces = 2
        Me.NumericUpDownHSI_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSI_S.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSI_S.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownHSI_S.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDownHSI_S.Name = "NumericUpDownHSI_S"
        Me.NumericUpDownHSI_S.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSI_S.TabIndex = 43
        Me.NumericUpDownHSI_S.TabStop = False
        Me.NumericUpDownHSI_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSI_I
        '
        Me.NumericUpDownHSI_I.DecimalPlaces = 2
        Me.NumericUpDownHSI_I.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSI_I.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSI_I.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownHSI_I.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.NumericUpDownHSI_I.Name = "NumericUpDownHSI_I"
        Me.NumericUpDownHSI_I.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSI_I.TabIndex = 44
        Me.NumericUpDownHSI_I.TabStop = False
        Me.NumericUpDownHSI_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBarHSI_H
        '
        Me.TrackBarHSI_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSI_H.LargeChange = 1
        Me.TrackBarHSI_H.Location = New System.Drawing.Point(98, 1)
        Me.TrackBarHSI_H.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSI_H.Maximum = 100
        Me.TrackBarHSI_H.Name = "TrackBarHSI_H"
        Me.TrackBarHSI_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarHSI_H.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSI_H.TabIndex = 52
        Me.TrackBarHSI_H.TabStop = False
        Me.TrackBarHSI_H.TickFrequency = 25
        Me.TrackBarHSI_H.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TableLayoutPanelHSL
        '
        Me.TableLayoutPanelHSL.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanelHSL.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanelHSL.ColumnCount = 5
        Me.TableLayoutPanelHSL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanelHSL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanelHSL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelHSL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanelHSL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanelHSL.Controls.Add(Me.TableLayoutPanel8, 3, 2)
        Me.TableLayoutPanelHSL.Controls.Add(Me.TableLayoutPanel7, 3, 1)
        Me.TableLayoutPanelHSL.Controls.Add(Me.TableLayoutPanel6, 3, 0)
        Me.TableLayoutPanelHSL.Controls.Add(Me.LabelHSL_L, 0, 2)
        Me.TableLayoutPanelHSL.Controls.Add(Me.LabelHSL_S, 0, 1)
        Me.TableLayoutPanelHSL.Controls.Add(Me.TrackBarHSL_L, 2, 2)
        Me.TableLayoutPanelHSL.Controls.Add(Me.TrackBarHSL_S, 2, 1)
        Me.TableLayoutPanelHSL.Controls.Add(Me.NumericUpDownHSL_H, 1, 0)
        Me.TableLayoutPanelHSL.Controls.Add(Me.NumericUpDownHSL_S, 1, 1)
        Me.TableLayoutPanelHSL.Controls.Add(Me.NumericUpDownHSL_L, 1, 2)
        Me.TableLayoutPanelHSL.Controls.Add(Me.TrackBarHSL_H, 2, 0)
        Me.TableLayoutPanelHSL.Controls.Add(Me.LabelHSL_H, 0, 0)
        Me.TableLayoutPanelHSL.Location = New System.Drawing.Point(34, 224)
        Me.TableLayoutPanelHSL.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelHSL.Name = "TableLayoutPanelHSL"
        Me.TableLayoutPanelHSL.RowCount = 3
        Me.TableLayoutPanelHSL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelHSL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelHSL.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelHSL.Size = New System.Drawing.Size(419, 74)
        Me.TableLayoutPanelHSL.TabIndex = 3
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 5
        Me.TableLayoutPanelHSL.SetColumnSpan(Me.TableLayoutPanel8, 2)
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33385!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33385!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33229!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.rbHSL_L3, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rbHSL_L9, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rbHSL_L2, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rbHSL_L1, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(323, 49)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(95, 24)
        Me.TableLayoutPanel8.TabIndex = 61
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 5
        Me.TableLayoutPanelHSL.SetColumnSpan(Me.TableLayoutPanel7, 2)
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.rbHSL_S3, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rbHSL_S9, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rbHSL_S2, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rbHSL_S1, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(323, 25)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(95, 23)
        Me.TableLayoutPanel7.TabIndex = 60
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 7
        Me.TableLayoutPanelHSL.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H9, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H4, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H5, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H2, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H3, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbHSL_H1, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(323, 1)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(95, 23)
        Me.TableLayoutPanel6.TabIndex = 59
        '
        'TrackBarHSL_L
        '
        Me.TrackBarHSL_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSL_L.LargeChange = 1
        Me.TrackBarHSL_L.Location = New System.Drawing.Point(98, 49)
        Me.TrackBarHSL_L.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSL_L.Maximum = 100
        Me.TrackBarHSL_L.Name = "TrackBarHSL_L"
        Me.TrackBarHSL_L.Size = New System.Drawing.Size(224, 24)
        Me.TrackBarHSL_L.TabIndex = 54
        Me.TrackBarHSL_L.TabStop = False
        Me.TrackBarHSL_L.TickFrequency = 25
        Me.TrackBarHSL_L.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarHSL_S
        '
        Me.TrackBarHSL_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarHSL_S.LargeChange = 1
        Me.TrackBarHSL_S.Location = New System.Drawing.Point(98, 25)
        Me.TrackBarHSL_S.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarHSL_S.Maximum = 100
        Me.TrackBarHSL_S.Name = "TrackBarHSL_S"
        Me.TrackBarHSL_S.Size = New System.Drawing.Size(224, 23)
        Me.TrackBarHSL_S.TabIndex = 53
        Me.TrackBarHSL_S.TabStop = False
        Me.TrackBarHSL_S.TickFrequency = 25
        Me.TrackBarHSL_S.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownHSL_H
        '
        Me.NumericUpDownHSL_H.DecimalPlaces = 2
        Me.NumericUpDownHSL_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSL_H.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSL_H.Location = New System.Drawing.Point(25, 1)
        Me.NumericUpDownHSL_H.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSL_H.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NumericUpDownHSL_H.Name = "NumericUpDownHSL_H"
        Me.NumericUpDownHSL_H.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSL_H.TabIndex = 42
        Me.NumericUpDownHSL_H.TabStop = False
        Me.NumericUpDownHSL_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSL_S
        '
        Me.NumericUpDownHSL_S.DecimalPlaces = 2
        Me.NumericUpDownHSL_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSL_S.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSL_S.Location = New System.Drawing.Point(25, 25)
        Me.NumericUpDownHSL_S.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSL_S.Name = "NumericUpDownHSL_S"
        Me.NumericUpDownHSL_S.Size = New System.Drawing.Size(72, 23)
        Me.NumericUpDownHSL_S.TabIndex = 43
        Me.NumericUpDownHSL_S.TabStop = False
        Me.NumericUpDownHSL_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownHSL_L
        '
        Me.NumericUpDownHSL_L.DecimalPlaces = 2
        Me.NumericUpDownHSL_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHSL_L.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownHSL_L.Location = New System.Drawing.Point(25, 49)
        Me.NumericUpDownHSL_L.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownHSL_L.Name = "NumericUpDownHSL_L"
    End Sub

End Class
