Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    'windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RBxL05
        '
        Me.RBxL05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL05.Name = "RBxL05"
        Me.RBxL05.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL05.Size = New System.Drawing.Size(145, 20)
        Me.RBxL05.TabIndex = 6
        Me.RBxL05.Text = "グジャラーティー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL05, "Gujarati digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL05, "૦૧૨૩૪૫૬૭૮૯")
        Me.RBxL05.UseVisualStyleBackColor = False
        '
        'RBxL06
        '
        Me.RBxL06.AutoSize = True
        Me.RBxL06.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.RBxL06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL06.Location = New System.Drawing.Point(1, 568)
        Me.RBxL06.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL06.Name = "RBxL06"
        Me.RBxL06.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL06.Size = New System.Drawing.Size(145, 20)
        Me.RBxL06.TabIndex = 18
        Me.RBxL06.Text = "クメール数字(カンボジア)"
        Me.ToolTip2.SetToolTip(Me.RBxL06, "Khmer digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cambodia)")
        Me.ToolTip1.SetToolTip(Me.RBxL06, "០១២៣៤៥៦៧៨៩         ")
        Me.RBxL06.UseVisualStyleBackColor = False
        '
        'RBxL07
        '
        Me.RBxL07.AutoSize = True
        Me.RBxL07.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.RBxL07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL07.Location = New System.Drawing.Point(1, 148)
        Me.RBxL07.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL07.Name = "RBxL07"
        Me.RBxL07.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL07.Size = New System.Drawing.Size(145, 20)
        Me.RBxL07.TabIndex = 7
        Me.RBxL07.Text = "グルムキー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL07, "Gurmukhi digits (Punjabi)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India, Pakistan)")
        Me.ToolTip1.SetToolTip(Me.RBxL07, "੦੧੨੩੪੫੬੭੮੯     ")
        Me.RBxL07.UseVisualStyleBackColor = False
        '
        'RBxL28
        '
        Me.RBxL28.AutoSize = True
        Me.RBxL28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RBxL28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL28.Location = New System.Drawing.Point(1, 463)
        Me.RBxL28.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL28.Name = "RBxL28"
        Me.RBxL28.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL28.Size = New System.Drawing.Size(145, 20)
        Me.RBxL28.TabIndex = 23
        Me.RBxL28.Text = "新タイ・ルー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL28, "New Tai Lue digits (Simplified Tai Lue)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Tai Lü language)")
        Me.ToolTip1.SetToolTip(Me.RBxL28, "᧐᧑᧒᧓᧔᧕᧖᧗᧘᧙")
        Me.RBxL28.UseVisualStyleBackColor = False
        '
        'RBxL08
        '
        Me.RBxL08.AutoSize = True
        Me.RBxL08.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.RBxL08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL08.Location = New System.Drawing.Point(1, 547)
        Me.RBxL08.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL08.Name = "RBxL08"
        Me.RBxL08.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL08.Size = New System.Drawing.Size(145, 20)
        Me.RBxL08.TabIndex = 19
        Me.RBxL08.Text = "タイ数字"
        Me.ToolTip2.SetToolTip(Me.RBxL08, "Thai digits")
        Me.ToolTip1.SetToolTip(Me.RBxL08, "๐๑๒๓๔๕๖๗๘๙   ")
        Me.RBxL08.UseVisualStyleBackColor = False
        '
        'RBxL09
        '
        Me.RBxL09.AutoSize = True
        Me.RBxL09.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RBxL09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL09.Location = New System.Drawing.Point(1, 358)
        Me.RBxL09.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL09.Name = "RBxL09"
        Me.RBxL09.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL09.Size = New System.Drawing.Size(145, 20)
        Me.RBxL09.TabIndex = 15
        Me.RBxL09.Text = "タミル数字"
        Me.ToolTip2.SetToolTip(Me.RBxL09, "Tamil digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL09, "௦௧௨௩௪௫௬௭௮௯" & Global.Microsoft.VisualBasic.ChrW(12288))
        Me.RBxL09.UseVisualStyleBackColor = False
        '
        'RBxL10
        '
        Me.RBxL10.AutoSize = True
        Me.RBxL10.BackColor = System.Drawing.Color.Orange
        Me.RBxL10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL10.Location = New System.Drawing.Point(1, 652)
        Me.RBxL10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL10.Name = "RBxL10"
        Me.RBxL10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL10.Size = New System.Drawing.Size(145, 20)
        Me.RBxL10.TabIndex = 29
        Me.RBxL10.Text = "チベット数字"
        Me.ToolTip2.SetToolTip(Me.RBxL10, "Tibetan digits")
        Me.ToolTip1.SetToolTip(Me.RBxL10, "༠༡༢༣༤༥༦༧༨༩               ")
        Me.RBxL10.UseVisualStyleBackColor = False
        '
        'RBxL11
        '
        Me.RBxL11.AutoSize = True
        Me.RBxL11.BackColor = System.Drawing.Color.Yellow
        Me.RBxL11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL11.Location = New System.Drawing.Point(1, 127)
        Me.RBxL11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL11.Name = "RBxL11"
        Me.RBxL11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL11.Size = New System.Drawing.Size(145, 20)
        Me.RBxL11.TabIndex = 5
        Me.RBxL11.Text = "デーヴァナーガリー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL11, "Devanagari digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India) (Marathi numerals / Sanskrit and Hindi)")
        Me.ToolTip1.SetToolTip(Me.RBxL11, "०१२३४५६७८९")
        Me.RBxL11.UseVisualStyleBackColor = False
        '
        'RBxL12
        '
        Me.RBxL12.AutoSize = True
        Me.RBxL12.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.RBxL12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL12.Location = New System.Drawing.Point(1, 316)
        Me.RBxL12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL12.Name = "RBxL12"
        Me.RBxL12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL12.Size = New System.Drawing.Size(145, 20)
        Me.RBxL12.TabIndex = 13
        Me.RBxL12.Text = "テルグ数字"
        Me.ToolTip2.SetToolTip(Me.RBxL12, "Telugu digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL12, "౦౧౨౩౪౫౬౭౮౯   ")
        Me.RBxL12.UseVisualStyleBackColor = False
        '
        'RBxL29
        '
        Me.RBxL29.AutoSize = True
        Me.RBxL29.BackColor = System.Drawing.Color.PeachPuff
        Me.RBxL29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL29.Location = New System.Drawing.Point(1, 736)
        Me.RBxL29.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL29.Name = "RBxL29"
        Me.RBxL29.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL29.Size = New System.Drawing.Size(145, 20)
        Me.RBxL29.TabIndex = 33
        Me.RBxL29.Text = "バリ数字（インドネシア）"
        Me.ToolTip2.SetToolTip(Me.RBxL29, "Balinese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Bali)")
        Me.ToolTip1.SetToolTip(Me.RBxL29, "᭐᭑᭒᭓᭔᭕᭖᭗᭘᭙")
        Me.RBxL29.UseVisualStyleBackColor = False
        '
        'RBxL30
        '
        Me.RBxL30.AutoSize = True
        Me.RBxL30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RBxL30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL30.Location = New System.Drawing.Point(1, 442)
        Me.RBxL30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL30.Name = "RBxL30"
        Me.RBxL30.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL30.Size = New System.Drawing.Size(145, 20)
        Me.RBxL30.TabIndex = 24
        Me.RBxL30.Text = "ビルマ数字（ミャンマー）"
        Me.ToolTip2.SetToolTip(Me.RBxL30, "Burmese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)")
        Me.ToolTip1.SetToolTip(Me.RBxL30, "၀၁၂၃၄၅၆၇၈၉")
        Me.RBxL30.UseVisualStyleBackColor = False
        '
        'RBxL18
        '
        Me.RBxL18.AutoSize = True
        Me.RBxL18.BackColor = System.Drawing.Color.Chocolate
        Me.RBxL18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL18.Location = New System.Drawing.Point(1, 799)
        Me.RBxL18.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL18.Name = "RBxL18"
        Me.RBxL18.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL18.Size = New System.Drawing.Size(145, 20)
        Me.RBxL18.TabIndex = 35
        Me.RBxL18.Text = "ンコ数字（ギニア）"
        Me.ToolTip2.SetToolTip(Me.RBxL18, "N'Ko digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Guinea and Côte d'Ivoire)(West Africa)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[right-to-left numeral n" &
                "otation]")
        Me.ToolTip1.SetToolTip(Me.RBxL18, "߉߈߇߆߅߄߃߂߁߀")
        Me.RBxL18.UseVisualStyleBackColor = False
        '
        'RBxL27
        '
        Me.RBxL27.AutoSize = True
        Me.RBxL27.BackColor = System.Drawing.Color.Peru
        Me.RBxL27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL27.Location = New System.Drawing.Point(1, 757)
        Me.RBxL27.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL27.Name = "RBxL27"
        Me.RBxL27.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL27.Size = New System.Drawing.Size(145, 20)
        Me.RBxL27.TabIndex = 34
        Me.RBxL27.Text = "オスマニャ数字（ソマリア）"
        Me.ToolTip2.SetToolTip(Me.RBxL27, "Osmanya digits (Somali)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Somalia, East Africa)")
        Me.ToolTip1.SetToolTip(Me.RBxL27, "𐒠𐒡𐒢𐒣𐒤𐒥𐒦𐒧𐒨𐒩")
        Me.RBxL27.UseVisualStyleBackColor = False
        '
        'RBxL31
        '
        Me.RBxL31.AutoSize = True
        Me.RBxL31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBxL31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL31.Location = New System.Drawing.Point(1, 610)
        Me.RBxL31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL31.Name = "RBxL31"
        Me.RBxL31.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL31.Size = New System.Drawing.Size(145, 20)
        Me.RBxL31.TabIndex = 27
        Me.RBxL31.Text = "リンブ数字（ネパール）"
        Me.ToolTip2.SetToolTip(Me.RBxL31, "Limbu digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nepal, Bhutan, India)")
        Me.ToolTip1.SetToolTip(Me.RBxL31, "᥆᥇᥈᥉᥊᥋᥌᥍᥎᥏")
        Me.RBxL31.UseVisualStyleBackColor = False
        '
        'RBxL17
        '
        Me.RBxL17.AutoSize = True
        Me.RBxL17.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.RBxL17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL17.Location = New System.Drawing.Point(1, 526)
        Me.RBxL17.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL17.Name = "RBxL17"
        Me.RBxL17.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL17.Size = New System.Drawing.Size(145, 20)
        Me.RBxL17.TabIndex = 20
        Me.RBxL17.Text = "ラーオ数字（ラオス）"
        Me.ToolTip2.SetToolTip(Me.RBxL17, "Lao digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Laos)")
        Me.ToolTip1.SetToolTip(Me.RBxL17, "໐໑໒໓໔໕໖໗໘໙     ")
        Me.RBxL17.UseVisualStyleBackColor = False
        '
        'RBxL16
        '
        Me.RBxL16.AutoSize = True
        Me.RBxL16.BackColor = System.Drawing.Color.SkyBlue
        Me.RBxL16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL16.Location = New System.Drawing.Point(1, 673)
        Me.RBxL16.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL16.Name = "RBxL16"
        Me.RBxL16.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL16.Size = New System.Drawing.Size(145, 20)
        Me.RBxL16.TabIndex = 30
        Me.RBxL16.Text = "モンゴル数字"
        Me.ToolTip2.SetToolTip(Me.RBxL16, "Mongolian digits")
        Me.ToolTip1.SetToolTip(Me.RBxL16, "᠐᠑᠒᠓᠔᠕᠖᠗᠘᠙     ")
        Me.RBxL16.UseVisualStyleBackColor = False
        '
        'RBxL15
        '
        Me.RBxL15.AutoSize = True
        Me.RBxL15.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RBxL15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL15.Location = New System.Drawing.Point(1, 379)
        Me.RBxL15.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL15.Name = "RBxL15"
        Me.RBxL15.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL15.Size = New System.Drawing.Size(145, 20)
        Me.RBxL15.TabIndex = 16
        Me.RBxL15.Text = "マラヤーラム数字"
        Me.ToolTip2.SetToolTip(Me.RBxL15, "Malayalam digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL15, "൦൧൨൩൪൫൬൭൮൯")
        Me.RBxL15.UseVisualStyleBackColor = False
        '
        'RBxL14
        '
        Me.RBxL14.AutoSize = True
        Me.RBxL14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.RBxL14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL14.Location = New System.Drawing.Point(1, 253)
        Me.RBxL14.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL14.Name = "RBxL14"
        Me.RBxL14.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL14.Size = New System.Drawing.Size(145, 20)
        Me.RBxL14.TabIndex = 9
        Me.RBxL14.Text = "ベンガル数字"
        Me.ToolTip2.SetToolTip(Me.RBxL14, "Bengali digits (Assamese numerals)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bangladesh, India)")
        Me.ToolTip1.SetToolTip(Me.RBxL14, "০১২৩৪৫৬৭৮৯")
        Me.RBxL14.UseVisualStyleBackColor = False
        '
        'RBxL20
        '
        Me.RBxL20.AutoSize = True
        Me.RBxL20.BackColor = System.Drawing.Color.Gold
        Me.RBxL20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL20.Location = New System.Drawing.Point(1, 1030)
        Me.RBxL20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL20.Name = "RBxL20"
        Me.RBxL20.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL20.Size = New System.Drawing.Size(145, 20)
        Me.RBxL20.TabIndex = 46
        Me.RBxL20.Text = "漢数字・大字（日本）"
        Me.ToolTip2.SetToolTip(Me.RBxL20, "Japanese numerals (Formal numbers)")
        Me.ToolTip1.SetToolTip(Me.RBxL20, "零壱弐参四五六七八九")
        Me.RBxL20.UseVisualStyleBackColor = False
        '
        'RBxL21
        '
        Me.RBxL21.AutoSize = True
        Me.RBxL21.BackColor = System.Drawing.Color.Gold
        Me.RBxL21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL21.Location = New System.Drawing.Point(1, 1051)
        Me.RBxL21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL21.Name = "RBxL21"
        Me.RBxL21.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL21.Size = New System.Drawing.Size(145, 20)
        Me.RBxL21.TabIndex = 47
        Me.RBxL21.Text = "漢数字・大写（繁体字）"
        Me.ToolTip2.SetToolTip(Me.RBxL21, "Chinese numerals (traditional Chinese, Financial)")
        Me.ToolTip1.SetToolTip(Me.RBxL21, "零壹貳叄肆伍陸柒捌玖")
        Me.RBxL21.UseVisualStyleBackColor = False
        '
        'RBxL22
        '
        Me.RBxL22.AutoSize = True
        Me.RBxL22.BackColor = System.Drawing.Color.Gold
        Me.RBxL22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL22.Location = New System.Drawing.Point(1, 1072)
        Me.RBxL22.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL22.Name = "RBxL22"
        Me.RBxL22.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL22.Size = New System.Drawing.Size(145, 20)
        Me.RBxL22.TabIndex = 48
        Me.RBxL22.Text = "漢数字・大写（簡体字）"
        Me.ToolTip2.SetToolTip(Me.RBxL22, "Chinese numerals (simplified Chinese, Financial)")
        Me.ToolTip1.SetToolTip(Me.RBxL22, "零壹贰叁肆伍陆柒捌玖")
        Me.RBxL22.UseVisualStyleBackColor = False
        '
        'RBxL23
        '
        Me.RBxL23.AutoSize = True
        Me.RBxL23.BackColor = System.Drawing.Color.Gold
        Me.RBxL23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL23.Location = New System.Drawing.Point(1, 1093)
        Me.RBxL23.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL23.Name = "RBxL23"
        Me.RBxL23.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL23.Size = New System.Drawing.Size(145, 20)
        Me.RBxL23.TabIndex = 49
        Me.RBxL23.Text = "蘇州号碼（縦式）"
        Me.ToolTip2.SetToolTip(Me.RBxL23, "Suzhou numerals (vertical)")
        Me.ToolTip1.SetToolTip(Me.RBxL23, "〇〡〢〣〤〥〦〧〨〩")
        Me.RBxL23.UseVisualStyleBackColor = False
        '
        'RBxL24
        '
        Me.RBxL24.AutoSize = True
        Me.RBxL24.BackColor = System.Drawing.Color.Gold
        Me.RBxL24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL24.Location = New System.Drawing.Point(1, 1114)
        Me.RBxL24.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL24.Name = "RBxL24"
        Me.RBxL24.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL24.Size = New System.Drawing.Size(145, 20)
        Me.RBxL24.TabIndex = 50
        Me.RBxL24.Text = "蘇州号碼（横式）"
        Me.ToolTip2.SetToolTip(Me.RBxL24, "Suzhou numerals (horizontal)")
        Me.ToolTip1.SetToolTip(Me.RBxL24, "〇一二三〤〥〦〧〨〩")
        Me.RBxL24.UseVisualStyleBackColor = False
        '
        'RBxx40
        '
        Me.RBxx40.AutoSize = True
        Me.RBxx40.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBxx40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx40.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx40.Location = New System.Drawing.Point(1, 3451)
        Me.RBxx40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx40.Name = "RBxx40"
        Me.RBxx40.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx40.Size = New System.Drawing.Size(145, 20)
        Me.RBxx40.TabIndex = 1182
        Me.RBxx40.Text = "マッピング"
        Me.ToolTip2.SetToolTip(Me.RBxx40, "mapping")
        Me.ToolTip1.SetToolTip(Me.RBxx40, "A B C D E F G H I")
        Me.RBxx40.UseVisualStyleBackColor = False
        '
        'RBxx41
        '
        Me.RBxx41.AutoSize = True
        Me.RBxx41.BackColor = System.Drawing.Color.MediumOrchid
        Me.RBxx41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx41.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBxx41.Location = New System.Drawing.Point(1, 3472)
        Me.RBxx41.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx41.Name = "RBxx41"
        Me.RBxx41.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx41.Size = New System.Drawing.Size(145, 20)
        Me.RBxx41.TabIndex = 1193
        Me.RBxx41.Text = "マッピング"
        Me.ToolTip2.SetToolTip(Me.RBxx41, "mapping")
        Me.ToolTip1.SetToolTip(Me.RBxx41, "a b c d e f g h i")
        Me.RBxx41.UseVisualStyleBackColor = False
        '
        'RBxx47
        '
        Me.RBxx47.AutoSize = True
        Me.RBxx47.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.RBxx47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx47.Location = New System.Drawing.Point(1, 2044)
        Me.RBxx47.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx47.Name = "RBxx47"
        Me.RBxx47.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx47.Size = New System.Drawing.Size(145, 20)
        Me.RBxx47.TabIndex = 1219
        Me.RBxx47.Text = "エジプト系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx47, "Egyptians : numerals of Egyptian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Meroitic 2)")
        Me.ToolTip1.SetToolTip(Me.RBxx47, "𐧀 𐧁 𐧂 𐧃 𐧄 𐧅 𐧆 𐧇 𐧈")
        Me.RBxx47.UseVisualStyleBackColor = False
        '
        'RBxx52
        '
        Me.RBxx52.AutoSize = True
        Me.RBxx52.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx52.Location = New System.Drawing.Point(1, 2380)
        Me.RBxx52.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx52.Name = "RBxx52"
        Me.RBxx52.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx52.Size = New System.Drawing.Size(145, 20)
        Me.RBxx52.TabIndex = 1275
        Me.RBxx52.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx52, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フェニキア数字 (Phoenician)")
        Me.ToolTip1.SetToolTip(Me.RBxx52, "𐤖 𐤚 𐤛 𐤖𐤛 𐤚𐤛 𐤛𐤛 𐤖𐤛𐤛 𐤚𐤛𐤛 𐤛𐤛𐤛")
        Me.RBxx52.UseVisualStyleBackColor = False
        '
        'RBxx54
        '
        Me.RBxx54.AutoSize = True
        Me.RBxx54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx54.Location = New System.Drawing.Point(1, 3283)
        Me.RBxx54.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx54.Name = "RBxx54"
        Me.RBxx54.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx54.Size = New System.Drawing.Size(145, 20)
        Me.RBxx54.TabIndex = 1277
        Me.RBxx54.Text = "エトルリア系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx54, "Etruscans : numerals of Italic Etruscan style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Etruscan - Old Italic)")
        Me.ToolTip1.SetToolTip(Me.RBxx54, "𐌠 𐌠𐌠 𐌠𐌠𐌠 𐌠𐌠𐌠𐌠 𐌡 𐌠𐌡 𐌠𐌠𐌡 𐌠𐌠𐌠𐌡 𐌠𐌠𐌠𐌠𐌡")
        Me.RBxx54.UseVisualStyleBackColor = False
        '
        'RBxx58
        '
        Me.RBxx58.AutoSize = True
        Me.RBxx58.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx58.Location = New System.Drawing.Point(1, 3157)
        Me.RBxx58.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx58.Name = "RBxx58"
        Me.RBxx58.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx58.Size = New System.Drawing.Size(145, 20)
        Me.RBxx58.TabIndex = 1281
        Me.RBxx58.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx58, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Horizontal 1)【MayaPUA外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx58, "")
        Me.RBxx58.UseVisualStyleBackColor = False
        '
        'RBxx59
        '
        Me.RBxx59.AutoSize = True
        Me.RBxx59.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx59.Location = New System.Drawing.Point(1, 3178)
        Me.RBxx59.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx59.Name = "RBxx59"
        Me.RBxx59.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx59.Size = New System.Drawing.Size(145, 20)
        Me.RBxx59.TabIndex = 1282
        Me.RBxx59.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx59, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Vertical 1)【MayaPUA外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx59, "")
        Me.RBxx59.UseVisualStyleBackColor = False
        '
        'RBxx60
        '
        Me.RBxx60.AutoSize = True
        Me.RBxx60.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx60.Location = New System.Drawing.Point(1, 3199)
        Me.RBxx60.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx60.Name = "RBxx60"
        Me.RBxx60.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx60.Size = New System.Drawing.Size(145, 20)
        Me.RBxx60.TabIndex = 1283
        Me.RBxx60.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx60, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hieroglyph 1)【MayaPUA外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx60, "")
        Me.RBxx60.UseVisualStyleBackColor = False
        '
        'RBxx61
        '
        Me.RBxx61.AutoSize = True
        Me.RBxx61.BackColor = System.Drawing.Color.GreenYellow
        Me.RBxx61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx61.Location = New System.Drawing.Point(1, 3220)
        Me.RBxx61.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx61.Name = "RBxx61"
        Me.RBxx61.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx61.Size = New System.Drawing.Size(145, 20)
        Me.RBxx61.TabIndex = 1284
        Me.RBxx61.Text = "マヤ数字"
        Me.ToolTip2.SetToolTip(Me.RBxx61, "Maya numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hieroglyph 2)【MayaPUA外字】")
        Me.ToolTip1.SetToolTip(Me.RBxx61, "")
        Me.RBxx61.UseVisualStyleBackColor = False
        '
        'RBxx66
        '
        Me.RBxx66.AutoSize = True
        Me.RBxx66.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx66.Location = New System.Drawing.Point(1, 2128)
        Me.RBxx66.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx66.Name = "RBxx66"
        Me.RBxx66.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx66.Size = New System.Drawing.Size(145, 20)
        Me.RBxx66.TabIndex = 1289
        Me.RBxx66.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx66, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Rumi)【font=Rumi】")
        Me.ToolTip1.SetToolTip(Me.RBxx66, "5_4_3_2_1_0_/_._-")
        Me.RBxx66.UseVisualStyleBackColor = False
        '
        'RBxx67
        '
        Me.RBxx67.AutoSize = True
        Me.RBxx67.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx67.Location = New System.Drawing.Point(1, 2149)
        Me.RBxx67.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx67.Name = "RBxx67"
        Me.RBxx67.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx67.Size = New System.Drawing.Size(145, 20)
        Me.RBxx67.TabIndex = 1290
        Me.RBxx67.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx67, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Arabic-Rwmy)【font=Rumi】")
        Me.ToolTip1.SetToolTip(Me.RBxx67, "-_._/_0_1_2_3_4_5")
        Me.RBxx67.UseVisualStyleBackColor = False
        '
        'RBxx71
        '
        Me.RBxx71.AutoSize = True
        Me.RBxx71.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx71.Location = New System.Drawing.Point(1, 2674)
        Me.RBxx71.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx71.Name = "RBxx71"
        Me.RBxx71.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx71.Size = New System.Drawing.Size(145, 20)
        Me.RBxx71.TabIndex = 1294
        Me.RBxx71.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx71, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Brahmi Numbers)")
        Me.ToolTip1.SetToolTip(Me.RBxx71, "𑁒 𑁓 𑁔 𑁕 𑁖 𑁗 𑁘 𑁙 𑁚")
        Me.RBxx71.UseVisualStyleBackColor = False
        '
        'RBxx53
        '
        Me.RBxx53.AutoSize = True
        Me.RBxx53.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx53.Location = New System.Drawing.Point(1, 2401)
        Me.RBxx53.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx53.Name = "RBxx53"
        Me.RBxx53.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx53.Size = New System.Drawing.Size(145, 20)
        Me.RBxx53.TabIndex = 1276
        Me.RBxx53.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx53, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帝国アラム数字 (Imperial Aramaic)")
        Me.ToolTip1.SetToolTip(Me.RBxx53, "𐡘 𐡙 𐡚 𐡘𐡚 𐡙𐡚 𐡚𐡚 𐡘𐡚𐡚 𐡙𐡚𐡚 𐡚𐡚𐡚")
        Me.RBxx53.UseVisualStyleBackColor = False
        '
        'RBxx69
        '
        Me.RBxx69.AutoSize = True
        Me.RBxx69.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx69.Location = New System.Drawing.Point(1, 2464)
        Me.RBxx69.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx69.Name = "RBxx69"
        Me.RBxx69.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx69.Size = New System.Drawing.Size(145, 20)
        Me.RBxx69.TabIndex = 1292
        Me.RBxx69.Text = "レバント系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx69, "Levantines : numerals of Levantine style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "カローシュティー数字 (Kharosthi)")
        Me.ToolTip1.SetToolTip(Me.RBxx69, "𐩀 𐩁 𐩂 𐩃 𐩀𐩃 𐩁𐩃 𐩂𐩃 𐩃𐩃 𐩀𐩃𐩃")
        Me.RBxx69.UseVisualStyleBackColor = False
        '
        'RBxx73
        '
        Me.RBxx73.AutoSize = True
        Me.RBxx73.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBxx73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx73.Location = New System.Drawing.Point(1, 2695)
        Me.RBxx73.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx73.Name = "RBxx73"
        Me.RBxx73.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx73.Size = New System.Drawing.Size(145, 20)
        Me.RBxx73.TabIndex = 1535
        Me.RBxx73.Text = "ブラーフミー系数字"
        Me.ToolTip2.SetToolTip(Me.RBxx73, "Brahmis : numerals of Brahmi style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Brahmi Digits)")
        Me.ToolTip1.SetToolTip(Me.RBxx73, "𑁦 𑁧 𑁨 𑁩 𑁪 𑁫 𑁬 𑁭 𑁮 𑁯")
        Me.RBxx73.UseVisualStyleBackColor = False
        '
        'RBxL56
        '
        Me.RBxL56.AutoSize = True
        Me.RBxL56.BackColor = System.Drawing.Color.Gainsboro
        Me.RBxL56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL56.Location = New System.Drawing.Point(1, 778)
        Me.RBxL56.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL56.Name = "RBxL56"
        Me.RBxL56.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL56.Size = New System.Drawing.Size(145, 20)
        Me.RBxL56.TabIndex = 57
        Me.RBxL56.Tag = ""
        Me.RBxL56.Text = "バムン数字（カメルーン）"
        Me.ToolTip2.SetToolTip(Me.RBxL56, "Bamum digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cameroon, Africa)")
        Me.ToolTip1.SetToolTip(Me.RBxL56, "ꛯꛦꛧꛨꛩꛪꛫꛬꛭꛮ")
        Me.RBxL56.UseVisualStyleBackColor = False
        '
        'RBxL52
        '
        Me.RBxL52.AutoSize = True
        Me.RBxL52.BackColor = System.Drawing.Color.Gainsboro
        Me.RBxL52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL52.Location = New System.Drawing.Point(1, 106)
        Me.RBxL52.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL52.Name = "RBxL52"
        Me.RBxL52.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL52.Size = New System.Drawing.Size(145, 20)
        Me.RBxL52.TabIndex = 56
        Me.RBxL52.Tag = ""
        Me.RBxL52.Text = "タークリー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL52, "Takri digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL52, "𑛀𑛁𑛂𑛃𑛄𑛅𑛆𑛇𑛈𑛉")
        Me.RBxL52.UseVisualStyleBackColor = False
        '
        'RBxL51
        '
        Me.RBxL51.AutoSize = True
        Me.RBxL51.BackColor = System.Drawing.Color.Gainsboro
        Me.RBxL51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL51.Location = New System.Drawing.Point(1, 85)
        Me.RBxL51.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL51.Name = "RBxL51"
        Me.RBxL51.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL51.Size = New System.Drawing.Size(145, 20)
        Me.RBxL51.TabIndex = 55
        Me.RBxL51.Tag = ""
        Me.RBxL51.Text = "シャーラダー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL51, "Sharada digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL51, "𑇐𑇑𑇒𑇓𑇔𑇕𑇖𑇗𑇘𑇙")
        Me.RBxL51.UseVisualStyleBackColor = False
        '
        'RBxL13
        '
        Me.RBxL13.AutoSize = True
        Me.RBxL13.BackColor = System.Drawing.Color.Gainsboro
        Me.RBxL13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL13.Location = New System.Drawing.Point(1, 64)
        Me.RBxL13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL13.Name = "RBxL13"
        Me.RBxL13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL13.Size = New System.Drawing.Size(145, 20)
        Me.RBxL13.TabIndex = 53
        Me.RBxL13.Tag = ""
        Me.RBxL13.Text = "ブラーフミー数字（後期）"
        Me.ToolTip2.SetToolTip(Me.RBxL13, "Brahmi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL13, "𑁦𑁧𑁨𑁩𑁪𑁫𑁬𑁭𑁮𑁯")
        Me.RBxL13.UseVisualStyleBackColor = False
        '
        'RBxL57
        '
        Me.RBxL57.AutoSize = True
        Me.RBxL57.BackColor = System.Drawing.Color.Silver
        Me.RBxL57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL57.Location = New System.Drawing.Point(1, 1198)
        Me.RBxL57.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL57.Name = "RBxL57"
        Me.RBxL57.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL57.Size = New System.Drawing.Size(145, 20)
        Me.RBxL57.TabIndex = 1556
        Me.RBxL57.Tag = "Khudawadi digits (Sindhi, India)"
        Me.RBxL57.Text = "フダーワーディー数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.RBxL57, "Khudawadi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sindhi, India)")
        Me.ToolTip1.SetToolTip(Me.RBxL57, "")
        Me.RBxL57.UseVisualStyleBackColor = False
        '
        'RBxL58
        '
        Me.RBxL58.AutoSize = True
        Me.RBxL58.BackColor = System.Drawing.Color.Silver
        Me.RBxL58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL58.Location = New System.Drawing.Point(1, 1219)
        Me.RBxL58.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL58.Name = "RBxL58"
        Me.RBxL58.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL58.Size = New System.Drawing.Size(145, 20)
        Me.RBxL58.TabIndex = 1557
        Me.RBxL58.Tag = "Modi digits (India)"
        Me.RBxL58.Text = "モーディー数字"
        Me.ToolTip2.SetToolTip(Me.RBxL58, "Modi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL58, "")
        Me.RBxL58.UseVisualStyleBackColor = False
        '
        'RBxL59
        '
        Me.RBxL59.AutoSize = True
        Me.RBxL59.BackColor = System.Drawing.Color.Silver
        Me.RBxL59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL59.Location = New System.Drawing.Point(1, 1240)
        Me.RBxL59.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL59.Name = "RBxL59"
        Me.RBxL59.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL59.Size = New System.Drawing.Size(145, 20)
        Me.RBxL59.TabIndex = 1558
        Me.RBxL59.Tag = "Tirhuta digits (India)"
        Me.RBxL59.Text = "ティルフター数字"
        Me.ToolTip2.SetToolTip(Me.RBxL59, "Tirhuta digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL59, "")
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
        Me.RBxL60.Size = New System.Drawing.Size(145, 20)
        Me.RBxL60.TabIndex = 1559
        Me.RBxL60.Tag = "Sinhala Lith digits (Sri Lanka)"
        Me.RBxL60.Text = "シンハラ・リト数字"
        Me.ToolTip2.SetToolTip(Me.RBxL60, "Sinhala Lith digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sri Lanka)")
        Me.ToolTip1.SetToolTip(Me.RBxL60, "")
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
        Me.RBxL61.Size = New System.Drawing.Size(145, 20)
        Me.RBxL61.TabIndex = 1560
        Me.RBxL61.Tag = "Mro digits (Bangladesh)"
        Me.RBxL61.Text = "ムロ数字"
        Me.ToolTip2.SetToolTip(Me.RBxL61, "Mro digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bangladesh)")
        Me.ToolTip1.SetToolTip(Me.RBxL61, "")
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
        Me.RBxL62.Size = New System.Drawing.Size(145, 20)
        Me.RBxL62.TabIndex = 1561
        Me.RBxL62.Tag = "Tai Laing digits (Burma / Myanmar)"
        Me.RBxL62.Text = "タイ・ライン数字"
        Me.ToolTip2.SetToolTip(Me.RBxL62, "Tai Laing digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)")
        Me.ToolTip1.SetToolTip(Me.RBxL62, "")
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
        Me.RBxL63.Size = New System.Drawing.Size(145, 20)
        Me.RBxL63.TabIndex = 1562
        Me.RBxL63.Tag = "Warang Citi digits (India)"
        Me.RBxL63.Text = "ワラング・クシティ数字"
        Me.ToolTip2.SetToolTip(Me.RBxL63, "Warang Citi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.ToolTip1.SetToolTip(Me.RBxL63, "")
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
        Me.RBxL64.Size = New System.Drawing.Size(145, 20)
        Me.RBxL64.TabIndex = 1563
        Me.RBxL64.Tag = "Pahawh Hmong digits (Laos)"
        Me.RBxL64.Text = "パハウ・フモン数字"
        Me.ToolTip2.SetToolTip(Me.RBxL64, "Pahawh Hmong digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Laos)")
        Me.ToolTip1.SetToolTip(Me.RBxL64, "")
        Me.RBxL64.UseVisualStyleBackColor = False
        '
        'RBxx74
        '
        Me.RBxx74.AutoSize = True
        Me.RBxx74.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx74.Location = New System.Drawing.Point(1, 1750)
        Me.RBxx74.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx74.Name = "RBxx74"
        Me.RBxx74.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx74.Size = New System.Drawing.Size(145, 20)
        Me.RBxx74.TabIndex = 1644
        Me.RBxx74.Text = "グラゴル数字"
        Me.ToolTip2.SetToolTip(Me.RBxx74, "Glagolitic numerals")
        Me.ToolTip1.SetToolTip(Me.RBxx74, "")
        Me.RBxx74.UseVisualStyleBackColor = False
        '
        'RBxx75
        '
        Me.RBxx75.AutoSize = True
        Me.RBxx75.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBxx75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx75.Location = New System.Drawing.Point(1, 1771)
        Me.RBxx75.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx75.Name = "RBxx75"
        Me.RBxx75.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx75.Size = New System.Drawing.Size(145, 20)
        Me.RBxx75.TabIndex = 1645
        Me.RBxx75.Text = "グラゴル数字"
        Me.ToolTip2.SetToolTip(Me.RBxx75, "Glagolitic numerals")
        Me.ToolTip1.SetToolTip(Me.RBxx75, "")
        Me.RBxx75.UseVisualStyleBackColor = False
        '
        'RBxx76
        '
        Me.RBxx76.AutoSize = True
        Me.RBxx76.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx76.Location = New System.Drawing.Point(1, 2086)
        Me.RBxx76.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx76.Name = "RBxx76"
        Me.RBxx76.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx76.Size = New System.Drawing.Size(145, 20)
        Me.RBxx76.TabIndex = 1666
        Me.RBxx76.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx76, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Rumi)【font=花園明朝A】")
        Me.ToolTip1.SetToolTip(Me.RBxx76, "𐹠 𐹡 𐹢 𐹣 𐹤 𐹥 𐹦 𐹧 𐹨")
        Me.RBxx76.UseVisualStyleBackColor = False
        '
        'RBxx77
        '
        Me.RBxx77.AutoSize = True
        Me.RBxx77.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBxx77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx77.Location = New System.Drawing.Point(1, 2107)
        Me.RBxx77.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxx77.Name = "RBxx77"
        Me.RBxx77.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxx77.Size = New System.Drawing.Size(145, 20)
        Me.RBxx77.TabIndex = 1667
        Me.RBxx77.Text = "ルーミー数字記号"
        Me.ToolTip2.SetToolTip(Me.RBxx77, "Rumi Numeral Symbols (Fasi, Fez)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Arabic-Rwmy)【font=花園明朝A】")
        Me.ToolTip1.SetToolTip(Me.RBxx77, "𐹨 𐹧 𐹦 𐹥 𐹤 𐹣 𐹢 𐹡 𐹠")
        Me.RBxx77.UseVisualStyleBackColor = False
        '
        'RBxx78
        '
        Me.RBxx78.AutoSize = True
        Me.RBxx78.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RBxx78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxx78.Location = New System.Drawing.Point(1, 2296)
    End Sub

End Class
