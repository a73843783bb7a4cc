Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel7.Controls.Add(Me.LabelMovCsrSmpl)
        Me.Panel7.Controls.Add(Me.Label124)
        Me.Panel7.Controls.Add(Me.LabelLengthSample)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(770, 431)
        Me.Panel7.TabIndex = 120
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(10, 285)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(518, 24)
        Me.Label117.TabIndex = 127
        Me.Label117.Text = "スピード切替は、上の設定速度を「█ (高速) 」として、切替により半分ずつの速度に減速（シフトダウン）します。" &
    vbCrLf & "途中切替可。"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox9.Controls.Add(Me.Label191)
        Me.GroupBox9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(539, 285)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox9.TabIndex = 126
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "移動開始のスピード"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.5!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.5!))
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonTransmission8, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonTransmission1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonTransmission4, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButtonTransmission2, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(216, 49)
        Me.TableLayoutPanel4.TabIndex = 127
        '
        'RadioButtonTransmission8
        '
        Me.RadioButtonTransmission8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonTransmission8.AutoSize = True
        Me.RadioButtonTransmission8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonTransmission8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonTransmission8.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonTransmission8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonTransmission8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonTransmission8.Location = New System.Drawing.Point(154, 4)
        Me.RadioButtonTransmission8.Name = "RadioButtonTransmission8"
        Me.RadioButtonTransmission8.Size = New System.Drawing.Size(58, 41)
        Me.RadioButtonTransmission8.TabIndex = 8
        Me.RadioButtonTransmission8.Text = "▂" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "超低速"
        Me.RadioButtonTransmission8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButtonTransmission8.UseVisualStyleBackColor = False
        '
        'RadioButtonTransmission1
        '
        Me.RadioButtonTransmission1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonTransmission1.AutoSize = True
        Me.RadioButtonTransmission1.Checked = True
        Me.RadioButtonTransmission1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonTransmission1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonTransmission1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonTransmission1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonTransmission1.Location = New System.Drawing.Point(4, 4)
        Me.RadioButtonTransmission1.Name = "RadioButtonTransmission1"
        Me.RadioButtonTransmission1.Size = New System.Drawing.Size(43, 41)
        Me.RadioButtonTransmission1.TabIndex = 5
        Me.RadioButtonTransmission1.TabStop = True
        Me.RadioButtonTransmission1.Text = "█" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高速"
        Me.RadioButtonTransmission1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButtonTransmission1.UseVisualStyleBackColor = True
        '
        'RadioButtonTransmission4
        '
        Me.RadioButtonTransmission4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonTransmission4.AutoSize = True
        Me.RadioButtonTransmission4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonTransmission4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonTransmission4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonTransmission4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonTransmission4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonTransmission4.Location = New System.Drawing.Point(104, 4)
        Me.RadioButtonTransmission4.Name = "RadioButtonTransmission4"
        Me.RadioButtonTransmission4.Size = New System.Drawing.Size(43, 41)
        Me.RadioButtonTransmission4.TabIndex = 7
        Me.RadioButtonTransmission4.Text = "▃" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "低速"
        Me.RadioButtonTransmission4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButtonTransmission4.UseVisualStyleBackColor = False
        '
        'RadioButtonTransmission2
        '
        Me.RadioButtonTransmission2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonTransmission2.AutoSize = True
        Me.RadioButtonTransmission2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonTransmission2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButtonTransmission2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonTransmission2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonTransmission2.Location = New System.Drawing.Point(54, 4)
        Me.RadioButtonTransmission2.Name = "RadioButtonTransmission2"
        Me.RadioButtonTransmission2.Size = New System.Drawing.Size(43, 41)
        Me.RadioButtonTransmission2.TabIndex = 6
        Me.RadioButtonTransmission2.Text = "▆" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中速"
        Me.RadioButtonTransmission2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButtonTransmission2.UseVisualStyleBackColor = True
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.Location = New System.Drawing.Point(140, 2)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(81, 12)
        Me.Label191.TabIndex = 127
        Me.Label191.Text = "（クリックで切替）"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label_DisplayXY)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.HScrollBar_idouRyou)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.Label_idouRyou)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar_nanoSec)
        Me.GroupBox3.Controls.Add(Me.Label_nanoSec)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_through)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_speed)
        Me.GroupBox3.Controls.Add(Me.Label_filmFrames)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "疑似カーソルの動き　　速度（時間と距離）によるアニメーション"
        '
        'Label_DisplayXY
        '
        Me.Label_DisplayXY.AutoSize = True
        Me.Label_DisplayXY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DisplayXY.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_DisplayXY.Location = New System.Drawing.Point(642, 219)
        Me.Label_DisplayXY.Name = "Label_DisplayXY"
        Me.Label_DisplayXY.Size = New System.Drawing.Size(115, 50)
        Me.Label_DisplayXY.TabIndex = 25
        Me.Label_DisplayXY.Text = "参考：このPC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "横(X)=1920pixel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "縦(Y)=1200pixel"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 32)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "疑似カーソルの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大移動量(距離)"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(411, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(344, 15)
        Me.Label123.TabIndex = 118
        Me.Label123.Text = "（マウスカーソルを乗せて動くのが「疑似カーソル」です）"
        '
        'HScrollBar_idouRyou
        '
        Me.HScrollBar_idouRyou.Location = New System.Drawing.Point(16, 249)
        Me.HScrollBar_idouRyou.Maximum = 3009
        Me.HScrollBar_idouRyou.Minimum = 50
        Me.HScrollBar_idouRyou.Name = "HScrollBar_idouRyou"
        Me.HScrollBar_idouRyou.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_idouRyou.TabIndex = 4
        Me.HScrollBar_idouRyou.TabStop = True
        Me.HScrollBar_idouRyou.Value = 50
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(215, 79)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(22, 15)
        Me.Label97.TabIndex = 117
        Me.Label97.Text = "細"
        '
        'Label_idouRyou
        '
        Me.Label_idouRyou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_idouRyou.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_idouRyou.Location = New System.Drawing.Point(174, 220)
        Me.Label_idouRyou.Name = "Label_idouRyou"
        Me.Label_idouRyou.Size = New System.Drawing.Size(59, 26)
        Me.Label_idouRyou.TabIndex = 42
        Me.Label_idouRyou.Text = "0"
        Me.Label_idouRyou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(14, 79)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(22, 15)
        Me.Label96.TabIndex = 116
        Me.Label96.Text = "荒"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(241, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(310, 48)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "１回の動きで進んで止まる、移動量の最大値。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１ピクセル=約0.26mm(環境により異なる)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：300　推" &
    "奨値：100～500　大＝長距離"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(608, 45)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 20)
        Me.Label57.TabIndex = 55
        Me.Label57.Text = "１ｺﾏ="
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "移動速度 (時間)"
        '
        'HScrollBar_nanoSec
        '
        Me.HScrollBar_nanoSec.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_nanoSec.Maximum = 75
        Me.HScrollBar_nanoSec.Minimum = 1
        Me.HScrollBar_nanoSec.Name = "HScrollBar_nanoSec"
        Me.HScrollBar_nanoSec.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_nanoSec.TabIndex = 1
        Me.HScrollBar_nanoSec.TabStop = True
        Me.HScrollBar_nanoSec.Value = 1
        '
        'Label_nanoSec
        '
        Me.Label_nanoSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_nanoSec.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_nanoSec.Location = New System.Drawing.Point(659, 45)
        Me.Label_nanoSec.Name = "Label_nanoSec"
        Me.Label_nanoSec.Size = New System.Drawing.Size(59, 20)
        Me.Label_nanoSec.TabIndex = 39
        Me.Label_nanoSec.Text = "0"
        Me.Label_nanoSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_through
        '
        Me.NumericUpDown_through.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_through.Location = New System.Drawing.Point(174, 160)
        Me.NumericUpDown_through.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_through.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_through.Name = "NumericUpDown_through"
        Me.NumericUpDown_through.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_through.TabIndex = 3
        Me.NumericUpDown_through.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_through.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_speed
        '
        Me.NumericUpDown_speed.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_speed.Location = New System.Drawing.Point(174, 108)
        Me.NumericUpDown_speed.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown_speed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_speed.Name = "NumericUpDown_speed"
        Me.NumericUpDown_speed.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_speed.TabIndex = 2
        Me.NumericUpDown_speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_speed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_filmFrames
        '
        Me.Label_filmFrames.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_filmFrames.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_filmFrames.Location = New System.Drawing.Point(162, 31)
        Me.Label_filmFrames.Name = "Label_filmFrames"
        Me.Label_filmFrames.Size = New System.Drawing.Size(71, 26)
        Me.Label_filmFrames.TabIndex = 47
        Me.Label_filmFrames.Text = "frame"
        Me.Label_filmFrames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(718, 47)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 15)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "ミリ秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(630, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 20)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "１秒間=1000ミリ秒"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(663, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 20)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "小=細 大=荒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(241, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(503, 32)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "何倍遅いスローモーションにするか。１コマずつの動きを遅くする倍数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：1　推奨値：" &
    "1～5　　小＝速い、大＝遅い　 (間欠機構のため整数値)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(241, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(413, 48)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "アニメーション１コマ分の移動量。セル画の撮影時の引っぱり量。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１ピクセル=約0.26mm(環境により異なる)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "初期値：1　推奨値：1～3　　小＝細かくて遅い、大＝荒くて速い"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "移動速度 (距離)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "スローモーション係数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(370, 48)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "１秒間のコマ数。パラパラまんがの紙送りの速さ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フル" &
    "アニメーションの上映速度。動きのなめらかさ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期値：67ｺﾏ　推奨値：10～67　小＝荒い、大＝細かい"
        '
        'LabelMovCsrSmpl
        '
        Me.LabelMovCsrSmpl.BackColor = System.Drawing.Color.Lime
        Me.LabelMovCsrSmpl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMovCsrSmpl.Location = New System.Drawing.Point(10, 370)
        Me.LabelMovCsrSmpl.Name = "LabelMovCsrSmpl"
        Me.LabelMovCsrSmpl.Size = New System.Drawing.Size(10, 10)
        Me.LabelMovCsrSmpl.TabIndex = 90
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(10, 343)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(200, 12)
        Me.Label124.TabIndex = 119
        Me.Label124.Text = "（移動速度＝時間ミリ秒×距離ピクセル）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelLengthSample
        '
        Me.LabelLengthSample.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.LabelLengthSample.Location = New System.Drawing.Point(15, 359)
        Me.LabelLengthSample.Name = "LabelLengthSample"
        Me.LabelLengthSample.Size = New System.Drawing.Size(109, 12)
        Me.LabelLengthSample.TabIndex = 91
        Me.LabelLengthSample.Text = "LabelLengthSample"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage6.Controls.Add(Me.Panel13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 74)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(770, 431)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "基本動作"
        '
        'Panel13
        '
        Me.Panel13.AutoScroll = True
        Me.Panel13.Controls.Add(Me.Label147)
        Me.Panel13.Controls.Add(Me.Label145)
        Me.Panel13.Controls.Add(Me.GroupBox32)
        Me.Panel13.Controls.Add(Me.Label163)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(770, 431)
        Me.Panel13.TabIndex = 128
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 349)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(33, 13)
        Me.Label147.TabIndex = 132
        Me.Label147.Text = "凡例"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(47, 349)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(326, 78)
        Me.Label145.TabIndex = 131
        Me.Label145.Text = "◎：機能切替→救出用カーペットの点滅へ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□：機能切替→初期エリア選択画面へ。（→[設定]／[終了]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "♯：機能切替→ＵＦＯスキャナ" &
    "の走査へ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✚]：方向選択→４方向を回転順に切替。（上下左右）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✖]：方向選択→４方向を回転順に切替。（斜め四方）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✳]：方向選択→８方" &
    "向を回転順に切替。（八方向）"
        Me.ToolTip1.SetToolTip(Me.Label145, "主要な機能：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◎：機能切替→救出用カーペットの点滅へ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "□：機能切替→初期エリア選択画面へ。（→[設定]／[終了]）" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "♯：機能切替→ＵＦＯスキャナの走査へ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✚]：方向選択→４方向を回転順に切替。（上下左右）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✖]：" &
        "方向選択→４方向を回転順に切替。（斜め四方）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[✳]：方向選択→８方向を回転順に切替。（八方向）")
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label146)
        Me.GroupBox32.Controls.Add(Me.ButtonCSP_DeleteAll)
        Me.GroupBox32.Controls.Add(Me.LabelCSP)
        Me.GroupBox32.Controls.Add(Me.Label169)
        Me.GroupBox32.Controls.Add(Me.Label154)
        Me.GroupBox32.Controls.Add(Me.ButtonCSP_InsertRow)
        Me.GroupBox32.Controls.Add(Me.CheckBoxCyclePatternSW)
        Me.GroupBox32.Controls.Add(Me.Panel11)
        Me.GroupBox32.Controls.Add(Me.ButtonCSP_AddRow)
        Me.GroupBox32.Controls.Add(Me.ButtonCSP_DeleteRow)
        Me.GroupBox32.Controls.Add(Me.Label187)
        Me.GroupBox32.Controls.Add(Me.Label153)
        Me.GroupBox32.Controls.Add(Me.Label152)
        Me.GroupBox32.Controls.Add(Me.ComboBoxCyclePattern)
        Me.GroupBox32.Controls.Add(Me.GroupBox33)
        Me.GroupBox32.Controls.Add(Me.CheckBoxWarp)
        Me.GroupBox32.Controls.Add(Me.CheckBox_MovingLimitCarpet)
        Me.GroupBox32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(763, 341)
        Me.GroupBox32.TabIndex = 124
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "ＵＦＯカーソル　基本動作"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(670, 122)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(80, 36)
        Me.Label146.TabIndex = 139
        Me.Label146.Text = "各行につき" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１項目を選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上から順に実施"
        '
        'ButtonCSP_DeleteAll
        '
        Me.ButtonCSP_DeleteAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCSP_DeleteAll.Location = New System.Drawing.Point(662, 244)
        Me.ButtonCSP_DeleteAll.Name = "ButtonCSP_DeleteAll"
        Me.ButtonCSP_DeleteAll.Size = New System.Drawing.Size(96, 25)
        Me.ButtonCSP_DeleteAll.TabIndex = 11
        Me.ButtonCSP_DeleteAll.Text = "全体削除"
        Me.ToolTip1.SetToolTip(Me.ButtonCSP_DeleteAll, "全体削除：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "すべての行を一括削除")
        Me.ButtonCSP_DeleteAll.UseVisualStyleBackColor = True
        '
        'LabelCSP
        '
        Me.LabelCSP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCSP.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCSP.Location = New System.Drawing.Point(10, 290)
        Me.LabelCSP.Name = "LabelCSP"
        Me.LabelCSP.Size = New System.Drawing.Size(747, 45)
        Me.LabelCSP.TabIndex = 125
        Me.LabelCSP.Text = "LabelCSP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LabelCSP"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(11, 277)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(746, 12)
        Me.Label169.TabIndex = 130
        Me.Label169.Text = "進行パターン【カスタム】・現在の選択状況　　（表内で上から順に指定した処理が、単純化されて左から並びます。【標準】との比較検討などにご利用ください。）"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(167, 101)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(252, 12)
        Me.Label154.TabIndex = 137
        Me.Label154.Text = "自分オリジナルの進行パターンを 作ることができます。"
        '
        'ButtonCSP_InsertRow
        '
        Me.ButtonCSP_InsertRow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCSP_InsertRow.Location = New System.Drawing.Point(662, 163)
        Me.ButtonCSP_InsertRow.Name = "ButtonCSP_InsertRow"
        Me.ButtonCSP_InsertRow.Size = New System.Drawing.Size(96, 25)
        Me.ButtonCSP_InsertRow.TabIndex = 8
        Me.ButtonCSP_InsertRow.Text = "行挿入"
        Me.ToolTip1.SetToolTip(Me.ButtonCSP_InsertRow, "行挿入：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在行の上に１行挿入")
        Me.ButtonCSP_InsertRow.UseVisualStyleBackColor = True
        '
        'CheckBoxCyclePatternSW
        '
        Me.CheckBoxCyclePatternSW.AutoSize = True
        Me.CheckBoxCyclePatternSW.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxCyclePatternSW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCyclePatternSW.Location = New System.Drawing.Point(418, 10)
        Me.CheckBoxCyclePatternSW.Name = "CheckBoxCyclePatternSW"
        Me.CheckBoxCyclePatternSW.Size = New System.Drawing.Size(136, 43)
        Me.CheckBoxCyclePatternSW.TabIndex = 2
        Me.CheckBoxCyclePatternSW.Text = "進行パターンには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【標準】ではなく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【カスタム】を利用する"
        Me.ToolTip1.SetToolTip(Me.CheckBoxCyclePatternSW, "進行パターンを２種類の選択肢から選択できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックなし　→　進行パターン【標準】" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　チェックあり　→　進行パターン【カスタム】")
        Me.CheckBoxCyclePatternSW.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.DataGridViewCSP)
        Me.Panel11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel11.Location = New System.Drawing.Point(10, 116)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(646, 153)
        Me.Panel11.TabIndex = 6
        '
        'DataGridViewCSP
        '
        Me.DataGridViewCSP.AllowUserToAddRows = False
        Me.DataGridViewCSP.AllowUserToDeleteRows = False
        Me.DataGridViewCSP.AllowUserToResizeColumns = False
        Me.DataGridViewCSP.AllowUserToResizeRows = False
        Me.DataGridViewCSP.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCSP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewCSP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCSP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.column1, Me.column2, Me.column9, Me.column6, Me.column7, Me.column8, Me.column3, Me.column4, Me.column5})
        Me.DataGridViewCSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCSP.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewCSP.Name = "DataGridViewCSP"
        Me.DataGridViewCSP.RowHeadersVisible = False
        Me.DataGridViewCSP.RowHeadersWidth = 30
        Me.DataGridViewCSP.RowTemplate.Height = 21
        Me.DataGridViewCSP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewCSP.Size = New System.Drawing.Size(646, 153)
        Me.DataGridViewCSP.TabIndex = 7
        '
        'column1
        '
        Me.column1.HeaderText = "◎"
        Me.column1.Name = "column1"
        '
        'column2
        '
        Me.column2.HeaderText = "□"
        Me.column2.Name = "column2"
        '
        'column9
        '
        Me.column9.HeaderText = "♯"
        Me.column9.Name = "column9"
        '
        'column6
        '
        Me.column6.HeaderText = "[✚]"
        Me.column6.Name = "column6"
        '
        'column7
        '
        Me.column7.HeaderText = "[✖]"
        Me.column7.Name = "column7"
        '
        'column8
        '
        Me.column8.HeaderText = "[✳]"
        Me.column8.Name = "column8"
        '
        'column3
        '
        Me.column3.HeaderText = "■"
        Me.column3.Name = "column3"
        '
        'column4
        '
        Me.column4.HeaderText = "▼"
        Me.column4.Name = "column4"
        '
        'column5
        '
        Me.column5.HeaderText = "◆"
        Me.column5.Name = "column5"
        '
        'ButtonCSP_AddRow
        '
        Me.ButtonCSP_AddRow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCSP_AddRow.Location = New System.Drawing.Point(662, 190)
        Me.ButtonCSP_AddRow.Name = "ButtonCSP_AddRow"
        Me.ButtonCSP_AddRow.Size = New System.Drawing.Size(96, 25)
        Me.ButtonCSP_AddRow.TabIndex = 9
        Me.ButtonCSP_AddRow.Text = "行追加"
        Me.ToolTip1.SetToolTip(Me.ButtonCSP_AddRow, "行追加：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最終行として１行追加")
        Me.ButtonCSP_AddRow.UseVisualStyleBackColor = True
        '
        'ButtonCSP_DeleteRow
        '
        Me.ButtonCSP_DeleteRow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCSP_DeleteRow.Location = New System.Drawing.Point(662, 217)
        Me.ButtonCSP_DeleteRow.Name = "ButtonCSP_DeleteRow"
        Me.ButtonCSP_DeleteRow.Size = New System.Drawing.Size(96, 25)
        Me.ButtonCSP_DeleteRow.TabIndex = 10
        Me.ButtonCSP_DeleteRow.Text = "行削除"
        Me.ToolTip1.SetToolTip(Me.ButtonCSP_DeleteRow, "行削除：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在位置の１行を削除")
        Me.ButtonCSP_DeleteRow.UseVisualStyleBackColor = True
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.Location = New System.Drawing.Point(167, 28)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(252, 12)
        Me.Label187.TabIndex = 130
        Me.Label187.Text = "標準的な機能と順序が 用意された中から選べます。"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(14, 97)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(152, 16)
        Me.Label153.TabIndex = 129
        Me.Label153.Text = "進行パターン【カスタム】"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(14, 24)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(137, 16)
        Me.Label152.TabIndex = 100
        Me.Label152.Text = "進行パターン【標準】"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxCyclePattern
        '
        Me.ComboBoxCyclePattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCyclePattern.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxCyclePattern.Items.AddRange(New Object() {" ◎→□→上下左右→◎→□→斜め四方", " ◎→□→上下左右→■→▼→斜め四方", "---------------------------------------------------------",
            " ■→▼→□→八方向", " 　　■→□→八方向", " 　　▼→□→八方向", " 　　　　□→八方向", " 　　　　□→八方向→八方向", "---------------------------------------------------------",
            " ■→▼→□→上下左右", " 　　■→□→上下左右", " 　　▼→□→上下左右", " 　　　　□→上下左右", " 　　　　□→上下左" &
            "右→上下左右", "---------------------------------------------------------", " ■→▼→◆→□→選択四方", " 　　■→◆→□→選択四方", " 　　▼→◆→□→選" &
            "択四方", " 　　　　◆→□→選択四方", " 　　　　◆→□→選択四方→選択四方", "---------------------------------------------------------", " ◎→□→上下左右→♯→□→斜" &
            "め四方", " ◎→□→上下左右→♯→▼→斜め四方", "---------------------------------------------------------", " ♯→▼→□→八方向", " 　　♯→□→八方向",
            "---------------------------------------------------------", " ♯→▼→□→上下左右", " 　　♯→□→上下左右", "---------------------------------------------------------", " ♯" &
            "→▼→◆→□→選択四方", " 　　♯→◆→□→選択四方"})
        Me.ComboBoxCyclePattern.Location = New System.Drawing.Point(10, 42)
        Me.ComboBoxCyclePattern.MaxDropDownItems = 10
        Me.ComboBoxCyclePattern.Name = "ComboBoxCyclePattern"
        Me.ComboBoxCyclePattern.Size = New System.Drawing.Size(402, 27)
        Me.ComboBoxCyclePattern.TabIndex = 1
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label29)
        Me.GroupBox33.Controls.Add(Me.Label39)
        Me.GroupBox33.Controls.Add(Me.Label44)
        Me.GroupBox33.Controls.Add(Me.RadioButtonCursorClockWorkReverse)
        Me.GroupBox33.Controls.Add(Me.RadioButtonCursorClockWorkNormal)
        Me.GroupBox33.Controls.Add(Me.Label_CursorClockWorkDisp)
        Me.GroupBox33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox33.Location = New System.Drawing.Point(572, 12)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(185, 101)
        Me.GroupBox33.TabIndex = 5
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "回転の方向"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(38, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(143, 12)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "(進行パターン▼時に切替可)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(152, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(31, 27)
        Me.Label39.TabIndex = 99
        Me.Label39.Text = "↺"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(152, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 27)
        Me.Label44.TabIndex = 98
        Me.Label44.Text = "↻"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonCursorClockWorkReverse
        '
        Me.RadioButtonCursorClockWorkReverse.AutoSize = True
        Me.RadioButtonCursorClockWorkReverse.Checked = True
        Me.RadioButtonCursorClockWorkReverse.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorClockWorkReverse.Location = New System.Drawing.Point(58, 71)
        Me.RadioButtonCursorClockWorkReverse.Name = "RadioButtonCursorClockWorkReverse"
        Me.RadioButtonCursorClockWorkReverse.Size = New System.Drawing.Size(111, 20)
        Me.RadioButtonCursorClockWorkReverse.TabIndex = 6
        Me.RadioButtonCursorClockWorkReverse.TabStop = True
        Me.RadioButtonCursorClockWorkReverse.Text = "反時計回り　"
        Me.RadioButtonCursorClockWorkReverse.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorClockWorkNormal
        '
        Me.RadioButtonCursorClockWorkNormal.AutoSize = True
        Me.RadioButtonCursorClockWorkNormal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorClockWorkNormal.Location = New System.Drawing.Point(58, 44)
        Me.RadioButtonCursorClockWorkNormal.Name = "RadioButtonCursorClockWorkNormal"
        Me.RadioButtonCursorClockWorkNormal.Size = New System.Drawing.Size(106, 20)
        Me.RadioButtonCursorClockWorkNormal.TabIndex = 5
        Me.RadioButtonCursorClockWorkNormal.Text = "時計回り　　"
        Me.RadioButtonCursorClockWorkNormal.UseVisualStyleBackColor = True
        '
        'Label_CursorClockWorkDisp
        '
        Me.Label_CursorClockWorkDisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CursorClockWorkDisp.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CursorClockWorkDisp.Location = New System.Drawing.Point(7, 45)
        Me.Label_CursorClockWorkDisp.Name = "Label_CursorClockWorkDisp"
        Me.Label_CursorClockWorkDisp.Size = New System.Drawing.Size(45, 45)
        Me.Label_CursorClockWorkDisp.TabIndex = 84
        Me.Label_CursorClockWorkDisp.Text = "↺"
        Me.Label_CursorClockWorkDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxWarp
        '
        Me.CheckBoxWarp.AutoSize = True
        Me.CheckBoxWarp.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxWarp.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxWarp.Location = New System.Drawing.Point(418, 86)
        Me.CheckBoxWarp.Name = "CheckBoxWarp"
        Me.CheckBoxWarp.Size = New System.Drawing.Size(155, 30)
        Me.CheckBoxWarp.TabIndex = 4
        Me.CheckBoxWarp.Text = "移動にワープ（瞬間移動," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "跳躍機能）も利用する"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWarp, "ワープ（方向指示時の選択で瞬間移動）を利用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ワープ時に瞬間移動するのは、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "　選んだ方向へ、最大移動量の距離となります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この指定は【クリック】ページにおける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ワープの有無と連動しています。")
        Me.CheckBoxWarp.UseVisualStyleBackColor = True
        '
        'CheckBox_MovingLimitCarpet
        '
        Me.CheckBox_MovingLimitCarpet.AutoSize = True
        Me.CheckBox_MovingLimitCarpet.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_MovingLimitCarpet.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_MovingLimitCarpet.Location = New System.Drawing.Point(418, 54)
        Me.CheckBox_MovingLimitCarpet.Name = "CheckBox_MovingLimitCarpet"
        Me.CheckBox_MovingLimitCarpet.Size = New System.Drawing.Size(142, 30)
        Me.CheckBox_MovingLimitCarpet.TabIndex = 3
        Me.CheckBox_MovingLimitCarpet.Text = "移動主体は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "救出用カーペットとする"
        Me.ToolTip1.SetToolTip(Me.CheckBox_MovingLimitCarpet, resources.GetString("CheckBox_MovingLimitCarpet.ToolTip"))
        Me.CheckBox_MovingLimitCarpet.UseVisualStyleBackColor = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.Location = New System.Drawing.Point(373, 349)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(394, 78)
        Me.Label163.TabIndex = 84
        Me.Label163.Text = "▽：スピード切替。（４段階の移動速度）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★：巡回マクロに移る。（定位置の登録と巡回）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■：サブ機能→疑似カー" &
    "ソルの大きさを変更。（大／小）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼：サブ機能→回転の方向転換。（時計回り／反時計回り）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆：サブ機能→選択四方の方向切" &
    "替。（✚方向／✖方向）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "↖←↙↓↘→↗↑：個別方向８種（回転順によらず任意の登場順を設定可）"
        Me.ToolTip1.SetToolTip(Me.Label163, "必要な場合には選択（カスタマイズ）可能な機能：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▽：スピード切替。（４段階の移動速度）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★：巡回マクロに移る。（定位置の登録と巡回）" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■：サブ機能→疑似カーソルの大きさを変更。（大／小）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▼：サブ機能→回転の方向転換。（時計回り／反時計回り）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆：サブ機能→選択四方の方向切替。（✚方向／✖方向）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "↖←↙↓↘→↗↑：個別方向８種（回転順によらず任意の登場順を設定可）")
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage7.Controls.Add(Me.Panel14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 74)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(770, 431)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "基本動作"
        '
        'Panel14
        '
        Me.Panel14.AutoScroll = True
        Me.Panel14.Controls.Add(Me.Label262)
        Me.Panel14.Controls.Add(Me.Label263)
        Me.Panel14.Controls.Add(Me.Label131)
        Me.Panel14.Controls.Add(Me.LabelScannerCursorMoveSample)
        Me.Panel14.Controls.Add(Me.GroupBox29)
        Me.Panel14.Controls.Add(Me.GroupBox17)
        Me.Panel14.Controls.Add(Me.LabelCarpetAreaSample)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(770, 431)
        Me.Panel14.TabIndex = 0
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.Location = New System.Drawing.Point(272, 331)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(267, 36)
        Me.Label262.TabIndex = 137
        Me.Label262.Text = "（例示サイズが大きい場合に全体を確認するには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　追加表示されたスクロールバーでスクロールするか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当画面のワクをマウスのドラッグ操作" &
    "で拡げてください。）"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(207, 302)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(332, 24)
        Me.Label263.TabIndex = 136
        Me.Label263.Text = "（例示は初期エリア選択画面の [通常時]（画面全体から選択） と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[モード切替時]（特定範囲から選択）の切り" &
    "替えを反映しています。）"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(10, 285)
        Me.Label131.Margin = New System.Windows.Forms.Padding(0)
        Me.Label131.Name = "Label131"
    End Sub
End Class
