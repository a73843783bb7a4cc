Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.ComboBox1.Size = New System.Drawing.Size(96, 20)
        Me.ComboBox1.TabIndex = 4
        Me.ButtonFileSize.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFileSize.Location = New System.Drawing.Point(422, 68)
        Me.ButtonFileSize.Name = "ButtonFileSize"
        Me.ButtonFileSize.Size = New System.Drawing.Size(72, 34)
        Me.ButtonFileSize.TabIndex = 6
        Me.ButtonFileSize.Text = "画像ファイル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サイズ参照"
        Me.ToolTip1.SetToolTip(Me.ButtonFileSize, "[画像ファイルサイズ参照]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パソコンの画像ファイルからサイズを参照して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本項でサイズ変更をおこなうため" & _
                "の縦横の数値欄に設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（保存済みの画像に画像サイズを揃えたい場合に便利です。）")
        Me.ButtonFileSize.UseVisualStyleBackColor = True
        Me.ButtonPastSize.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonPastSize.Location = New System.Drawing.Point(422, 34)
        Me.ButtonPastSize.Name = "ButtonPastSize"
        Me.ButtonPastSize.Size = New System.Drawing.Size(72, 34)
        Me.ButtonPastSize.TabIndex = 5
        Me.ButtonPastSize.Text = "表示画像" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サイズ参照"
        Me.ToolTip1.SetToolTip(Me.ButtonPastSize, "[表示画像サイズ参照]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　今回利用中の確認画面で保持している画像の中から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　現在表示中の画像サイズを参照して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　本項でサイズ変更をおこなうための縦横の数値欄に設" & _
                "定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（前回以前に撮影済みの画像サイズに戻す場合に便利です。）")
        Me.ButtonPastSize.UseVisualStyleBackColor = True
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(280, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 12)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "H (縦幅)"
        Me.CheckBoxSIZE.AutoSize = True
        Me.CheckBoxSIZE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSIZE.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxSIZE.Name = "CheckBoxSIZE"
        Me.CheckBoxSIZE.Size = New System.Drawing.Size(96, 19)
        Me.CheckBoxSIZE.TabIndex = 1
        Me.CheckBoxSIZE.Text = "サイズ変更"
        Me.CheckBoxSIZE.UseVisualStyleBackColor = True
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(366, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "チェックを入れてＯＫを押すと、撮影対象域の大きさを、次のように変更します。"
        Me.NumericUpDownSizeHeight.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSizeHeight.Location = New System.Drawing.Point(248, 63)
        Me.NumericUpDownSizeHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownSizeHeight.Name = "NumericUpDownSizeHeight"
        Me.NumericUpDownSizeHeight.Size = New System.Drawing.Size(59, 23)
        Me.NumericUpDownSizeHeight.TabIndex = 3
        Me.NumericUpDownSizeHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownSizeHeight.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownSizeWidth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSizeWidth.Location = New System.Drawing.Point(186, 38)
        Me.NumericUpDownSizeWidth.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownSizeWidth.Name = "NumericUpDownSizeWidth"
        Me.NumericUpDownSizeWidth.Size = New System.Drawing.Size(59, 23)
        Me.NumericUpDownSizeWidth.TabIndex = 2
        Me.NumericUpDownSizeWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownSizeWidth.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonTateYoko)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Location = New System.Drawing.Point(152, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(125, 54)
        Me.Panel1.TabIndex = 21
        Me.ButtonTateYoko.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonTateYoko.Location = New System.Drawing.Point(33, 33)
        Me.ButtonTateYoko.Name = "ButtonTateYoko"
        Me.ButtonTateYoko.Size = New System.Drawing.Size(59, 20)
        Me.ButtonTateYoko.TabIndex = 7
        Me.ButtonTateYoko.Text = "入替"
        Me.ToolTip1.SetToolTip(Me.ButtonTateYoko, "[入替]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　縦と横の数値を入れ替えます。")
        Me.ButtonTateYoko.UseVisualStyleBackColor = True
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(39, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 12)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "W (横幅)"
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(42, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 24)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "フレームの幅は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現状が維持されます。"
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(42, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(113, 36)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "対象域の最大幅は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フレーム幅を含めた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面幅までとなります。"
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(279, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(143, 24)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "（表示された初期値は現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　撮影対象域の大きさ）"
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownPointX)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox2.Controls.Add(Me.CheckBoxPOINT)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownPointY)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(8, 170)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1259, 78)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "　　　　　　　　　　　　　　"
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Info
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(410, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 12)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "注：中央について"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        Me.NumericUpDownPointX.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownPointX.Location = New System.Drawing.Point(186, 53)
        Me.NumericUpDownPointX.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownPointX.Name = "NumericUpDownPointX"
        Me.NumericUpDownPointX.Size = New System.Drawing.Size(59, 23)
        Me.NumericUpDownPointX.TabIndex = 12
        Me.NumericUpDownPointX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPointX.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(189, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "X (横軸)"
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonPointCT, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonPointLT, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(186, 17)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(121, 21)
        Me.TableLayoutPanel4.TabIndex = 11
        Me.TableLayoutPanel4.TabStop = True
        Me.RadioButtonPointCT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPointCT.AutoSize = True
        Me.RadioButtonPointCT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPointCT.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonPointCT.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonPointCT.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonPointCT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonPointCT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPointCT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonPointCT.Location = New System.Drawing.Point(60, 0)
        Me.RadioButtonPointCT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonPointCT.Name = "RadioButtonPointCT"
        Me.RadioButtonPointCT.Size = New System.Drawing.Size(61, 21)
        Me.RadioButtonPointCT.TabIndex = 10
        Me.RadioButtonPointCT.Text = "中央"
        Me.RadioButtonPointCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPointCT, "撮影対象域の移動先を［中央］の座標で指定します。")
        Me.RadioButtonPointCT.UseVisualStyleBackColor = True
        Me.RadioButtonPointLT.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonPointLT.AutoSize = True
        Me.RadioButtonPointLT.Checked = True
        Me.RadioButtonPointLT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonPointLT.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonPointLT.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonPointLT.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonPointLT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RadioButtonPointLT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonPointLT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonPointLT.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonPointLT.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonPointLT.Name = "RadioButtonPointLT"
        Me.RadioButtonPointLT.Size = New System.Drawing.Size(60, 21)
        Me.RadioButtonPointLT.TabIndex = 9
        Me.RadioButtonPointLT.TabStop = True
        Me.RadioButtonPointLT.Text = "左上"
        Me.RadioButtonPointLT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButtonPointLT, "撮影対象域の移動先を［左上］の座標で指定します。")
        Me.RadioButtonPointLT.UseVisualStyleBackColor = True
        Me.CheckBoxPOINT.AutoSize = True
        Me.CheckBoxPOINT.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxPOINT.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxPOINT.Name = "CheckBoxPOINT"
        Me.CheckBoxPOINT.Size = New System.Drawing.Size(160, 19)
        Me.CheckBoxPOINT.TabIndex = 10
        Me.CheckBoxPOINT.Text = "指定した座標へ移動"
        Me.CheckBoxPOINT.UseVisualStyleBackColor = True
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(33, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 36)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "チェックを入れてＯＫを押すと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影対象域の左上の座標が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "次の位置になるよう移動します。"
        Me.NumericUpDownPointY.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownPointY.Location = New System.Drawing.Point(248, 53)
        Me.NumericUpDownPointY.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownPointY.Name = "NumericUpDownPointY"
        Me.NumericUpDownPointY.Size = New System.Drawing.Size(59, 23)
        Me.NumericUpDownPointY.TabIndex = 13
        Me.NumericUpDownPointY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPointY.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(302, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 24)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "（表示された初期値は現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　撮影対象域の左上座標）"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(251, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 12)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Y (縦軸)"
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(42, 63)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(140, 12)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "画面外へは制限があります。"
        Me.TabPage3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel30)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.TabPage3.Size = New System.Drawing.Size(1280, 344)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "撮影・保存"
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.GroupBox4, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.GroupBox6, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.GroupBox7, 0, 1)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 3
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(1274, 335)
        Me.TableLayoutPanel30.TabIndex = 40
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.ButtonSound)
        Me.GroupBox4.Controls.Add(Me.CheckBoxSound)
        Me.GroupBox4.Controls.Add(Me.ComboBoxSound)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1259, 68)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "　　　　"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(429, 12)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "撮影をおこなった時に、以下で選択した音を鳴らすことができます。（いわゆる「シャッター音」）"
        Me.ButtonSound.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSound.Location = New System.Drawing.Point(399, 41)
        Me.ButtonSound.Name = "ButtonSound"
        Me.ButtonSound.Size = New System.Drawing.Size(50, 23)
        Me.ButtonSound.TabIndex = 3
        Me.ButtonSound.Text = " ▶"
        Me.ToolTip1.SetToolTip(Me.ButtonSound, "選択中の音を実際に再生して確認できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（チェックが入っていなくても再生します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（選択を切り" & _
                "替えても鳴りますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　もう一度聞きたい場合にも利用できます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "聞こえない場合は、音量をご確認ください。")
        Me.ButtonSound.UseVisualStyleBackColor = True
        Me.CheckBoxSound.AutoSize = True
        Me.CheckBoxSound.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSound.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxSound.Name = "CheckBoxSound"
        Me.CheckBoxSound.Size = New System.Drawing.Size(74, 19)
        Me.CheckBoxSound.TabIndex = 1
        Me.CheckBoxSound.Text = "撮影音"
        Me.CheckBoxSound.UseVisualStyleBackColor = True
        Me.ComboBoxSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSound.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxSound.FormattingEnabled = True
        Me.ComboBoxSound.Location = New System.Drawing.Point(75, 42)
        Me.ComboBoxSound.Name = "ComboBoxSound"
        Me.ComboBoxSound.Size = New System.Drawing.Size(313, 20)
        Me.ComboBoxSound.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxSound, "選択を切り替えると、その音が鳴るようにしています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "説明はシステムで使われている主な場面を指しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "（鳴らない音や正しくない音も含む場合があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もう一度聞きたい場合は右のボタンを押してください。")
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.CheckBoxAUTOSAVE)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Location = New System.Drawing.Point(8, 247)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1259, 85)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "　　　　　　　"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(43, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(413, 24)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "本体画面で「連番」の桁数指定があれば、可能な限り「自動連番」に対応します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像は直接保存されますが、確認画面も右上の［再確認］ボタンで利用で" & _
                "きます。"
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(111, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(175, 12)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "（確認画面を表示せずに直接保存）"
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(43, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(433, 24)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "撮影がおこなわれると、確認画面は表示せずに、設定した保存先へ、指定したファイ" & _
            "ル名の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ファイルとして、直接（暗黙的に）保存するようにします。（扱い" & _
            "に慣れている場合を想定）"
        Me.CheckBoxAUTOSAVE.AutoSize = True
        Me.CheckBoxAUTOSAVE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxAUTOSAVE.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxAUTOSAVE.Name = "CheckBoxAUTOSAVE"
        Me.CheckBoxAUTOSAVE.Size = New System.Drawing.Size(90, 19)
        Me.CheckBoxAUTOSAVE.TabIndex = 20
        Me.CheckBoxAUTOSAVE.Text = "自動保存"
        Me.CheckBoxAUTOSAVE.UseVisualStyleBackColor = True
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel21)
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel20)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownCount)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownInterval)
        Me.GroupBox7.Controls.Add(Me.CheckBoxBURST)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Location = New System.Drawing.Point(8, 77)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1259, 164)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "　　　　　　　"
        Me.TableLayoutPanel21.ColumnCount = 1
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.TrackBarCount, 0, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(231, 74)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(150, 23)
        Me.TableLayoutPanel21.TabIndex = 51
        Me.TrackBarCount.BackColor = System.Drawing.Color.White
        Me.TrackBarCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarCount.Location = New System.Drawing.Point(0, 0)
        Me.TrackBarCount.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarCount.Maximum = 100
        Me.TrackBarCount.Minimum = 1
        Me.TrackBarCount.Name = "TrackBarCount"
        Me.TrackBarCount.Size = New System.Drawing.Size(150, 23)
        Me.TrackBarCount.TabIndex = 50
        Me.TrackBarCount.TabStop = False
        Me.TrackBarCount.TickFrequency = 10
        Me.TrackBarCount.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarCount.Value = 10
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.TrackBarInterval, 0, 0)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(231, 45)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(150, 23)
        Me.TableLayoutPanel20.TabIndex = 50
        Me.TrackBarInterval.BackColor = System.Drawing.Color.White
        Me.TrackBarInterval.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBarInterval.LargeChange = 10
        Me.TrackBarInterval.Location = New System.Drawing.Point(0, 0)
        Me.TrackBarInterval.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBarInterval.Maximum = 600
        Me.TrackBarInterval.Minimum = 1
        Me.TrackBarInterval.Name = "TrackBarInterval"
        Me.TrackBarInterval.Size = New System.Drawing.Size(150, 23)
        Me.TrackBarInterval.TabIndex = 50
        Me.TrackBarInterval.TabStop = False
        Me.TrackBarInterval.TickFrequency = 100
        Me.TrackBarInterval.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarInterval.Value = 20
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(43, 134)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(428, 24)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "単独の利用では、確認画面は連続撮影の終了後（既定枚数の到達後）に表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認画面を表示せずに直接保存す" & _
            "るには、下記「自動保存」を併用します。（連番推奨）"
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(111, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(362, 12)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "（設定中は、本体画面の［撮影］ボタンの表記が［連続撮影］に変わります。）"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(387, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 12)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "（1枚～100枚）"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(387, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 12)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "（0.1秒～60秒）"
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(80, 51)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "連写間隔"
        Me.ToolTip1.SetToolTip(Me.Label18, "連写間隔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　連続撮影をおこなう間隔を、秒数で指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パソコンの性能、" & _
                "あるいは同時進行している処理の状態などにより" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "短い間隔には対応しきれない場合があります。")
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(80, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "撮影枚数"
        Me.ToolTip1.SetToolTip(Me.Label17, "撮影枚数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　連続撮影の開始～終了までの枚数を指定します。")
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(211, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "枚"
        Me.NumericUpDownCount.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCount.Location = New System.Drawing.Point(139, 74)
        Me.NumericUpDownCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownCount.Name = "NumericUpDownCount"
        Me.NumericUpDownCount.Size = New System.Drawing.Size(68, 23)
        Me.NumericUpDownCount.TabIndex = 12
        Me.NumericUpDownCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownCount.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(211, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "秒"
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(43, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(370, 12)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "設定した一定の間隔で、連続的に撮影（＝連写、間欠撮影）をおこないます。"
        Me.NumericUpDownInterval.DecimalPlaces = 2
        Me.NumericUpDownInterval.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownInterval.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterval.Location = New System.Drawing.Point(139, 45)
        Me.NumericUpDownInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDownInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterval.Name = "NumericUpDownInterval"
        Me.NumericUpDownInterval.Size = New System.Drawing.Size(68, 23)
        Me.NumericUpDownInterval.TabIndex = 11
        Me.NumericUpDownInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownInterval.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CheckBoxBURST.AutoSize = True
        Me.CheckBoxBURST.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxBURST.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxBURST.Name = "CheckBoxBURST"
        Me.CheckBoxBURST.Size = New System.Drawing.Size(90, 19)
        Me.CheckBoxBURST.TabIndex = 10
        Me.CheckBoxBURST.Text = "連続撮影"
        Me.CheckBoxBURST.UseVisualStyleBackColor = True
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(43, 105)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(430, 24)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "実際の連続撮影は、本体画面の［連続撮影］または［Timer］ボタンを押すと、始ま" & _
            "ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［Timer］ボタンの場合、本体画面で設定した秒数の経過後に、連続撮影が開始されます。"
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.TabPage4.Size = New System.Drawing.Size(1280, 344)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "確認画面"
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 143.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PictureBox2, 2, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.PictureBox1, 1, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox9, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox10, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel15, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel17, 1, 2)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 4
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 152.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(1274, 335)
        Me.TableLayoutPanel12.TabIndex = 2
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(711, 232)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(560, 103)
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(146, 232)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(559, 103)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        Me.TableLayoutPanel12.SetColumnSpan(Me.GroupBox9, 3)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel33)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel31)
        Me.GroupBox9.Controls.Add(Me.ButtonResetRGB)
        Me.GroupBox9.Controls.Add(Me.ButtonInitAGS)
        Me.GroupBox9.Controls.Add(Me.ButtonResetAGS)
        Me.GroupBox9.Controls.Add(Me.ButtonInitRGBplus)
        Me.GroupBox9.Controls.Add(Me.ButtonResetALL)
        Me.GroupBox9.Controls.Add(Me.ButtonInitRGB)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.ButtonInitBCS)
        Me.GroupBox9.Controls.Add(Me.ButtonResetBCS)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel27)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel26)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel25)
        Me.GroupBox9.Controls.Add(Me.ButtonResetRGBplus)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel22)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.ButtonReverseGAMMA)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel18)
        Me.GroupBox9.Controls.Add(Me.ButtonInitALL)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1259, 146)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "調整値"
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButtonJoWAY3, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButtonJoWAY2, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButtonJoWAY1, 0, 0)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(977, 23)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(45, 23)
        Me.TableLayoutPanel33.TabIndex = 18
        Me.TableLayoutPanel33.TabStop = True
        Me.RadioButtonJoWAY3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonJoWAY3.AutoSize = True
        Me.RadioButtonJoWAY3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonJoWAY3.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonJoWAY3.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonJoWAY3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonJoWAY3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonJoWAY3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
