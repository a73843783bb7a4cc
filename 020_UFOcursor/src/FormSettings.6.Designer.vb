Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して、それらを変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSettings))
        '
        'Label131
        '
        Me.Label131.Size = New System.Drawing.Size(522, 12)
        Me.Label131.TabIndex = 93
        Me.Label131.Text = "（ＵＦＯスキャナは カーペットの内側を 隈なく走査します。走査の最終行／列は 内側を通るよう調整されます。）"
        '
        'LabelScannerCursorMoveSample
        '
        Me.LabelScannerCursorMoveSample.BackColor = System.Drawing.Color.Lime
        Me.LabelScannerCursorMoveSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelScannerCursorMoveSample.Location = New System.Drawing.Point(10, 300)
        Me.LabelScannerCursorMoveSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelScannerCursorMoveSample.Name = "LabelScannerCursorMoveSample"
        Me.LabelScannerCursorMoveSample.Size = New System.Drawing.Size(10, 10)
        Me.LabelScannerCursorMoveSample.TabIndex = 91
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox18)
        Me.GroupBox29.Controls.Add(Me.Label121)
        Me.GroupBox29.Controls.Add(Me.Label119)
        Me.GroupBox29.Controls.Add(Me.Label120)
        Me.GroupBox29.Controls.Add(Me.GroupBox31)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown_ScannerSlower)
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(763, 276)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "ＵＦＯスキャナ　基本動作"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label148)
        Me.GroupBox18.Controls.Add(Me.RadioButtonScannerNext_AreaSelect)
        Me.GroupBox18.Controls.Add(Me.Label188)
        Me.GroupBox18.Controls.Add(Me.RadioButtonScannerNext_UFOcursor)
        Me.GroupBox18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(17, 192)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(276, 79)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "選択で停止してカーペット点滅後の動作"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(110, 56)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(161, 13)
        Me.Label148.TabIndex = 106
        Me.Label148.Text = "（初期エリア選択画面へ戻る）"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonScannerNext_AreaSelect
        '
        Me.RadioButtonScannerNext_AreaSelect.AutoSize = True
        Me.RadioButtonScannerNext_AreaSelect.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonScannerNext_AreaSelect.Location = New System.Drawing.Point(18, 49)
        Me.RadioButtonScannerNext_AreaSelect.Name = "RadioButtonScannerNext_AreaSelect"
        Me.RadioButtonScannerNext_AreaSelect.Size = New System.Drawing.Size(107, 20)
        Me.RadioButtonScannerNext_AreaSelect.TabIndex = 3
        Me.RadioButtonScannerNext_AreaSelect.Text = "なし　　　　　"
        Me.RadioButtonScannerNext_AreaSelect.UseVisualStyleBackColor = True
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.Location = New System.Drawing.Point(137, 29)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(134, 13)
        Me.Label188.TabIndex = 103
        Me.Label188.Text = "（回転順の方向へ移動）"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonScannerNext_UFOcursor
        '
        Me.RadioButtonScannerNext_UFOcursor.AutoSize = True
        Me.RadioButtonScannerNext_UFOcursor.Checked = True
        Me.RadioButtonScannerNext_UFOcursor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonScannerNext_UFOcursor.Location = New System.Drawing.Point(18, 22)
        Me.RadioButtonScannerNext_UFOcursor.Name = "RadioButtonScannerNext_UFOcursor"
        Me.RadioButtonScannerNext_UFOcursor.Size = New System.Drawing.Size(110, 20)
        Me.RadioButtonScannerNext_UFOcursor.TabIndex = 2
        Me.RadioButtonScannerNext_UFOcursor.TabStop = True
        Me.RadioButtonScannerNext_UFOcursor.Text = "ＵＦＯカーソル"
        Me.RadioButtonScannerNext_UFOcursor.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(14, 34)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(135, 32)
        Me.Label121.TabIndex = 111
        Me.Label121.Text = "移動速度の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スローモーション係数"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(256, 68)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(469, 24)
        Me.Label119.TabIndex = 87
        Me.Label119.Text = "（枠の中では、枠の大きさによって速度の印象が違ってきますので、それを考慮した調整ができます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ＵＦＯスキャナは、枠の中を走査す" & _
            "るため、大きさは「小」のみです。また「音」もありません。）"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(241, 31)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(419, 32)
        Me.Label120.TabIndex = 112
        Me.Label120.Text = "走査のスピードを遅くする倍数。元の移動速度の何倍遅くするか。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小＝速くなる、大＝遅くなる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label18)
        Me.GroupBox31.Controls.Add(Me.Label23)
        Me.GroupBox31.Controls.Add(Me.PictureBox_CursorNZworkDisp)
        Me.GroupBox31.Controls.Add(Me.RadioButtonCursorNZworkZR)
        Me.GroupBox31.Controls.Add(Me.RadioButtonCursorNZworkNN)
        Me.GroupBox31.Controls.Add(Me.RadioButtonCursorNZworkNR)
        Me.GroupBox31.Controls.Add(Me.RadioButtonCursorNZworkZZ)
        Me.GroupBox31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(422, 139)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(334, 132)
        Me.GroupBox31.TabIndex = 4
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "進行の順序"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(213, 110)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 13)
        Me.Label18.TabIndex = 106
        Me.Label18.Text = "（アラビア・ヘブライ風）"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(213, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 13)
        Me.Label23.TabIndex = 105
        Me.Label23.Text = "（和・漢　縦書き風）"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox_CursorNZworkDisp
        '
        Me.PictureBox_CursorNZworkDisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_CursorNZworkDisp.Image = CType(resources.GetObject("PictureBox_CursorNZworkDisp.Image"), System.Drawing.Image)
        Me.PictureBox_CursorNZworkDisp.Location = New System.Drawing.Point(11, 51)
        Me.PictureBox_CursorNZworkDisp.Name = "PictureBox_CursorNZworkDisp"
        Me.PictureBox_CursorNZworkDisp.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox_CursorNZworkDisp.TabIndex = 93
        Me.PictureBox_CursorNZworkDisp.TabStop = False
        '
        'RadioButtonCursorNZworkZR
        '
        Me.RadioButtonCursorNZworkZR.AutoSize = True
        Me.RadioButtonCursorNZworkZR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorNZworkZR.Location = New System.Drawing.Point(63, 103)
        Me.RadioButtonCursorNZworkZR.Name = "RadioButtonCursorNZworkZR"
        Me.RadioButtonCursorNZworkZR.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonCursorNZworkZR.TabIndex = 9
        Me.RadioButtonCursorNZworkZR.Text = "右上から[←]で下へ"
        Me.RadioButtonCursorNZworkZR.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorNZworkNN
        '
        Me.RadioButtonCursorNZworkNN.AutoSize = True
        Me.RadioButtonCursorNZworkNN.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorNZworkNN.Location = New System.Drawing.Point(63, 76)
        Me.RadioButtonCursorNZworkNN.Name = "RadioButtonCursorNZworkNN"
        Me.RadioButtonCursorNZworkNN.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonCursorNZworkNN.TabIndex = 8
        Me.RadioButtonCursorNZworkNN.Text = "右上から[↓]で左へ"
        Me.RadioButtonCursorNZworkNN.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorNZworkNR
        '
        Me.RadioButtonCursorNZworkNR.AutoSize = True
        Me.RadioButtonCursorNZworkNR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorNZworkNR.Location = New System.Drawing.Point(63, 49)
        Me.RadioButtonCursorNZworkNR.Name = "RadioButtonCursorNZworkNR"
        Me.RadioButtonCursorNZworkNR.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonCursorNZworkNR.TabIndex = 7
        Me.RadioButtonCursorNZworkNR.Text = "左上から[↓]で右へ"
        Me.RadioButtonCursorNZworkNR.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorNZworkZZ
        '
        Me.RadioButtonCursorNZworkZZ.AutoSize = True
        Me.RadioButtonCursorNZworkZZ.Checked = True
        Me.RadioButtonCursorNZworkZZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorNZworkZZ.Location = New System.Drawing.Point(63, 22)
        Me.RadioButtonCursorNZworkZZ.Name = "RadioButtonCursorNZworkZZ"
        Me.RadioButtonCursorNZworkZZ.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonCursorNZworkZZ.TabIndex = 6
        Me.RadioButtonCursorNZworkZZ.TabStop = True
        Me.RadioButtonCursorNZworkZZ.Text = "左上から[→]で下へ"
        Me.RadioButtonCursorNZworkZZ.UseVisualStyleBackColor = True
        '
        'NumericUpDown_ScannerSlower
        '
        Me.NumericUpDown_ScannerSlower.DecimalPlaces = 1
        Me.NumericUpDown_ScannerSlower.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_ScannerSlower.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ScannerSlower.Location = New System.Drawing.Point(174, 31)
        Me.NumericUpDown_ScannerSlower.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_ScannerSlower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_ScannerSlower.Name = "NumericUpDown_ScannerSlower"
        Me.NumericUpDown_ScannerSlower.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_ScannerSlower.TabIndex = 1
        Me.NumericUpDown_ScannerSlower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_ScannerSlower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioButton_CursorRoadOneWay)
        Me.GroupBox30.Controls.Add(Me.RadioButton_CursorRoadZigZag)
        Me.GroupBox30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(297, 193)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(121, 78)
        Me.GroupBox30.TabIndex = 3
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "進行の順路"
        '
        'RadioButton_CursorRoadOneWay
        '
        Me.RadioButton_CursorRoadOneWay.AutoSize = True
        Me.RadioButton_CursorRoadOneWay.Checked = True
        Me.RadioButton_CursorRoadOneWay.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_CursorRoadOneWay.Location = New System.Drawing.Point(25, 21)
        Me.RadioButton_CursorRoadOneWay.Name = "RadioButton_CursorRoadOneWay"
        Me.RadioButton_CursorRoadOneWay.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton_CursorRoadOneWay.TabIndex = 4
        Me.RadioButton_CursorRoadOneWay.TabStop = True
        Me.RadioButton_CursorRoadOneWay.Text = "一方通行"
        Me.RadioButton_CursorRoadOneWay.UseVisualStyleBackColor = True
        '
        'RadioButton_CursorRoadZigZag
        '
        Me.RadioButton_CursorRoadZigZag.AutoSize = True
        Me.RadioButton_CursorRoadZigZag.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_CursorRoadZigZag.Location = New System.Drawing.Point(25, 41)
        Me.RadioButton_CursorRoadZigZag.Name = "RadioButton_CursorRoadZigZag"
        Me.RadioButton_CursorRoadZigZag.Size = New System.Drawing.Size(84, 30)
        Me.RadioButton_CursorRoadZigZag.TabIndex = 5
        Me.RadioButton_CursorRoadZigZag.Text = "２行で往復" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (ジグザグ)"
        Me.RadioButton_CursorRoadZigZag.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton_ScanModeSmooth)
        Me.GroupBox17.Controls.Add(Me.RadioButton_ScanModeRough)
        Me.GroupBox17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(539, 285)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(229, 70)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "走査する行密度"
        '
        'RadioButton_ScanModeSmooth
        '
        Me.RadioButton_ScanModeSmooth.AutoSize = True
        Me.RadioButton_ScanModeSmooth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ScanModeSmooth.Location = New System.Drawing.Point(15, 44)
        Me.RadioButton_ScanModeSmooth.Name = "RadioButton_ScanModeSmooth"
        Me.RadioButton_ScanModeSmooth.Size = New System.Drawing.Size(199, 19)
        Me.RadioButton_ScanModeSmooth.TabIndex = 11
        Me.RadioButton_ScanModeSmooth.Text = "細かい　（密・重複あり・遅い）"
        Me.RadioButton_ScanModeSmooth.UseVisualStyleBackColor = True
        '
        'RadioButton_ScanModeRough
        '
        Me.RadioButton_ScanModeRough.AutoSize = True
        Me.RadioButton_ScanModeRough.Checked = True
        Me.RadioButton_ScanModeRough.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ScanModeRough.Location = New System.Drawing.Point(15, 21)
        Me.RadioButton_ScanModeRough.Name = "RadioButton_ScanModeRough"
        Me.RadioButton_ScanModeRough.Size = New System.Drawing.Size(200, 19)
        Me.RadioButton_ScanModeRough.TabIndex = 10
        Me.RadioButton_ScanModeRough.TabStop = True
        Me.RadioButton_ScanModeRough.Text = "荒い　　（疎・重複なし・早い）"
        Me.RadioButton_ScanModeRough.UseVisualStyleBackColor = True
        '
        'LabelCarpetAreaSample
        '
        Me.LabelCarpetAreaSample.Location = New System.Drawing.Point(10, 300)
        Me.LabelCarpetAreaSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCarpetAreaSample.MinimumSize = New System.Drawing.Size(80, 40)
        Me.LabelCarpetAreaSample.Name = "LabelCarpetAreaSample"
        Me.LabelCarpetAreaSample.Size = New System.Drawing.Size(131, 47)
        Me.LabelCarpetAreaSample.TabIndex = 90
        Me.LabelCarpetAreaSample.Text = "LabelCarpetAreaSample"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage8.Controls.Add(Me.Panel6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 74)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(770, 431)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "カーソル"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.GroupBox37)
        Me.Panel6.Controls.Add(Me.GroupBox25)
        Me.Panel6.Controls.Add(Me.GroupBox5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(770, 431)
        Me.Panel6.TabIndex = 126
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label20)
        Me.GroupBox37.Controls.Add(Me.CheckBoxGijiDeka)
        Me.GroupBox37.Controls.Add(Me.GroupBox23)
        Me.GroupBox37.Controls.Add(Me.Label160)
        Me.GroupBox37.Controls.Add(Me.Labelxxxxx)
        Me.GroupBox37.Controls.Add(Me.CheckBoxMouseCursorMover)
        Me.GroupBox37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox37.Location = New System.Drawing.Point(277, 255)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(491, 173)
        Me.GroupBox37.TabIndex = 7
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "【ＵＦＯカーソル】における 擬似カーソル"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(17, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(141, 32)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "【ＵＦＯカーソル】での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "擬似カーソルの大きさ"
        '
        'CheckBoxGijiDeka
        '
        Me.CheckBoxGijiDeka.AutoSize = True
        Me.CheckBoxGijiDeka.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxGijiDeka.Location = New System.Drawing.Point(183, 33)
        Me.CheckBoxGijiDeka.Name = "CheckBoxGijiDeka"
        Me.CheckBoxGijiDeka.Size = New System.Drawing.Size(62, 20)
        Me.CheckBoxGijiDeka.TabIndex = 7
        Me.CheckBoxGijiDeka.Text = "（大）"
        Me.CheckBoxGijiDeka.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioButtonCursorCharCuneiform)
        Me.GroupBox23.Controls.Add(Me.RadioButtonCursorCharNone)
        Me.GroupBox23.Controls.Add(Me.CheckBoxCursorCharBigger)
        Me.GroupBox23.Controls.Add(Me.RadioButtonCursorCharArrow)
        Me.GroupBox23.Controls.Add(Me.RadioButtonCursorCharTriangle)
        Me.GroupBox23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(262, 30)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(222, 70)
        Me.GroupBox23.TabIndex = 10
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "ＵＦＯカーソル(大)の方向表示文字"
        '
        'RadioButtonCursorCharCuneiform
        '
        Me.RadioButtonCursorCharCuneiform.AutoSize = True
        Me.RadioButtonCursorCharCuneiform.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorCharCuneiform.Location = New System.Drawing.Point(77, 21)
        Me.RadioButtonCursorCharCuneiform.Name = "RadioButtonCursorCharCuneiform"
        Me.RadioButtonCursorCharCuneiform.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCursorCharCuneiform.TabIndex = 18
        Me.RadioButtonCursorCharCuneiform.Text = "楔形"
        Me.RadioButtonCursorCharCuneiform.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorCharNone
        '
        Me.RadioButtonCursorCharNone.AutoSize = True
        Me.RadioButtonCursorCharNone.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorCharNone.Location = New System.Drawing.Point(77, 44)
        Me.RadioButtonCursorCharNone.Name = "RadioButtonCursorCharNone"
        Me.RadioButtonCursorCharNone.Size = New System.Drawing.Size(49, 19)
        Me.RadioButtonCursorCharNone.TabIndex = 20
        Me.RadioButtonCursorCharNone.Text = "なし"
        Me.RadioButtonCursorCharNone.UseVisualStyleBackColor = True
        '
        'CheckBoxCursorCharBigger
        '
        Me.CheckBoxCursorCharBigger.AutoSize = True
        Me.CheckBoxCursorCharBigger.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxCursorCharBigger.Location = New System.Drawing.Point(147, 21)
        Me.CheckBoxCursorCharBigger.Name = "CheckBoxCursorCharBigger"
        Me.CheckBoxCursorCharBigger.Size = New System.Drawing.Size(64, 19)
        Me.CheckBoxCursorCharBigger.TabIndex = 21
        Me.CheckBoxCursorCharBigger.Text = "大きめ"
        Me.CheckBoxCursorCharBigger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxCursorCharBigger.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorCharArrow
        '
        Me.RadioButtonCursorCharArrow.AutoSize = True
        Me.RadioButtonCursorCharArrow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorCharArrow.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonCursorCharArrow.Name = "RadioButtonCursorCharArrow"
        Me.RadioButtonCursorCharArrow.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCursorCharArrow.TabIndex = 17
        Me.RadioButtonCursorCharArrow.Text = "矢印"
        Me.RadioButtonCursorCharArrow.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorCharTriangle
        '
        Me.RadioButtonCursorCharTriangle.AutoSize = True
        Me.RadioButtonCursorCharTriangle.Checked = True
        Me.RadioButtonCursorCharTriangle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorCharTriangle.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonCursorCharTriangle.Name = "RadioButtonCursorCharTriangle"
        Me.RadioButtonCursorCharTriangle.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCursorCharTriangle.TabIndex = 19
        Me.RadioButtonCursorCharTriangle.TabStop = True
        Me.RadioButtonCursorCharTriangle.Text = "三角"
        Me.RadioButtonCursorCharTriangle.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(38, 80)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(194, 12)
        Me.Label160.TabIndex = 125
        Me.Label160.Text = "（細かい位置決定には「小」が有利です）"
        '
        'Labelxxxxx
        '
        Me.Labelxxxxx.AutoSize = True
        Me.Labelxxxxx.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelxxxxx.Location = New System.Drawing.Point(17, 64)
        Me.Labelxxxxx.Name = "Labelxxxxx"
        Me.Labelxxxxx.Size = New System.Drawing.Size(213, 13)
        Me.Labelxxxxx.TabIndex = 119
        Me.Labelxxxxx.Text = "大（練習用） / 小（細部用） を選びます"
        Me.Labelxxxxx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMouseCursorMover
        '
        Me.CheckBoxMouseCursorMover.AutoSize = True
        Me.CheckBoxMouseCursorMover.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxMouseCursorMover.Checked = True
        Me.CheckBoxMouseCursorMover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMouseCursorMover.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxMouseCursorMover.Location = New System.Drawing.Point(16, 127)
        Me.CheckBoxMouseCursorMover.Name = "CheckBoxMouseCursorMover"
        Me.CheckBoxMouseCursorMover.Size = New System.Drawing.Size(256, 34)
        Me.CheckBoxMouseCursorMover.TabIndex = 8
        Me.CheckBoxMouseCursorMover.Text = "大（練習用）のとき、矢印が示す方向に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "マウスカーソルの先端を移動させる"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMouseCursorMover, "ポインタ矢印の向きは変わらないので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "単純にパフォーマンス的な機能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それ以上の意" & _
                "味もありません。")
        Me.CheckBoxMouseCursorMover.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.NumericUpDown_UFOslower)
        Me.GroupBox25.Controls.Add(Me.Label111)
        Me.GroupBox25.Controls.Add(Me.Label_UFOtempoDisp)
        Me.GroupBox25.Controls.Add(Me.Label110)
        Me.GroupBox25.Controls.Add(Me.RadioButtonArrowsDriverAuto)
        Me.GroupBox25.Controls.Add(Me.RadioButtonArrowsDriverManual)
        Me.GroupBox25.Controls.Add(Me.CheckBoxSoundCursor)
        Me.GroupBox25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(5, 255)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(266, 173)
        Me.GroupBox25.TabIndex = 6
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "ＵＦＯカーソル・機能切替の進行"
        '
        'NumericUpDown_UFOslower
        '
        Me.NumericUpDown_UFOslower.DecimalPlaces = 2
        Me.NumericUpDown_UFOslower.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown_UFOslower.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_UFOslower.Location = New System.Drawing.Point(198, 44)
        Me.NumericUpDown_UFOslower.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_UFOslower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_UFOslower.Name = "NumericUpDown_UFOslower"
        Me.NumericUpDown_UFOslower.Size = New System.Drawing.Size(59, 26)
        Me.NumericUpDown_UFOslower.TabIndex = 16
        Me.NumericUpDown_UFOslower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_UFOslower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(52, 42)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(140, 30)
        Me.Label111.TabIndex = 108
        Me.Label111.Text = "機能切替【自動】時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拍子の ゆったり係数"
        '
        'Label_UFOtempoDisp
        '
        Me.Label_UFOtempoDisp.BackColor = System.Drawing.Color.Transparent
        Me.Label_UFOtempoDisp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_UFOtempoDisp.Location = New System.Drawing.Point(196, 69)
        Me.Label_UFOtempoDisp.Name = "Label_UFOtempoDisp"
        Me.Label_UFOtempoDisp.Size = New System.Drawing.Size(61, 26)
        Me.Label_UFOtempoDisp.TabIndex = 110
        Me.Label_UFOtempoDisp.Text = "●○"
        Me.Label_UFOtempoDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(68, 76)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(134, 36)
        Me.Label110.TabIndex = 109
        Me.Label110.Text = "進行を遅くする倍数。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メトロノームの拍子を基準に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その何倍遅くするか。"
        '
        'RadioButtonArrowsDriverAuto
        '
        Me.RadioButtonArrowsDriverAuto.AutoSize = True
        Me.RadioButtonArrowsDriverAuto.Checked = True
        Me.RadioButtonArrowsDriverAuto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonArrowsDriverAuto.Location = New System.Drawing.Point(20, 21)
        Me.RadioButtonArrowsDriverAuto.Name = "RadioButtonArrowsDriverAuto"
        Me.RadioButtonArrowsDriverAuto.Size = New System.Drawing.Size(177, 19)
        Me.RadioButtonArrowsDriverAuto.TabIndex = 14
        Me.RadioButtonArrowsDriverAuto.TabStop = True
        Me.RadioButtonArrowsDriverAuto.Text = "自動 （追加手動も可能）"
        Me.RadioButtonArrowsDriverAuto.UseVisualStyleBackColor = True
        '
        'RadioButtonArrowsDriverManual
        '
        Me.RadioButtonArrowsDriverManual.AutoSize = True
        Me.RadioButtonArrowsDriverManual.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonArrowsDriverManual.Location = New System.Drawing.Point(20, 127)
        Me.RadioButtonArrowsDriverManual.Name = "RadioButtonArrowsDriverManual"
        Me.RadioButtonArrowsDriverManual.Size = New System.Drawing.Size(136, 19)
        Me.RadioButtonArrowsDriverManual.TabIndex = 15
        Me.RadioButtonArrowsDriverManual.Text = "手動 （完全手動）"
        Me.RadioButtonArrowsDriverManual.UseVisualStyleBackColor = True
        '
        'CheckBoxSoundCursor
        '
        Me.CheckBoxSoundCursor.AutoSize = True
        Me.CheckBoxSoundCursor.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxSoundCursor.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSoundCursor.Location = New System.Drawing.Point(164, 127)
        Me.CheckBoxSoundCursor.Name = "CheckBoxSoundCursor"
        Me.CheckBoxSoundCursor.Size = New System.Drawing.Size(96, 34)
        Me.CheckBoxSoundCursor.TabIndex = 111
        Me.CheckBoxSoundCursor.Text = "進行時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音を鳴らす"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSoundCursor, "この指定は【ＵＦＯサポーター】ページにおける" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音の有無と連動しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxSoundCursor.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox24)
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label133)
        Me.GroupBox5.Controls.Add(Me.Label132)
        Me.GroupBox5.Controls.Add(Me.Panel2)
        Me.GroupBox5.Controls.Add(Me.Label122)
        Me.GroupBox5.Controls.Add(Me.ButtonCursorForeColorSet)
        Me.GroupBox5.Controls.Add(Me.ButtonCursorColorSet)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.HScrollBar_Opacity4)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label_Opacity4)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(763, 246)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "疑似カーソルのスタイル"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RadioButtonCursorShapeS5)
        Me.GroupBox24.Controls.Add(Me.Label19)
        Me.GroupBox24.Controls.Add(Me.Label161)
        Me.GroupBox24.Controls.Add(Me.RadioButtonCursorShapeS4)
        Me.GroupBox24.Controls.Add(Me.RadioButtonCursorShapeS0)
        Me.GroupBox24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(515, 90)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(241, 70)
        Me.GroupBox24.TabIndex = 5
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "疑似カーソル(小)の形"
        '
        'RadioButtonCursorShapeS5
        '
        Me.RadioButtonCursorShapeS5.AutoSize = True
        Me.RadioButtonCursorShapeS5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeS5.Location = New System.Drawing.Point(99, 37)
        Me.RadioButtonCursorShapeS5.Name = "RadioButtonCursorShapeS5"
        Me.RadioButtonCursorShapeS5.Size = New System.Drawing.Size(63, 19)
        Me.RadioButtonCursorShapeS5.TabIndex = 11
        Me.RadioButtonCursorShapeS5.Text = "ひし形"
        Me.RadioButtonCursorShapeS5.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(167, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 12)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "ＵＦＯスキャナ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(117, 17)
        Me.Label161.Margin = New System.Windows.Forms.Padding(0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(123, 12)
        Me.Label161.TabIndex = 126
        Me.Label161.Text = "および ＵＦＯカーソル(小)"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonCursorShapeS4
        '
        Me.RadioButtonCursorShapeS4.AutoSize = True
        Me.RadioButtonCursorShapeS4.Checked = True
        Me.RadioButtonCursorShapeS4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeS4.Location = New System.Drawing.Point(15, 37)
        Me.RadioButtonCursorShapeS4.Name = "RadioButtonCursorShapeS4"
        Me.RadioButtonCursorShapeS4.Size = New System.Drawing.Size(70, 19)
        Me.RadioButtonCursorShapeS4.TabIndex = 10
        Me.RadioButtonCursorShapeS4.TabStop = True
        Me.RadioButtonCursorShapeS4.Text = "正方形"
        Me.RadioButtonCursorShapeS4.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorShapeS0
        '
        Me.RadioButtonCursorShapeS0.AutoSize = True
        Me.RadioButtonCursorShapeS0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeS0.Location = New System.Drawing.Point(183, 37)
        Me.RadioButtonCursorShapeS0.Name = "RadioButtonCursorShapeS0"
        Me.RadioButtonCursorShapeS0.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCursorShapeS0.TabIndex = 12
        Me.RadioButtonCursorShapeS0.Text = "円形"
        Me.RadioButtonCursorShapeS0.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButtonCursorShapeL0)
        Me.GroupBox4.Controls.Add(Me.RadioButtonCursorShapeL9)
        Me.GroupBox4.Controls.Add(Me.RadioButtonCursorShapeL8)
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Controls.Add(Me.RadioButtonCursorShapeL5)
        Me.GroupBox4.Controls.Add(Me.RadioButtonCursorShapeL4)
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(515, 17)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(241, 70)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "疑似カーソル(大)の形"
        '
        'RadioButtonCursorShapeL0
        '
        Me.RadioButtonCursorShapeL0.AutoSize = True
        Me.RadioButtonCursorShapeL0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeL0.Location = New System.Drawing.Point(183, 21)
        Me.RadioButtonCursorShapeL0.Name = "RadioButtonCursorShapeL0"
        Me.RadioButtonCursorShapeL0.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonCursorShapeL0.TabIndex = 7
        Me.RadioButtonCursorShapeL0.Text = "円形"
        Me.RadioButtonCursorShapeL0.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorShapeL9
        '
        Me.RadioButtonCursorShapeL9.AutoSize = True
        Me.RadioButtonCursorShapeL9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeL9.Location = New System.Drawing.Point(99, 44)
        Me.RadioButtonCursorShapeL9.Name = "RadioButtonCursorShapeL9"
        Me.RadioButtonCursorShapeL9.Size = New System.Drawing.Size(79, 19)
        Me.RadioButtonCursorShapeL9.TabIndex = 9
        Me.RadioButtonCursorShapeL9.Text = "八角形ｂ"
        Me.RadioButtonCursorShapeL9.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorShapeL8
        '
        Me.RadioButtonCursorShapeL8.AutoSize = True
        Me.RadioButtonCursorShapeL8.Checked = True
        Me.RadioButtonCursorShapeL8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeL8.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonCursorShapeL8.Name = "RadioButtonCursorShapeL8"
        Me.RadioButtonCursorShapeL8.Size = New System.Drawing.Size(79, 19)
        Me.RadioButtonCursorShapeL8.TabIndex = 8
        Me.RadioButtonCursorShapeL8.TabStop = True
        Me.RadioButtonCursorShapeL8.Text = "八角形ａ"
        Me.RadioButtonCursorShapeL8.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(147, 3)
        Me.Label162.Margin = New System.Windows.Forms.Padding(0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(90, 12)
        Me.Label162.TabIndex = 127
        Me.Label162.Text = "ＵＦＯカーソル(大)"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonCursorShapeL5
        '
        Me.RadioButtonCursorShapeL5.AutoSize = True
        Me.RadioButtonCursorShapeL5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeL5.Location = New System.Drawing.Point(99, 21)
        Me.RadioButtonCursorShapeL5.Name = "RadioButtonCursorShapeL5"
        Me.RadioButtonCursorShapeL5.Size = New System.Drawing.Size(63, 19)
        Me.RadioButtonCursorShapeL5.TabIndex = 6
        Me.RadioButtonCursorShapeL5.Text = "ひし形"
        Me.RadioButtonCursorShapeL5.UseVisualStyleBackColor = True
        '
        'RadioButtonCursorShapeL4
        '
        Me.RadioButtonCursorShapeL4.AutoSize = True
        Me.RadioButtonCursorShapeL4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonCursorShapeL4.Location = New System.Drawing.Point(15, 21)
        Me.RadioButtonCursorShapeL4.Name = "RadioButtonCursorShapeL4"
        Me.RadioButtonCursorShapeL4.Size = New System.Drawing.Size(70, 19)
        Me.RadioButtonCursorShapeL4.TabIndex = 5
        Me.RadioButtonCursorShapeL4.Text = "正方形"
        Me.RadioButtonCursorShapeL4.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(178, 121)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(338, 24)
        Me.Label49.TabIndex = 86
        Me.Label49.Text = "（ＵＦＯサポーターで方向を指し示す箇所の色も、同じ色になります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ここでは当設定画面の下地色があ" & _
            "るため、実際とは多少異なります。）"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(213, 79)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(22, 15)
        Me.Label133.TabIndex = 118
        Me.Label133.Text = "濃"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(14, 80)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(22, 15)
        Me.Label132.TabIndex = 117
        Me.Label132.Text = "淡"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelCursorSample)
        Me.Panel2.Location = New System.Drawing.Point(706, 165)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 50)
        Me.Panel2.TabIndex = 85
        '
        'LabelCursorSample
        '
        Me.LabelCursorSample.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCursorSample.BackColor = System.Drawing.Color.Lime
        Me.LabelCursorSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCursorSample.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCursorSample.Location = New System.Drawing.Point(0, 0)
        Me.LabelCursorSample.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCursorSample.Name = "LabelCursorSample"
        Me.LabelCursorSample.Size = New System.Drawing.Size(50, 50)
        Me.LabelCursorSample.TabIndex = 78
        Me.LabelCursorSample.Text = "↖"
        Me.LabelCursorSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(193, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(563, 15)
        Me.Label122.TabIndex = 113
        Me.Label122.Text = "（ＵＦＯカーソル・ＵＦＯスキャナ とも、マウスカーソルを乗せて動くのが「疑似カーソル」です）"
        '
        'ButtonCursorForeColorSet
        '
        Me.ButtonCursorForeColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCursorForeColorSet.Location = New System.Drawing.Point(16, 95)
        Me.ButtonCursorForeColorSet.Name = "ButtonCursorForeColorSet"
        Me.ButtonCursorForeColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonCursorForeColorSet.TabIndex = 2
        Me.ButtonCursorForeColorSet.Text = "文字色"
        Me.ButtonCursorForeColorSet.UseVisualStyleBackColor = True
        '
        'ButtonCursorColorSet
        '
        Me.ButtonCursorColorSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCursorColorSet.Location = New System.Drawing.Point(127, 95)
        Me.ButtonCursorColorSet.Name = "ButtonCursorColorSet"
        Me.ButtonCursorColorSet.Size = New System.Drawing.Size(108, 25)
        Me.ButtonCursorColorSet.TabIndex = 3
        Me.ButtonCursorColorSet.Text = "下地色"
        Me.ButtonCursorColorSet.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(241, 99)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(211, 16)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "疑似カーソルの色を指定します。"
        '
        'HScrollBar_Opacity4
        '
        Me.HScrollBar_Opacity4.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_Opacity4.Maximum = 109
        Me.HScrollBar_Opacity4.Minimum = 1
        Me.HScrollBar_Opacity4.Name = "HScrollBar_Opacity4"
        Me.HScrollBar_Opacity4.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity4.TabIndex = 1
        Me.HScrollBar_Opacity4.TabStop = True
        Me.HScrollBar_Opacity4.Value = 75
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(14, 24)
        Me.Label42.Name = "Label42"
    End Sub

End Class
