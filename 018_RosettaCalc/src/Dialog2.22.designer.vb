Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBxL59
        '
        Me.RBxL59.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL59.Size = New System.Drawing.Size(142, 20)
        Me.RBxL59.TabIndex = 752
        Me.RBxL59.Tag = "Tirhuta digits (India)"
        Me.RBxL59.Text = "ティルフター数字"
        Me.ToolTip1.SetToolTip(Me.RBxL59, "")
        Me.ToolTip2.SetToolTip(Me.RBxL59, "Tirhuta digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL59.UseVisualStyleBackColor = False
        '
        'RBxL60
        '
        Me.RBxL60.AutoSize = True
        Me.RBxL60.BackColor = System.Drawing.Color.Silver
        Me.RBxL60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL60.Location = New System.Drawing.Point(1, 1261)
        Me.RBxL60.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL60.Name = "RBxL60"
        Me.RBxL60.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL60.Size = New System.Drawing.Size(142, 20)
        Me.RBxL60.TabIndex = 753
        Me.RBxL60.Tag = "Sinhala Lith digits (Sri Lanka)"
        Me.RBxL60.Text = "シンハラ・リト数字"
        Me.ToolTip1.SetToolTip(Me.RBxL60, "")
        Me.ToolTip2.SetToolTip(Me.RBxL60, "Sinhala Lith digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sri Lanka)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL60.UseVisualStyleBackColor = False
        '
        'RBxL61
        '
        Me.RBxL61.AutoSize = True
        Me.RBxL61.BackColor = System.Drawing.Color.Silver
        Me.RBxL61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL61.Location = New System.Drawing.Point(1, 1282)
        Me.RBxL61.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL61.Name = "RBxL61"
        Me.RBxL61.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL61.Size = New System.Drawing.Size(142, 20)
        Me.RBxL61.TabIndex = 754
        Me.RBxL61.Tag = "Mro digits (Bangladesh)"
        Me.RBxL61.Text = "ムロ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL61, "")
        Me.ToolTip2.SetToolTip(Me.RBxL61, "Mro digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bangladesh)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL61.UseVisualStyleBackColor = False
        '
        'RBxL62
        '
        Me.RBxL62.AutoSize = True
        Me.RBxL62.BackColor = System.Drawing.Color.Silver
        Me.RBxL62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL62.Location = New System.Drawing.Point(1, 1303)
        Me.RBxL62.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL62.Name = "RBxL62"
        Me.RBxL62.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL62.Size = New System.Drawing.Size(142, 20)
        Me.RBxL62.TabIndex = 755
        Me.RBxL62.Tag = "Tai Laing digits (Burma / Myanmar)"
        Me.RBxL62.Text = "タイ・ライン数字"
        Me.ToolTip1.SetToolTip(Me.RBxL62, "")
        Me.ToolTip2.SetToolTip(Me.RBxL62, "Tai Laing digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL62.UseVisualStyleBackColor = False
        '
        'RBxL63
        '
        Me.RBxL63.AutoSize = True
        Me.RBxL63.BackColor = System.Drawing.Color.Silver
        Me.RBxL63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL63.Location = New System.Drawing.Point(1, 1324)
        Me.RBxL63.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL63.Name = "RBxL63"
        Me.RBxL63.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL63.Size = New System.Drawing.Size(142, 20)
        Me.RBxL63.TabIndex = 756
        Me.RBxL63.Tag = "Warang Citi digits (India)"
        Me.RBxL63.Text = "ワラング・クシティ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL63, "")
        Me.ToolTip2.SetToolTip(Me.RBxL63, "Warang Citi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL63.UseVisualStyleBackColor = False
        '
        'RBxL64
        '
        Me.RBxL64.AutoSize = True
        Me.RBxL64.BackColor = System.Drawing.Color.Silver
        Me.RBxL64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL64.Location = New System.Drawing.Point(1, 1345)
        Me.RBxL64.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL64.Name = "RBxL64"
        Me.RBxL64.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL64.Size = New System.Drawing.Size(142, 20)
        Me.RBxL64.TabIndex = 757
        Me.RBxL64.Tag = "Pahawh Hmong digits (Laos)"
        Me.RBxL64.Text = "パハウ・フモン数字"
        Me.ToolTip1.SetToolTip(Me.RBxL64, "")
        Me.ToolTip2.SetToolTip(Me.RBxL64, "Pahawh Hmong digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Laos)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL64.UseVisualStyleBackColor = False
        '
        'RBoa00
        '
        Me.RBoa00.AutoSize = True
        Me.RBoa00.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RBoa00.Checked = True
        Me.RBoa00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBoa00.Location = New System.Drawing.Point(1, 1)
        Me.RBoa00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBoa00.Name = "RBoa00"
        Me.RBoa00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBoa00.Size = New System.Drawing.Size(73, 19)
        Me.RBoa00.TabIndex = 0
        Me.RBoa00.TabStop = True
        Me.RBoa00.Text = "南 South"
        Me.RBoa00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBoa00, "")
        Me.ToolTip2.SetToolTip(Me.RBoa00, "古代南アラビア数字　Old South Arabian　(1, 5, 10, 50, 100, 1000)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[999,999]まで　（選択時の例示数値は[1,987]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicode標準・追加多言語面・古代南アラビア文字（U+10A60～U+10A7F）を使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Quivira](無料), [Everson Mono](シェアウェア) などの対応フォントを利用します）")
        Me.RBoa00.UseVisualStyleBackColor = False
        '
        'RBoa10
        '
        Me.RBoa10.AutoSize = True
        Me.RBoa10.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.RBoa10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBoa10.Location = New System.Drawing.Point(75, 1)
        Me.RBoa10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBoa10.Name = "RBoa10"
        Me.RBoa10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBoa10.Size = New System.Drawing.Size(73, 19)
        Me.RBoa10.TabIndex = 2
        Me.RBoa10.Text = "北 North"
        Me.RBoa10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBoa10, "" & Global.Microsoft.VisualBasic.ChrW(58128) & " " & Global.Microsoft.VisualBasic.ChrW(58129) & " " & Global.Microsoft.VisualBasic.ChrW(58130) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𐪝 𐪞 𐪟")
        Me.ToolTip2.SetToolTip(Me.RBoa10, resources.GetString("RBoa10.ToolTip"))
        Me.RBoa10.UseVisualStyleBackColor = False
        '
        'RBlv40
        '
        Me.RBlv40.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv40.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv40.Location = New System.Drawing.Point(121, 1)
        Me.RBlv40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv40.Name = "RBlv40"
        Me.RBlv40.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv40.Size = New System.Drawing.Size(29, 19)
        Me.RBlv40.TabIndex = 498
        Me.RBlv40.Text = "E"
        Me.RBlv40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv40, "")
        Me.ToolTip2.SetToolTip(Me.RBlv40, resources.GetString("RBlv40.ToolTip"))
        Me.RBlv40.UseVisualStyleBackColor = False
        '
        'RBbh10
        '
        Me.RBbh10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBbh10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbh10.Location = New System.Drawing.Point(136, 1)
        Me.RBbh10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbh10.Name = "RBbh10"
        Me.RBbh10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbh10.Size = New System.Drawing.Size(69, 20)
        Me.RBbh10.TabIndex = 481
        Me.RBbh10.Text = "Illakkam"
        Me.RBbh10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBbh10, "")
        Me.ToolTip2.SetToolTip(Me.RBbh10, resources.GetString("RBbh10.ToolTip"))
        Me.RBbh10.UseVisualStyleBackColor = False
        '
        'RBbh11
        '
        Me.RBbh11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBbh11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbh11.Location = New System.Drawing.Point(206, 1)
        Me.RBbh11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbh11.Name = "RBbh11"
        Me.RBbh11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbh11.Size = New System.Drawing.Size(94, 20)
        Me.RBbh11.TabIndex = 482
        Me.RBbh11.Text = "Lith Illakkam"
        Me.RBbh11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBbh11, "")
        Me.ToolTip2.SetToolTip(Me.RBbh11, resources.GetString("RBbh11.ToolTip"))
        Me.RBbh11.UseVisualStyleBackColor = False
        '
        'RBlv90
        '
        Me.RBlv90.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv90.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv90.Location = New System.Drawing.Point(271, 1)
        Me.RBlv90.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv90.Name = "RBlv90"
        Me.RBlv90.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv90.Size = New System.Drawing.Size(29, 19)
        Me.RBlv90.TabIndex = 499
        Me.RBlv90.Text = "J"
        Me.RBlv90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv90, "")
        Me.ToolTip2.SetToolTip(Me.RBlv90, resources.GetString("RBlv90.ToolTip"))
        Me.RBlv90.UseVisualStyleBackColor = False
        '
        'ButtonEnglish
        '
        Me.ButtonEnglish.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel280.SetColumnSpan(Me.ButtonEnglish, 11)
        Me.ButtonEnglish.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEnglish.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEnglish.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnglish.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonEnglish.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEnglish.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEnglish.Name = "ButtonEnglish"
        Me.ButtonEnglish.Size = New System.Drawing.Size(321, 20)
        Me.ButtonEnglish.TabIndex = 477
        Me.ButtonEnglish.Text = "英語　English"
        Me.ToolTip2.SetToolTip(Me.ButtonEnglish, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。" &
        "）")
        Me.ToolTip1.SetToolTip(Me.ButtonEnglish, "zero one two three four five six seven eight nine")
        Me.ButtonEnglish.UseVisualStyleBackColor = False
        '
        'ButtonMendeKikakui
        '
        Me.ButtonMendeKikakui.BackColor = System.Drawing.Color.Maroon
        Me.TableLayoutPanel278.SetColumnSpan(Me.ButtonMendeKikakui, 2)
        Me.ButtonMendeKikakui.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMendeKikakui.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMendeKikakui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMendeKikakui.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonMendeKikakui.Location = New System.Drawing.Point(1, 1)
        Me.ButtonMendeKikakui.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMendeKikakui.Name = "ButtonMendeKikakui"
        Me.ButtonMendeKikakui.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.ButtonMendeKikakui.Size = New System.Drawing.Size(280, 20)
        Me.ButtonMendeKikakui.TabIndex = 477
        Me.ButtonMendeKikakui.Text = "メンデ数字　Mende Kikakui"
        Me.ToolTip2.SetToolTip(Me.ButtonMendeKikakui, resources.GetString("ButtonMendeKikakui.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonMendeKikakui, "")
        Me.ButtonMendeKikakui.UseVisualStyleBackColor = False
        '
        'ButtonPahawhHmong
        '
        Me.ButtonPahawhHmong.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.TableLayoutPanel276.SetColumnSpan(Me.ButtonPahawhHmong, 2)
        Me.ButtonPahawhHmong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPahawhHmong.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPahawhHmong.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonPahawhHmong.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonPahawhHmong.Location = New System.Drawing.Point(1, 1)
        Me.ButtonPahawhHmong.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonPahawhHmong.Name = "ButtonPahawhHmong"
        Me.ButtonPahawhHmong.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonPahawhHmong.Size = New System.Drawing.Size(300, 20)
        Me.ButtonPahawhHmong.TabIndex = 477
        Me.ButtonPahawhHmong.Text = "パハウ・フモン数字　Pahawh Hmong"
        Me.ToolTip2.SetToolTip(Me.ButtonPahawhHmong, resources.GetString("ButtonPahawhHmong.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonPahawhHmong, "")
        Me.ButtonPahawhHmong.UseVisualStyleBackColor = False
        '
        'ButtonWarangCiti
        '
        Me.ButtonWarangCiti.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel274.SetColumnSpan(Me.ButtonWarangCiti, 2)
        Me.ButtonWarangCiti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonWarangCiti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonWarangCiti.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonWarangCiti.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonWarangCiti.Location = New System.Drawing.Point(1, 1)
        Me.ButtonWarangCiti.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonWarangCiti.Name = "ButtonWarangCiti"
        Me.ButtonWarangCiti.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonWarangCiti.Size = New System.Drawing.Size(300, 20)
        Me.ButtonWarangCiti.TabIndex = 477
        Me.ButtonWarangCiti.Text = "ワラング・クシティ数字　Warang Citi"
        Me.ToolTip2.SetToolTip(Me.ButtonWarangCiti, resources.GetString("ButtonWarangCiti.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonWarangCiti, "")
        Me.ButtonWarangCiti.UseVisualStyleBackColor = False
        '
        'RBhg42
        '
        Me.RBhg42.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.RBhg42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg42.Location = New System.Drawing.Point(151, 1)
        Me.RBhg42.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg42.Name = "RBhg42"
        Me.RBhg42.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBhg42.Size = New System.Drawing.Size(74, 19)
        Me.RBhg42.TabIndex = 482
        Me.RBhg42.Text = "Ｃ"
        Me.RBhg42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBhg42, "")
        Me.ToolTip2.SetToolTip(Me.RBhg42, "Ｃ.【ベンダー外字２】（Unicode 第15面・私用面Ａ：U+F3000～）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Aegyptus]フォントにて追加定義されている第15面の私用面Ａの文字（ベンダー外字）" &
        "も利用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "いくつかの文字は Unicode標準に見られないバリエーション字形の文字を採用しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は[Aegyptus]フォントを使って表示しています）")
        Me.RBhg42.UseVisualStyleBackColor = False
        '
        'RBhg41
        '
        Me.RBhg41.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.RBhg41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg41.Location = New System.Drawing.Point(76, 1)
        Me.RBhg41.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg41.Name = "RBhg41"
        Me.RBhg41.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBhg41.Size = New System.Drawing.Size(74, 19)
        Me.RBhg41.TabIndex = 481
        Me.RBhg41.Text = "Ｂ"
        Me.RBhg41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBhg41, "")
        Me.ToolTip2.SetToolTip(Me.RBhg41, "Ｂ.【ベンダー外字１】（Unicode 第0面・私用領域：U+E000～U+E42F）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[NewGardiner](BMP) や [AegyptusSubset] などのフォントで定義されている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "私用領域の文字（ベンダー外字）を利用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は[*****]フォントを使って表示しています）")
        Me.RBhg41.UseVisualStyleBackColor = False
        '
        'RBhg40
        '
        Me.RBhg40.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg40.Checked = True
        Me.RBhg40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg40.Location = New System.Drawing.Point(1, 1)
        Me.RBhg40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg40.Name = "RBhg40"
        Me.RBhg40.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBhg40.Size = New System.Drawing.Size(74, 19)
        Me.RBhg40.TabIndex = 479
        Me.RBhg40.TabStop = True
        Me.RBhg40.Tag = ""
        Me.RBhg40.Text = "Ａ"
        Me.RBhg40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBhg40, "")
        Me.ToolTip2.SetToolTip(Me.RBhg40, resources.GetString("RBhg40.ToolTip"))
        Me.RBhg40.UseVisualStyleBackColor = False
        '
        'RBg14
        '
        Me.RBg14.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBg14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg14.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg14.Location = New System.Drawing.Point(1, 21)
        Me.RBg14.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg14.Name = "RBg14"
        Me.RBg14.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg14.Size = New System.Drawing.Size(119, 19)
        Me.RBg14.TabIndex = 4
        Me.RBg14.Text = "Ͷʹ / ͷʹ"
        Me.RBg14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg14, "Ͷʹ / ͷʹ")
        Me.ToolTip2.SetToolTip(Me.RBg14, "N-ディガンマ。（古代記法）")
        Me.RBg14.UseVisualStyleBackColor = False
        '
        'RBxL65
        '
        Me.RBxL65.AutoSize = True
        Me.RBxL65.BackColor = System.Drawing.Color.Silver
        Me.RBxL65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL65.Location = New System.Drawing.Point(1, 1366)
        Me.RBxL65.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL65.Name = "RBxL65"
        Me.RBxL65.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL65.Size = New System.Drawing.Size(142, 20)
        Me.RBxL65.TabIndex = 838
        Me.RBxL65.Tag = "Ahom digits (India)"
        Me.RBxL65.Text = "アーホム数字"
        Me.ToolTip1.SetToolTip(Me.RBxL65, "")
        Me.ToolTip2.SetToolTip(Me.RBxL65, "Ahom digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
        Me.RBxL65.UseVisualStyleBackColor = False
        '
        'RBlv80
        '
        Me.RBlv80.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv80.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv80.Location = New System.Drawing.Point(241, 1)
        Me.RBlv80.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv80.Name = "RBlv80"
        Me.RBlv80.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv80.Size = New System.Drawing.Size(29, 19)
        Me.RBlv80.TabIndex = 500
        Me.RBlv80.Text = "I"
        Me.RBlv80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv80, "")
        Me.ToolTip2.SetToolTip(Me.RBlv80, resources.GetString("RBlv80.ToolTip"))
        Me.RBlv80.UseVisualStyleBackColor = False
        '
        'rbdRadix5
        '
        Me.rbdRadix5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix5.AutoSize = True
        Me.rbdRadix5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix5.Location = New System.Drawing.Point(1, 116)
        Me.rbdRadix5.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix5.Name = "rbdRadix5"
        Me.rbdRadix5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix5.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix5.TabIndex = 15
        Me.rbdRadix5.Text = "(11)3 変換結果を括弧で囲み、基数を明記"
        Me.ToolTip1.SetToolTip(Me.rbdRadix5, "(11)3")
        Me.ToolTip2.SetToolTip(Me.rbdRadix5, "変換結果を括弧で囲み、基数を明記")
        Me.rbdRadix5.UseVisualStyleBackColor = True
        '
        'rbdRadix0
        '
        Me.rbdRadix0.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix0.AutoSize = True
        Me.rbdRadix0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix0.Location = New System.Drawing.Point(1, 1)
        Me.rbdRadix0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix0.Name = "rbdRadix0"
        Me.rbdRadix0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix0.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix0.TabIndex = 1
        Me.rbdRadix0.Text = "11    変換結果のみ （基数明記なし）"
        Me.ToolTip1.SetToolTip(Me.rbdRadix0, "11")
        Me.ToolTip2.SetToolTip(Me.rbdRadix0, "変換結果のみ （基数明記なし）")
        Me.rbdRadix0.UseVisualStyleBackColor = True
        '
        'rbdRadix6
        '
        Me.rbdRadix6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix6.AutoSize = True
        Me.rbdRadix6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix6.Location = New System.Drawing.Point(1, 139)
        Me.rbdRadix6.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix6.Name = "rbdRadix6"
        Me.rbdRadix6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix6.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix6.TabIndex = 11
        Me.rbdRadix6.Text = "(11)₃  変換結果を括弧で囲み、基数を下付き文字で明記"
        Me.ToolTip1.SetToolTip(Me.rbdRadix6, "(11)₃")
        Me.ToolTip2.SetToolTip(Me.rbdRadix6, "変換結果を括弧で囲み、基数を下付き文字で明記")
        Me.rbdRadix6.UseVisualStyleBackColor = True
        '
        'rbdRadix2
        '
        Me.rbdRadix2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix2.AutoSize = True
        Me.rbdRadix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix2.Location = New System.Drawing.Point(1, 47)
        Me.rbdRadix2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix2.Name = "rbdRadix2"
        Me.rbdRadix2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix2.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix2.TabIndex = 4
        Me.rbdRadix2.Text = "11₃    変換結果に、基数を下付き文字で明記"
        Me.ToolTip1.SetToolTip(Me.rbdRadix2, "11₃")
        Me.ToolTip2.SetToolTip(Me.rbdRadix2, "変換結果に、基数を下付き文字で明記")
        Me.rbdRadix2.UseVisualStyleBackColor = True
        '
        'rbdRadix3
        '
        Me.rbdRadix3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix3.AutoSize = True
        Me.rbdRadix3.Checked = True
        Me.rbdRadix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix3.Location = New System.Drawing.Point(1, 70)
        Me.rbdRadix3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix3.Name = "rbdRadix3"
        Me.rbdRadix3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix3.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix3.TabIndex = 2
        Me.rbdRadix3.TabStop = True
        Me.rbdRadix3.Text = "11₍₃₎  変換結果に、基数を下付き文字(括弧付き)で明記"
        Me.ToolTip1.SetToolTip(Me.rbdRadix3, "11₍₃₎")
        Me.ToolTip2.SetToolTip(Me.rbdRadix3, "変換結果に、基数を下付き文字(括弧付き)で明記")
        Me.rbdRadix3.UseVisualStyleBackColor = True
        '
        'rbdRadix1
        '
        Me.rbdRadix1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix1.AutoSize = True
        Me.rbdRadix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix1.Location = New System.Drawing.Point(1, 24)
        Me.rbdRadix1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix1.Name = "rbdRadix1"
        Me.rbdRadix1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix1.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix1.TabIndex = 3
        Me.rbdRadix1.Text = "11(3) 変換結果に、基数を括弧付きで明記"
        Me.ToolTip1.SetToolTip(Me.rbdRadix1, "11(3)")
        Me.ToolTip2.SetToolTip(Me.rbdRadix1, "変換結果に、基数を括弧付きで明記")
        Me.rbdRadix1.UseVisualStyleBackColor = True
        '
        'rbdRadix4
        '
        Me.rbdRadix4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdRadix4.AutoSize = True
        Me.rbdRadix4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdRadix4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdRadix4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbdRadix4.Location = New System.Drawing.Point(1, 93)
        Me.rbdRadix4.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdRadix4.Name = "rbdRadix4"
        Me.rbdRadix4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.rbdRadix4.Size = New System.Drawing.Size(310, 22)
        Me.rbdRadix4.TabIndex = 14
        Me.rbdRadix4.Text = "(11)  変換結果を括弧で囲む （基数明記なし）"
        Me.ToolTip1.SetToolTip(Me.rbdRadix4, "(11)")
        Me.ToolTip2.SetToolTip(Me.rbdRadix4, "変換結果を括弧で囲む （基数明記なし）")
        Me.rbdRadix4.UseVisualStyleBackColor = True
        '
        'rbdDeci06
        '
        Me.rbdDeci06.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci06.AutoSize = True
        Me.rbdDeci06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci06.Location = New System.Drawing.Point(248, 0)
        Me.rbdDeci06.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci06.Name = "rbdDeci06"
        Me.rbdDeci06.Size = New System.Drawing.Size(63, 20)
        Me.rbdDeci06.TabIndex = 15
        Me.rbdDeci06.Text = "(11)10"
        Me.rbdDeci06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci06, "(11)10")
        Me.ToolTip2.SetToolTip(Me.rbdDeci06, "変換結果を括弧で囲み、基数を明記")
        Me.rbdDeci06.UseVisualStyleBackColor = True
        '
        'rbdDeci00
        '
        Me.rbdDeci00.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci00.AutoSize = True
        Me.rbdDeci00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci00.Location = New System.Drawing.Point(0, 0)
        Me.rbdDeci00.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci00.Name = "rbdDeci00"
        Me.rbdDeci00.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci00.TabIndex = 1
        Me.rbdDeci00.Text = "11"
        Me.rbdDeci00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci00, "11")
        Me.ToolTip2.SetToolTip(Me.rbdDeci00, "変換結果のみ （基数明記なし）")
        Me.rbdDeci00.UseVisualStyleBackColor = True
        '
        'rbdDeci14
        '
        Me.rbdDeci14.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci14.AutoSize = True
        Me.rbdDeci14.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci14.Location = New System.Drawing.Point(248, 40)
        Me.rbdDeci14.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci14.Name = "rbdDeci14"
        Me.rbdDeci14.Size = New System.Drawing.Size(63, 21)
        Me.rbdDeci14.TabIndex = 12
        Me.rbdDeci14.Text = "(11)d"
        Me.rbdDeci14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci14, "(11)d")
        Me.ToolTip2.SetToolTip(Me.rbdDeci14, "decimal の [ d ] を使う")
        Me.rbdDeci14.UseVisualStyleBackColor = False
        '
        'rbdDeci11
        '
        Me.rbdDeci11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci11.AutoSize = True
        Me.rbdDeci11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci11.Location = New System.Drawing.Point(62, 40)
        Me.rbdDeci11.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci11.Name = "rbdDeci11"
        Me.rbdDeci11.Size = New System.Drawing.Size(62, 21)
        Me.rbdDeci11.TabIndex = 5
        Me.rbdDeci11.Text = "0d11"
        Me.rbdDeci11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci11, "0d11")
        Me.ToolTip2.SetToolTip(Me.rbdDeci11, "decimal の [ d ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する")
        Me.rbdDeci11.UseVisualStyleBackColor = False
        '
        'rbdDeci12
        '
        Me.rbdDeci12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci12.AutoSize = True
        Me.rbdDeci12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci12.Location = New System.Drawing.Point(124, 40)
        Me.rbdDeci12.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci12.Name = "rbdDeci12"
        Me.rbdDeci12.Size = New System.Drawing.Size(62, 21)
        Me.rbdDeci12.TabIndex = 7
        Me.rbdDeci12.Text = "11d"
        Me.rbdDeci12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci12, "11d")
        Me.ToolTip2.SetToolTip(Me.rbdDeci12, "decimal の [ d ] を使う")
        Me.rbdDeci12.UseVisualStyleBackColor = False
        '
        'rbdDeci13
        '
        Me.rbdDeci13.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci13.AutoSize = True
        Me.rbdDeci13.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci13.Location = New System.Drawing.Point(186, 40)
        Me.rbdDeci13.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci13.Name = "rbdDeci13"
        Me.rbdDeci13.Size = New System.Drawing.Size(62, 21)
        Me.rbdDeci13.TabIndex = 10
        Me.rbdDeci13.Text = "11(d)"
        Me.rbdDeci13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci13, "11(d)")
        Me.ToolTip2.SetToolTip(Me.rbdDeci13, "decimal の [ d ] を使う")
        Me.rbdDeci13.UseVisualStyleBackColor = False
        '
        'rbdDeci07
        '
        Me.rbdDeci07.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci07.AutoSize = True
        Me.rbdDeci07.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci07.Location = New System.Drawing.Point(62, 20)
        Me.rbdDeci07.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci07.Name = "rbdDeci07"
        Me.rbdDeci07.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci07.TabIndex = 6
        Me.rbdDeci07.Text = "0D11"
        Me.rbdDeci07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci07, "0D11")
        Me.ToolTip2.SetToolTip(Me.rbdDeci07, "Decimal の [ D ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する")
        Me.rbdDeci07.UseVisualStyleBackColor = False
        '
        'rbdDeci08
        '
        Me.rbdDeci08.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci08.AutoSize = True
        Me.rbdDeci08.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci08.Location = New System.Drawing.Point(124, 20)
        Me.rbdDeci08.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci08.Name = "rbdDeci08"
        Me.rbdDeci08.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci08.TabIndex = 8
        Me.rbdDeci08.Text = "11D"
        Me.rbdDeci08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci08, "11D")
        Me.ToolTip2.SetToolTip(Me.rbdDeci08, "Decimal の [ D ] を使う")
        Me.rbdDeci08.UseVisualStyleBackColor = False
        '
        'rbdDeci09
        '
        Me.rbdDeci09.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci09.AutoSize = True
        Me.rbdDeci09.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci09.Location = New System.Drawing.Point(186, 20)
        Me.rbdDeci09.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci09.Name = "rbdDeci09"
        Me.rbdDeci09.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci09.TabIndex = 9
        Me.rbdDeci09.Text = "11(D)"
        Me.rbdDeci09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci09, "11(D)")
        Me.ToolTip2.SetToolTip(Me.rbdDeci09, "Decimal の [ D ] を使う")
        Me.rbdDeci09.UseVisualStyleBackColor = False
        '
        'rbdDeci03
        '
        Me.rbdDeci03.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci03.AutoSize = True
        Me.rbdDeci03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci03.Location = New System.Drawing.Point(0, 40)
        Me.rbdDeci03.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci03.Name = "rbdDeci03"
        Me.rbdDeci03.Size = New System.Drawing.Size(62, 21)
        Me.rbdDeci03.TabIndex = 11
        Me.rbdDeci03.Text = "(11)₁₀"
        Me.rbdDeci03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci03, "(11)₁₀")
        Me.ToolTip2.SetToolTip(Me.rbdDeci03, "変換結果を括弧で囲み、基数を下付き文字で明記")
        Me.rbdDeci03.UseVisualStyleBackColor = True
        '
        'rbdDeci01
        '
        Me.rbdDeci01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci01.AutoSize = True
        Me.rbdDeci01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci01.Location = New System.Drawing.Point(62, 0)
        Me.rbdDeci01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci01.Name = "rbdDeci01"
        Me.rbdDeci01.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci01.TabIndex = 4
        Me.rbdDeci01.Text = "11₁₀"
        Me.rbdDeci01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci01, "11₁₀")
        Me.ToolTip2.SetToolTip(Me.rbdDeci01, "変換結果に、基数を下付き文字で明記")
        Me.rbdDeci01.UseVisualStyleBackColor = True
        '
        'rbdDeci02
        '
        Me.rbdDeci02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci02.AutoSize = True
        Me.rbdDeci02.Checked = True
        Me.rbdDeci02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci02.Location = New System.Drawing.Point(124, 0)
        Me.rbdDeci02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci02.Name = "rbdDeci02"
        Me.rbdDeci02.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci02.TabIndex = 2
        Me.rbdDeci02.TabStop = True
        Me.rbdDeci02.Text = "11₍₁₀₎"
        Me.rbdDeci02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci02, "11₍₁₀₎")
        Me.ToolTip2.SetToolTip(Me.rbdDeci02, "変換結果に、基数を下付き文字(括弧付き)で明記")
        Me.rbdDeci02.UseVisualStyleBackColor = True
        '
        'rbdDeci05
        '
        Me.rbdDeci05.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci05.AutoSize = True
        Me.rbdDeci05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci05.Location = New System.Drawing.Point(186, 0)
        Me.rbdDeci05.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci05.Name = "rbdDeci05"
        Me.rbdDeci05.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci05.TabIndex = 3
        Me.rbdDeci05.Text = "11(10)"
        Me.rbdDeci05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci05, "11(10)")
        Me.ToolTip2.SetToolTip(Me.rbdDeci05, "変換結果に、基数を括弧付きで明記")
        Me.rbdDeci05.UseVisualStyleBackColor = True
        '
        'rbdDeci10
        '
        Me.rbdDeci10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci10.AutoSize = True
        Me.rbdDeci10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdDeci10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci10.Location = New System.Drawing.Point(248, 20)
        Me.rbdDeci10.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci10.Name = "rbdDeci10"
        Me.rbdDeci10.Size = New System.Drawing.Size(63, 20)
        Me.rbdDeci10.TabIndex = 13
        Me.rbdDeci10.Text = "(11)D"
        Me.rbdDeci10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci10, "(11)D")
        Me.ToolTip2.SetToolTip(Me.rbdDeci10, "Decimal の [ D ] を使う")
        Me.rbdDeci10.UseVisualStyleBackColor = False
        '
        'rbdDeci04
        '
        Me.rbdDeci04.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdDeci04.AutoSize = True
        Me.rbdDeci04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdDeci04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdDeci04.Location = New System.Drawing.Point(0, 20)
        Me.rbdDeci04.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdDeci04.Name = "rbdDeci04"
        Me.rbdDeci04.Size = New System.Drawing.Size(62, 20)
        Me.rbdDeci04.TabIndex = 14
        Me.rbdDeci04.Text = "(11)"
        Me.rbdDeci04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdDeci04, "(11)")
        Me.ToolTip2.SetToolTip(Me.rbdDeci04, "変換結果を括弧で囲む （基数明記なし）")
        Me.rbdDeci04.UseVisualStyleBackColor = True
        '
        'rbdBina06
        '
        Me.rbdBina06.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina06.AutoSize = True
        Me.rbdBina06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina06.Location = New System.Drawing.Point(248, 0)
        Me.rbdBina06.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina06.Name = "rbdBina06"
        Me.rbdBina06.Size = New System.Drawing.Size(63, 20)
        Me.rbdBina06.TabIndex = 15
        Me.rbdBina06.Text = "(11)2"
        Me.rbdBina06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina06, "(11)2")
        Me.ToolTip2.SetToolTip(Me.rbdBina06, "変換結果を括弧で囲み、基数を明記")
        Me.rbdBina06.UseVisualStyleBackColor = True
        '
        'rbdBina14
        '
        Me.rbdBina14.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina14.AutoSize = True
        Me.rbdBina14.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina14.Location = New System.Drawing.Point(248, 40)
        Me.rbdBina14.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina14.Name = "rbdBina14"
        Me.rbdBina14.Size = New System.Drawing.Size(63, 21)
        Me.rbdBina14.TabIndex = 13
        Me.rbdBina14.Text = "(11)b"
        Me.rbdBina14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina14, "(11)b")
        Me.ToolTip2.SetToolTip(Me.rbdBina14, "binary の [ b ] を使う")
        Me.rbdBina14.UseVisualStyleBackColor = False
        '
        'rbdBina13
        '
        Me.rbdBina13.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina13.AutoSize = True
        Me.rbdBina13.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina13.Location = New System.Drawing.Point(186, 40)
        Me.rbdBina13.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina13.Name = "rbdBina13"
        Me.rbdBina13.Size = New System.Drawing.Size(62, 21)
        Me.rbdBina13.TabIndex = 10
        Me.rbdBina13.Text = "11(b)"
        Me.rbdBina13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina13, "11(b)")
        Me.ToolTip2.SetToolTip(Me.rbdBina13, "binary の [ b ] を使う")
        Me.rbdBina13.UseVisualStyleBackColor = False
        '
        'rbdBina12
        '
        Me.rbdBina12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina12.AutoSize = True
        Me.rbdBina12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
    End Sub

End Class
