Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'CheckBoxPrior
        '
        Me.ToolTip2.SetToolTip(Me.CheckBoxPrior, "優先" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここにチェックが入っていると、当アプリの起動時に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　電卓画面で「設定」ボタンを押さなくとも" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　設定画面を優先的に開くことができます。")
        Me.CheckBoxPrior.UseVisualStyleBackColor = False
        '
        'ButtonRestart
        '
        Me.ButtonRestart.BackColor = System.Drawing.Color.Firebrick
        Me.ButtonRestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRestart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRestart.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonRestart.Location = New System.Drawing.Point(112, 0)
        Me.ButtonRestart.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRestart.Name = "ButtonRestart"
        Me.ButtonRestart.Size = New System.Drawing.Size(50, 20)
        Me.ButtonRestart.TabIndex = 484
        Me.ButtonRestart.Text = "再起動"
        Me.ToolTip2.SetToolTip(Me.ButtonRestart, "クリックすると、確認用画面が開き、そこで確認すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この設定画面を閉じて、当アプリを再起動できます。")
        Me.ButtonRestart.UseVisualStyleBackColor = False
        '
        'CheckBoxResetter
        '
        Me.CheckBoxResetter.AutoSize = True
        Me.CheckBoxResetter.BackColor = System.Drawing.Color.Firebrick
        Me.CheckBoxResetter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxResetter.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxResetter.Location = New System.Drawing.Point(53, 0)
        Me.CheckBoxResetter.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.CheckBoxResetter.Name = "CheckBoxResetter"
        Me.CheckBoxResetter.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.CheckBoxResetter.Size = New System.Drawing.Size(58, 20)
        Me.CheckBoxResetter.TabIndex = 483
        Me.CheckBoxResetter.Text = "リセット"
        Me.CheckBoxResetter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxResetter, "リセット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここにチェックが入った状態で終了または再起動すると、次回起動時には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　これまで当アプリでおこなった設定の変" & _
                "更を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　すべてリセットした状態にして起動できます。(この指定も毎回リセットされます。)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　インストール直後の状態に戻したい場合にご利用ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※同様の機能は当アプリの [TOOLs] にある「リサイク" & _
                "ラー」でも可能です。")
        Me.CheckBoxResetter.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel143
        '
        Me.TableLayoutPanel143.ColumnCount = 1
        Me.TableLayoutPanel143.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel143.Controls.Add(Me.ButtonMiderixFntDL, 0, 1)
        Me.TableLayoutPanel143.Controls.Add(Me.TableLayoutPanel145, 0, 0)
        Me.TableLayoutPanel143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel143.Location = New System.Drawing.Point(125, 103)
        Me.TableLayoutPanel143.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel143.Name = "TableLayoutPanel143"
        Me.TableLayoutPanel143.RowCount = 2
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel143, 2)
        Me.TableLayoutPanel143.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel143.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel143.Size = New System.Drawing.Size(44, 60)
        Me.TableLayoutPanel143.TabIndex = 485
        '
        'ButtonMiderixFntDL
        '
        Me.ButtonMiderixFntDL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMiderixFntDL.Location = New System.Drawing.Point(0, 22)
        Me.ButtonMiderixFntDL.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMiderixFntDL.Name = "ButtonMiderixFntDL"
        Me.ButtonMiderixFntDL.Size = New System.Drawing.Size(44, 38)
        Me.ButtonMiderixFntDL.TabIndex = 104
        Me.ButtonMiderixFntDL.Text = "推奨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＤＬ"
        Me.ToolTip2.SetToolTip(Me.ButtonMiderixFntDL, resources.GetString("ButtonMiderixFntDL.ToolTip"))
        Me.ButtonMiderixFntDL.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel145
        '
        Me.TableLayoutPanel145.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel145.ColumnCount = 1
        Me.TableLayoutPanel145.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel145.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel145.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel145.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel145.Name = "TableLayoutPanel145"
        Me.TableLayoutPanel145.RowCount = 1
        Me.TableLayoutPanel145.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel145.Size = New System.Drawing.Size(44, 22)
        Me.TableLayoutPanel145.TabIndex = 105
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 1)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 20)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "フォント"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label6, "Unicode の文字の種類は区画として整理されており、それを表示するためのフォントは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区画ごとに対応が異なる場合が多くなっています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリでは、それぞれの数値表現に合っ" & _
                "た「推奨フォント」を選定しており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "推奨フォントのダウンロードは、下のボタンからおこなうことができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（数値表現のフォントには、推奨フォント" & _
                "以外のフォントも利用可能です。）")
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel52)
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(711, 628)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "数字"
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.ColumnCount = 1
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.TableLayoutPanel53, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.SplitContainer4, 0, 1)
        Me.TableLayoutPanel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel52.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 2
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(711, 628)
        Me.TableLayoutPanel52.TabIndex = 0
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel53.ColumnCount = 5
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.LBx2, 1, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.LBx4, 3, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.LBx3, 2, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.LBx5, 4, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.LBx1, 0, 2)
        Me.TableLayoutPanel53.Controls.Add(Me.RBx5, 4, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.RBx4, 3, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.RBx3, 2, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.RBx2, 1, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.RBx1, 0, 1)
        Me.TableLayoutPanel53.Controls.Add(Me.ButtonSyoGengo, 0, 0)
        Me.TableLayoutPanel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel53.Margin = New System.Windows.Forms.Padding(10, 10, 10, 5)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 3
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(691, 65)
        Me.TableLayoutPanel53.TabIndex = 48
        '
        'LBx2
        '
        Me.LBx2.BackColor = System.Drawing.Color.YellowGreen
        Me.LBx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx2.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx2.Location = New System.Drawing.Point(139, 43)
        Me.LBx2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx2.Name = "LBx2"
        Me.LBx2.Size = New System.Drawing.Size(137, 21)
        Me.LBx2.TabIndex = 470
        Me.LBx2.Text = "123,456,789.012"
        Me.LBx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBx4
        '
        Me.LBx4.BackColor = System.Drawing.Color.YellowGreen
        Me.LBx4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx4.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx4.Location = New System.Drawing.Point(415, 43)
        Me.LBx4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx4.Name = "LBx4"
        Me.LBx4.Size = New System.Drawing.Size(137, 21)
        Me.LBx4.TabIndex = 469
        Me.LBx4.Text = "123,456,789.012"
        Me.LBx4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBx3
        '
        Me.LBx3.BackColor = System.Drawing.Color.YellowGreen
        Me.LBx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx3.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx3.Location = New System.Drawing.Point(277, 43)
        Me.LBx3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx3.Name = "LBx3"
        Me.LBx3.Size = New System.Drawing.Size(137, 21)
        Me.LBx3.TabIndex = 468
        Me.LBx3.Text = "123,456,789.012"
        Me.LBx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBx5
        '
        Me.LBx5.BackColor = System.Drawing.Color.YellowGreen
        Me.LBx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx5.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx5.Location = New System.Drawing.Point(553, 43)
        Me.LBx5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx5.Name = "LBx5"
        Me.LBx5.Size = New System.Drawing.Size(137, 21)
        Me.LBx5.TabIndex = 467
        Me.LBx5.Text = "123,456,789.012"
        Me.LBx5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBx1
        '
        Me.LBx1.BackColor = System.Drawing.Color.GreenYellow
        Me.LBx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBx1.Font = New System.Drawing.Font("HGS創英角ｺﾞｼｯｸUB", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBx1.Location = New System.Drawing.Point(1, 43)
        Me.LBx1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBx1.Name = "LBx1"
        Me.LBx1.Size = New System.Drawing.Size(137, 21)
        Me.LBx1.TabIndex = 466
        Me.LBx1.Text = "123,456,789.012"
        Me.LBx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBx5
        '
        Me.RBx5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBx5.BackColor = System.Drawing.Color.YellowGreen
        Me.RBx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBx5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBx5.Location = New System.Drawing.Point(553, 22)
        Me.RBx5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx5.Name = "RBx5"
        Me.RBx5.Size = New System.Drawing.Size(137, 20)
        Me.RBx5.TabIndex = 5
        Me.RBx5.Text = "数字・５"
        Me.RBx5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBx5, "クリックで１～５の切替")
        Me.RBx5.UseVisualStyleBackColor = False
        '
        'RBx4
        '
        Me.RBx4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBx4.BackColor = System.Drawing.Color.YellowGreen
        Me.RBx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBx4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBx4.Location = New System.Drawing.Point(415, 22)
        Me.RBx4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx4.Name = "RBx4"
        Me.RBx4.Size = New System.Drawing.Size(137, 20)
        Me.RBx4.TabIndex = 4
        Me.RBx4.Text = "数字・４"
        Me.RBx4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBx4, "クリックで１～５の切替")
        Me.RBx4.UseVisualStyleBackColor = False
        '
        'RBx3
        '
        Me.RBx3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBx3.BackColor = System.Drawing.Color.YellowGreen
        Me.RBx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBx3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBx3.Location = New System.Drawing.Point(277, 22)
        Me.RBx3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx3.Name = "RBx3"
        Me.RBx3.Size = New System.Drawing.Size(137, 20)
        Me.RBx3.TabIndex = 3
        Me.RBx3.Text = "数字・３"
        Me.RBx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBx3, "クリックで１～５の切替")
        Me.RBx3.UseVisualStyleBackColor = False
        '
        'RBx2
        '
        Me.RBx2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBx2.BackColor = System.Drawing.Color.YellowGreen
        Me.RBx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBx2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBx2.Location = New System.Drawing.Point(139, 22)
        Me.RBx2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx2.Name = "RBx2"
        Me.RBx2.Size = New System.Drawing.Size(137, 20)
        Me.RBx2.TabIndex = 2
        Me.RBx2.Text = "数字・２"
        Me.RBx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBx2, "クリックで１～５の切替")
        Me.RBx2.UseVisualStyleBackColor = False
        '
        'RBx1
        '
        Me.RBx1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBx1.BackColor = System.Drawing.Color.GreenYellow
        Me.RBx1.Checked = True
        Me.RBx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBx1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBx1.Location = New System.Drawing.Point(1, 22)
        Me.RBx1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBx1.Name = "RBx1"
        Me.RBx1.Size = New System.Drawing.Size(137, 20)
        Me.RBx1.TabIndex = 1
        Me.RBx1.TabStop = True
        Me.RBx1.Text = "数字・１"
        Me.RBx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBx1, "クリックで１～５の切替")
        Me.RBx1.UseVisualStyleBackColor = False
        '
        'ButtonSyoGengo
        '
        Me.ButtonSyoGengo.BackColor = System.Drawing.Color.GreenYellow
        Me.TableLayoutPanel53.SetColumnSpan(Me.ButtonSyoGengo, 5)
        Me.ButtonSyoGengo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSyoGengo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSyoGengo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyoGengo.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSyoGengo.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSyoGengo.Name = "ButtonSyoGengo"
        Me.ButtonSyoGengo.Size = New System.Drawing.Size(689, 20)
        Me.ButtonSyoGengo.TabIndex = 472
        Me.ButtonSyoGengo.Text = "数字　Digits"
        Me.ToolTip2.SetToolTip(Me.ButtonSyoGengo, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonSyoGengo.UseVisualStyleBackColor = False
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 80)
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.TableLayoutPanel39)
        Me.SplitContainer4.Panel1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 1)
        Me.SplitContainer4.Panel1MinSize = 50
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.TableLayoutPanel45)
        Me.SplitContainer4.Panel2.Padding = New System.Windows.Forms.Padding(10, 1, 10, 4)
        Me.SplitContainer4.Size = New System.Drawing.Size(711, 548)
        Me.SplitContainer4.SplitterDistance = 212
        Me.SplitContainer4.TabIndex = 49
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel39.ColumnCount = 3
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.ComboBoxSyoGengoFont, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.ButtonSyoGengo1, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.DataGridView1, 0, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.TableLayoutPanel225, 0, 3)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(10, 0)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 4
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(691, 211)
        Me.TableLayoutPanel39.TabIndex = 46
        '
        'ComboBoxSyoGengoFont
        '
        Me.TableLayoutPanel39.SetColumnSpan(Me.ComboBoxSyoGengoFont, 2)
        Me.ComboBoxSyoGengoFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxSyoGengoFont.DropDownHeight = 280
        Me.ComboBoxSyoGengoFont.DropDownWidth = 200
        Me.ComboBoxSyoGengoFont.FormattingEnabled = True
        Me.ComboBoxSyoGengoFont.IntegralHeight = False
        Me.ComboBoxSyoGengoFont.Location = New System.Drawing.Point(519, 1)
        Me.ComboBoxSyoGengoFont.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxSyoGengoFont.Name = "ComboBoxSyoGengoFont"
        Me.ComboBoxSyoGengoFont.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxSyoGengoFont.TabIndex = 475
        Me.ToolTip2.SetToolTip(Me.ComboBoxSyoGengoFont, "表示フォントを変更できます。")
        '
        'ButtonSyoGengo1
        '
        Me.ButtonSyoGengo1.BackColor = System.Drawing.Color.GreenYellow
        Me.ButtonSyoGengo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSyoGengo1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSyoGengo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyoGengo1.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSyoGengo1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSyoGengo1.Name = "ButtonSyoGengo1"
        Me.ButtonSyoGengo1.Padding = New System.Windows.Forms.Padding(170, 0, 0, 0)
        Me.ButtonSyoGengo1.Size = New System.Drawing.Size(517, 20)
        Me.ButtonSyoGengo1.TabIndex = 473
        Me.ButtonSyoGengo1.Text = "表示切替用　言語（国）ごとの書式"
        Me.ToolTip2.SetToolTip(Me.ButtonSyoGengo1, "このすぐ下の表には、各国・各言語ごとで標準的とされる書式が用意されています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonSyoGengo1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel39.SetColumnSpan(Me.DataGridView1, 3)
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(1, 22)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.Size = New System.Drawing.Size(689, 159)
        Me.DataGridView1.TabIndex = 19
        '
        'TableLayoutPanel225
        '
        Me.TableLayoutPanel225.ColumnCount = 5
        Me.TableLayoutPanel39.SetColumnSpan(Me.TableLayoutPanel225, 3)
        Me.TableLayoutPanel225.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.79!))
        Me.TableLayoutPanel225.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.67!))
        Me.TableLayoutPanel225.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.64!))
        Me.TableLayoutPanel225.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.9!))
        Me.TableLayoutPanel225.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel225.Controls.Add(Me.RBxw0, 0, 0)
        Me.TableLayoutPanel225.Controls.Add(Me.RBxw1, 1, 0)
        Me.TableLayoutPanel225.Controls.Add(Me.RBxw3, 3, 0)
        Me.TableLayoutPanel225.Controls.Add(Me.RBxw2, 2, 0)
        Me.TableLayoutPanel225.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel225.Location = New System.Drawing.Point(1, 187)
        Me.TableLayoutPanel225.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel225.Name = "TableLayoutPanel225"
        Me.TableLayoutPanel225.RowCount = 1
        Me.TableLayoutPanel225.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel225.Size = New System.Drawing.Size(689, 23)
        Me.TableLayoutPanel225.TabIndex = 474
        '
        'RBxw0
        '
        Me.RBxw0.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBxw0.AutoSize = True
        Me.RBxw0.BackColor = System.Drawing.Color.Yellow
        Me.RBxw0.Checked = True
        Me.RBxw0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxw0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBxw0.Location = New System.Drawing.Point(0, 0)
        Me.RBxw0.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.RBxw0.Name = "RBxw0"
        Me.RBxw0.Size = New System.Drawing.Size(259, 23)
        Me.RBxw0.TabIndex = 1
        Me.RBxw0.TabStop = True
        Me.RBxw0.Text = "自分で選んだ書式を利用する　（上は使わない）"
        Me.RBxw0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBxw0, "上段の表についてはまったく無視して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下段の３項目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・表示用数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・桁区切り規則" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・表示用" & _
                "文字（桁区切り / 小数点）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の指定に沿って、数値を表現します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詳しくは、上にある緑色のタイトル「表示切替用　言語（国）ごとの書式」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をクリックすると説明が" & _
                "表示されますので、そちらでご確認ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このすぐ下には、上下に動かせる境界線があります。")
        Me.RBxw0.UseVisualStyleBackColor = False
        '
        'RBxw1
        '
        Me.RBxw1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBxw1.AutoSize = True
        Me.RBxw1.BackColor = System.Drawing.Color.YellowGreen
        Me.RBxw1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBxw1.Location = New System.Drawing.Point(261, 0)
        Me.RBxw1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RBxw1.Name = "RBxw1"
        Me.RBxw1.Size = New System.Drawing.Size(154, 23)
        Me.RBxw1.TabIndex = 2
        Me.RBxw1.Text = "下の書式に上の符号記号"
        Me.RBxw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBxw1, "上段の表で選んだ言語のマイナス符号と通貨記号だけを利用して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "あとは下段の３項目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・表示用数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・桁区切り規則" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　・表示用文字" & _
                "（桁区切り / 小数点）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の指定に沿って、数値を表現します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詳しくは、上にある緑色のタイトル「表示切替用　言語（国）ごとの書式」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をクリックすると" & _
                "説明が表示されますので、そちらでご確認ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このすぐ下には、上下に動かせる境界線があります。")
        Me.RBxw1.UseVisualStyleBackColor = False
        '
        'RBxw3
        '
        Me.RBxw3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBxw3.AutoSize = True
        Me.RBxw3.BackColor = System.Drawing.Color.YellowGreen
        Me.RBxw3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxw3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBxw3.Location = New System.Drawing.Point(559, 0)
        Me.RBxw3.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBxw3.Name = "RBxw3"
        Me.RBxw3.Size = New System.Drawing.Size(129, 23)
        Me.RBxw3.TabIndex = 4
        Me.RBxw3.Text = "上の数値書式を利用"
        Me.RBxw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBxw3, "上段の表の、標準的とされる「数値書式」を、そのままの形で利用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（下段の３項目の指定はすべて無視されます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詳しくは" & _
                "、上にある緑色のタイトル「表示切替用　言語（国）ごとの書式」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をクリックすると説明が表示されますので、そちらでご確認ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このすぐ下には、上下に動かせる境界線があります。")
        Me.RBxw3.UseVisualStyleBackColor = False
        '
        'RBxw2
        '
        Me.RBxw2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBxw2.AutoSize = True
        Me.RBxw2.BackColor = System.Drawing.Color.YellowGreen
        Me.RBxw2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxw2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RBxw2.Location = New System.Drawing.Point(417, 0)
        Me.RBxw2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RBxw2.Name = "RBxw2"
        Me.RBxw2.Size = New System.Drawing.Size(140, 23)
        Me.RBxw2.TabIndex = 3
        Me.RBxw2.Text = "上の通貨書式を利用"
        Me.RBxw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBxw2, "上段の表の、標準的とされる「通貨書式」を、そのままの形で利用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（下段の３項目の指定はすべて無視されます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "詳しくは" & _
                "、上にある緑色のタイトル「表示切替用　言語（国）ごとの書式」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をクリックすると説明が表示されますので、そちらでご確認ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このすぐ下には、上下に動かせる境界線があります。")
        Me.RBxw2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.ColumnCount = 2
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 57.16353!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.83647!))
        Me.TableLayoutPanel45.Controls.Add(Me.TableLayoutPanel38, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.TableLayoutPanel47, 1, 1)
        Me.TableLayoutPanel45.Controls.Add(Me.TableLayoutPanel35, 1, 0)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(10, 1)
        Me.TableLayoutPanel45.Margin = New System.Windows.Forms.Padding(10, 0, 10, 5)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 2
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 193.0!))
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(691, 327)
        Me.TableLayoutPanel45.TabIndex = 46
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel38.ColumnCount = 1
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.ButtonSyoGengo2, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 2
        Me.TableLayoutPanel45.SetRowSpan(Me.TableLayoutPanel38, 2)
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(394, 327)
        Me.TableLayoutPanel38.TabIndex = 45
        '
        'ButtonSyoGengo2
        '
        Me.ButtonSyoGengo2.BackColor = System.Drawing.Color.GreenYellow
        Me.ButtonSyoGengo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSyoGengo2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSyoGengo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyoGengo2.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSyoGengo2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSyoGengo2.Name = "ButtonSyoGengo2"
        Me.ButtonSyoGengo2.Size = New System.Drawing.Size(392, 20)
        Me.ButtonSyoGengo2.TabIndex = 474
        Me.ButtonSyoGengo2.Text = "表示用数字"
        Me.ToolTip2.SetToolTip(Me.ButtonSyoGengo2, "このすぐ上には、上下に動かせる境界線があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォントが揃いにくい数字は最後尾に配置されています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonSyoGengo2.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.TableLayoutPanel37)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 22)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 304)
        Me.Panel2.TabIndex = 44
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.BackColor = System.Drawing.Color.Honeydew
        Me.TableLayoutPanel37.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel37.ColumnCount = 12
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL659, 10, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL658, 9, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL657, 8, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL656, 7, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL655, 6, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL654, 5, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL653, 4, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL652, 3, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL651, 2, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL650, 1, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL65, 0, 65)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL649, 10, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL648, 9, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL647, 8, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL646, 7, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL645, 6, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL644, 5, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL643, 4, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL642, 3, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL641, 2, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL640, 1, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL639, 10, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL638, 9, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL637, 8, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL636, 7, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL635, 6, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL634, 5, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL633, 4, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL632, 3, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL631, 2, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL630, 1, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL629, 10, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL628, 9, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL627, 8, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL626, 7, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL625, 6, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL624, 5, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL623, 4, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL622, 3, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL621, 2, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL620, 1, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL619, 10, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL618, 9, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL617, 8, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL616, 7, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL615, 6, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL614, 5, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL613, 4, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL612, 3, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL611, 2, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL610, 1, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL609, 10, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL608, 9, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL607, 8, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL606, 7, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL605, 6, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL604, 5, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL603, 4, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL602, 3, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL601, 2, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL600, 1, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL599, 10, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL598, 9, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL597, 8, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL596, 7, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL595, 6, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL594, 5, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL593, 4, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL592, 3, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL591, 2, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL590, 1, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL589, 10, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL588, 9, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL587, 8, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL586, 7, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL585, 6, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL584, 5, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL583, 4, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL582, 3, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL581, 2, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL580, 1, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL579, 10, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL578, 9, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL577, 8, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL576, 7, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL575, 6, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL574, 5, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL572, 3, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL573, 4, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL571, 2, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL570, 1, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL64, 0, 64)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL63, 0, 63)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL62, 0, 62)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL61, 0, 61)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL60, 0, 60)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL59, 0, 59)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL58, 0, 58)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL57, 0, 57)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL569, 10, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL568, 9, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL567, 8, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL566, 7, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL565, 6, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL564, 5, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL563, 4, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL562, 3, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL561, 2, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL560, 1, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL56, 0, 37)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL559, 10, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL558, 9, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL557, 8, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL556, 7, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL555, 6, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL554, 5, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL553, 4, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL552, 3, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL551, 2, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL550, 1, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL549, 10, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL548, 9, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL547, 8, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL546, 7, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL545, 6, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL544, 5, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL543, 4, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL542, 3, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL541, 2, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL540, 1, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL55, 0, 41)
        Me.TableLayoutPanel37.Controls.Add(Me.RBxL54, 0, 40)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL529, 10, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL528, 9, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL527, 8, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL526, 7, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL525, 6, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL524, 5, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL523, 4, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL522, 3, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL521, 2, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL520, 1, 5)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL519, 10, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL518, 9, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL517, 8, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL516, 7, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL515, 6, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL514, 5, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL513, 4, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL512, 3, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL511, 2, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL510, 1, 4)
        Me.TableLayoutPanel37.Controls.Add(Me.LBxL539, 10, 13)
    End Sub

End Class
