Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.RadioButtonJoWAY3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonJoWAY3.Location = New System.Drawing.Point(30, 0)
        Me.RadioButtonJoWAY3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonJoWAY3.Name = "RadioButtonJoWAY3"
        Me.RadioButtonJoWAY3.Size = New System.Drawing.Size(15, 23)
        Me.RadioButtonJoWAY3.TabIndex = 3
        Me.RadioButtonJoWAY3.Text = "C"
        Me.RadioButtonJoWAY3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonJoWAY3, "RGB減色［Ｃ］（明：切り上げ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　RGB減色での色の割り方を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　明るくなるほうにまとめます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（白の割合が増える傾向になります。）")
        Me.RadioButtonJoWAY3.UseVisualStyleBackColor = True
        '
        'RadioButtonJoWAY2
        '
        Me.RadioButtonJoWAY2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonJoWAY2.AutoSize = True
        Me.RadioButtonJoWAY2.Checked = True
        Me.RadioButtonJoWAY2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonJoWAY2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonJoWAY2.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonJoWAY2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonJoWAY2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonJoWAY2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonJoWAY2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonJoWAY2.Location = New System.Drawing.Point(15, 0)
        Me.RadioButtonJoWAY2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonJoWAY2.Name = "RadioButtonJoWAY2"
        Me.RadioButtonJoWAY2.Size = New System.Drawing.Size(15, 23)
        Me.RadioButtonJoWAY2.TabIndex = 2
        Me.RadioButtonJoWAY2.TabStop = True
        Me.RadioButtonJoWAY2.Text = "B"
        Me.RadioButtonJoWAY2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonJoWAY2, "RGB減色［Ｂ］（標準：中間判定）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　RGB減色での色の割り方に関して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　暗くなるほうにまとめるか、明るくなるほうにまとめるかを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　２つの基準値の中間値と比べた上で、決めるようにします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（極端な色の割合が減り、中間色の割合が増える傾向になります。）")
        Me.RadioButtonJoWAY2.UseVisualStyleBackColor = True
        '
        'RadioButtonJoWAY1
        '
        Me.RadioButtonJoWAY1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonJoWAY1.AutoSize = True
        Me.RadioButtonJoWAY1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonJoWAY1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonJoWAY1.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonJoWAY1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonJoWAY1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonJoWAY1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonJoWAY1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonJoWAY1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonJoWAY1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonJoWAY1.Name = "RadioButtonJoWAY1"
        Me.RadioButtonJoWAY1.Size = New System.Drawing.Size(15, 23)
        Me.RadioButtonJoWAY1.TabIndex = 1
        Me.RadioButtonJoWAY1.Text = "A"
        Me.RadioButtonJoWAY1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonJoWAY1, "RGB減色［Ａ］（暗：切り下げ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　RGB減色での色の割り方を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　暗くなるほうにまとめます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（黒の割合が増える傾向になります。）")
        Me.RadioButtonJoWAY1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel31.ColumnCount = 2
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.TrackBarJOSUU, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.NumericUpDownJOSUU, 0, 0)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(774, 23)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel31.TabIndex = 17
        '
        'TrackBarJOSUU
        '
        Me.TrackBarJOSUU.BackColor = System.Drawing.Color.White
        Me.TrackBarJOSUU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarJOSUU.LargeChange = 1
        Me.TrackBarJOSUU.Location = New System.Drawing.Point(64, 0)
        Me.TrackBarJOSUU.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarJOSUU.Maximum = 128
        Me.TrackBarJOSUU.Name = "TrackBarJOSUU"
        Me.TrackBarJOSUU.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarJOSUU.TabIndex = 68
        Me.TrackBarJOSUU.TabStop = False
        Me.TrackBarJOSUU.TickFrequency = 16
        Me.TrackBarJOSUU.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownJOSUU
        '
        Me.NumericUpDownJOSUU.BackColor = System.Drawing.Color.White
        Me.NumericUpDownJOSUU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownJOSUU.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownJOSUU.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownJOSUU.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownJOSUU.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.NumericUpDownJOSUU.Name = "NumericUpDownJOSUU"
        Me.NumericUpDownJOSUU.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownJOSUU.TabIndex = 66
        Me.NumericUpDownJOSUU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonResetRGB
        '
        Me.ButtonResetRGB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonResetRGB.Location = New System.Drawing.Point(357, 1)
        Me.ButtonResetRGB.Name = "ButtonResetRGB"
        Me.ButtonResetRGB.Size = New System.Drawing.Size(67, 21)
        Me.ButtonResetRGB.TabIndex = 10
        Me.ButtonResetRGB.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonResetRGB, "［リセット］（RGB補正値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B の補正値（倍率）を３項目とも" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本来の基準値である[1.00]に揃えます。")
        Me.ButtonResetRGB.UseVisualStyleBackColor = True
        '
        'ButtonInitAGS
        '
        Me.ButtonInitAGS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInitAGS.Location = New System.Drawing.Point(909, 1)
        Me.ButtonInitAGS.Name = "ButtonInitAGS"
        Me.ButtonInitAGS.Size = New System.Drawing.Size(67, 21)
        Me.ButtonInitAGS.TabIndex = 24
        Me.ButtonInitAGS.Text = "初期値"
        Me.ToolTip1.SetToolTip(Me.ButtonInitAGS, "［初期値］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　RGB減色（除数） および ガンマ値 および しきい値 を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　わかりやすさのために設けた初期値の [5],[2.20],[0.50] に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さらに、RGB減色の方式を［Ｂ］（標準）に戻し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマの[解除]と[補正]を「有効」(黄色)にします。")
        Me.ButtonInitAGS.UseVisualStyleBackColor = True
        '
        'ButtonResetAGS
        '
        Me.ButtonResetAGS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonResetAGS.Location = New System.Drawing.Point(838, 1)
        Me.ButtonResetAGS.Name = "ButtonResetAGS"
        Me.ButtonResetAGS.Size = New System.Drawing.Size(67, 21)
        Me.ButtonResetAGS.TabIndex = 23
        Me.ButtonResetAGS.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonResetAGS, "［リセット］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　RGB減色（除数） および ガンマ値 および しきい値 を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本来の基準値である [2],[2.20],[0.50] に揃えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さらに、RGB減色の方式を［Ｂ］（標準）に戻し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマの[解除]と[補正]を「無効」(灰色)にします。")
        Me.ButtonResetAGS.UseVisualStyleBackColor = True
        '
        'ButtonInitRGBplus
        '
        Me.ButtonInitRGBplus.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInitRGBplus.Location = New System.Drawing.Point(646, 1)
        Me.ButtonInitRGBplus.Name = "ButtonInitRGBplus"
        Me.ButtonInitRGBplus.Size = New System.Drawing.Size(67, 21)
        Me.ButtonInitRGBplus.TabIndex = 16
        Me.ButtonInitRGBplus.Text = "初期値"
        Me.ToolTip1.SetToolTip(Me.ButtonInitRGBplus, "［初期値］（RGB調整値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B の調整値（増減値）を、わかりやすさのために設けた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　初期値の [128],[0],[0] に戻します。")
        Me.ButtonInitRGBplus.UseVisualStyleBackColor = True
        '
        'ButtonResetALL
        '
        Me.ButtonResetALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetALL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonResetALL.Location = New System.Drawing.Point(1053, 124)
        Me.ButtonResetALL.Name = "ButtonResetALL"
        Me.ButtonResetALL.Size = New System.Drawing.Size(99, 21)
        Me.ButtonResetALL.TabIndex = 72
        Me.ButtonResetALL.TabStop = False
        Me.ButtonResetALL.Text = "すべてリセット"
        Me.ToolTip1.SetToolTip(Me.ButtonResetALL, "［すべてリセット］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本項（白枠内および画質調整）のすべての項目を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本来の基準値に揃えます。")
        Me.ButtonResetALL.UseVisualStyleBackColor = True
        '
        'ButtonInitRGB
        '
        Me.ButtonInitRGB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInitRGB.Location = New System.Drawing.Point(427, 1)
        Me.ButtonInitRGB.Name = "ButtonInitRGB"
        Me.ButtonInitRGB.Size = New System.Drawing.Size(67, 21)
        Me.ButtonInitRGB.TabIndex = 11
        Me.ButtonInitRGB.Text = "初期値"
        Me.ToolTip1.SetToolTip(Me.ButtonInitRGB, "［初期値］（RGB補正値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B の補正値（倍率）を、わかりやすさのために設けた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　初期値の [2.00],[1.00],[1.00] に戻します。")
        Me.ButtonInitRGB.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(723, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 24)
        Me.Label68.TabIndex = 82
        Me.Label68.Text = "RGB減色" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（除数）"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonInitBCS
        '
        Me.ButtonInitBCS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInitBCS.Location = New System.Drawing.Point(195, 1)
        Me.ButtonInitBCS.Name = "ButtonInitBCS"
        Me.ButtonInitBCS.Size = New System.Drawing.Size(67, 21)
        Me.ButtonInitBCS.TabIndex = 5
        Me.ButtonInitBCS.Text = "初期値"
        Me.ToolTip1.SetToolTip(Me.ButtonInitBCS, "［初期値］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　明るさ、コントラスト、彩度の３項目を、わかりやすさのために設けた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　初期値の [10.0],[10.0],[2.0] に戻します。")
        Me.ButtonInitBCS.UseVisualStyleBackColor = True
        '
        'ButtonResetBCS
        '
        Me.ButtonResetBCS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonResetBCS.Location = New System.Drawing.Point(126, 1)
        Me.ButtonResetBCS.Name = "ButtonResetBCS"
        Me.ButtonResetBCS.Size = New System.Drawing.Size(67, 21)
        Me.ButtonResetBCS.TabIndex = 4
        Me.ButtonResetBCS.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonResetBCS, "［リセット］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　明るさ、コントラスト、彩度 の３項目を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本来の基準値である [0.0],[0.0],[1.0] に揃えます。")
        Me.ButtonResetBCS.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 2
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.TrackBarXB, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.NumericUpDownXB, 0, 0)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(1052, 89)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel27.TabIndex = 27
        '
        'TrackBarXB
        '
        Me.TrackBarXB.BackColor = System.Drawing.Color.White
        Me.TrackBarXB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXB.LargeChange = 100
        Me.TrackBarXB.Location = New System.Drawing.Point(92, 0)
        Me.TrackBarXB.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXB.Maximum = 1000
        Me.TrackBarXB.Name = "TrackBarXB"
        Me.TrackBarXB.Size = New System.Drawing.Size(108, 23)
        Me.TrackBarXB.TabIndex = 69
        Me.TrackBarXB.TabStop = False
        Me.TrackBarXB.TickFrequency = 100
        Me.TrackBarXB.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownXB
        '
        Me.NumericUpDownXB.DecimalPlaces = 6
        Me.NumericUpDownXB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXB.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.NumericUpDownXB.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownXB.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXB.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownXB.Name = "NumericUpDownXB"
        Me.NumericUpDownXB.Size = New System.Drawing.Size(92, 23)
        Me.NumericUpDownXB.TabIndex = 56
        Me.NumericUpDownXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.TrackBarXG, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.NumericUpDownXG, 0, 0)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(1052, 63)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel26.TabIndex = 26
        '
        'TrackBarXG
        '
        Me.TrackBarXG.BackColor = System.Drawing.Color.White
        Me.TrackBarXG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXG.LargeChange = 100
        Me.TrackBarXG.Location = New System.Drawing.Point(92, 0)
        Me.TrackBarXG.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXG.Maximum = 1000
        Me.TrackBarXG.Name = "TrackBarXG"
        Me.TrackBarXG.Size = New System.Drawing.Size(108, 23)
        Me.TrackBarXG.TabIndex = 69
        Me.TrackBarXG.TabStop = False
        Me.TrackBarXG.TickFrequency = 100
        Me.TrackBarXG.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownXG
        '
        Me.NumericUpDownXG.DecimalPlaces = 6
        Me.NumericUpDownXG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXG.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXG.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.NumericUpDownXG.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownXG.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXG.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownXG.Name = "NumericUpDownXG"
        Me.NumericUpDownXG.Size = New System.Drawing.Size(92, 23)
        Me.NumericUpDownXG.TabIndex = 55
        Me.NumericUpDownXG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.TrackBarXR, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.NumericUpDownXR, 0, 0)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(1052, 37)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(200, 23)
        Me.TableLayoutPanel25.TabIndex = 25
        '
        'TrackBarXR
        '
        Me.TrackBarXR.BackColor = System.Drawing.Color.White
        Me.TrackBarXR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarXR.LargeChange = 100
        Me.TrackBarXR.Location = New System.Drawing.Point(92, 0)
        Me.TrackBarXR.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarXR.Maximum = 1000
        Me.TrackBarXR.Name = "TrackBarXR"
        Me.TrackBarXR.Size = New System.Drawing.Size(108, 23)
        Me.TrackBarXR.TabIndex = 69
        Me.TrackBarXR.TabStop = False
        Me.TrackBarXR.TickFrequency = 100
        Me.TrackBarXR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownXR
        '
        Me.NumericUpDownXR.DecimalPlaces = 6
        Me.NumericUpDownXR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownXR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownXR.Increment = New Decimal(New Integer() {1, 0, 0, 393216})
        Me.NumericUpDownXR.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownXR.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownXR.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownXR.Name = "NumericUpDownXR"
        Me.NumericUpDownXR.Size = New System.Drawing.Size(92, 23)
        Me.NumericUpDownXR.TabIndex = 51
        Me.NumericUpDownXR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonResetRGBplus
        '
        Me.ButtonResetRGBplus.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonResetRGBplus.Location = New System.Drawing.Point(576, 1)
        Me.ButtonResetRGBplus.Name = "ButtonResetRGBplus"
        Me.ButtonResetRGBplus.Size = New System.Drawing.Size(67, 21)
        Me.ButtonResetRGBplus.TabIndex = 15
        Me.ButtonResetRGBplus.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.ButtonResetRGBplus, "［リセット］（RGB調整値）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B の調整値（増減値）を３項目とも" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本来の基準値である[0]に揃えます。")
        Me.ButtonResetRGBplus.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel22.ColumnCount = 2
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.TrackBarRGBplusB, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.NumericUpDownRGBplusB, 0, 0)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(524, 75)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(190, 23)
        Me.TableLayoutPanel22.TabIndex = 14
        '
        'TrackBarRGBplusB
        '
        Me.TrackBarRGBplusB.BackColor = System.Drawing.Color.Blue
        Me.TrackBarRGBplusB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBplusB.LargeChange = 32
        Me.TrackBarRGBplusB.Location = New System.Drawing.Point(54, 0)
        Me.TrackBarRGBplusB.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBplusB.Maximum = 255
        Me.TrackBarRGBplusB.Minimum = -255
        Me.TrackBarRGBplusB.Name = "TrackBarRGBplusB"
        Me.TrackBarRGBplusB.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBplusB.TabIndex = 68
        Me.TrackBarRGBplusB.TabStop = False
        Me.TrackBarRGBplusB.TickFrequency = 32
        Me.TrackBarRGBplusB.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBplusB
        '
        Me.NumericUpDownRGBplusB.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDownRGBplusB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBplusB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBplusB.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBplusB.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBplusB.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBplusB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownRGBplusB.Minimum = New Decimal(New Integer() {255, 0, 0, -2147483648})
        Me.NumericUpDownRGBplusB.Name = "NumericUpDownRGBplusB"
        Me.NumericUpDownRGBplusB.Size = New System.Drawing.Size(54, 23)
        Me.NumericUpDownRGBplusB.TabIndex = 66
        Me.NumericUpDownRGBplusB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.TrackBarRGBplusG, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.NumericUpDownRGBplusG, 0, 0)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(524, 49)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(190, 23)
        Me.TableLayoutPanel23.TabIndex = 13
        '
        'TrackBarRGBplusG
        '
        Me.TrackBarRGBplusG.BackColor = System.Drawing.Color.Green
        Me.TrackBarRGBplusG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBplusG.LargeChange = 32
        Me.TrackBarRGBplusG.Location = New System.Drawing.Point(54, 0)
        Me.TrackBarRGBplusG.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBplusG.Maximum = 255
        Me.TrackBarRGBplusG.Minimum = -255
        Me.TrackBarRGBplusG.Name = "TrackBarRGBplusG"
        Me.TrackBarRGBplusG.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBplusG.TabIndex = 68
        Me.TrackBarRGBplusG.TabStop = False
        Me.TrackBarRGBplusG.TickFrequency = 32
        Me.TrackBarRGBplusG.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBplusG
        '
        Me.NumericUpDownRGBplusG.BackColor = System.Drawing.Color.Green
        Me.NumericUpDownRGBplusG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBplusG.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBplusG.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBplusG.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBplusG.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBplusG.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownRGBplusG.Minimum = New Decimal(New Integer() {255, 0, 0, -2147483648})
        Me.NumericUpDownRGBplusG.Name = "NumericUpDownRGBplusG"
        Me.NumericUpDownRGBplusG.Size = New System.Drawing.Size(54, 23)
        Me.NumericUpDownRGBplusG.TabIndex = 66
        Me.NumericUpDownRGBplusG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.TrackBarRGBplusR, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.NumericUpDownRGBplusR, 0, 0)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(524, 23)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(190, 23)
        Me.TableLayoutPanel24.TabIndex = 12
        '
        'TrackBarRGBplusR
        '
        Me.TrackBarRGBplusR.BackColor = System.Drawing.Color.Red
        Me.TrackBarRGBplusR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarRGBplusR.LargeChange = 32
        Me.TrackBarRGBplusR.Location = New System.Drawing.Point(54, 0)
        Me.TrackBarRGBplusR.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarRGBplusR.Maximum = 255
        Me.TrackBarRGBplusR.Minimum = -255
        Me.TrackBarRGBplusR.Name = "TrackBarRGBplusR"
        Me.TrackBarRGBplusR.Size = New System.Drawing.Size(136, 23)
        Me.TrackBarRGBplusR.TabIndex = 68
        Me.TrackBarRGBplusR.TabStop = False
        Me.TrackBarRGBplusR.TickFrequency = 32
        Me.TrackBarRGBplusR.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'NumericUpDownRGBplusR
        '
        Me.NumericUpDownRGBplusR.BackColor = System.Drawing.Color.Red
        Me.NumericUpDownRGBplusR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRGBplusR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownRGBplusR.ForeColor = System.Drawing.Color.White
        Me.NumericUpDownRGBplusR.Location = New System.Drawing.Point(0, 0)
        Me.NumericUpDownRGBplusR.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownRGBplusR.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownRGBplusR.Minimum = New Decimal(New Integer() {255, 0, 0, -2147483648})
        Me.NumericUpDownRGBplusR.Name = "NumericUpDownRGBplusR"
        Me.NumericUpDownRGBplusR.Size = New System.Drawing.Size(54, 23)
        Me.NumericUpDownRGBplusR.TabIndex = 66
        Me.NumericUpDownRGBplusR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(511, 81)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(13, 12)
        Me.Label64.TabIndex = 64
        Me.Label64.Text = "B"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(511, 55)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 12)
        Me.Label65.TabIndex = 62
        Me.Label65.Text = "G"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(511, 29)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 12)
        Me.Label66.TabIndex = 60
        Me.Label66.Text = "R"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(1027, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(75, 24)
        Me.Label62.TabIndex = 57
        Me.Label62.Text = "係数 入力欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " （係数：任意）"
        Me.ToolTip1.SetToolTip(Me.Label62, "［係数 入力欄］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この欄には、左側にある「係数」の選択欄での選択に応じて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　個々の選択肢ごとに決まっている、R,G,B 別の係数が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数値の変更も可能で、変更すると「任意」が選択されて、画像の画質も調整されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更した数値は、係数の選択肢が「" & _
                "任意」になっている場合のみ有効です。")
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(1037, 95)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 12)
        Me.Label59.TabIndex = 54
        Me.Label59.Text = "B"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(1037, 69)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 12)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "G"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(1037, 43)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 12)
        Me.Label61.TabIndex = 52
        Me.Label61.Text = "R"
        '
        'ButtonReverseGAMMA
        '
        Me.ButtonReverseGAMMA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonReverseGAMMA.Location = New System.Drawing.Point(977, 49)
        Me.ButtonReverseGAMMA.Name = "ButtonReverseGAMMA"
        Me.ButtonReverseGAMMA.Size = New System.Drawing.Size(45, 23)
        Me.ButtonReverseGAMMA.TabIndex = 20
        Me.ButtonReverseGAMMA.Text = "逆数"
        Me.ToolTip1.SetToolTip(Me.ButtonReverseGAMMA, "［逆数］（逆ガンマ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ガンマ値を、現在の数値の「逆数」にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　γ　←　1 / γ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ガンマ補正を簡単に「逆ガンマ」にできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（途中で変更しないなら、逆数の逆数は元の値に戻ります。）")
        Me.ButtonReverseGAMMA.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 10
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW5, 5, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW4, 4, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW8, 8, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW7, 7, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW6, 6, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW9, 9, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW3, 3, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW2, 2, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW1, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButtonBW0, 0, 0)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(570, 101)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(452, 21)
        Me.TableLayoutPanel19.TabIndex = 22
        '
        'RadioButtonBW5
        '
        Me.RadioButtonBW5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW5.AutoSize = True
        Me.RadioButtonBW5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW5.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW5.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW5.Location = New System.Drawing.Point(223, 0)
        Me.RadioButtonBW5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW5.Name = "RadioButtonBW5"
        Me.RadioButtonBW5.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW5.TabIndex = 5
        Me.RadioButtonBW5.Text = "HSL"
        Me.RadioButtonBW5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW5, "［HSL］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グレースケールの白黒画像を作成するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　HSL の L（輝度）を用いる方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HSL色空間 は HLS とも呼ばれ、360度の色相(Hue)と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "灰色～色相色(純色)の彩度(Saturation)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "および黒～白の輝度(Lumina" & _
                "nce,Lightness)で表現されます。")
        Me.RadioButtonBW5.UseVisualStyleBackColor = True
        '
        'RadioButtonBW4
        '
        Me.RadioButtonBW4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW4.AutoSize = True
        Me.RadioButtonBW4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW4.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW4.Location = New System.Drawing.Point(183, 0)
        Me.RadioButtonBW4.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW4.Name = "RadioButtonBW4"
        Me.RadioButtonBW4.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW4.TabIndex = 4
        Me.RadioButtonBW4.Text = "HSV"
        Me.RadioButtonBW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW4, "［HSV］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グレースケールの白黒画像を作成するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　HSV の V（明度）を用いる方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HSV色空間 は HSB とも呼ばれ、360度の色相(Hue)と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "白から色相色までの彩度(Saturation)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "および黒から白までの明" & _
                "度(Value,Brightness)で表現されます。")
        Me.RadioButtonBW4.UseVisualStyleBackColor = True
        '
        'RadioButtonBW8
        '
        Me.RadioButtonBW8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW8.AutoSize = True
        Me.RadioButtonBW8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW8.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW8.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW8.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW8.Location = New System.Drawing.Point(343, 0)
        Me.RadioButtonBW8.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW8.Name = "RadioButtonBW8"
        Me.RadioButtonBW8.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW8.TabIndex = 8
        Me.RadioButtonBW8.Text = "[ B ]"
        Me.RadioButtonBW8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW8, "［ B ］（青）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グレースケールの白黒画像を作成するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ドットごとに採った B（Blue=青）の値を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B ３値ともに適用し直す方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例：JIS「赤紫」#C54EA0　RGB (197, 78, 160)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　→　RGB (160, 160, 160)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（参考用。" & _
                "一般には使われません。）")
        Me.RadioButtonBW8.UseVisualStyleBackColor = True
        '
        'RadioButtonBW7
        '
        Me.RadioButtonBW7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW7.AutoSize = True
        Me.RadioButtonBW7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW7.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW7.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW7.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW7.Location = New System.Drawing.Point(303, 0)
        Me.RadioButtonBW7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW7.Name = "RadioButtonBW7"
        Me.RadioButtonBW7.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW7.TabIndex = 7
        Me.RadioButtonBW7.Text = "[ G ]"
        Me.RadioButtonBW7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW7, "［ G ］（緑）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グレースケールの白黒画像を作成するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ドットごとに採った G（Green=緑）の値を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,b ３値ともに適用し直す方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例：JIS「赤紫」#C54EA0　RGB (197, 78, 160)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　→　RGB (78, 78, 78)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（人間の目は緑色に強く反応するため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　白黒変換の主要" & _
                "な方式としても用いられることがあるようです。）")
        Me.RadioButtonBW7.UseVisualStyleBackColor = True
        '
        'RadioButtonBW6
        '
        Me.RadioButtonBW6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW6.AutoSize = True
        Me.RadioButtonBW6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW6.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW6.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW6.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW6.Location = New System.Drawing.Point(263, 0)
        Me.RadioButtonBW6.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW6.Name = "RadioButtonBW6"
        Me.RadioButtonBW6.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW6.TabIndex = 6
        Me.RadioButtonBW6.Text = "[ R ]"
        Me.RadioButtonBW6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW6, "［ R ］（赤）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　グレースケールの白黒画像を作成するのに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ドットごとに採った R（Red=赤）の値を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　R,G,B ３値ともに適用し直す方法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例：JIS「赤紫」#C54EA0　RGB (197, 78, 160)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　→　RGB (197, 197, 197)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（参考用。" & _
                "一般には使われません。）")
        Me.RadioButtonBW6.UseVisualStyleBackColor = True
        '
        'RadioButtonBW9
        '
        Me.RadioButtonBW9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW9.AutoSize = True
        Me.RadioButtonBW9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW9.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW9.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW9.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW9.Location = New System.Drawing.Point(383, 0)
        Me.RadioButtonBW9.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW9.Name = "RadioButtonBW9"
        Me.RadioButtonBW9.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonBW9.TabIndex = 9
        Me.RadioButtonBW9.Text = "RGB平均"
        Me.RadioButtonBW9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW9, resources.GetString("RadioButtonBW9.ToolTip"))
        Me.RadioButtonBW9.UseVisualStyleBackColor = True
        '
        'RadioButtonBW3
        '
        Me.RadioButtonBW3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW3.AutoSize = True
        Me.RadioButtonBW3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW3.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonBW3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonBW3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonBW3.Location = New System.Drawing.Point(143, 0)
        Me.RadioButtonBW3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonBW3.Name = "RadioButtonBW3"
        Me.RadioButtonBW3.Size = New System.Drawing.Size(40, 21)
        Me.RadioButtonBW3.TabIndex = 3
        Me.RadioButtonBW3.Text = "点描"
        Me.RadioButtonBW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonBW3, "［点描］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　誤差拡散法という手法を用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　点描画のような、粗めの白黒画像を作ります。")
        Me.RadioButtonBW3.UseVisualStyleBackColor = True
        '
        'RadioButtonBW2
        '
        Me.RadioButtonBW2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonBW2.AutoSize = True
        Me.RadioButtonBW2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonBW2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonBW2.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonBW2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonBW2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
