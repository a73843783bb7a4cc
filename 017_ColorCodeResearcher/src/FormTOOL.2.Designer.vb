Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'rbHSV_S2
        '
        Me.rbHSV_S2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_S2.Name = "rbHSV_S2"
        Me.rbHSV_S2.Size = New System.Drawing.Size(25, 23)
        Me.rbHSV_S2.TabIndex = 1
        Me.rbHSV_S2.TabStop = True
        Me.rbHSV_S2.Text = "B"
        Me.rbHSV_S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_S2, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）（標準）")
        Me.rbHSV_S2.UseVisualStyleBackColor = True
        '
        'rbHSV_S1
        '
        Me.rbHSV_S1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_S1.AutoSize = True
        Me.rbHSV_S1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_S1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_S1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_S1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSV_S1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_S1.Name = "rbHSV_S1"
        Me.rbHSV_S1.Size = New System.Drawing.Size(25, 23)
        Me.rbHSV_S1.TabIndex = 0
        Me.rbHSV_S1.Text = "A"
        Me.rbHSV_S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_S1, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSV_S1.UseVisualStyleBackColor = True
        '
        'LabelHSV_V
        '
        Me.LabelHSV_V.AutoSize = True
        Me.LabelHSV_V.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSV_V.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSV_V.Location = New System.Drawing.Point(4, 49)
        Me.LabelHSV_V.Name = "LabelHSV_V"
        Me.LabelHSV_V.Size = New System.Drawing.Size(17, 24)
        Me.LabelHSV_V.TabIndex = 57
        Me.LabelHSV_V.Text = "V"
        Me.LabelHSV_V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSV_V, "HSV色空間（HSB色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V : 明度（Brightness, Lightness, Value）")
        '
        'LabelHSV_S
        '
        Me.LabelHSV_S.AutoSize = True
        Me.LabelHSV_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSV_S.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSV_S.Location = New System.Drawing.Point(4, 25)
        Me.LabelHSV_S.Name = "LabelHSV_S"
        Me.LabelHSV_S.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSV_S.TabIndex = 56
        Me.LabelHSV_S.Text = "S"
        Me.LabelHSV_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSV_S, "HSV色空間（HSB色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S : 彩度（Saturation）")
        '
        'LabelHSV_H
        '
        Me.LabelHSV_H.AutoSize = True
        Me.LabelHSV_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSV_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSV_H.Location = New System.Drawing.Point(4, 1)
        Me.LabelHSV_H.Name = "LabelHSV_H"
        Me.LabelHSV_H.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSV_H.TabIndex = 55
        Me.LabelHSV_H.Text = "H"
        Me.LabelHSV_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSV_H, "HSV色空間（HSB色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H : 色相（Hue）")
        '
        'rbHSV_H4
        '
        Me.rbHSV_H4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_H4.AutoSize = True
        Me.rbHSV_H4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_H4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_H4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_H4.Location = New System.Drawing.Point(45, 0)
        Me.rbHSV_H4.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_H4.Name = "rbHSV_H4"
        Me.rbHSV_H4.Size = New System.Drawing.Size(15, 23)
        Me.rbHSV_H4.TabIndex = 4
        Me.rbHSV_H4.Text = "b"
        Me.rbHSV_H4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_H4, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSV_H4.UseVisualStyleBackColor = True
        '
        'rbHSV_H5
        '
        Me.rbHSV_H5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_H5.AutoSize = True
        Me.rbHSV_H5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_H5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_H5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_H5.Location = New System.Drawing.Point(60, 0)
        Me.rbHSV_H5.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_H5.Name = "rbHSV_H5"
        Me.rbHSV_H5.Size = New System.Drawing.Size(15, 23)
        Me.rbHSV_H5.TabIndex = 3
        Me.rbHSV_H5.Text = "c"
        Me.rbHSV_H5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_H5, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c : 百分率　-50％～0～+50％　（シフト50）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSV_H5.UseVisualStyleBackColor = True
        '
        'rbHSV_H2
        '
        Me.rbHSV_H2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_H2.AutoSize = True
        Me.rbHSV_H2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_H2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_H2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_H2.Location = New System.Drawing.Point(15, 0)
        Me.rbHSV_H2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_H2.Name = "rbHSV_H2"
        Me.rbHSV_H2.Size = New System.Drawing.Size(15, 23)
        Me.rbHSV_H2.TabIndex = 2
        Me.rbHSV_H2.Text = "B"
        Me.rbHSV_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_H2, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSV_H2.UseVisualStyleBackColor = True
        '
        'rbHSV_H3
        '
        Me.rbHSV_H3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_H3.AutoSize = True
        Me.rbHSV_H3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_H3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_H3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_H3.Location = New System.Drawing.Point(30, 0)
        Me.rbHSV_H3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_H3.Name = "rbHSV_H3"
        Me.rbHSV_H3.Size = New System.Drawing.Size(15, 23)
        Me.rbHSV_H3.TabIndex = 1
        Me.rbHSV_H3.Text = "a"
        Me.rbHSV_H3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_H3, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 角度　-180°～0～+180°　（シフト180）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSV_H3.UseVisualStyleBackColor = True
        '
        'rbHSV_H1
        '
        Me.rbHSV_H1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSV_H1.AutoSize = True
        Me.rbHSV_H1.Checked = True
        Me.rbHSV_H1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSV_H1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.rbHSV_H1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSV_H1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSV_H1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSV_H1.Name = "rbHSV_H1"
        Me.rbHSV_H1.Size = New System.Drawing.Size(15, 23)
        Me.rbHSV_H1.TabIndex = 0
        Me.rbHSV_H1.TabStop = True
        Me.rbHSV_H1.Text = "A"
        Me.rbHSV_H1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSV_H1, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 角度　0°～360°　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSV_H1.UseVisualStyleBackColor = True
        '
        'rbHSI_I3
        '
        Me.rbHSI_I3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_I3.AutoSize = True
        Me.rbHSI_I3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_I3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_I3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_I3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSI_I3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_I3.Name = "rbHSI_I3"
        Me.rbHSI_I3.Size = New System.Drawing.Size(25, 24)
        Me.rbHSI_I3.TabIndex = 6
        Me.rbHSI_I3.Text = "b"
        Me.rbHSI_I3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_I3, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSI_I3.UseVisualStyleBackColor = True
        '
        'rbHSI_I2
        '
        Me.rbHSI_I2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_I2.AutoSize = True
        Me.rbHSI_I2.Checked = True
        Me.rbHSI_I2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_I2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_I2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_I2.Location = New System.Drawing.Point(25, 0)
        Me.rbHSI_I2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_I2.Name = "rbHSI_I2"
        Me.rbHSI_I2.Size = New System.Drawing.Size(25, 24)
        Me.rbHSI_I2.TabIndex = 1
        Me.rbHSI_I2.TabStop = True
        Me.rbHSI_I2.Text = "B"
        Me.rbHSI_I2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_I2, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）")
        Me.rbHSI_I2.UseVisualStyleBackColor = True
        '
        'rbHSI_I1
        '
        Me.rbHSI_I1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_I1.AutoSize = True
        Me.rbHSI_I1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_I1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_I1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_I1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSI_I1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_I1.Name = "rbHSI_I1"
        Me.rbHSI_I1.Size = New System.Drawing.Size(25, 24)
        Me.rbHSI_I1.TabIndex = 0
        Me.rbHSI_I1.Text = "A"
        Me.rbHSI_I1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_I1, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSI_I1.UseVisualStyleBackColor = True
        '
        'rbHSI_S3
        '
        Me.rbHSI_S3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_S3.AutoSize = True
        Me.rbHSI_S3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_S3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_S3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_S3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSI_S3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_S3.Name = "rbHSI_S3"
        Me.rbHSI_S3.Size = New System.Drawing.Size(25, 23)
        Me.rbHSI_S3.TabIndex = 2
        Me.rbHSI_S3.Text = "b"
        Me.rbHSI_S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_S3, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSI_S3.UseVisualStyleBackColor = True
        '
        'rbHSI_S2
        '
        Me.rbHSI_S2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_S2.AutoSize = True
        Me.rbHSI_S2.Checked = True
        Me.rbHSI_S2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_S2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_S2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_S2.Location = New System.Drawing.Point(25, 0)
        Me.rbHSI_S2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_S2.Name = "rbHSI_S2"
        Me.rbHSI_S2.Size = New System.Drawing.Size(25, 23)
        Me.rbHSI_S2.TabIndex = 1
        Me.rbHSI_S2.TabStop = True
        Me.rbHSI_S2.Text = "B"
        Me.rbHSI_S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_S2, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）（標準）")
        Me.rbHSI_S2.UseVisualStyleBackColor = True
        '
        'rbHSI_S1
        '
        Me.rbHSI_S1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_S1.AutoSize = True
        Me.rbHSI_S1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_S1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_S1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_S1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSI_S1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_S1.Name = "rbHSI_S1"
        Me.rbHSI_S1.Size = New System.Drawing.Size(25, 23)
        Me.rbHSI_S1.TabIndex = 0
        Me.rbHSI_S1.Text = "A"
        Me.rbHSI_S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_S1, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSI_S1.UseVisualStyleBackColor = True
        '
        'rbHSI_H4
        '
        Me.rbHSI_H4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_H4.AutoSize = True
        Me.rbHSI_H4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_H4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_H4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_H4.Location = New System.Drawing.Point(45, 0)
        Me.rbHSI_H4.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_H4.Name = "rbHSI_H4"
        Me.rbHSI_H4.Size = New System.Drawing.Size(15, 23)
        Me.rbHSI_H4.TabIndex = 4
        Me.rbHSI_H4.Text = "b"
        Me.rbHSI_H4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_H4, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSI_H4.UseVisualStyleBackColor = True
        '
        'rbHSI_H5
        '
        Me.rbHSI_H5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_H5.AutoSize = True
        Me.rbHSI_H5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_H5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_H5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_H5.Location = New System.Drawing.Point(60, 0)
        Me.rbHSI_H5.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_H5.Name = "rbHSI_H5"
        Me.rbHSI_H5.Size = New System.Drawing.Size(15, 23)
        Me.rbHSI_H5.TabIndex = 3
        Me.rbHSI_H5.Text = "c"
        Me.rbHSI_H5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_H5, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c : 百分率　-50％～0～+50％　（シフト50）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSI_H5.UseVisualStyleBackColor = True
        '
        'rbHSI_H2
        '
        Me.rbHSI_H2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_H2.AutoSize = True
        Me.rbHSI_H2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_H2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_H2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_H2.Location = New System.Drawing.Point(15, 0)
        Me.rbHSI_H2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_H2.Name = "rbHSI_H2"
        Me.rbHSI_H2.Size = New System.Drawing.Size(15, 23)
        Me.rbHSI_H2.TabIndex = 2
        Me.rbHSI_H2.Text = "B"
        Me.rbHSI_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_H2, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSI_H2.UseVisualStyleBackColor = True
        '
        'rbHSI_H3
        '
        Me.rbHSI_H3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_H3.AutoSize = True
        Me.rbHSI_H3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_H3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_H3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_H3.Location = New System.Drawing.Point(30, 0)
        Me.rbHSI_H3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_H3.Name = "rbHSI_H3"
        Me.rbHSI_H3.Size = New System.Drawing.Size(15, 23)
        Me.rbHSI_H3.TabIndex = 1
        Me.rbHSI_H3.Text = "a"
        Me.rbHSI_H3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_H3, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 角度　-180°～0～+180°　（シフト180）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSI_H3.UseVisualStyleBackColor = True
        '
        'rbHSI_H1
        '
        Me.rbHSI_H1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSI_H1.AutoSize = True
        Me.rbHSI_H1.Checked = True
        Me.rbHSI_H1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSI_H1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Khaki
        Me.rbHSI_H1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSI_H1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSI_H1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSI_H1.Name = "rbHSI_H1"
        Me.rbHSI_H1.Size = New System.Drawing.Size(15, 23)
        Me.rbHSI_H1.TabIndex = 0
        Me.rbHSI_H1.TabStop = True
        Me.rbHSI_H1.Text = "A"
        Me.rbHSI_H1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSI_H1, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 角度　0°～360°　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSI_H1.UseVisualStyleBackColor = True
        '
        'LabelHSI_I
        '
        Me.LabelHSI_I.AutoSize = True
        Me.LabelHSI_I.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSI_I.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSI_I.Location = New System.Drawing.Point(4, 49)
        Me.LabelHSI_I.Name = "LabelHSI_I"
        Me.LabelHSI_I.Size = New System.Drawing.Size(17, 24)
        Me.LabelHSI_I.TabIndex = 57
        Me.LabelHSI_I.Text = "I"
        Me.LabelHSI_I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSI_I, "HSI色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I : 輝度(強度)（Intensity）")
        '
        'LabelHSI_S
        '
        Me.LabelHSI_S.AutoSize = True
        Me.LabelHSI_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSI_S.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSI_S.Location = New System.Drawing.Point(4, 25)
        Me.LabelHSI_S.Name = "LabelHSI_S"
        Me.LabelHSI_S.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSI_S.TabIndex = 56
        Me.LabelHSI_S.Text = "S"
        Me.LabelHSI_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSI_S, "HSI色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S : 彩度（Saturation）")
        '
        'LabelHSI_H
        '
        Me.LabelHSI_H.AutoSize = True
        Me.LabelHSI_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSI_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSI_H.Location = New System.Drawing.Point(4, 1)
        Me.LabelHSI_H.Name = "LabelHSI_H"
        Me.LabelHSI_H.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSI_H.TabIndex = 55
        Me.LabelHSI_H.Text = "H"
        Me.LabelHSI_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSI_H, "HSI色空間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H : 色相（Hue）")
        '
        'rbHSL_L3
        '
        Me.rbHSL_L3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_L3.AutoSize = True
        Me.rbHSL_L3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_L3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_L3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_L3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSL_L3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_L3.Name = "rbHSL_L3"
        Me.rbHSL_L3.Size = New System.Drawing.Size(25, 24)
        Me.rbHSL_L3.TabIndex = 6
        Me.rbHSL_L3.Text = "b"
        Me.rbHSL_L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_L3, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSL_L3.UseVisualStyleBackColor = True
        '
        'rbHSL_L9
        '
        Me.rbHSL_L9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_L9.AutoSize = True
        Me.TableLayoutPanel8.SetColumnSpan(Me.rbHSL_L9, 2)
        Me.rbHSL_L9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_L9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_L9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_L9.Location = New System.Drawing.Point(75, 0)
        Me.rbHSL_L9.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_L9.Name = "rbHSL_L9"
        Me.rbHSL_L9.Size = New System.Drawing.Size(20, 24)
        Me.rbHSL_L9.TabIndex = 6
        Me.rbHSL_L9.Text = "W"
        Me.rbHSL_L9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_L9, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W : Windows　0～240　（WindowsColorDialog）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[色合い(E),鮮やかさ(S),明るさ(L)]=[H,S,L]）")
        Me.rbHSL_L9.UseVisualStyleBackColor = True
        '
        'rbHSL_L2
        '
        Me.rbHSL_L2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_L2.AutoSize = True
        Me.rbHSL_L2.Checked = True
        Me.rbHSL_L2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_L2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_L2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_L2.Location = New System.Drawing.Point(25, 0)
        Me.rbHSL_L2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_L2.Name = "rbHSL_L2"
        Me.rbHSL_L2.Size = New System.Drawing.Size(25, 24)
        Me.rbHSL_L2.TabIndex = 1
        Me.rbHSL_L2.TabStop = True
        Me.rbHSL_L2.Text = "B"
        Me.rbHSL_L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_L2, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）（標準）")
        Me.rbHSL_L2.UseVisualStyleBackColor = True
        '
        'rbHSL_L1
        '
        Me.rbHSL_L1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_L1.AutoSize = True
        Me.rbHSL_L1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_L1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_L1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_L1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSL_L1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_L1.Name = "rbHSL_L1"
        Me.rbHSL_L1.Size = New System.Drawing.Size(25, 24)
        Me.rbHSL_L1.TabIndex = 0
        Me.rbHSL_L1.Text = "A"
        Me.rbHSL_L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_L1, "輝度(Luminance)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSL_L1.UseVisualStyleBackColor = True
        '
        'rbHSL_S3
        '
        Me.rbHSL_S3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_S3.AutoSize = True
        Me.rbHSL_S3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_S3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_S3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_S3.Location = New System.Drawing.Point(50, 0)
        Me.rbHSL_S3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_S3.Name = "rbHSL_S3"
        Me.rbHSL_S3.Size = New System.Drawing.Size(25, 23)
        Me.rbHSL_S3.TabIndex = 7
        Me.rbHSL_S3.Text = "b"
        Me.rbHSL_S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_S3, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）")
        Me.rbHSL_S3.UseVisualStyleBackColor = True
        '
        'rbHSL_S9
        '
        Me.rbHSL_S9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_S9.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.rbHSL_S9, 2)
        Me.rbHSL_S9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_S9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_S9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_S9.Location = New System.Drawing.Point(75, 0)
        Me.rbHSL_S9.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_S9.Name = "rbHSL_S9"
        Me.rbHSL_S9.Size = New System.Drawing.Size(20, 23)
        Me.rbHSL_S9.TabIndex = 6
        Me.rbHSL_S9.Text = "W"
        Me.rbHSL_S9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_S9, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W : Windows　0～240　（WindowsColorDialog）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[色合い(E),鮮やかさ(S),明るさ(L)]=[H,S,L]）")
        Me.rbHSL_S9.UseVisualStyleBackColor = True
        '
        'rbHSL_S2
        '
        Me.rbHSL_S2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_S2.AutoSize = True
        Me.rbHSL_S2.Checked = True
        Me.rbHSL_S2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_S2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_S2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_S2.Location = New System.Drawing.Point(25, 0)
        Me.rbHSL_S2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_S2.Name = "rbHSL_S2"
        Me.rbHSL_S2.Size = New System.Drawing.Size(25, 23)
        Me.rbHSL_S2.TabIndex = 1
        Me.rbHSL_S2.TabStop = True
        Me.rbHSL_S2.Text = "B"
        Me.rbHSL_S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_S2, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）（標準）")
        Me.rbHSL_S2.UseVisualStyleBackColor = True
        '
        'rbHSL_S1
        '
        Me.rbHSL_S1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_S1.AutoSize = True
        Me.rbHSL_S1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_S1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_S1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_S1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSL_S1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_S1.Name = "rbHSL_S1"
        Me.rbHSL_S1.Size = New System.Drawing.Size(25, 23)
        Me.rbHSL_S1.TabIndex = 0
        Me.rbHSL_S1.Text = "A"
        Me.rbHSL_S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_S1, "彩度(Saturation)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 割合　0～1.0000　（詳細）")
        Me.rbHSL_S1.UseVisualStyleBackColor = True
        '
        'rbHSL_H9
        '
        Me.rbHSL_H9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H9.AutoSize = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.rbHSL_H9, 2)
        Me.rbHSL_H9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H9.Location = New System.Drawing.Point(75, 0)
        Me.rbHSL_H9.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H9.Name = "rbHSL_H9"
        Me.rbHSL_H9.Size = New System.Drawing.Size(20, 23)
        Me.rbHSL_H9.TabIndex = 5
        Me.rbHSL_H9.Text = "W"
        Me.rbHSL_H9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H9, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W : Windows　0～240　（WindowsColorDialog）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[色合い(E),鮮やかさ(S),明るさ(L)]=[H,S,L]）")
        Me.rbHSL_H9.UseVisualStyleBackColor = True
        '
        'rbHSL_H4
        '
        Me.rbHSL_H4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H4.AutoSize = True
        Me.rbHSL_H4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H4.Location = New System.Drawing.Point(45, 0)
        Me.rbHSL_H4.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H4.Name = "rbHSL_H4"
        Me.rbHSL_H4.Size = New System.Drawing.Size(15, 23)
        Me.rbHSL_H4.TabIndex = 4
        Me.rbHSL_H4.Text = "b"
        Me.rbHSL_H4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H4, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b : 百分率　-100％～0～+100％　（シフト100）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSL_H4.UseVisualStyleBackColor = True
        '
        'rbHSL_H5
        '
        Me.rbHSL_H5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H5.AutoSize = True
        Me.rbHSL_H5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H5.Location = New System.Drawing.Point(60, 0)
        Me.rbHSL_H5.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H5.Name = "rbHSL_H5"
        Me.rbHSL_H5.Size = New System.Drawing.Size(15, 23)
        Me.rbHSL_H5.TabIndex = 3
        Me.rbHSL_H5.Text = "c"
        Me.rbHSL_H5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H5, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c : 百分率　-50％～0～+50％　（シフト50）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSL_H5.UseVisualStyleBackColor = True
        '
        'rbHSL_H2
        '
        Me.rbHSL_H2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H2.AutoSize = True
        Me.rbHSL_H2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H2.Location = New System.Drawing.Point(15, 0)
        Me.rbHSL_H2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H2.Name = "rbHSL_H2"
        Me.rbHSL_H2.Size = New System.Drawing.Size(15, 23)
        Me.rbHSL_H2.TabIndex = 2
        Me.rbHSL_H2.Text = "B"
        Me.rbHSL_H2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H2, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B : 百分率　0～100％　（パーセント）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSL_H2.UseVisualStyleBackColor = True
        '
        'rbHSL_H3
        '
        Me.rbHSL_H3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H3.AutoSize = True
        Me.rbHSL_H3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H3.Location = New System.Drawing.Point(30, 0)
        Me.rbHSL_H3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H3.Name = "rbHSL_H3"
        Me.rbHSL_H3.Size = New System.Drawing.Size(15, 23)
        Me.rbHSL_H3.TabIndex = 1
        Me.rbHSL_H3.Text = "a"
        Me.rbHSL_H3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H3, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a : 角度　-180°～0～+180°　（シフト180）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤を中央に")
        Me.rbHSL_H3.UseVisualStyleBackColor = True
        '
        'rbHSL_H1
        '
        Me.rbHSL_H1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHSL_H1.AutoSize = True
        Me.rbHSL_H1.Checked = True
        Me.rbHSL_H1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbHSL_H1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Cyan
        Me.rbHSL_H1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHSL_H1.Location = New System.Drawing.Point(0, 0)
        Me.rbHSL_H1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbHSL_H1.Name = "rbHSL_H1"
        Me.rbHSL_H1.Size = New System.Drawing.Size(15, 23)
        Me.rbHSL_H1.TabIndex = 0
        Me.rbHSL_H1.TabStop = True
        Me.rbHSL_H1.Text = "A"
        Me.rbHSL_H1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbHSL_H1, "色相(Hue)の表現方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A : 角度　0°～360°　（標準）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 赤は左右両端")
        Me.rbHSL_H1.UseVisualStyleBackColor = True
        '
        'LabelHSL_L
        '
        Me.LabelHSL_L.AutoSize = True
        Me.LabelHSL_L.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSL_L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSL_L.Location = New System.Drawing.Point(4, 49)
        Me.LabelHSL_L.Name = "LabelHSL_L"
        Me.LabelHSL_L.Size = New System.Drawing.Size(17, 24)
        Me.LabelHSL_L.TabIndex = 57
        Me.LabelHSL_L.Text = "L"
        Me.LabelHSL_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSL_L, "HSL色空間（HLS色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L : 輝度（Luminance, Lightness）")
        '
        'LabelHSL_S
        '
        Me.LabelHSL_S.AutoSize = True
        Me.LabelHSL_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSL_S.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSL_S.Location = New System.Drawing.Point(4, 25)
        Me.LabelHSL_S.Name = "LabelHSL_S"
        Me.LabelHSL_S.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSL_S.TabIndex = 56
        Me.LabelHSL_S.Text = "S"
        Me.LabelHSL_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSL_S, "HSL色空間（HLS色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S : 彩度（Saturation）")
        '
        'LabelHSL_H
        '
        Me.LabelHSL_H.AutoSize = True
        Me.LabelHSL_H.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHSL_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHSL_H.Location = New System.Drawing.Point(4, 1)
        Me.LabelHSL_H.Name = "LabelHSL_H"
        Me.LabelHSL_H.Size = New System.Drawing.Size(17, 23)
        Me.LabelHSL_H.TabIndex = 55
        Me.LabelHSL_H.Text = "H"
        Me.LabelHSL_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelHSL_H, "HSL色空間（HLS色空間）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H : 色相（Hue）")
        '
        'LabelCMYK_K
        '
        Me.LabelCMYK_K.AutoSize = True
        Me.LabelCMYK_K.BackColor = System.Drawing.Color.Black
        Me.LabelCMYK_K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCMYK_K.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCMYK_K.ForeColor = System.Drawing.Color.White
        Me.LabelCMYK_K.Location = New System.Drawing.Point(1, 73)
        Me.LabelCMYK_K.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCMYK_K.Name = "LabelCMYK_K"
        Me.LabelCMYK_K.Size = New System.Drawing.Size(23, 23)
        Me.LabelCMYK_K.TabIndex = 72
        Me.LabelCMYK_K.Text = "K"
        Me.LabelCMYK_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelCMYK_K, "CMYKカラー（減法混合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K : キープレート（Key plate）：黒")
        '
        'LabelCMYK_Y
        '
        Me.LabelCMYK_Y.AutoSize = True
        Me.LabelCMYK_Y.BackColor = System.Drawing.Color.Yellow
        Me.LabelCMYK_Y.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCMYK_Y.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCMYK_Y.Location = New System.Drawing.Point(1, 49)
        Me.LabelCMYK_Y.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCMYK_Y.Name = "LabelCMYK_Y"
        Me.LabelCMYK_Y.Size = New System.Drawing.Size(23, 23)
        Me.LabelCMYK_Y.TabIndex = 71
        Me.LabelCMYK_Y.Text = "Y"
        Me.LabelCMYK_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelCMYK_Y, "CMYKカラー（減法混合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y : イエロー（Yellow）")
        '
        'LabelCMYK_M
        '
        Me.LabelCMYK_M.AutoSize = True
        Me.LabelCMYK_M.BackColor = System.Drawing.Color.Magenta
        Me.LabelCMYK_M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCMYK_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCMYK_M.Location = New System.Drawing.Point(1, 25)
        Me.LabelCMYK_M.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCMYK_M.Name = "LabelCMYK_M"
        Me.LabelCMYK_M.Size = New System.Drawing.Size(23, 23)
        Me.LabelCMYK_M.TabIndex = 70
        Me.LabelCMYK_M.Text = "M"
        Me.LabelCMYK_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelCMYK_M, "CMYKカラー（減法混合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M : マゼンタ（Magenta）")
        '
        'LabelCMYK_C
        '
        Me.LabelCMYK_C.AutoSize = True
        Me.LabelCMYK_C.BackColor = System.Drawing.Color.Cyan
        Me.LabelCMYK_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCMYK_C.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCMYK_C.Location = New System.Drawing.Point(1, 1)
        Me.LabelCMYK_C.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCMYK_C.Name = "LabelCMYK_C"
        Me.LabelCMYK_C.Size = New System.Drawing.Size(23, 23)
        Me.LabelCMYK_C.TabIndex = 69
        Me.LabelCMYK_C.Text = "C"
        Me.LabelCMYK_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelCMYK_C, "CMYKカラー（減法混合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C : シアン（Cyan）")
        '
        'TableLayoutPanel_Base
        '
        Me.TableLayoutPanel_Base.ColumnCount = 1
        Me.TableLayoutPanel_Base.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Base.Controls.Add(Me.DblBfrPanel1, 0, 1)
        Me.TableLayoutPanel_Base.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel_Base.Controls.Add(Me.TableLayoutPanel18, 0, 2)
        Me.TableLayoutPanel_Base.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Base.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Base.Name = "TableLayoutPanel_Base"
        Me.TableLayoutPanel_Base.RowCount = 3
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel_Base.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_Base.Size = New System.Drawing.Size(484, 603)
        Me.TableLayoutPanel_Base.TabIndex = 13
        '
        'DblBfrPanel1
        '
        Me.DblBfrPanel1.AutoScroll = True
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel15)
        Me.DblBfrPanel1.Controls.Add(Me.CheckBoxDEBUG)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel23)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel21)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel19)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel28)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel24)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel13)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel14)
        Me.DblBfrPanel1.Controls.Add(Me.CheckBox_DecimalPlaces)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel2)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanelHSL)
        Me.DblBfrPanel1.Controls.Add(Me.TableLayoutPanel12)
        Me.DblBfrPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DblBfrPanel1.Location = New System.Drawing.Point(0, 25)
        Me.DblBfrPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.DblBfrPanel1.Name = "DblBfrPanel1"
        Me.DblBfrPanel1.Size = New System.Drawing.Size(484, 528)
        Me.DblBfrPanel1.TabIndex = 10
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.AutoSize = True
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.CheckBoxYs, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 1009)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(467, 35)
        Me.TableLayoutPanel15.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(402, 35)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Y(NTSC)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxYs
        '
        Me.CheckBoxYs.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxYs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxYs.Location = New System.Drawing.Point(402, 0)
        Me.CheckBoxYs.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxYs.Name = "CheckBoxYs"
        Me.CheckBoxYs.Size = New System.Drawing.Size(65, 35)
        Me.CheckBoxYs.TabIndex = 18
        Me.CheckBoxYs.Tag = "2"
        Me.CheckBoxYs.Text = "0-255"
        Me.CheckBoxYs.ThreeState = True
        Me.CheckBoxYs.UseVisualStyleBackColor = False
        '
        'CheckBoxDEBUG
        '
        Me.CheckBoxDEBUG.AutoSize = True
        Me.CheckBoxDEBUG.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDEBUG.Location = New System.Drawing.Point(380, 405)
        Me.CheckBoxDEBUG.Name = "CheckBoxDEBUG"
        Me.CheckBoxDEBUG.Size = New System.Drawing.Size(63, 28)
        Me.CheckBoxDEBUG.TabIndex = 17
        Me.CheckBoxDEBUG.Tag = "2"
        Me.CheckBoxDEBUG.Text = "HSLcss" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "デバッグ"
        Me.CheckBoxDEBUG.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel23.ColumnCount = 5
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel25, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelYPbPr_r, 0, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelYPbPr_b, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.TrackBarYPbPr_r, 2, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.TrackBarYPbPr_b, 2, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.NumericUpDownYPbPr_Y, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.NumericUpDownYPbPr_b, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.NumericUpDownYPbPr_r, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.TrackBarYPbPr_Y, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelYPbPr_Y, 0, 0)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(34, 935)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 3
    End Sub

End Class
