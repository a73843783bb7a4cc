Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogKeyTop))
        Label2.Size = New System.Drawing.Size(65, 183)
        Label2.TabIndex = 51
        Label2.Text = "テンキーに" & ControlChars.CrLf & "表示する" & ControlChars.CrLf & "文字"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Label2, "左上の選択肢から選ぶか、まったく自由に入力した文字を使って" & ControlChars.CrLf & "電卓画面の[０]～[９]のボタンの表示を書き換えることができます。")
        ButtonSelectionCharsCopy.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonSelectionCharsCopy.Location = New System.Drawing.Point(83, 4)
        ButtonSelectionCharsCopy.Name = "ButtonSelectionCharsCopy"
        ButtonSelectionCharsCopy.Size = New System.Drawing.Size(62, 27)
        ButtonSelectionCharsCopy.TabIndex = 52
        ButtonSelectionCharsCopy.Text = "文字"
        ToolTip2.SetToolTip(ButtonSelectionCharsCopy, "上段で選んだ数字の[0]～[9]すべての文字を、下段の入力欄へコピーします。" & ControlChars.CrLf & "入力欄の現在の内容は、書き換えられます。" & ControlChars.CrLf & ControlChars.CrLf & "個別の文字は、ドラッグ＆ドロップでも変更できます。")
        ButtonSelectionCharsCopy.UseVisualStyleBackColor = True
        CheckBoxSetteiToolTip.AutoSize = True
        Me.CheckBoxSetteiToolTip.Checked = True
        Me.CheckBoxSetteiToolTip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSetteiToolTip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxSetteiToolTip.Location = New System.Drawing.Point(664, 0)
        Me.CheckBoxSetteiToolTip.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxSetteiToolTip.Name = "CheckBoxSetteiToolTip"
        Me.CheckBoxSetteiToolTip.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.CheckBoxSetteiToolTip.Size = New System.Drawing.Size(90, 34)
        Me.CheckBoxSetteiToolTip.TabIndex = 95
        Me.CheckBoxSetteiToolTip.Text = "ヒントと" & ControlChars.CrLf & "拡大表示"
        Me.CheckBoxSetteiToolTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxSetteiToolTip, resources.GetString("CheckBoxSetteiToolTip.ToolTip"))
        Me.CheckBoxSetteiToolTip.UseVisualStyleBackColor = False
        Rbtn5.Appearance = System.Windows.Forms.Appearance.Button
        Rbtn5.AutoSize = True
        Rbtn5.BackColor = System.Drawing.SystemColors.AppWorkspace
        Rbtn5.Dock = System.Windows.Forms.DockStyle.Fill
        Rbtn5.FlatAppearance.BorderSize = 0
        Rbtn5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Rbtn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Rbtn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rbtn5.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rbtn5.ForeColor = System.Drawing.Color.Gainsboro
        Rbtn5.Location = New System.Drawing.Point(265, 2)
        Rbtn5.Margin = New System.Windows.Forms.Padding(2)
        Rbtn5.Name = "Rbtn5"
        Rbtn5.Size = New System.Drawing.Size(46, 29)
        Rbtn5.TabIndex = 5
        Rbtn5.Text = "/"
        Rbtn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Rbtn5, "スラッシュ（半角）")
        Rbtn5.UseVisualStyleBackColor = False
        Rbtn6.Appearance = System.Windows.Forms.Appearance.Button
        Rbtn6.AutoSize = True
        Rbtn6.BackColor = System.Drawing.SystemColors.AppWorkspace
        Rbtn6.Dock = System.Windows.Forms.DockStyle.Fill
        Rbtn6.FlatAppearance.BorderSize = 0
        Rbtn6.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Rbtn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Rbtn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rbtn6.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rbtn6.ForeColor = System.Drawing.Color.Gainsboro
        Rbtn6.Location = New System.Drawing.Point(315, 2)
        Rbtn6.Margin = New System.Windows.Forms.Padding(2)
        Rbtn6.Name = "Rbtn6"
        Rbtn6.Size = New System.Drawing.Size(46, 29)
        Rbtn6.TabIndex = 6
        Rbtn6.Text = "٫"
        Rbtn6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Rbtn6, "アラビア風 (Momayyez)")
        Rbtn6.UseVisualStyleBackColor = False
        Rbtn7.Appearance = System.Windows.Forms.Appearance.Button
        Rbtn7.AutoSize = True
        Rbtn7.BackColor = System.Drawing.SystemColors.AppWorkspace
        Rbtn7.Dock = System.Windows.Forms.DockStyle.Fill
        Rbtn7.FlatAppearance.BorderSize = 0
        Rbtn7.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Rbtn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Rbtn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rbtn7.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rbtn7.ForeColor = System.Drawing.Color.Gainsboro
        Rbtn7.Location = New System.Drawing.Point(365, 2)
        Rbtn7.Margin = New System.Windows.Forms.Padding(2)
        Rbtn7.Name = "Rbtn7"
        Rbtn7.Size = New System.Drawing.Size(46, 29)
        Rbtn7.TabIndex = 7
        Rbtn7.Text = "-"
        Rbtn7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Rbtn7, "ハイフンマイナス（半角）")
        Rbtn7.UseVisualStyleBackColor = False
        Rbtn8.Appearance = System.Windows.Forms.Appearance.Button
        Rbtn8.AutoSize = True
        Rbtn8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Rbtn8.Dock = System.Windows.Forms.DockStyle.Fill
        Rbtn8.FlatAppearance.BorderSize = 0
        Rbtn8.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Rbtn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Rbtn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Rbtn8.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Rbtn8.ForeColor = System.Drawing.Color.Gainsboro
        Rbtn8.Location = New System.Drawing.Point(415, 2)
        Rbtn8.Margin = New System.Windows.Forms.Padding(2)
        Rbtn8.Name = "Rbtn8"
        Rbtn8.Size = New System.Drawing.Size(47, 29)
        Rbtn8.TabIndex = 8
        Rbtn8.Text = "•"
        Rbtn8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Rbtn8, "ビュレット Bullet")
        Rbtn8.UseVisualStyleBackColor = False
        Label3.AutoSize = True
        Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Label3.Location = New System.Drawing.Point(2, 2)
        Label3.Margin = New System.Windows.Forms.Padding(0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(65, 30)
        Label3.TabIndex = 0
        Label3.Text = "その他" & ControlChars.CrLf & "クリアキー等"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(Label3, "テンキーの数字と小数点「以外」のボタンの文字の表示用フォントは" & ControlChars.CrLf & "「フォント設定」ボタンをＯＮ（赤色）にすると変更できます。" & ControlChars.CrLf & ControlChars.CrLf & "このうち、数値の消去に関して、電卓画面の左下側に３つある" & ControlChars.CrLf & "[BS] [C] [CA] といったクリアキー等の表面に表示する文字も変更できます。" & ControlChars.CrLf & "使い慣れた表記があれば、それを選んでご利用いただけます。" & ControlChars.CrLf & "（初期値はそれぞれの左端です。機能的な変更はありません）")
        RadioButtonInput.AutoSize = True
        Me.RadioButtonInput.BackColor = System.Drawing.Color.Blue
        Me.RadioButtonInput.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButtonInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonInput.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RadioButtonInput.Location = New System.Drawing.Point(69, 76)
        Me.RadioButtonInput.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonInput.Name = "RadioButtonInput"
        Me.RadioButtonInput.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.RadioButtonInput.Size = New System.Drawing.Size(78, 72)
        Me.RadioButtonInput.TabIndex = 1
        Me.RadioButtonInput.Text = "任意の" & ControlChars.CrLf & "文字を" & ControlChars.CrLf & "入力"
        Me.RadioButtonInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RadioButtonInput, "セルが赤くなっている箇所は、キーボードからも入力できます。" & ControlChars.CrLf & "左上の選択肢にある文字やフォントを再利用して" & ControlChars.CrLf & "入力も交えた自由な構成にしたい場合は" & ControlChars.CrLf & "下にあるコピーのボタンを使うと簡単に設定できます。")
        Me.RadioButtonInput.UseVisualStyleBackColor = False
        RadioButtonSelect.AutoSize = True
        Me.RadioButtonSelect.BackColor = System.Drawing.Color.Blue
        Me.RadioButtonSelect.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButtonSelect.Checked = True
        Me.RadioButtonSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonSelect.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RadioButtonSelect.Location = New System.Drawing.Point(69, 2)
        Me.RadioButtonSelect.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonSelect.Name = "RadioButtonSelect"
        Me.RadioButtonSelect.Size = New System.Drawing.Size(78, 72)
        Me.RadioButtonSelect.TabIndex = 0
        Me.RadioButtonSelect.TabStop = True
        Me.RadioButtonSelect.Text = "選択肢より" & ControlChars.CrLf & "選択" & ControlChars.CrLf & "（再表示）"
        Me.ToolTip2.SetToolTip(Me.RadioButtonSelect, "フォントについては選択した対象の" & ControlChars.CrLf & "例示に使われている表示フォントとなりますが" & ControlChars.CrLf & "右上の欄で変更することもできます。")
        Me.RadioButtonSelect.UseVisualStyleBackColor = False
        RBExCA2.Appearance = System.Windows.Forms.Appearance.Button
        RBExCA2.AutoSize = True
        RBExCA2.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCA2.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCA2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCA2.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExCA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCA2.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCA2.ForeColor = System.Drawing.Color.Gainsboro
        RBExCA2.Location = New System.Drawing.Point(133, 1)
        RBExCA2.Margin = New System.Windows.Forms.Padding(0)
        RBExCA2.Name = "RBExCA2"
        RBExCA2.Size = New System.Drawing.Size(65, 28)
        RBExCA2.TabIndex = 16
        RBExCA2.Text = "Ｃ"
        RBExCA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCA2, "[Ｃ]　Clear" & ControlChars.CrLf & "入力された数値をすべてクリアします。" & ControlChars.CrLf & "（メモリー機能による記憶分は除く）")
        RBExCA2.UseVisualStyleBackColor = False
        RBExCA1.Appearance = System.Windows.Forms.Appearance.Button
        RBExCA1.AutoSize = True
        RBExCA1.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCA1.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCA1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCA1.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExCA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCA1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCA1.ForeColor = System.Drawing.Color.Gainsboro
        RBExCA1.Location = New System.Drawing.Point(67, 1)
        RBExCA1.Margin = New System.Windows.Forms.Padding(0)
        RBExCA1.Name = "RBExCA1"
        RBExCA1.Size = New System.Drawing.Size(65, 28)
        RBExCA1.TabIndex = 15
        RBExCA1.Text = "ＡＣ"
        RBExCA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCA1, "[ＡＣ]　All Clear" & ControlChars.CrLf & "入力された数値をすべてクリアします。" & ControlChars.CrLf & "（メモリー機能による記憶分は除く）")
        RBExCA1.UseVisualStyleBackColor = False
        RBExCA0.Appearance = System.Windows.Forms.Appearance.Button
        RBExCA0.AutoSize = True
        RBExCA0.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCA0.Checked = True
        RBExCA0.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCA0.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCA0.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCA0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExCA0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCA0.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCA0.ForeColor = System.Drawing.Color.Gainsboro
        RBExCA0.Location = New System.Drawing.Point(1, 1)
        RBExCA0.Margin = New System.Windows.Forms.Padding(0)
        RBExCA0.Name = "RBExCA0"
        RBExCA0.Size = New System.Drawing.Size(65, 28)
        RBExCA0.TabIndex = 14
        RBExCA0.TabStop = True
        RBExCA0.Text = "ＣＡ"
        RBExCA0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCA0, "[ＣＡ]　Clear All" & ControlChars.CrLf & "入力された数値をすべてクリアします。" & ControlChars.CrLf & "（メモリー機能による記憶分は除く）")
        RBExCA0.UseVisualStyleBackColor = False
        RBExCL1.Appearance = System.Windows.Forms.Appearance.Button
        RBExCL1.AutoSize = True
        RBExCL1.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCL1.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCL1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCL1.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCL1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        RBExCL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCL1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCL1.ForeColor = System.Drawing.Color.Gainsboro
        RBExCL1.Location = New System.Drawing.Point(66, 1)
        RBExCL1.Margin = New System.Windows.Forms.Padding(0)
        RBExCL1.Name = "RBExCL1"
        RBExCL1.Size = New System.Drawing.Size(64, 28)
        RBExCL1.TabIndex = 14
        RBExCL1.Text = "CL"
        RBExCL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCL1, "[CL]　Clear Last (Later)" & ControlChars.CrLf & "最後に入力した（入力中の）数値をクリアします。")
        RBExCL1.UseVisualStyleBackColor = False
        RBExCL2.Appearance = System.Windows.Forms.Appearance.Button
        RBExCL2.AutoSize = True
        RBExCL2.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCL2.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCL2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCL2.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCL2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        RBExCL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCL2.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCL2.ForeColor = System.Drawing.Color.Gainsboro
        RBExCL2.Location = New System.Drawing.Point(131, 1)
        RBExCL2.Margin = New System.Windows.Forms.Padding(0)
        RBExCL2.Name = "RBExCL2"
        RBExCL2.Size = New System.Drawing.Size(65, 28)
        RBExCL2.TabIndex = 13
        RBExCL2.Text = "CE"
        RBExCL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCL2, "[CE]　Clear Entry" & ControlChars.CrLf & "最後に入力した（入力中の）数値をクリアします。")
        RBExCL2.UseVisualStyleBackColor = False
        RBExCL0.Appearance = System.Windows.Forms.Appearance.Button
        RBExCL0.AutoSize = True
        RBExCL0.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExCL0.Checked = True
        RBExCL0.Dock = System.Windows.Forms.DockStyle.Fill
        RBExCL0.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExCL0.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
        RBExCL0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        RBExCL0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExCL0.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExCL0.ForeColor = System.Drawing.Color.Gainsboro
        RBExCL0.Location = New System.Drawing.Point(1, 1)
        RBExCL0.Margin = New System.Windows.Forms.Padding(0)
        RBExCL0.Name = "RBExCL0"
        RBExCL0.Size = New System.Drawing.Size(64, 28)
        RBExCL0.TabIndex = 11
        RBExCL0.TabStop = True
        RBExCL0.Text = "Ｃ"
        RBExCL0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExCL0, "[Ｃ]　Clear" & ControlChars.CrLf & "最後に入力した（入力中の）数値をクリアします。")
        RBExCL0.UseVisualStyleBackColor = False
        RBExBS2.Appearance = System.Windows.Forms.Appearance.Button
        RBExBS2.AutoSize = True
        RBExBS2.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExBS2.Dock = System.Windows.Forms.DockStyle.Fill
        RBExBS2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExBS2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Green
        RBExBS2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExBS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExBS2.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExBS2.ForeColor = System.Drawing.Color.Gainsboro
        RBExBS2.Location = New System.Drawing.Point(131, 1)
        RBExBS2.Margin = New System.Windows.Forms.Padding(0)
        RBExBS2.Name = "RBExBS2"
        RBExBS2.Size = New System.Drawing.Size(65, 28)
        RBExBS2.TabIndex = 9
        RBExBS2.Text = "Del"
        RBExBS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExBS2, "[Del]　Delete" & ControlChars.CrLf & "最後に入力した（入力中の）数値の" & ControlChars.CrLf & "最終桁（末尾１桁）をクリアします。")
        RBExBS2.UseVisualStyleBackColor = False
        RBExBS1.Appearance = System.Windows.Forms.Appearance.Button
        RBExBS1.AutoSize = True
        RBExBS1.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExBS1.Dock = System.Windows.Forms.DockStyle.Fill
        RBExBS1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExBS1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Green
        RBExBS1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExBS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExBS1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExBS1.ForeColor = System.Drawing.Color.Gainsboro
        RBExBS1.Location = New System.Drawing.Point(66, 1)
        RBExBS1.Margin = New System.Windows.Forms.Padding(0)
        RBExBS1.Name = "RBExBS1"
        RBExBS1.Size = New System.Drawing.Size(64, 28)
        RBExBS1.TabIndex = 8
        RBExBS1.Text = "Back"
        RBExBS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExBS1, "[Back]　Back" & ControlChars.CrLf & "最後に入力した（入力中の）数値の" & ControlChars.CrLf & "最終桁（末尾１桁）をクリアします。")
        RBExBS1.UseVisualStyleBackColor = False
        RBExBS0.Appearance = System.Windows.Forms.Appearance.Button
        RBExBS0.AutoSize = True
        RBExBS0.BackColor = System.Drawing.SystemColors.AppWorkspace
        RBExBS0.Checked = True
        RBExBS0.Dock = System.Windows.Forms.DockStyle.Fill
        RBExBS0.FlatAppearance.BorderColor = System.Drawing.Color.Black
        RBExBS0.FlatAppearance.CheckedBackColor = System.Drawing.Color.Green
        RBExBS0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        RBExBS0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RBExBS0.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 8.400001!, System.Drawing.FontStyle.Bold)
        RBExBS0.ForeColor = System.Drawing.Color.Gainsboro
        RBExBS0.Location = New System.Drawing.Point(1, 1)
        RBExBS0.Margin = New System.Windows.Forms.Padding(0)
        RBExBS0.Name = "RBExBS0"
        RBExBS0.Size = New System.Drawing.Size(64, 28)
        RBExBS0.TabIndex = 7
        RBExBS0.TabStop = True
        RBExBS0.Text = "BS"
        RBExBS0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTip2.SetToolTip(RBExBS0, "[BS]　Back Space" & ControlChars.CrLf & "最後に入力した（入力中の）数値の" & ControlChars.CrLf & "最終桁（末尾１桁）をクリアします。")
        RBExBS0.UseVisualStyleBackColor = False
        CheckBoxBaseFont.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxBaseFont.AutoSize = True
        Me.CheckBoxBaseFont.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.CheckBoxBaseFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxBaseFont.FlatAppearance.BorderSize = 0
        Me.CheckBoxBaseFont.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBoxBaseFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxBaseFont.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxBaseFont.Location = New System.Drawing.Point(69, 2)
        Me.CheckBoxBaseFont.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxBaseFont.Name = "CheckBoxBaseFont"
        Me.CheckBoxBaseFont.Size = New System.Drawing.Size(78, 30)
        Me.CheckBoxBaseFont.TabIndex = 4
        Me.CheckBoxBaseFont.Text = "フォント設定"
        Me.CheckBoxBaseFont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxBaseFont, "数字と小数点「以外」のボタンの表示用フォントは" & ControlChars.CrLf & "ここをＯＮ（赤色）にすると変更できます。" & ControlChars.CrLf & "（数字や小数点の変更時には自動的にＯＦＦ（灰色）になります。）")
        Me.CheckBoxBaseFont.UseVisualStyleBackColor = False
        Label5.AutoSize = True
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(0, 0)
        Label5.Margin = New System.Windows.Forms.Padding(0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(484, 34)
        Label5.TabIndex = 96
        Label5.Text = "右上のテンキー部分とフォント選択肢とのあいだには、表示幅を調節できる境界線があります。" & ControlChars.CrLf & "テンキートップの文字の大きさは、テンキーボタンの大きさや縦横の比率等により自動的に変わります。"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label4.AutoSize = True
        Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Label4.Location = New System.Drawing.Point(1, 1)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(78, 33)
        Label4.TabIndex = 54
        Label4.Text = "上段から" & ControlChars.CrLf & "下段へコピー"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripMenuItemCut, ToolStripMenuItemCopy, ToolStripMenuItemPaste})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New System.Drawing.Size(125, 70)
        ToolStripMenuItemCut.Name = "ToolStripMenuItemCut"
        ToolStripMenuItemCut.Size = New System.Drawing.Size(124, 22)
        ToolStripMenuItemCut.Text = "切り取り"
        ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        ToolStripMenuItemCopy.Size = New System.Drawing.Size(124, 22)
        ToolStripMenuItemCopy.Text = "コピー"
        ToolStripMenuItemPaste.Name = "ToolStripMenuItemPaste"
        ToolStripMenuItemPaste.Size = New System.Drawing.Size(124, 22)
        ToolStripMenuItemPaste.Text = "貼り付け"
        TableLayoutPanel2.ColumnCount = 2
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 396.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel2.Controls.Add(TableLayoutPanel38, 0, 0)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel1, 0, 1)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel5, 0, 4)
        TableLayoutPanel2.Controls.Add(SplitContainer1, 1, 0)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel6, 0, 2)
        TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(10, 10, 5, 0)
        TableLayoutPanel2.RowCount = 5
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 187.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        TableLayoutPanel2.Size = New System.Drawing.Size(769, 601)
        TableLayoutPanel2.TabIndex = 2
        TableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        TableLayoutPanel38.ColumnCount = 1
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel38.Controls.Add(ButtonSyoGengo2, 0, 0)
        TableLayoutPanel38.Controls.Add(Panel2, 0, 1)
        TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel38.Location = New System.Drawing.Point(10, 10)
        TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        TableLayoutPanel38.Name = "TableLayoutPanel38"
        TableLayoutPanel38.RowCount = 2
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel38.Size = New System.Drawing.Size(396, 330)
        TableLayoutPanel38.TabIndex = 46
        ButtonSyoGengo2.BackColor = System.Drawing.Color.MediumBlue
        ButtonSyoGengo2.Dock = System.Windows.Forms.DockStyle.Fill
        ButtonSyoGengo2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        ButtonSyoGengo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ButtonSyoGengo2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        ButtonSyoGengo2.Location = New System.Drawing.Point(1, 1)
        ButtonSyoGengo2.Margin = New System.Windows.Forms.Padding(0)
        ButtonSyoGengo2.Name = "ButtonSyoGengo2"
        ButtonSyoGengo2.Size = New System.Drawing.Size(394, 20)
        ButtonSyoGengo2.TabIndex = 474
        ButtonSyoGengo2.Text = "テンキー表示用　　数字用の文字の選択肢"
        ButtonSyoGengo2.UseVisualStyleBackColor = False
        Panel2.AutoScroll = True
        Panel2.Controls.Add(TableLayoutPanel37)
        Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Panel2.Location = New System.Drawing.Point(1, 22)
        Panel2.Margin = New System.Windows.Forms.Padding(0)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(394, 307)
        Panel2.TabIndex = 44
        TableLayoutPanel37.BackColor = System.Drawing.Color.Honeydew
        TableLayoutPanel37.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        TableLayoutPanel37.ColumnCount = 12
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel37.Controls.Add(LBxx909, 10, 147)
        TableLayoutPanel37.Controls.Add(LBxx908, 9, 147)
        TableLayoutPanel37.Controls.Add(LBxx907, 8, 147)
        TableLayoutPanel37.Controls.Add(LBxx906, 7, 147)
        TableLayoutPanel37.Controls.Add(LBxx905, 6, 147)
        TableLayoutPanel37.Controls.Add(LBxx904, 5, 147)
        TableLayoutPanel37.Controls.Add(LBxx903, 4, 147)
        TableLayoutPanel37.Controls.Add(LBxx902, 3, 147)
        TableLayoutPanel37.Controls.Add(LBxx901, 2, 147)
        TableLayoutPanel37.Controls.Add(LBxx900, 1, 147)
        TableLayoutPanel37.Controls.Add(RBxx90, 0, 147)
        TableLayoutPanel37.Controls.Add(LBxL659, 10, 65)
        TableLayoutPanel37.Controls.Add(LBxL658, 9, 65)
        TableLayoutPanel37.Controls.Add(LBxL657, 8, 65)
        TableLayoutPanel37.Controls.Add(LBxL656, 7, 65)
        TableLayoutPanel37.Controls.Add(LBxL655, 6, 65)
        TableLayoutPanel37.Controls.Add(LBxL654, 5, 65)
        TableLayoutPanel37.Controls.Add(LBxL653, 4, 65)
        TableLayoutPanel37.Controls.Add(LBxL652, 3, 65)
        TableLayoutPanel37.Controls.Add(LBxL651, 2, 65)
        TableLayoutPanel37.Controls.Add(LBxL650, 1, 65)
        TableLayoutPanel37.Controls.Add(RBxL65, 0, 65)
        TableLayoutPanel37.Controls.Add(LBxy089, 10, 143)
        TableLayoutPanel37.Controls.Add(LBxy088, 9, 143)
        TableLayoutPanel37.Controls.Add(LBxy087, 8, 143)
        TableLayoutPanel37.Controls.Add(LBxy086, 7, 143)
        TableLayoutPanel37.Controls.Add(LBxy085, 6, 143)
        TableLayoutPanel37.Controls.Add(LBxy084, 5, 143)
        TableLayoutPanel37.Controls.Add(LBxy083, 4, 143)
        TableLayoutPanel37.Controls.Add(LBxy082, 3, 143)
        TableLayoutPanel37.Controls.Add(LBxy081, 2, 143)
        TableLayoutPanel37.Controls.Add(LBxy080, 1, 143)
        TableLayoutPanel37.Controls.Add(LBxy079, 10, 142)
        TableLayoutPanel37.Controls.Add(LBxy078, 9, 142)
        TableLayoutPanel37.Controls.Add(LBxy077, 8, 142)
        TableLayoutPanel37.Controls.Add(LBxy076, 7, 142)
        TableLayoutPanel37.Controls.Add(LBxy075, 6, 142)
        TableLayoutPanel37.Controls.Add(LBxy074, 5, 142)
        TableLayoutPanel37.Controls.Add(LBxy073, 4, 142)
        TableLayoutPanel37.Controls.Add(LBxy072, 3, 142)
        TableLayoutPanel37.Controls.Add(LBxy071, 2, 142)
        TableLayoutPanel37.Controls.Add(LBxy070, 1, 142)
        TableLayoutPanel37.Controls.Add(LBxy069, 10, 141)
        TableLayoutPanel37.Controls.Add(LBxy068, 9, 141)
        TableLayoutPanel37.Controls.Add(LBxy067, 8, 141)
        TableLayoutPanel37.Controls.Add(LBxy066, 7, 141)
        TableLayoutPanel37.Controls.Add(LBxy065, 6, 141)
        TableLayoutPanel37.Controls.Add(LBxy064, 5, 141)
        TableLayoutPanel37.Controls.Add(LBxy062, 3, 141)
        TableLayoutPanel37.Controls.Add(LBxy063, 4, 141)
        TableLayoutPanel37.Controls.Add(LBxy061, 2, 141)
        TableLayoutPanel37.Controls.Add(LBxy060, 1, 141)
        TableLayoutPanel37.Controls.Add(LBxy059, 10, 140)
        TableLayoutPanel37.Controls.Add(LBxy058, 9, 140)
        TableLayoutPanel37.Controls.Add(LBxy057, 8, 140)
        TableLayoutPanel37.Controls.Add(LBxy056, 7, 140)
        TableLayoutPanel37.Controls.Add(LBxy055, 6, 140)
        TableLayoutPanel37.Controls.Add(LBxy054, 5, 140)
        TableLayoutPanel37.Controls.Add(LBxy053, 4, 140)
        TableLayoutPanel37.Controls.Add(LBxy052, 3, 140)
        TableLayoutPanel37.Controls.Add(LBxy051, 2, 140)
        TableLayoutPanel37.Controls.Add(LBxy050, 1, 140)
        TableLayoutPanel37.Controls.Add(RBxy08, 0, 143)
        TableLayoutPanel37.Controls.Add(RBxy07, 0, 142)
        TableLayoutPanel37.Controls.Add(RBxy06, 0, 141)
        TableLayoutPanel37.Controls.Add(RBxy05, 0, 140)
        TableLayoutPanel37.Controls.Add(LBxy049, 10, 139)
        TableLayoutPanel37.Controls.Add(LBxy048, 9, 139)
        TableLayoutPanel37.Controls.Add(LBxy047, 8, 139)
        TableLayoutPanel37.Controls.Add(LBxy046, 7, 139)
        TableLayoutPanel37.Controls.Add(LBxy045, 6, 139)
        TableLayoutPanel37.Controls.Add(LBxy044, 5, 139)
        TableLayoutPanel37.Controls.Add(LBxy043, 4, 139)
        TableLayoutPanel37.Controls.Add(LBxy042, 3, 139)
        TableLayoutPanel37.Controls.Add(LBxy041, 2, 139)
        TableLayoutPanel37.Controls.Add(LBxy040, 1, 139)
        TableLayoutPanel37.Controls.Add(LBxy036, 7, 138)
        TableLayoutPanel37.Controls.Add(LBxy039, 10, 138)
        TableLayoutPanel37.Controls.Add(LBxy038, 9, 138)
        TableLayoutPanel37.Controls.Add(LBxy037, 8, 138)
        TableLayoutPanel37.Controls.Add(LBxy035, 6, 138)
        TableLayoutPanel37.Controls.Add(LBxy034, 5, 138)
        TableLayoutPanel37.Controls.Add(LBxy033, 4, 138)
        TableLayoutPanel37.Controls.Add(LBxy032, 3, 138)
        TableLayoutPanel37.Controls.Add(LBxy031, 2, 138)
        TableLayoutPanel37.Controls.Add(LBxy030, 1, 138)
        TableLayoutPanel37.Controls.Add(LBxy029, 10, 137)
        TableLayoutPanel37.Controls.Add(LBxy028, 9, 137)
        TableLayoutPanel37.Controls.Add(LBxy027, 8, 137)
        TableLayoutPanel37.Controls.Add(LBxy026, 7, 137)
        TableLayoutPanel37.Controls.Add(LBxy025, 6, 137)
        TableLayoutPanel37.Controls.Add(LBxy024, 5, 137)
        TableLayoutPanel37.Controls.Add(LBxy023, 4, 137)
        TableLayoutPanel37.Controls.Add(LBxy022, 3, 137)
        TableLayoutPanel37.Controls.Add(LBxy021, 2, 137)
        TableLayoutPanel37.Controls.Add(LBxy020, 1, 137)
        TableLayoutPanel37.Controls.Add(LBxy019, 10, 136)
        TableLayoutPanel37.Controls.Add(LBxy018, 9, 136)
        TableLayoutPanel37.Controls.Add(LBxy017, 8, 136)
        TableLayoutPanel37.Controls.Add(LBxy016, 7, 136)
        TableLayoutPanel37.Controls.Add(LBxy015, 6, 136)
        TableLayoutPanel37.Controls.Add(LBxy014, 5, 136)
        TableLayoutPanel37.Controls.Add(LBxy013, 4, 136)
        TableLayoutPanel37.Controls.Add(LBxy012, 3, 136)
        TableLayoutPanel37.Controls.Add(LBxy011, 2, 136)
        TableLayoutPanel37.Controls.Add(LBxy010, 1, 136)
        TableLayoutPanel37.Controls.Add(RBxy03, 0, 138)
        TableLayoutPanel37.Controls.Add(RBxy04, 0, 139)
        TableLayoutPanel37.Controls.Add(RBxy02, 0, 137)
        TableLayoutPanel37.Controls.Add(RBxy01, 0, 136)
        TableLayoutPanel37.Controls.Add(LBxx919, 10, 148)
        TableLayoutPanel37.Controls.Add(LBxx918, 9, 148)
        TableLayoutPanel37.Controls.Add(LBxx917, 8, 148)
        TableLayoutPanel37.Controls.Add(LBxx916, 7, 148)
        TableLayoutPanel37.Controls.Add(LBxx915, 6, 148)
        TableLayoutPanel37.Controls.Add(LBxx914, 5, 148)
        TableLayoutPanel37.Controls.Add(LBxx913, 4, 148)
        TableLayoutPanel37.Controls.Add(LBxx912, 3, 148)
        TableLayoutPanel37.Controls.Add(LBxx911, 2, 148)
        TableLayoutPanel37.Controls.Add(LBxx910, 1, 148)
        TableLayoutPanel37.Controls.Add(RBxx91, 0, 148)
        TableLayoutPanel37.Controls.Add(LBxy009, 10, 135)
        TableLayoutPanel37.Controls.Add(LBxy008, 9, 135)
        TableLayoutPanel37.Controls.Add(LBxy007, 8, 135)
        TableLayoutPanel37.Controls.Add(LBxy006, 7, 135)
        TableLayoutPanel37.Controls.Add(LBxy005, 6, 135)
        TableLayoutPanel37.Controls.Add(LBxy004, 5, 135)
        TableLayoutPanel37.Controls.Add(LBxy003, 4, 135)
        TableLayoutPanel37.Controls.Add(LBxy002, 3, 135)
        TableLayoutPanel37.Controls.Add(LBxy001, 2, 135)
        TableLayoutPanel37.Controls.Add(LBxy000, 1, 135)
        TableLayoutPanel37.Controls.Add(RBxy00, 0, 135)
        TableLayoutPanel37.Controls.Add(LBxx899, 10, 146)
        TableLayoutPanel37.Controls.Add(LBxx898, 9, 146)
        TableLayoutPanel37.Controls.Add(LBxx897, 8, 146)
        TableLayoutPanel37.Controls.Add(LBxx896, 7, 146)
        TableLayoutPanel37.Controls.Add(LBxx895, 6, 146)
        TableLayoutPanel37.Controls.Add(LBxx894, 5, 146)
        TableLayoutPanel37.Controls.Add(LBxx893, 4, 146)
        TableLayoutPanel37.Controls.Add(LBxx892, 3, 146)
        TableLayoutPanel37.Controls.Add(LBxx891, 2, 146)
        TableLayoutPanel37.Controls.Add(LBxx890, 1, 146)
        TableLayoutPanel37.Controls.Add(RBxx89, 0, 146)
        TableLayoutPanel37.Controls.Add(LBxx889, 10, 133)
        TableLayoutPanel37.Controls.Add(LBxx888, 9, 133)
        TableLayoutPanel37.Controls.Add(LBxx887, 8, 133)
        TableLayoutPanel37.Controls.Add(LBxx886, 7, 133)
        TableLayoutPanel37.Controls.Add(LBxx885, 6, 133)
        TableLayoutPanel37.Controls.Add(LBxx884, 5, 133)
        TableLayoutPanel37.Controls.Add(LBxx883, 4, 133)
        TableLayoutPanel37.Controls.Add(LBxx882, 3, 133)
        TableLayoutPanel37.Controls.Add(LBxx881, 2, 133)
        TableLayoutPanel37.Controls.Add(LBxx880, 1, 133)
        TableLayoutPanel37.Controls.Add(LBxx879, 10, 132)
        TableLayoutPanel37.Controls.Add(LBxx878, 9, 132)
        TableLayoutPanel37.Controls.Add(LBxx877, 8, 132)
        TableLayoutPanel37.Controls.Add(LBxx876, 7, 132)
        TableLayoutPanel37.Controls.Add(LBxx875, 6, 132)
        TableLayoutPanel37.Controls.Add(LBxx874, 5, 132)
        TableLayoutPanel37.Controls.Add(LBxx873, 4, 132)
        TableLayoutPanel37.Controls.Add(LBxx872, 3, 132)
        TableLayoutPanel37.Controls.Add(LBxx871, 2, 132)
        TableLayoutPanel37.Controls.Add(RBxx88, 0, 133)
        TableLayoutPanel37.Controls.Add(LBxx870, 1, 132)
        TableLayoutPanel37.Controls.Add(RBxx87, 0, 132)
        TableLayoutPanel37.Controls.Add(LBxx869, 10, 117)
        TableLayoutPanel37.Controls.Add(LBxx868, 9, 117)
        TableLayoutPanel37.Controls.Add(LBxx867, 8, 117)
        TableLayoutPanel37.Controls.Add(LBxx866, 7, 117)
        TableLayoutPanel37.Controls.Add(LBxx865, 6, 117)
        TableLayoutPanel37.Controls.Add(LBxx864, 5, 117)
        TableLayoutPanel37.Controls.Add(LBxx863, 4, 117)
        TableLayoutPanel37.Controls.Add(LBxx862, 3, 117)
        TableLayoutPanel37.Controls.Add(LBxx861, 2, 117)
        TableLayoutPanel37.Controls.Add(LBxx860, 1, 117)
        TableLayoutPanel37.Controls.Add(RBxx86, 0, 117)
        TableLayoutPanel37.Controls.Add(LBxx859, 10, 116)
        TableLayoutPanel37.Controls.Add(LBxx858, 9, 116)
        TableLayoutPanel37.Controls.Add(LBxx857, 8, 116)
        TableLayoutPanel37.Controls.Add(LBxx856, 7, 116)
        TableLayoutPanel37.Controls.Add(LBxx855, 6, 116)
        TableLayoutPanel37.Controls.Add(LBxx854, 5, 116)
        TableLayoutPanel37.Controls.Add(LBxx853, 4, 116)
        TableLayoutPanel37.Controls.Add(LBxx852, 3, 116)
        TableLayoutPanel37.Controls.Add(LBxx851, 2, 116)
        TableLayoutPanel37.Controls.Add(LBxx850, 1, 116)
        TableLayoutPanel37.Controls.Add(RBxx85, 0, 116)
        TableLayoutPanel37.Controls.Add(LBxx849, 10, 127)
        TableLayoutPanel37.Controls.Add(LBxx848, 9, 127)
        TableLayoutPanel37.Controls.Add(LBxx847, 8, 127)
        TableLayoutPanel37.Controls.Add(LBxx846, 7, 127)
        TableLayoutPanel37.Controls.Add(LBxx845, 6, 127)
        TableLayoutPanel37.Controls.Add(LBxx844, 5, 127)
        TableLayoutPanel37.Controls.Add(LBxx843, 4, 127)
        TableLayoutPanel37.Controls.Add(LBxx842, 3, 127)
        TableLayoutPanel37.Controls.Add(LBxx841, 2, 127)
        TableLayoutPanel37.Controls.Add(LBxx840, 1, 127)
        TableLayoutPanel37.Controls.Add(LBxx839, 10, 126)
        TableLayoutPanel37.Controls.Add(LBxx838, 9, 126)
        TableLayoutPanel37.Controls.Add(LBxx837, 8, 126)
        TableLayoutPanel37.Controls.Add(LBxx836, 7, 126)
        TableLayoutPanel37.Controls.Add(LBxx835, 6, 126)
        TableLayoutPanel37.Controls.Add(LBxx834, 5, 126)
        TableLayoutPanel37.Controls.Add(LBxx833, 4, 126)
        TableLayoutPanel37.Controls.Add(LBxx832, 3, 126)
        TableLayoutPanel37.Controls.Add(LBxx831, 2, 126)
        TableLayoutPanel37.Controls.Add(LBxx830, 1, 126)
        TableLayoutPanel37.Controls.Add(LBxx829, 10, 125)
        TableLayoutPanel37.Controls.Add(LBxx828, 9, 125)
        TableLayoutPanel37.Controls.Add(LBxx827, 8, 125)
        TableLayoutPanel37.Controls.Add(LBxx826, 7, 125)
        TableLayoutPanel37.Controls.Add(LBxx825, 6, 125)
        TableLayoutPanel37.Controls.Add(LBxx824, 5, 125)
        TableLayoutPanel37.Controls.Add(LBxx823, 4, 125)
        TableLayoutPanel37.Controls.Add(LBxx822, 3, 125)
        TableLayoutPanel37.Controls.Add(LBxx821, 2, 125)
        TableLayoutPanel37.Controls.Add(LBxx820, 1, 125)
        TableLayoutPanel37.Controls.Add(LBxx819, 10, 123)
        TableLayoutPanel37.Controls.Add(LBxx818, 9, 123)
        TableLayoutPanel37.Controls.Add(LBxx817, 8, 123)
        TableLayoutPanel37.Controls.Add(LBxx816, 7, 123)
        TableLayoutPanel37.Controls.Add(LBxx815, 6, 123)
        TableLayoutPanel37.Controls.Add(LBxx814, 5, 123)
        TableLayoutPanel37.Controls.Add(LBxx813, 4, 123)
        TableLayoutPanel37.Controls.Add(LBxx812, 3, 123)
        TableLayoutPanel37.Controls.Add(LBxx811, 2, 123)
        TableLayoutPanel37.Controls.Add(LBxx810, 1, 123)
        TableLayoutPanel37.Controls.Add(RBxx84, 0, 127)
        TableLayoutPanel37.Controls.Add(RBxx81, 0, 123)
        TableLayoutPanel37.Controls.Add(RBxx82, 0, 125)
        TableLayoutPanel37.Controls.Add(RBxx83, 0, 126)
        TableLayoutPanel37.Controls.Add(LBxx809, 10, 113)
        TableLayoutPanel37.Controls.Add(LBxx808, 9, 113)
        TableLayoutPanel37.Controls.Add(LBxx807, 8, 113)
        TableLayoutPanel37.Controls.Add(LBxx806, 7, 113)
        TableLayoutPanel37.Controls.Add(LBxx805, 6, 113)
        TableLayoutPanel37.Controls.Add(LBxx804, 5, 113)
        TableLayoutPanel37.Controls.Add(LBxx803, 4, 113)
        TableLayoutPanel37.Controls.Add(LBxx802, 3, 113)
        TableLayoutPanel37.Controls.Add(LBxx801, 2, 113)
        TableLayoutPanel37.Controls.Add(LBxx800, 1, 113)
        TableLayoutPanel37.Controls.Add(LBxx799, 10, 112)
        TableLayoutPanel37.Controls.Add(LBxx798, 9, 112)
        TableLayoutPanel37.Controls.Add(LBxx797, 8, 112)
        TableLayoutPanel37.Controls.Add(LBxx796, 7, 112)
        TableLayoutPanel37.Controls.Add(LBxx795, 6, 112)
        TableLayoutPanel37.Controls.Add(LBxx794, 5, 112)
        TableLayoutPanel37.Controls.Add(LBxx793, 4, 112)
        TableLayoutPanel37.Controls.Add(LBxx792, 3, 112)
        TableLayoutPanel37.Controls.Add(LBxx791, 2, 112)
        TableLayoutPanel37.Controls.Add(LBxx790, 1, 112)
        TableLayoutPanel37.Controls.Add(RBxx80, 0, 113)
    End Sub
End Class
