Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        '
        'Label58
        '
        Me.Label58.Size = New System.Drawing.Size(65, 24)
        Me.Label58.TabIndex = 49
        Me.Label58.Text = "方式選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・白黒/方式"
        Me.ToolTip1.SetToolTip(Me.Label58, "［方式選択］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像を白黒に変換する場合の、係数以外の主要な方式")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(274, 10)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(85, 12)
        Me.Label63.TabIndex = 78
        Me.Label63.Text = "RGB補正(倍率)"
        Me.ToolTip1.SetToolTip(Me.Label63, "［RGB補正(倍率)］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像全体の各ピクセルが持つ RGB値に掛ける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　補正倍率を変化さ" &
                "せることにより、画質を調整します。")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(505, 10)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(73, 12)
        Me.Label67.TabIndex = 79
        Me.Label67.Text = "RGB調整(値)"
        Me.ToolTip1.SetToolTip(Me.Label67, "［RGB調整(値)］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像全体の各ピクセルが持つ RGB値に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　増減する値を変化させるこ" &
                "とにより、画質を調整します。")
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(730, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(45, 12)
        Me.Label56.TabIndex = 43
        Me.Label56.Text = "ガンマ値"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(730, 81)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(45, 12)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = "しきい値"
        '
        'GroupBox10
        '
        Me.TableLayoutPanel12.SetColumnSpan(Me.GroupBox10, 3)
        Me.GroupBox10.Controls.Add(Me.CheckBoxDiagPicHINT)
        Me.GroupBox10.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.CheckBoxThreeMins)
        Me.GroupBox10.Controls.Add(Me.CheckBoxColorChange)
        Me.GroupBox10.Controls.Add(Me.CheckBoxAutoReSize)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(8, 3, 7, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(1259, 50)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "確認画面の再表示"
        '
        'CheckBoxDiagPicHINT
        '
        Me.CheckBoxDiagPicHINT.AutoSize = True
        Me.CheckBoxDiagPicHINT.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxDiagPicHINT.Checked = True
        Me.CheckBoxDiagPicHINT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDiagPicHINT.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDiagPicHINT.Location = New System.Drawing.Point(444, 32)
        Me.CheckBoxDiagPicHINT.Name = "CheckBoxDiagPicHINT"
        Me.CheckBoxDiagPicHINT.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxDiagPicHINT.TabIndex = 5
        Me.CheckBoxDiagPicHINT.Text = "ヒント"
        Me.CheckBoxDiagPicHINT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBoxDiagPicHINT, "［ヒント］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各ボタン等にマウスのポインタ矢印を重ねると表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ツールチップヒ" &
                "ント（この文面など）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示／非表示を切り替えできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この切替は確認画面の項" &
                "目に対してのみ有効です。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxDiagPicHINT.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "m:ss"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(365, 26)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(63, 22)
        Me.DateTimePicker1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.DateTimePicker1, resources.GetString("DateTimePicker1.ToolTip"))
        Me.DateTimePicker1.Value = New Date(2019, 3, 25, 0, 0, 0, 0)
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(33, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(257, 12)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "右上に設置してある［再確認］ボタンをご利用ください。"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(50, 34)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(209, 12)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "（撮影画像がない場合は表示できません。）"
        '
        'CheckBoxThreeMins
        '
        Me.CheckBoxThreeMins.AutoSize = True
        Me.CheckBoxThreeMins.Checked = True
        Me.CheckBoxThreeMins.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxThreeMins.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxThreeMins.Location = New System.Drawing.Point(294, 32)
        Me.CheckBoxThreeMins.Name = "CheckBoxThreeMins"
        Me.CheckBoxThreeMins.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxThreeMins.TabIndex = 2
        Me.CheckBoxThreeMins.Text = "自動消去"
        Me.ToolTip1.SetToolTip(Me.CheckBoxThreeMins, resources.GetString("CheckBoxThreeMins.ToolTip"))
        Me.CheckBoxThreeMins.UseVisualStyleBackColor = True
        '
        'CheckBoxColorChange
        '
        Me.CheckBoxColorChange.AutoSize = True
        Me.CheckBoxColorChange.Checked = True
        Me.CheckBoxColorChange.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxColorChange.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxColorChange.Location = New System.Drawing.Point(291, 12)
        Me.CheckBoxColorChange.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.CheckBoxColorChange.Name = "CheckBoxColorChange"
        Me.CheckBoxColorChange.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxColorChange.Size = New System.Drawing.Size(99, 16)
        Me.CheckBoxColorChange.TabIndex = 1
        Me.CheckBoxColorChange.Text = "枠色グレー５色"
        Me.CheckBoxColorChange.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBoxColorChange, "[枠色]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　撮影した画像の外縁部に不要な部分を含んでいないか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　外枠の色を切" &
                "り替えることで、確認しやすくできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（このチェックボックスには３通りの状態があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　" &
                "☑：５色を１秒おきに順次切替（白黒系グレースケール５色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　■：７色を１秒おきに順次切替（RGB系カラー７色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　☐：単色（標準色・" &
                "切替なし）")
        Me.CheckBoxColorChange.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoReSize
        '
        Me.CheckBoxAutoReSize.AutoSize = True
        Me.CheckBoxAutoReSize.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxAutoReSize.Checked = True
        Me.CheckBoxAutoReSize.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoReSize.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxAutoReSize.Location = New System.Drawing.Point(406, 12)
        Me.CheckBoxAutoReSize.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.CheckBoxAutoReSize.Name = "CheckBoxAutoReSize"
        Me.CheckBoxAutoReSize.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxAutoReSize.Size = New System.Drawing.Size(87, 16)
        Me.CheckBoxAutoReSize.TabIndex = 4
        Me.CheckBoxAutoReSize.Text = "自動リサイズ"
        Me.CheckBoxAutoReSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoReSize, "[自動リサイズ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　現在表示中の画像サイズに合わせて、確認画面の外枠サイズを変更します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "（画像サイズが小さい場合などには、ボタン等が重なり合う箇所ができるため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この機能を使わないほうが、操作性が向上する場合があります。）")
        Me.CheckBoxAutoReSize.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul08, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul07, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul10, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul09, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul03, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul06, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul02, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul04, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul01, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label55, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul05, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButtonSimul00, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.LabelInfo, 0, 6)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 208)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(3, 0, 2, 1)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 7
        Me.TableLayoutPanel12.SetRowSpan(Me.TableLayoutPanel15, 2)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(138, 126)
        Me.TableLayoutPanel15.TabIndex = 30
        '
        'RadioButtonSimul08
        '
        Me.RadioButtonSimul08.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul08.AutoSize = True
        Me.RadioButtonSimul08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul08.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul08.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul08.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul08.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul08.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul08.Location = New System.Drawing.Point(69, 63)
        Me.RadioButtonSimul08.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul08.Name = "RadioButtonSimul08"
        Me.RadioButtonSimul08.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul08.TabIndex = 8
        Me.RadioButtonSimul08.Text = "RGB減色"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul08, resources.GetString("RadioButtonSimul08.ToolTip"))
        Me.RadioButtonSimul08.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul07
        '
        Me.RadioButtonSimul07.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul07.AutoSize = True
        Me.RadioButtonSimul07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul07.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul07.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul07.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul07.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul07.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul07.Location = New System.Drawing.Point(69, 42)
        Me.RadioButtonSimul07.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul07.Name = "RadioButtonSimul07"
        Me.RadioButtonSimul07.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul07.TabIndex = 7
        Me.RadioButtonSimul07.Text = "RGB調整"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul07, "［RGB調整］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像のRGB値に、R,G,B ごとに指定する値を増減させることにより" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画質を調整します。")
        Me.RadioButtonSimul07.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul10
        '
        Me.RadioButtonSimul10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul10.AutoSize = True
        Me.RadioButtonSimul10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul10.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul10.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul10.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul10.Location = New System.Drawing.Point(69, 105)
        Me.RadioButtonSimul10.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul10.Name = "RadioButtonSimul10"
        Me.RadioButtonSimul10.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul10.TabIndex = 10
        Me.RadioButtonSimul10.Text = "白黒/方式"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul10, "［白黒/方式］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上で変更できる（係数以外の）方式を用いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　カラー" &
                "画像を白黒画像へ変換します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "比較的極端な変換方式をあつめたものです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "係数以外の" &
                "「方式」の選択肢は、当画面の右のほうにあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "はじめは見えていませんので、下段の「拡張」ボタンを押" &
                "すか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当画面の右側の外枠を右方向へドラッグして、画面を拡げてご利用ください。")
        Me.RadioButtonSimul10.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul09
        '
        Me.RadioButtonSimul09.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul09.AutoSize = True
        Me.RadioButtonSimul09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul09.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul09.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul09.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul09.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul09.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul09.Location = New System.Drawing.Point(69, 84)
        Me.RadioButtonSimul09.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul09.Name = "RadioButtonSimul09"
        Me.RadioButtonSimul09.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul09.TabIndex = 9
        Me.RadioButtonSimul09.Text = "白黒/係数"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul09, "［白黒/係数］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上で変更できる「係数」を用いて、カラー画像を白黒画像へ変換します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "「係数」は、デジタル画像処理で標準的に用いられる数値のほか、ニュアンスの異なる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テレビなどで使われてきた係数や、まったく自由な係数を" &
                "指定することもできます。")
        Me.RadioButtonSimul09.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul03
        '
        Me.RadioButtonSimul03.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul03.AutoSize = True
        Me.RadioButtonSimul03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul03.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul03.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul03.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul03.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul03.Location = New System.Drawing.Point(0, 84)
        Me.RadioButtonSimul03.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul03.Name = "RadioButtonSimul03"
        Me.RadioButtonSimul03.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul03.TabIndex = 3
        Me.RadioButtonSimul03.Text = "彩度"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul03, "［彩度］（係数）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上で変更できる「彩度」の値を使った調整をおこないます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　（彩度をゼロにすると、白黒画像になります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでは「彩度」のほか「係数」の選択も加味すること" &
                "ができます。")
        Me.RadioButtonSimul03.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul06
        '
        Me.RadioButtonSimul06.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul06.AutoSize = True
        Me.RadioButtonSimul06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul06.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul06.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul06.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul06.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul06.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul06.Location = New System.Drawing.Point(69, 21)
        Me.RadioButtonSimul06.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul06.Name = "RadioButtonSimul06"
        Me.RadioButtonSimul06.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul06.TabIndex = 6
        Me.RadioButtonSimul06.Text = "RGB補正"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul06, "［RGB補正］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像のRGB値に、R,G,B ごとに指定する倍率を掛けることにより" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画質を調整します。")
        Me.RadioButtonSimul06.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul02
        '
        Me.RadioButtonSimul02.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul02.AutoSize = True
        Me.RadioButtonSimul02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul02.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul02.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul02.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul02.Location = New System.Drawing.Point(0, 63)
        Me.RadioButtonSimul02.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul02.Name = "RadioButtonSimul02"
        Me.RadioButtonSimul02.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul02.TabIndex = 2
        Me.RadioButtonSimul02.Text = "コントラスト"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul02, "［コントラスト］（色のメリハリの強弱）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上で変更できる「コントラスト」の値を使った調整" &
                "をおこないます。")
        Me.RadioButtonSimul02.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul04
        '
        Me.RadioButtonSimul04.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul04.AutoSize = True
        Me.RadioButtonSimul04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul04.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul04.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul04.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul04.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul04.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul04.Location = New System.Drawing.Point(0, 105)
        Me.RadioButtonSimul04.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul04.Name = "RadioButtonSimul04"
        Me.RadioButtonSimul04.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul04.TabIndex = 4
        Me.RadioButtonSimul04.Text = "セピア"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul04, "［セピア］（係数固定）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" &
                "　褪色して古びた白黒写真のような「セピア色」の画像を作ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この機能では標準的な方式を採っているため調整用の数値はありません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "セピア色の画像は「薄茶色／黄色味がかった白黒写真」ともいえ" &
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "違った色味にしたい場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "まず［白黒］にした上で" &
                " RGB値の補正/調整をおこないます。")
        Me.RadioButtonSimul04.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul01
        '
        Me.RadioButtonSimul01.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul01.AutoSize = True
        Me.RadioButtonSimul01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul01.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul01.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul01.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul01.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul01.Location = New System.Drawing.Point(0, 42)
        Me.RadioButtonSimul01.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul01.Name = "RadioButtonSimul01"
        Me.RadioButtonSimul01.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul01.TabIndex = 1
        Me.RadioButtonSimul01.Text = "明るさ"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul01, "［明るさ］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上で変更できる「明るさ」の値を使った調整をおこないます。")
        Me.RadioButtonSimul01.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(3, 3)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(66, 18)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "試調整"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label55, "試調整" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面の最下段にあるコンボボックスと同様の選択肢です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下で選んだ機能を用いて、" &
                "画質調整のシミュレーションができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　調整値を決める際のテストにお使いください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "ここで調整した結果を、確認画面に「複製」することもできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（複数の画質調整機能を組み合わせ" &
                "たい場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ひとつの結果を「複製」した画像をもとに、別途調整します。）")
        '
        'RadioButtonSimul05
        '
        Me.RadioButtonSimul05.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul05.AutoSize = True
        Me.RadioButtonSimul05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul05.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul05.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul05.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul05.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul05.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul05.Location = New System.Drawing.Point(69, 0)
        Me.RadioButtonSimul05.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul05.Name = "RadioButtonSimul05"
        Me.RadioButtonSimul05.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul05.TabIndex = 5
        Me.RadioButtonSimul05.Text = "ネガ"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul05, resources.GetString("RadioButtonSimul05.ToolTip"))
        Me.RadioButtonSimul05.UseVisualStyleBackColor = True
        '
        'RadioButtonSimul00
        '
        Me.RadioButtonSimul00.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonSimul00.AutoSize = True
        Me.RadioButtonSimul00.Checked = True
        Me.RadioButtonSimul00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSimul00.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RadioButtonSimul00.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightCyan
        Me.RadioButtonSimul00.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RadioButtonSimul00.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButtonSimul00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonSimul00.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonSimul00.Location = New System.Drawing.Point(0, 21)
        Me.RadioButtonSimul00.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSimul00.Name = "RadioButtonSimul00"
        Me.RadioButtonSimul00.Size = New System.Drawing.Size(69, 21)
        Me.RadioButtonSimul00.TabIndex = 0
        Me.RadioButtonSimul00.TabStop = True
        Me.RadioButtonSimul00.Text = "無変換"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSimul00, resources.GetString("RadioButtonSimul00.ToolTip"))
        Me.RadioButtonSimul00.UseVisualStyleBackColor = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.TableLayoutPanel15.SetColumnSpan(Me.LabelInfo, 2)
        Me.LabelInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelInfo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelInfo.Location = New System.Drawing.Point(0, 126)
        Me.LabelInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(138, 1)
        Me.LabelInfo.TabIndex = 9
        Me.LabelInfo.Text = "#ABABAB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(123, 123, 123)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LabelInfo"
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 8
        Me.TableLayoutPanel12.SetColumnSpan(Me.TableLayoutPanel17, 2)
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.5!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.5!))
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonGETfile, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxGammaMINUS, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxZoomUP, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonCopy, 6, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonResetPic, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonGETpic, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.ButtonDUPpic, 7, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxGammaPLUS, 5, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(143, 208)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(1131, 21)
        Me.TableLayoutPanel17.TabIndex = 30
        '
        'ButtonGETfile
        '
        Me.ButtonGETfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGETfile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGETfile.Location = New System.Drawing.Point(475, 0)
        Me.ButtonGETfile.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ButtonGETfile.Name = "ButtonGETfile"
        Me.ButtonGETfile.Size = New System.Drawing.Size(128, 21)
        Me.ButtonGETfile.TabIndex = 34
        Me.ButtonGETfile.Text = "読込"
        Me.ToolTip1.SetToolTip(Me.ButtonGETfile, "［読込］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パソコン内の画像ファイルの中から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像を取得して、画質を調整できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当画面の" &
                "画像表示域は、当初は狭いため、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "多くの場合、自動的に縮小して表示されますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外枠はドラッグ操作で拡げることができるよ" &
                "うになっていますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示域を十分な大きさに拡げてから当機能を使えば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像の大きさによっては等倍でも取り込めるため、画質調整もしやすくな" &
                "ります。")
        Me.ButtonGETfile.UseVisualStyleBackColor = True
        '
        'CheckBoxGammaMINUS
        '
        Me.CheckBoxGammaMINUS.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxGammaMINUS.AutoSize = True
        Me.CheckBoxGammaMINUS.Checked = True
        Me.CheckBoxGammaMINUS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGammaMINUS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGammaMINUS.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CheckBoxGammaMINUS.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.CheckBoxGammaMINUS.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.CheckBoxGammaMINUS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.CheckBoxGammaMINUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxGammaMINUS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxGammaMINUS.Location = New System.Drawing.Point(605, 0)
        Me.CheckBoxGammaMINUS.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.CheckBoxGammaMINUS.Name = "CheckBoxGammaMINUS"
        Me.CheckBoxGammaMINUS.Size = New System.Drawing.Size(128, 21)
        Me.CheckBoxGammaMINUS.TabIndex = 35
        Me.CheckBoxGammaMINUS.Text = "解除"
        Me.CheckBoxGammaMINUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxGammaMINUS, resources.GetString("CheckBoxGammaMINUS.ToolTip"))
        Me.CheckBoxGammaMINUS.UseVisualStyleBackColor = True
        '
        'CheckBoxZoomUP
        '
        Me.CheckBoxZoomUP.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxZoomUP.AutoSize = True
        Me.CheckBoxZoomUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxZoomUP.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CheckBoxZoomUP.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.CheckBoxZoomUP.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.CheckBoxZoomUP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.CheckBoxZoomUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxZoomUP.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxZoomUP.Location = New System.Drawing.Point(3, 0)
        Me.CheckBoxZoomUP.Margin = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.CheckBoxZoomUP.Name = "CheckBoxZoomUP"
        Me.CheckBoxZoomUP.Size = New System.Drawing.Size(171, 21)
        Me.CheckBoxZoomUP.TabIndex = 31
        Me.CheckBoxZoomUP.Text = "等倍迄"
        Me.CheckBoxZoomUP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxZoomUP, resources.GetString("CheckBoxZoomUP.ToolTip"))
        Me.CheckBoxZoomUP.UseVisualStyleBackColor = True
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopy.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCopy.Location = New System.Drawing.Point(865, 0)
        Me.ButtonCopy.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(133, 21)
        Me.ButtonCopy.TabIndex = 37
        Me.ButtonCopy.Text = "コピー"
        Me.ToolTip1.SetToolTip(Me.ButtonCopy, "［コピー］" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　右側に表示中の調整結果の画像を、クリップボードにコピーします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（画像の表示域をクリックしてもコピ" &
                "ーできます。左右とも可）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "各種の画像対応ソフトに「貼り付け」して利用できるようになります。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（画像ファイルとして保存する場合は、確認画面に「複製」してから保存します。）")
        Me.ButtonCopy.UseVisualStyleBackColor = True
        '
        'ButtonResetPic
        '
        Me.ButtonResetPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonResetPic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
