Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナによって生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBet10
        '
        Me.RBet10.Size = New System.Drawing.Size(41, 19)
        Me.RBet10.TabIndex = 4
        Me.RBet10.Text = "Ｂ"
        Me.RBet10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBet10, "𐳺　𐳻　𐳼　𐳽　𐳾　𐳿")
        Me.ToolTip2.SetToolTip(Me.RBet10, "ロヴァーシュ(マジャル)数字　Rovás (Magyar, Old Hungarian)・①" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[9" & Global.Microsoft.VisualBasic.ChrW(44) & "999]まで　（選択時の例示数値は[1" & Global.Microsoft.VisualBasic.ChrW(44) & "987]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicode標準・追加多言語面「古代ハンガリー文" & _
                "字」区画 (U+10C80～U+10CFF) を使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　　　（表示可能フォント：[Unifo" & _
                "nt Upper] ほか）")
        Me.RBet10.UseVisualStyleBackColor = False
        '
        'RBhg43
        '
        Me.RBhg43.BackColor = System.Drawing.Color.Gold
        Me.RBhg43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg43.Location = New System.Drawing.Point(226, 1)
        Me.RBhg43.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg43.Name = "RBhg43"
        Me.RBhg43.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBhg43.Size = New System.Drawing.Size(74, 19)
        Me.RBhg43.TabIndex = 483
        Me.RBhg43.Text = "Ｄ"
        Me.RBhg43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBhg43, "")
        Me.ToolTip2.SetToolTip(Me.RBhg43, "Ｄ.【ベンダー外字３】（Unicode 第15面・私用面Ａ：U+F3000～）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在は入手困難となっている [Abydos]フォントにて追加定義されていた" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "第15面の私用面Ａの文字（ベンダー外字）を利用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "いくつかの文字は Unicode標準に見られないバリエー" & _
                "ション字形の文字を採用しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は[Abydos]フォントを使って表示していま" & _
                "す）")
        Me.RBhg43.UseVisualStyleBackColor = False
        '
        'RBmay6
        '
        Me.RBmay6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBmay6.Checked = True
        Me.RBmay6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay6.Location = New System.Drawing.Point(1, 1)
        Me.RBmay6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay6.Name = "RBmay6"
        Me.RBmay6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBmay6.Size = New System.Drawing.Size(27, 19)
        Me.RBmay6.TabIndex = 485
        Me.RBmay6.TabStop = True
        Me.RBmay6.Text = "U"
        Me.RBmay6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay6, "𝋠𝋡𝋢𝋣𝋤𝋥𝋦𝋧𝋨𝋩" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𝋪𝋫𝋬𝋭𝋮𝋯𝋰𝋱𝋲𝋳")
        Me.ToolTip2.SetToolTip(Me.RBmay6, "Ｕ. 記号数字 ①［横式-縦書き］・Unicode標準　HV (Horizontal-Ve" & _
                "rtical)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicode標準「マヤ数字」区画 (U+1D2E0～U+1D2F3) を使" & _
                "用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Nishiki-teki] [Symbola] などの対応フォントを利用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２文字（数値[20]）以上は「縦書き」になり" & _
                "ますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓画面の縦幅を十分に拡げてご利用ください。")
        Me.RBmay6.UseVisualStyleBackColor = False
        '
        'RBcf13
        '
        Me.RBcf13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.RBcf13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf13.Location = New System.Drawing.Point(76, 1)
        Me.RBcf13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf13.Name = "RBcf13"
        Me.RBcf13.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf13.Size = New System.Drawing.Size(24, 20)
        Me.RBcf13.TabIndex = 482
        Me.RBcf13.Tag = "Cuneiform"
        Me.RBcf13.Text = "4"
        Me.RBcf13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf13, resources.GetString("RBcf13.ToolTip"))
        Me.RBcf13.UseVisualStyleBackColor = False
        '
        'RBcf12
        '
        Me.RBcf12.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBcf12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf12.Location = New System.Drawing.Point(51, 1)
        Me.RBcf12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf12.Name = "RBcf12"
        Me.RBcf12.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf12.Size = New System.Drawing.Size(24, 20)
        Me.RBcf12.TabIndex = 481
        Me.RBcf12.Tag = "Cuneiform"
        Me.RBcf12.Text = "3"
        Me.RBcf12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf12, resources.GetString("RBcf12.ToolTip"))
        Me.RBcf12.UseVisualStyleBackColor = False
        '
        'RBcf10
        '
        Me.RBcf10.BackColor = System.Drawing.Color.Beige
        Me.RBcf10.Checked = True
        Me.RBcf10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf10.Location = New System.Drawing.Point(1, 1)
        Me.RBcf10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf10.Name = "RBcf10"
        Me.RBcf10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcf10.Size = New System.Drawing.Size(24, 20)
        Me.RBcf10.TabIndex = 479
        Me.RBcf10.TabStop = True
        Me.RBcf10.Tag = "Cuneiform"
        Me.RBcf10.Text = "1"
        Me.RBcf10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf10, resources.GetString("RBcf10.ToolTip"))
        Me.RBcf10.UseVisualStyleBackColor = False
        '
        'RBcf11
        '
        Me.RBcf11.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.RBcf11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf11.Location = New System.Drawing.Point(26, 1)
        Me.RBcf11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf11.Name = "RBcf11"
        Me.RBcf11.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf11.Size = New System.Drawing.Size(24, 20)
        Me.RBcf11.TabIndex = 480
        Me.RBcf11.Tag = "Cuneiform"
        Me.RBcf11.Text = "2"
        Me.RBcf11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf11, resources.GetString("RBcf11.ToolTip"))
        Me.RBcf11.UseVisualStyleBackColor = False
        '
        'RBcf14
        '
        Me.RBcf14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.RBcf14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf14.Location = New System.Drawing.Point(101, 1)
        Me.RBcf14.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf14.Name = "RBcf14"
        Me.RBcf14.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf14.Size = New System.Drawing.Size(24, 20)
        Me.RBcf14.TabIndex = 483
        Me.RBcf14.Tag = "Cuneiform"
        Me.RBcf14.Text = "5"
        Me.RBcf14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf14, resources.GetString("RBcf14.ToolTip"))
        Me.RBcf14.UseVisualStyleBackColor = False
        '
        'RBcf15
        '
        Me.RBcf15.BackColor = System.Drawing.Color.Khaki
        Me.TableLayoutPanel250.SetColumnSpan(Me.RBcf15, 2)
        Me.RBcf15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf15.Location = New System.Drawing.Point(126, 1)
        Me.RBcf15.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf15.Name = "RBcf15"
        Me.RBcf15.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf15.Size = New System.Drawing.Size(22, 20)
        Me.RBcf15.TabIndex = 485
        Me.RBcf15.Tag = "Cuneiform"
        Me.RBcf15.Text = "6"
        Me.RBcf15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcf15, resources.GetString("RBcf15.ToolTip"))
        Me.RBcf15.UseVisualStyleBackColor = False
        '
        'RBhg11
        '
        Me.RBhg11.BackColor = System.Drawing.Color.Gold
        Me.RBhg11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg11.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg11.Location = New System.Drawing.Point(46, 1)
        Me.RBhg11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg11.Name = "RBhg11"
        Me.RBhg11.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBhg11.Size = New System.Drawing.Size(44, 19)
        Me.RBhg11.TabIndex = 481
        Me.RBhg11.Text = "𓆏"
        Me.RBhg11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg11, "カエル")
        Me.RBhg11.UseVisualStyleBackColor = False
        '
        'RBhg10
        '
        Me.RBhg10.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg10.Checked = True
        Me.RBhg10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg10.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg10.Location = New System.Drawing.Point(1, 1)
        Me.RBhg10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg10.Name = "RBhg10"
        Me.RBhg10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg10.Size = New System.Drawing.Size(44, 19)
        Me.RBhg10.TabIndex = 479
        Me.RBhg10.TabStop = True
        Me.RBhg10.Text = "𓆐"
        Me.RBhg10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg10, "オタマジャクシ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（カエルになりかけのオタマジャクシ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　または、オタマジャクシに似た魚）")
        Me.RBhg10.UseVisualStyleBackColor = False
        '
        'RBhg02
        '
        Me.RBhg02.BackColor = System.Drawing.Color.Gold
        Me.RBhg02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg02.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg02.Location = New System.Drawing.Point(101, 1)
        Me.RBhg02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg02.Name = "RBhg02"
        Me.RBhg02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg02.Size = New System.Drawing.Size(47, 19)
        Me.RBhg02.TabIndex = 482
        Me.RBhg02.Text = "𓃉"
        Me.RBhg02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg02, "丸印")
        Me.RBhg02.UseVisualStyleBackColor = False
        '
        'RBhg01
        '
        Me.RBhg01.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.RBhg01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg01.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg01.Location = New System.Drawing.Point(51, 1)
        Me.RBhg01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg01.Name = "RBhg01"
        Me.RBhg01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg01.Size = New System.Drawing.Size(49, 19)
        Me.RBhg01.TabIndex = 481
        Me.RBhg01.Text = "𓐄"
        Me.RBhg01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg01, "横棒")
        Me.RBhg01.UseVisualStyleBackColor = False
        '
        'RBhg00
        '
        Me.RBhg00.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg00.Checked = True
        Me.RBhg00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg00.Font = New System.Drawing.Font("Aegyptus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg00.Location = New System.Drawing.Point(1, 1)
        Me.RBhg00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg00.Name = "RBhg00"
        Me.RBhg00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg00.Size = New System.Drawing.Size(49, 19)
        Me.RBhg00.TabIndex = 479
        Me.RBhg00.TabStop = True
        Me.RBhg00.Text = "𓏺"
        Me.RBhg00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg00, "縦棒")
        Me.RBhg00.UseVisualStyleBackColor = False
        '
        'RBhg32
        '
        Me.RBhg32.BackColor = System.Drawing.Color.Gold
        Me.RBhg32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg32.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg32.Location = New System.Drawing.Point(1, 45)
        Me.RBhg32.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg32.Name = "RBhg32"
        Me.RBhg32.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg32.Size = New System.Drawing.Size(147, 21)
        Me.RBhg32.TabIndex = 481
        Me.RBhg32.Text = ""
        Me.RBhg32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg32, "単独・個数分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　組文字は使わず、単独の文字を使い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各桁の数字の個数分ずつ横に並べて、各桁の数字をあら" & _
                "わします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（例示は単独文字の[10]および[100]を５個ずつ使っ" & _
                "てあらわした[50][500][50" & Global.Microsoft.VisualBasic.ChrW(44) & "000]です）")
        Me.RBhg32.UseVisualStyleBackColor = False
        '
        'RBhg30
        '
        Me.RBhg30.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBhg30.Checked = True
        Me.RBhg30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg30.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg30.Location = New System.Drawing.Point(1, 1)
        Me.RBhg30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg30.Name = "RBhg30"
        Me.RBhg30.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg30.Size = New System.Drawing.Size(147, 21)
        Me.RBhg30.TabIndex = 479
        Me.RBhg30.TabStop = True
        Me.RBhg30.Text = ""
        Me.RBhg30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg30, resources.GetString("RBhg30.ToolTip"))
        Me.RBhg30.UseVisualStyleBackColor = False
        '
        'RBhg31
        '
        Me.RBhg31.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.RBhg31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBhg31.Font = New System.Drawing.Font("Aegyptus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBhg31.Location = New System.Drawing.Point(1, 23)
        Me.RBhg31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBhg31.Name = "RBhg31"
        Me.RBhg31.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBhg31.Size = New System.Drawing.Size(147, 21)
        Me.RBhg31.TabIndex = 480
        Me.RBhg31.Text = ""
        Me.RBhg31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBhg31, resources.GetString("RBhg31.ToolTip"))
        Me.RBhg31.UseVisualStyleBackColor = False
        '
        'ButtonOldArabians
        '
        Me.ButtonOldArabians.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.TableLayoutPanel253.SetColumnSpan(Me.ButtonOldArabians, 4)
        Me.ButtonOldArabians.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOldArabians.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOldArabians.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOldArabians.Location = New System.Drawing.Point(1, 1)
        Me.ButtonOldArabians.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOldArabians.Name = "ButtonOldArabians"
        Me.ButtonOldArabians.Size = New System.Drawing.Size(362, 20)
        Me.ButtonOldArabians.TabIndex = 477
        Me.ButtonOldArabians.Text = "古代アラビア系数字　Old Arabians"
        Me.ToolTip2.SetToolTip(Me.ButtonOldArabians, "（南:[Quivira]など、北:[Unifont Upper]などの対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※書字方向は【左←右】です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonOldArabians.UseVisualStyleBackColor = False
        '
        'RBep00
        '
        Me.RBep00.AutoSize = True
        Me.RBep00.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.RBep00.Checked = True
        Me.RBep00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBep00.Location = New System.Drawing.Point(1, 1)
        Me.RBep00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBep00.Name = "RBep00"
        Me.RBep00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBep00.Size = New System.Drawing.Size(53, 19)
        Me.RBep00.TabIndex = 0
        Me.RBep00.TabStop = True
        Me.RBep00.Text = "なし"
        Me.RBep00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBep00, "【上曲線なし】")
        Me.RBep00.UseVisualStyleBackColor = False
        '
        'LabelCopticEpact
        '
        Me.LabelCopticEpact.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.LabelCopticEpact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCopticEpact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCopticEpact.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCopticEpact.Location = New System.Drawing.Point(1, 22)
        Me.LabelCopticEpact.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelCopticEpact.Name = "LabelCopticEpact"
        Me.LabelCopticEpact.Size = New System.Drawing.Size(60, 21)
        Me.LabelCopticEpact.TabIndex = 485
        Me.LabelCopticEpact.Text = "上曲線"
        Me.LabelCopticEpact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelCopticEpact, "コプト・エパクト数字のフォントは、ここを右クリックしても変更できます。")
        '
        'ButtonLevantines
        '
        Me.ButtonLevantines.BackColor = System.Drawing.Color.Aqua
        Me.TableLayoutPanel237.SetColumnSpan(Me.ButtonLevantines, 5)
        Me.ButtonLevantines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLevantines.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLevantines.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonLevantines.Location = New System.Drawing.Point(1, 1)
        Me.ButtonLevantines.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonLevantines.Name = "ButtonLevantines"
        Me.ButtonLevantines.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonLevantines.Size = New System.Drawing.Size(340, 20)
        Me.ButtonLevantines.TabIndex = 477
        Me.ButtonLevantines.Text = "レバント系数字　Levantines (Phoenician, etc)"
        Me.ToolTip2.SetToolTip(Me.ButtonLevantines, resources.GetString("ButtonLevantines.ToolTip"))
        Me.ButtonLevantines.UseVisualStyleBackColor = False
        '
        'RBbr12
        '
        Me.RBbr12.BackColor = System.Drawing.Color.MediumTurquoise
        Me.RBbr12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbr12.Location = New System.Drawing.Point(151, 1)
        Me.RBbr12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbr12.Name = "RBbr12"
        Me.RBbr12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbr12.Size = New System.Drawing.Size(74, 19)
        Me.RBbr12.TabIndex = 481
        Me.RBbr12.Text = "位取り点"
        Me.RBbr12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBbr12, "「位取り点」を用いる表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数字の１の位から３桁ごとに、桁区切りの記号が点字で入ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[1234567890]→[1,234,567,890]（先頭には数符が付きます）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（位取り点(=桁区切りの記号)は、言語により異なります。）")
        Me.RBbr12.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpH
        '
        Me.LabelKNJsmpH.BackColor = System.Drawing.Color.Tomato
        Me.LabelKNJsmpH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpH.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpH.Location = New System.Drawing.Point(433, 358)
        Me.LabelKNJsmpH.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpH.Name = "LabelKNJsmpH"
        Me.LabelKNJsmpH.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpH.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpH.TabIndex = 64
        Me.LabelKNJsmpH.Text = "[216,538]→[贰拾壹萬陆仟伍佰叁拾捌]"
        Me.LabelKNJsmpH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpB
        '
        Me.LabelKNJsmpB.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.LabelKNJsmpB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpB.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpB.Location = New System.Drawing.Point(433, 232)
        Me.LabelKNJsmpB.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpB.Name = "LabelKNJsmpB"
        Me.LabelKNJsmpB.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpB.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpB.TabIndex = 63
        Me.LabelKNJsmpB.Text = "[216,538]→[貳拾壹萬陸仟伍佰參拾捌]"
        Me.LabelKNJsmpB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp5
        '
        Me.LabelKNJsmp5.BackColor = System.Drawing.Color.DarkKhaki
        Me.LabelKNJsmp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp5.Location = New System.Drawing.Point(433, 106)
        Me.LabelKNJsmp5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp5.Name = "LabelKNJsmp5"
        Me.LabelKNJsmp5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp5.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp5.TabIndex = 62
        Me.LabelKNJsmp5.Text = "[216,538]→[貮拾壹萬陸阡伍陌參拾捌]"
        Me.LabelKNJsmp5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp3
        '
        Me.LabelKNJsmp3.BackColor = System.Drawing.Color.Yellow
        Me.LabelKNJsmp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp3.Location = New System.Drawing.Point(433, 64)
        Me.LabelKNJsmp3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp3.Name = "LabelKNJsmp3"
        Me.LabelKNJsmp3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp3.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp3.TabIndex = 61
        Me.LabelKNJsmp3.Text = "[216,538]→[弐拾壱万六千五百参拾八]"
        Me.LabelKNJsmp3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp1
        '
        Me.LabelKNJsmp1.BackColor = System.Drawing.Color.LightYellow
        Me.LabelKNJsmp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp1.Location = New System.Drawing.Point(433, 22)
        Me.LabelKNJsmp1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp1.Name = "LabelKNJsmp1"
        Me.LabelKNJsmp1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp1.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp1.TabIndex = 60
        Me.LabelKNJsmp1.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmp1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp2
        '
        Me.LabelKNJsmp2.BackColor = System.Drawing.Color.Khaki
        Me.LabelKNJsmp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp2.Location = New System.Drawing.Point(433, 43)
        Me.LabelKNJsmp2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp2.Name = "LabelKNJsmp2"
        Me.LabelKNJsmp2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp2.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp2.TabIndex = 59
        Me.LabelKNJsmp2.Text = "[216,538]→[廿一万六千五百卅八]"
        Me.LabelKNJsmp2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpI
        '
        Me.LabelKNJsmpI.BackColor = System.Drawing.Color.Plum
        Me.LabelKNJsmpI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpI.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpI.Location = New System.Drawing.Point(433, 379)
        Me.LabelKNJsmpI.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpI.Name = "LabelKNJsmpI"
        Me.LabelKNJsmpI.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpI.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpI.TabIndex = 68
        Me.LabelKNJsmpI.Text = "[216,538]→[〢一〦〥〣〨　十萬]"
        Me.LabelKNJsmpI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpJ
        '
        Me.LabelKNJsmpJ.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelKNJsmpJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpJ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpJ.Location = New System.Drawing.Point(433, 400)
        Me.LabelKNJsmpJ.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpJ.Name = "LabelKNJsmpJ"
        Me.LabelKNJsmpJ.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpJ.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpJ.TabIndex = 67
        Me.LabelKNJsmpJ.Text = "[216,538]→[이십일만육천오백삼십팔]"
        Me.LabelKNJsmpJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp0
        '
        Me.LabelKNJsmp0.BackColor = System.Drawing.SystemColors.Control
        Me.LabelKNJsmp0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKNJsmp0.Location = New System.Drawing.Point(433, 1)
        Me.LabelKNJsmp0.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp0.Name = "LabelKNJsmp0"
        Me.LabelKNJsmp0.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp0.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp0.TabIndex = 70
        Me.LabelKNJsmp0.Text = "[216,538]→[21万6538]"
        Me.LabelKNJsmp0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpN
        '
        Me.LabelKNJsmpN.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelKNJsmpN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpN.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpN.Location = New System.Drawing.Point(433, 484)
        Me.LabelKNJsmpN.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpN.Name = "LabelKNJsmpN"
        Me.LabelKNJsmpN.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpN.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpN.TabIndex = 72
        Me.LabelKNJsmpN.Text = "[216,538]→[이십일만육천오백서른여덟]"
        Me.LabelKNJsmpN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmp6
        '
        Me.LabelKNJsmp6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LabelKNJsmp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp6.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmp6.Location = New System.Drawing.Point(433, 127)
        Me.LabelKNJsmp6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp6.Name = "LabelKNJsmp6"
        Me.LabelKNJsmp6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp6.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp6.TabIndex = 74
        Me.LabelKNJsmp6.Text = "[216,538]→[二十一萬六千五百三十八]"
        Me.LabelKNJsmp6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpA
        '
        Me.LabelKNJsmpA.BackColor = System.Drawing.Color.LightBlue
        Me.LabelKNJsmpA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpA.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpA.Location = New System.Drawing.Point(433, 211)
        Me.LabelKNJsmpA.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpA.Name = "LabelKNJsmpA"
        Me.LabelKNJsmpA.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpA.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpA.TabIndex = 76
        Me.LabelKNJsmpA.Text = "[216,538]→[二十一萬六千五百三十八]"
        Me.LabelKNJsmpA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpG
        '
        Me.LabelKNJsmpG.BackColor = System.Drawing.Color.DarkOrange
        Me.LabelKNJsmpG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpG.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpG.Location = New System.Drawing.Point(433, 337)
        Me.LabelKNJsmpG.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpG.Name = "LabelKNJsmpG"
        Me.LabelKNJsmpG.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpG.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpG.TabIndex = 78
        Me.LabelKNJsmpG.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmpG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpC
        '
        Me.LabelKNJsmpC.BackColor = System.Drawing.Color.LightSalmon
        Me.LabelKNJsmpC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpC.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpC.Location = New System.Drawing.Point(433, 253)
        Me.LabelKNJsmpC.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpC.Name = "LabelKNJsmpC"
        Me.LabelKNJsmpC.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpC.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpC.TabIndex = 80
        Me.LabelKNJsmpC.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmpC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpL
        '
        Me.LabelKNJsmpL.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelKNJsmpL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpL.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpL.Location = New System.Drawing.Point(433, 442)
        Me.LabelKNJsmpL.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpL.Name = "LabelKNJsmpL"
        Me.LabelKNJsmpL.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpL.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpL.TabIndex = 83
        Me.LabelKNJsmpL.Text = "[216,538]→[이십일만육천오백서른여덟]"
        Me.LabelKNJsmpL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpM
        '
        Me.LabelKNJsmpM.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelKNJsmpM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpM.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpM.Location = New System.Drawing.Point(433, 463)
        Me.LabelKNJsmpM.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpM.Name = "LabelKNJsmpM"
        Me.LabelKNJsmpM.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpM.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpM.TabIndex = 84
        Me.LabelKNJsmpM.Text = "[216,538]→[이십일만육천오백서른여덟]"
        Me.LabelKNJsmpM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel54.ColumnCount = 1
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.ButtonKanji1, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Panel6, 0, 1)
        Me.TableLayoutPanel54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(10, 0)
        Me.TableLayoutPanel54.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 2
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(691, 128)
        Me.TableLayoutPanel54.TabIndex = 6
        '
        'ButtonKanji1
        '
        Me.ButtonKanji1.BackColor = System.Drawing.Color.Gold
        Me.ButtonKanji1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKanji1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKanji1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKanji1.Location = New System.Drawing.Point(1, 1)
        Me.ButtonKanji1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKanji1.Name = "ButtonKanji1"
        Me.ButtonKanji1.Size = New System.Drawing.Size(689, 20)
        Me.ButtonKanji1.TabIndex = 475
        Me.ButtonKanji1.Text = "表示切替用・推奨セット"
        Me.ToolTip2.SetToolTip(Me.ButtonKanji1, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonKanji1.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.TableLayoutPanel24)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(1, 22)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(689, 105)
        Me.Panel6.TabIndex = 43
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.53055!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.46945!))
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpO, 1, 24)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSO, 0, 24)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpP, 1, 25)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSP, 0, 25)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpQ, 1, 26)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSQ, 0, 26)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpK, 1, 20)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSK, 0, 20)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpD, 1, 13)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSD, 0, 13)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS4, 0, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp4, 1, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpF, 1, 15)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSF, 0, 15)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpE, 1, 14)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSE, 0, 14)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp7, 1, 7)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS7, 0, 7)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp8, 1, 8)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS8, 0, 8)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp9, 1, 9)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS9, 0, 9)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpM, 1, 22)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpL, 1, 21)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSM, 0, 22)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSL, 0, 21)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpC, 1, 12)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSC, 0, 12)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpG, 1, 16)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSG, 0, 16)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpA, 1, 10)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSA, 0, 10)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp6, 1, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS6, 0, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpN, 1, 23)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSN, 0, 23)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp0, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS0, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpI, 1, 18)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpJ, 1, 19)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSJ, 0, 19)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSI, 0, 18)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpH, 1, 17)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmpB, 1, 11)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp5, 1, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp3, 1, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp1, 1, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSZ, 0, 27)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS1, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS5, 0, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS3, 0, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkS2, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSH, 0, 17)
        Me.TableLayoutPanel24.Controls.Add(Me.RBkSB, 0, 11)
        Me.TableLayoutPanel24.Controls.Add(Me.LabelKNJsmp2, 1, 2)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, -1)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 29
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(672, 589)
        Me.TableLayoutPanel24.TabIndex = 43
        '
        'LabelKNJsmpO
        '
        Me.LabelKNJsmpO.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.LabelKNJsmpO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpO.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpO.Location = New System.Drawing.Point(433, 505)
        Me.LabelKNJsmpO.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpO.Name = "LabelKNJsmpO"
        Me.LabelKNJsmpO.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpO.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpO.TabIndex = 106
        Me.LabelKNJsmpO.Text = "[216,538]→[二億萬六千五百三十八]"
        Me.LabelKNJsmpO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSO
        '
        Me.RBkSO.AutoSize = True
        Me.RBkSO.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkSO.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

#End Region

End Class
