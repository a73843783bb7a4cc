Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    ' 「通常の大きさ」タブの残り（大きさ・座標）、窓枠の形状、外観タブ、下段のリンクとボタン
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.ComboBox1.Items.AddRange(New Object() {"（よく使われる画面の大きさから選択）",
            "- - - 16:9 - - -", "[1280×720] HD", "[1366×768] FWXGA", "[1600×900] HD+", "[1920×1080] FHD", "[2560×1440] WQHD", "[3840×2160] 4K UHD",
            "- - - 16:10 - - -", "[1280×800] WXGA", "[1440×900] WXGA+", "[1680×1050] WSXGA+", "[1920×1200] WUXGA",
            "- - - 4:3 / 5:4 - - -", "[640×480] VGA", "[800×600] SVGA", "[1024×768] XGA", "[1280×1024] SXGA", "[1600×1200] UXGA"})
        Me.ComboBox1.Location = New System.Drawing.Point(150, 80)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 20)
        Me.ComboBox1.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "選ぶと 横幅と縦幅に値が入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（橙色：縦横を入れ替えれば画面に収まる／赤色：画面に収まらない）")
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(46, 84)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 12)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "一般的な大きさ："
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(340, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "ピクセル"
        'CheckBoxSIZE
        Me.CheckBoxSIZE.AutoSize = True
        Me.CheckBoxSIZE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSIZE.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxSIZE.Name = "CheckBoxSIZE"
        Me.CheckBoxSIZE.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxSIZE.TabIndex = 20
        Me.CheckBoxSIZE.Text = "大きさを変更"
        Me.CheckBoxSIZE.UseVisualStyleBackColor = True
        'NumericUpDownSizeWidth
        Me.NumericUpDownSizeWidth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSizeWidth.Location = New System.Drawing.Point(115, 44)
        Me.NumericUpDownSizeWidth.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownSizeWidth.Name = "NumericUpDownSizeWidth"
        Me.NumericUpDownSizeWidth.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDownSizeWidth.TabIndex = 22
        Me.NumericUpDownSizeWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'NumericUpDownSizeHeight
        Me.NumericUpDownSizeHeight.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownSizeHeight.Location = New System.Drawing.Point(265, 44)
        Me.NumericUpDownSizeHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownSizeHeight.Name = "NumericUpDownSizeHeight"
        Me.NumericUpDownSizeHeight.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDownSizeHeight.TabIndex = 24
        Me.NumericUpDownSizeHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Panel1
        Me.Panel1.Controls.Add(Me.ButtonTateYoko)
        Me.Panel1.Location = New System.Drawing.Point(395, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 66)
        Me.Panel1.TabIndex = 25
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(46, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "横幅 (W)："
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(196, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 12)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "縦幅 (H)："
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(352, 12)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "チェックを入れてＯＫを押すと、メイン画面を、指定の大きさにします。"
        'GroupBox2
        Me.TableLayoutPanel29.SetColumnSpan(Me.GroupBox2, 2)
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
        Me.GroupBox2.Location = New System.Drawing.Point(8, 175)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(499, 83)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "　　　　　　　"
        'CheckBoxPOINT
        Me.CheckBoxPOINT.AutoSize = True
        Me.CheckBoxPOINT.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxPOINT.Location = New System.Drawing.Point(15, 0)
        Me.CheckBoxPOINT.Name = "CheckBoxPOINT"
        Me.CheckBoxPOINT.Size = New System.Drawing.Size(103, 19)
        Me.CheckBoxPOINT.TabIndex = 20
        Me.CheckBoxPOINT.Text = "座標へ移動"
        Me.CheckBoxPOINT.UseVisualStyleBackColor = True
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(33, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(352, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "チェックを入れてＯＫを押すと、メイン画面を、指定の座標へ移動します。"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(46, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "基準点："
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonPointLT, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonPointCT, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(105, 41)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(121, 21)
        Me.TableLayoutPanel4.TabIndex = 21
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(240, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "X："
        'NumericUpDownPointX
        Me.NumericUpDownPointX.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownPointX.Location = New System.Drawing.Point(260, 41)
        Me.NumericUpDownPointX.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownPointX.Name = "NumericUpDownPointX"
        Me.NumericUpDownPointX.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDownPointX.TabIndex = 23
        Me.NumericUpDownPointX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(335, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Y："
        'NumericUpDownPointY
        Me.NumericUpDownPointY.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownPointY.Location = New System.Drawing.Point(355, 41)
        Me.NumericUpDownPointY.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownPointY.Name = "NumericUpDownPointY"
        Me.NumericUpDownPointY.Size = New System.Drawing.Size(65, 23)
        Me.NumericUpDownPointY.TabIndex = 25
        Me.NumericUpDownPointY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(46, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 12)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "（左上：メイン画面の左上隅を指定の座標へ／中央：メイン画面の中心を指定の座標へ）"
        'TableLayoutPanel5
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label17, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton1, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton2, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton3, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton4, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton5, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton6, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton7, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton8, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton9, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton10, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton11, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton12, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton13, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton14, 1, 4)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 19)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(236, 140)
        Me.TableLayoutPanel5.TabIndex = 0
        ShapeLabel(Me.Label14, "Label14", "基本")
        ShapeLabel(Me.Label15, "Label15", "縦線")
        ShapeLabel(Me.Label16, "Label16", "横線")
        ShapeLabel(Me.Label17, "Label17", "十字")
        ShapeLabel(Me.Label2, "Label2", "楕円")
        ShapeLabel(Me.Label5, "Label5", "四角")
        ShapeLabel(Me.Label6, "Label6", "帯")
        ShapeLabel(Me.Label13, "Label13", "無し")
        ShapeButton(Me.RadioButton1, "RadioButton1", "楕円形（基本の形）")
        ShapeButton(Me.RadioButton2, "RadioButton2", "楕円形（縦線つき）")
        ShapeButton(Me.RadioButton3, "RadioButton3", "楕円形（横線つき）")
        ShapeButton(Me.RadioButton4, "RadioButton4", "楕円形（縦横十字線）")
        ShapeButton(Me.RadioButton5, "RadioButton5", "四角形（基本の形）")
        ShapeButton(Me.RadioButton6, "RadioButton6", "四角形（縦線つき）")
        ShapeButton(Me.RadioButton7, "RadioButton7", "四角形（横線つき）")
        ShapeButton(Me.RadioButton8, "RadioButton8", "四角形（縦横十字線）")
        ShapeButton(Me.RadioButton9, "RadioButton9", "横一本")
        ShapeButton(Me.RadioButton10, "RadioButton10", "縦一本")
        ShapeButton(Me.RadioButton11, "RadioButton11", "十字路")
        ShapeButton(Me.RadioButton12, "RadioButton12", "横一本・縦線")
        ShapeButton(Me.RadioButton13, "RadioButton13", "縦一本・横線")
        ShapeButton(Me.RadioButton14, "RadioButton14", "窓枠なし")
        'Button_SWAP
        Me.Button_SWAP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_SWAP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SWAP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_SWAP.Name = "Button_SWAP"
        Me.Button_SWAP.Size = New System.Drawing.Size(55, 21)
        Me.Button_SWAP.TabIndex = 1
        Me.Button_SWAP.Text = "入替"
        Me.ToolTip1.SetToolTip(Me.Button_SWAP, "窓枠の縦と横を入れ替えます。")
        Me.Button_SWAP.UseVisualStyleBackColor = True
        'Button_Current
        Me.Button_Current.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Current.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Current.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Current.Name = "Button_Current"
        Me.Button_Current.Size = New System.Drawing.Size(55, 21)
        Me.Button_Current.TabIndex = 2
        Me.Button_Current.Text = "現在"
        Me.ToolTip1.SetToolTip(Me.Button_Current, "窓枠の大きさを現在の値に戻します。")
        Me.Button_Current.UseVisualStyleBackColor = True
        'Button_Init
        Me.Button_Init.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Init.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Init.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Init.Name = "Button_Init"
        Me.Button_Init.Size = New System.Drawing.Size(55, 21)
        Me.Button_Init.TabIndex = 1
        Me.Button_Init.Text = "初期値"
        Me.ToolTip1.SetToolTip(Me.Button_Init, "窓枠の大きさを初期値 (800x300) にします。")
        Me.Button_Init.UseVisualStyleBackColor = True
        'Button_Minimum
        Me.Button_Minimum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Minimum.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Minimum.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Minimum.Name = "Button_Minimum"
        Me.Button_Minimum.Size = New System.Drawing.Size(55, 21)
        Me.Button_Minimum.TabIndex = 2
        Me.Button_Minimum.Text = "最小値"
        Me.ToolTip1.SetToolTip(Me.Button_Minimum, "窓枠の大きさを最小値 (20x20) にします。")
        Me.Button_Minimum.UseVisualStyleBackColor = True
        'Label17 は TableLayoutPanel5 の見出し（上で設定済み）
        'RadioButton16 / RadioButton15 （表示の種類）
        ToggleButton(Me.RadioButton16, "RadioButton16", "穴あき")
        ToggleButton(Me.RadioButton15, "RadioButton15", "図示")
        Me.RadioButton16.Checked = True
        'RadioButton_Follow / RadioButton_Fixing
        ToggleButton(Me.RadioButton_Follow, "RadioButton_Follow", "追尾")
        ToggleButton(Me.RadioButton_Fixing, "RadioButton_Fixing", "固定")
        Me.ToolTip1.SetToolTip(Me.RadioButton_Follow, "窓枠がマウスの動きに連動します。（メイン画面では Space キーで切替可）")
        Me.ToolTip1.SetToolTip(Me.RadioButton_Fixing, "窓枠を現在の位置に固定します。（メイン画面では Space キーで切替可）")
        'CheckBox_mgsw
        Me.CheckBox_mgsw.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_mgsw.Location = New System.Drawing.Point(6, 78)
        Me.CheckBox_mgsw.Name = "CheckBox_mgsw"
        Me.CheckBox_mgsw.Size = New System.Drawing.Size(108, 60)
        Me.CheckBox_mgsw.TabIndex = 41
        Me.CheckBox_mgsw.Text = "［追尾］時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意メッセージ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を表示する"
        Me.ToolTip1.SetToolTip(Me.CheckBox_mgsw, "窓枠の［追尾］を有効にしたときの注意メッセージを表示します。")
        Me.CheckBox_mgsw.UseVisualStyleBackColor = True
    End Sub

    ' 外観タブ（色・タイトルバー・タスクバー）、タブ、下段のリンクとボタン
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        'GroupBox9 （タイトルバー）
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "タイトルバー"
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton_titbN, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton_titbY, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton_titbD, 2, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(21, 25)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(180, 21)
        Me.TableLayoutPanel9.TabIndex = 44
        ToggleButton(Me.RadioButton_titbN, "RadioButton_titbN", "非表示")
        ToggleButton(Me.RadioButton_titbY, "RadioButton_titbY", "表示")
        ToggleButton(Me.RadioButton_titbD, "RadioButton_titbD", "詳細")
        Me.ToolTip1.SetToolTip(Me.RadioButton_titbD, "タイトルバーに 濃度・位置・大きさ などの詳細を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（メイン画面では [shift]+[F4]キー で切替可）")
        NoteLabel(Me.Label20, "Label20", "（メイン画面上部の", New System.Drawing.Point(21, 52))
        NoteLabel(Me.Label23, "Label23", "　 [F4]キー で切替可）", New System.Drawing.Point(110, 52))
        'GroupBox10 （タスクバーアイコン）
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "タスクバーアイコン"
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton_tskbF, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton_tskbT, 1, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(21, 25)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(121, 21)
        Me.TableLayoutPanel10.TabIndex = 44
        ToggleButton(Me.RadioButton_tskbF, "RadioButton_tskbF", "非表示")
        ToggleButton(Me.RadioButton_tskbT, "RadioButton_tskbT", "表示")
        NoteLabel(Me.Label22, "Label22", "（インジケータ領域の", New System.Drawing.Point(21, 52))
        NoteLabel(Me.Label24, "Label24", "　アイコンは常に表示）", New System.Drawing.Point(120, 52))
        'GroupBox5 （色）
        Me.TableLayoutPanel28.SetColumnSpan(Me.GroupBox5, 2)
        Me.GroupBox5.Controls.Add(Me.CheckBoxFrameHINT)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.ButtonColorDialog)
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox5.Controls.Add(Me.LabelColorSample)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(499, 163)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "色"
        Me.TableLayoutPanel13.ColumnCount = 5
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label46, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_R, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Rx, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorR, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Button_ColorTrackSync, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label49, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_G, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Gx, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorG, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label48, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_B, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown_Bx, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TrackBar_ColorB, 3, 2)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(60, 22)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(374, 76)
        Me.TableLayoutPanel13.TabIndex = 2
        ColorLabel(Me.Label49, "Label49", "G")
        ColorLabel(Me.Label48, "Label48", "B")
        Me.NumericUpDown_Bx.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown_Bx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDown_Bx.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_Bx.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown_Bx.Hexadecimal = True
        NoteLabel(Me.Label36, "Label36", "見本：", New System.Drawing.Point(14, 108))
        Me.LabelColorSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColorSample.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelColorSample.Location = New System.Drawing.Point(60, 102)
        Me.LabelColorSample.Name = "LabelColorSample"
        Me.LabelColorSample.Size = New System.Drawing.Size(374, 24)
        Me.LabelColorSample.TabIndex = 5
        Me.LabelColorSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoteLabel(Me.Label37, "Label37", "（左の数値は10進数、右の数値は16進数。［連］で複数の色を連動して変更できます。）", New System.Drawing.Point(14, 136))
        NoteLabel(Me.Label47, "Label47", "色の選択：", New System.Drawing.Point(440, 50))
        'TableLayoutPanel28 （外観タブ）
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 257.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox5, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox8, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox9, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.GroupBox10, 1, 2)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 3
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(514, 337)
        Me.TableLayoutPanel28.TabIndex = 0
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel28)
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(520, 343)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "外観"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 30)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(528, 381)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        'LinkLabel1-4
        LinkLabelSetting(Me.LinkLabel1, "LinkLabel1", "作者のＷＥＢサイトへ", 0)
        LinkLabelSetting(Me.LinkLabel2, "LinkLabel2", "概要ページ", 1)
        LinkLabelSetting(Me.LinkLabel3, "LinkLabel3", "詳細ページ", 2)
        LinkLabelSetting(Me.LinkLabel4, "LinkLabel4", "ご協力のお願い", 3)
        'Label1
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel18.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "（設定画面では [ESC]キー で取消、[end]キー で当アプリを終了）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TableLayoutPanel18
        Me.TableLayoutPanel18.ColumnCount = 4
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel1, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel2, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel3, 2, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.LinkLabel4, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.CheckBoxOptionHINT, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label1, 1, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(342, 45)
        Me.TableLayoutPanel18.TabIndex = 0
        'Panel2
        Me.Panel2.Controls.Add(Me.TableLayoutPanel18)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(342, 45)
        Me.Panel2.TabIndex = 2
        'ButtonOK / ButtonCancel
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "ＯＫ"
        Me.ButtonOK.UseVisualStyleBackColor = True
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonOK, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonCancel, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.TabIndex = 1
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(534, 432)
        Me.TableLayoutPanel1.TabIndex = 0
        'ColorDialog1
        Me.ColorDialog1.AnyColor = True
    End Sub

    ' 以下はデザイナの繰り返しをまとめた設定（同じ種類のコントロールに同じ外観を与える）
    Private Sub ToggleButton(rb As RadioButton, name As String, text As String)
        rb.Appearance = System.Windows.Forms.Appearance.Button
        rb.Dock = System.Windows.Forms.DockStyle.Fill
        rb.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        rb.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        rb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        rb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        rb.Margin = New System.Windows.Forms.Padding(0)
        rb.Name = name
        rb.Text = text
        rb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        rb.UseVisualStyleBackColor = True
    End Sub

    Private Sub ShapeButton(rb As RadioButton, name As String, tip As String)
        ToggleButton(rb, name, "")
        rb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        rb.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        rb.Margin = New System.Windows.Forms.Padding(1)
        Me.ToolTip1.SetToolTip(rb, tip)
    End Sub

    Private Sub ShapeLabel(lb As Label, name As String, text As String)
        lb.Dock = System.Windows.Forms.DockStyle.Fill
        lb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lb.Margin = New System.Windows.Forms.Padding(0)
        lb.Name = name
        lb.Text = text
        lb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

    Private Sub ColorLabel(lb As Label, name As String, text As String)
        ShapeLabel(lb, name, text)
        lb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

    Private Sub NoteLabel(lb As Label, name As String, text As String, location As System.Drawing.Point)
        lb.AutoSize = True
        lb.BackColor = System.Drawing.Color.Transparent
        lb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lb.Location = location
        lb.Name = name
        lb.Text = text
    End Sub

    Private Sub LinkLabelSetting(ll As LinkLabel, name As String, text As String, tabIndex As Integer)
        ll.AutoSize = True
        ll.Dock = System.Windows.Forms.DockStyle.Fill
        ll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ' リンク範囲は Load で URL とともに追加するので、既定の全体リンクは外しておく
        ll.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        ll.Name = name
        ll.TabIndex = 62 + tabIndex
        ll.TabStop = False
        ll.Text = text
        ll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
