Partial Public Class DialogKeyTop
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
		Me.RBxx27.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx27.Name = "RBxx27"
		Me.RBxx27.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx27.Size = New System.Drawing.Size(145, 20)
		Me.RBxx27.TabIndex = 72
		Me.RBxx27.Text = "アルメニア数字"
		Me.ToolTip2.SetToolTip(Me.RBxx27, "Armenian numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx27, "ա բ գ դ ե զ է ը թ")
		Me.RBxx27.UseVisualStyleBackColor = False
		'
		'RBxx26
		'
		Me.RBxx26.AutoSize = True
		Me.RBxx26.BackColor = System.Drawing.Color.Orange
		Me.RBxx26.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx26.Location = New System.Drawing.Point(1, 1624)
		Me.RBxx26.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx26.Name = "RBxx26"
		Me.RBxx26.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx26.Size = New System.Drawing.Size(145, 20)
		Me.RBxx26.TabIndex = 69
		Me.RBxx26.Text = "グルジア数字（ジョージア）"
		Me.ToolTip2.SetToolTip(Me.RBxx26, "Georgian numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ヌスフリ (Nuskhuri 目録文字、小文字)")
		Me.ToolTip1.SetToolTip(Me.RBxx26, "ⴀ ⴁ ⴂ ⴃ ⴄ ⴅ ⴆ ⴡ ⴇ")
		Me.RBxx26.UseVisualStyleBackColor = False
		'
		'RBxx25
		'
		Me.RBxx25.AutoSize = True
		Me.RBxx25.BackColor = System.Drawing.Color.Orange
		Me.RBxx25.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx25.Location = New System.Drawing.Point(1, 1603)
		Me.RBxx25.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx25.Name = "RBxx25"
		Me.RBxx25.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx25.Size = New System.Drawing.Size(145, 20)
		Me.RBxx25.TabIndex = 68
		Me.RBxx25.Text = "グルジア数字（ジョージア）"
		Me.ToolTip2.SetToolTip(Me.RBxx25, "Georgian numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ムルグロヴァニ (Mrgvlovani 丸文字 / Asomtavruli 大文字)")
		Me.ToolTip1.SetToolTip(Me.RBxx25, "Ⴀ Ⴁ Ⴂ Ⴃ Ⴄ Ⴅ Ⴆ Ⴡ Ⴇ")
		Me.RBxx25.UseVisualStyleBackColor = False
		'
		'RBxx24
		'
		Me.RBxx24.AutoSize = True
		Me.RBxx24.BackColor = System.Drawing.Color.Wheat
		Me.RBxx24.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx24.Location = New System.Drawing.Point(1, 1561)
		Me.RBxx24.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx24.Name = "RBxx24"
		Me.RBxx24.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx24.Size = New System.Drawing.Size(145, 20)
		Me.RBxx24.TabIndex = 66
		Me.RBxx24.Text = "コプト数字"
		Me.ToolTip2.SetToolTip(Me.RBxx24, "Coptic numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx24, "")
		Me.RBxx24.UseVisualStyleBackColor = False
		'
		'RBxx23
		'
		Me.RBxx23.AutoSize = True
		Me.RBxx23.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(28, Byte), Integer))
		Me.RBxx23.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx23.Location = New System.Drawing.Point(1, 2065)
		Me.RBxx23.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx23.Name = "RBxx23"
		Me.RBxx23.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx23.Size = New System.Drawing.Size(145, 20)
		Me.RBxx23.TabIndex = 64
		Me.RBxx23.Text = "コプト・エパクト数字"
		Me.ToolTip2.SetToolTip(Me.RBxx23, "Coptic Epact numerals (Epakt)")
		Me.ToolTip1.SetToolTip(Me.RBxx23, "𐋡 𐋢 𐋣 𐋤 𐋥 𐋦 𐋧 𐋨 𐋩")
		Me.RBxx23.UseVisualStyleBackColor = False
		'
		'RBxx22
		'
		Me.RBxx22.AutoSize = True
		Me.RBxx22.BackColor = System.Drawing.Color.LightCyan
		Me.RBxx22.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx22.Location = New System.Drawing.Point(1, 1519)
		Me.RBxx22.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx22.Name = "RBxx22"
		Me.RBxx22.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx22.Size = New System.Drawing.Size(145, 20)
		Me.RBxx22.TabIndex = 63
		Me.RBxx22.Text = "ギリシア数字・イオニア式"
		Me.ToolTip2.SetToolTip(Me.RBxx22, "Greek numerals (Ionian, Milesian, Alexandrian, alphabetic numerals)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.ToolTip1.SetToolTip(Me.RBxx22, "α β γ δ ε ϛ ζ η θ")
		Me.RBxx22.UseVisualStyleBackColor = False
		'
		'RBxx21
		'
		Me.RBxx21.AutoSize = True
		Me.RBxx21.BackColor = System.Drawing.Color.PaleTurquoise
		Me.RBxx21.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx21.Location = New System.Drawing.Point(1, 1477)
		Me.RBxx21.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx21.Name = "RBxx21"
		Me.RBxx21.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx21.Size = New System.Drawing.Size(145, 20)
		Me.RBxx21.TabIndex = 61
		Me.RBxx21.Text = "ギリシア数字・アッティカ式"
		Me.ToolTip2.SetToolTip(Me.RBxx21, "Attic numerals (ancient Greeks, Herodianic, acrophonic numerals)")
		Me.ToolTip1.SetToolTip(Me.RBxx21, "Ι ΙΙ ΙΙΙ ΙΙΙΙ 𐅃 𐅃Ι 𐅃ΙΙ 𐅃ΙΙΙ 𐅃ΙΙΙΙ")
		Me.RBxx21.UseVisualStyleBackColor = False
		'
		'RBxx20
		'
		Me.RBxx20.AutoSize = True
		Me.RBxx20.BackColor = System.Drawing.Color.LavenderBlush
		Me.RBxx20.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx20.Location = New System.Drawing.Point(1, 1414)
		Me.RBxx20.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx20.Name = "RBxx20"
		Me.RBxx20.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx20.Size = New System.Drawing.Size(145, 20)
		Me.RBxx20.TabIndex = 59
		Me.RBxx20.Text = "ローマ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx20, "Roman numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx20, "ⅰ ⅱ ⅲ ⅳ ⅴ ⅵ ⅶ ⅷ ⅸ")
		Me.RBxx20.UseVisualStyleBackColor = False
		'
		'RBxx19
		'
		Me.RBxx19.AutoSize = True
		Me.RBxx19.BackColor = System.Drawing.Color.MediumOrchid
		Me.RBxx19.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx19.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.RBxx19.Location = New System.Drawing.Point(1, 3367)
		Me.RBxx19.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx19.Name = "RBxx19"
		Me.RBxx19.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx19.Size = New System.Drawing.Size(145, 20)
		Me.RBxx19.TabIndex = 93
		Me.RBxx19.Text = "マッピング"
		Me.ToolTip2.SetToolTip(Me.RBxx19, "mapping")
		Me.ToolTip1.SetToolTip(Me.RBxx19, "⓪ ① ② ③ ④ ⑤ ⑥ ⑦ ⑧ ⑨")
		Me.RBxx19.UseVisualStyleBackColor = False
		'
		'RBxx18
		'
		Me.RBxx18.AutoSize = True
		Me.RBxx18.BackColor = System.Drawing.Color.LightSteelBlue
		Me.RBxx18.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx18.Location = New System.Drawing.Point(1, 3010)
		Me.RBxx18.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx18.Name = "RBxx18"
		Me.RBxx18.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx18.Size = New System.Drawing.Size(145, 20)
		Me.RBxx18.TabIndex = 91
		Me.RBxx18.Text = "ドラヴィダ系数字"
		Me.ToolTip2.SetToolTip(Me.RBxx18, "Dravidians : numerals of southern India Dravidian style" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Tamil)")
		Me.ToolTip1.SetToolTip(Me.RBxx18, "௦ ௧ ௨ ௩ ௪ ௫ ௬ ௭ ௮ ௯")
		Me.RBxx18.UseVisualStyleBackColor = False
		'
		'RBxx17
		'
		Me.RBxx17.AutoSize = True
		Me.RBxx17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RBxx17.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx17.Location = New System.Drawing.Point(1, 2800)
		Me.RBxx17.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx17.Name = "RBxx17"
		Me.RBxx17.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx17.Size = New System.Drawing.Size(145, 20)
		Me.RBxx17.TabIndex = 90
		Me.RBxx17.Text = "アリヤバータ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx17, "Āryabhaṭa numeration")
		Me.ToolTip1.SetToolTip(Me.RBxx17, "क ख ग घ ङ च छ ज झ")
		Me.RBxx17.UseVisualStyleBackColor = False
		'
		'RBxx16
		'
		Me.RBxx16.AutoSize = True
		Me.RBxx16.BackColor = System.Drawing.Color.Olive
		Me.RBxx16.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx16.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.RBxx16.Location = New System.Drawing.Point(1, 3115)
		Me.RBxx16.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx16.Name = "RBxx16"
		Me.RBxx16.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx16.Size = New System.Drawing.Size(145, 20)
		Me.RBxx16.TabIndex = 88
		Me.RBxx16.Text = "算木数字"
		Me.ToolTip2.SetToolTip(Me.RBxx16, "Counting rods numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx16, "〇 𝍩 𝍪 𝍫 𝍬 𝍭 𝍮 𝍯 𝍰 𝍱")
		Me.RBxx16.UseVisualStyleBackColor = False
		'
		'RBxx15
		'
		Me.RBxx15.AutoSize = True
		Me.RBxx15.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.RBxx15.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx15.Location = New System.Drawing.Point(1, 1435)
		Me.RBxx15.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx15.Name = "RBxx15"
		Me.RBxx15.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx15.Size = New System.Drawing.Size(145, 20)
		Me.RBxx15.TabIndex = 87
		Me.RBxx15.Text = "エーゲ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx15, "Aegean numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx15, "𐄇 𐄈 𐄉 𐄊 𐄋 𐄌 𐄍 𐄎 𐄏")
		Me.RBxx15.UseVisualStyleBackColor = False
		'
		'RBxx14
		'
		Me.RBxx14.AutoSize = True
		Me.RBxx14.BackColor = System.Drawing.Color.PaleGoldenrod
		Me.RBxx14.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx14.Location = New System.Drawing.Point(1, 2275)
		Me.RBxx14.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx14.Name = "RBxx14"
		Me.RBxx14.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx14.Size = New System.Drawing.Size(145, 20)
		Me.RBxx14.TabIndex = 86
		Me.RBxx14.Text = "楔形数字"
		Me.ToolTip2.SetToolTip(Me.RBxx14, "Cuneiform numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx14, "𒀸 𒋰 𒐻 𒐂 𒐃 𒐄 𒐅 𒐆 𒐇")
		Me.RBxx14.UseVisualStyleBackColor = False
		'
		'RBxx13
		'
		Me.RBxx13.AutoSize = True
		Me.RBxx13.BackColor = System.Drawing.Color.Gold
		Me.RBxx13.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx13.Location = New System.Drawing.Point(1, 1897)
		Me.RBxx13.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx13.Name = "RBxx13"
		Me.RBxx13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx13.Size = New System.Drawing.Size(145, 20)
		Me.RBxx13.TabIndex = 80
		Me.RBxx13.Text = "エジプト・ヒエログリフ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx13, "Egyptian Hieroglyphs")
		Me.ToolTip1.SetToolTip(Me.RBxx13, "")
		Me.RBxx13.UseVisualStyleBackColor = False
		'
		'RBxx12
		'
		Me.RBxx12.AutoSize = True
		Me.RBxx12.BackColor = System.Drawing.Color.RoyalBlue
		Me.RBxx12.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
		Me.RBxx12.Location = New System.Drawing.Point(1, 1876)
		Me.RBxx12.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx12.Name = "RBxx12"
		Me.RBxx12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx12.Size = New System.Drawing.Size(145, 20)
		Me.RBxx12.TabIndex = 79
		Me.RBxx12.Text = "点字数字"
		Me.ToolTip2.SetToolTip(Me.RBxx12, "Braille")
		Me.ToolTip1.SetToolTip(Me.RBxx12, "⠚ ⠁ ⠃ ⠉ ⠙ ⠑ ⠋ ⠛ ⠓ ⠑")
		Me.RBxx12.UseVisualStyleBackColor = False
		'
		'RBxx11
		'
		Me.RBxx11.AutoSize = True
		Me.RBxx11.BackColor = System.Drawing.Color.Khaki
		Me.RBxx11.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx11.Location = New System.Drawing.Point(1, 1834)
		Me.RBxx11.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx11.Name = "RBxx11"
		Me.RBxx11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx11.Size = New System.Drawing.Size(145, 20)
		Me.RBxx11.TabIndex = 77
		Me.RBxx11.Text = "アブジャド数字"
		Me.ToolTip2.SetToolTip(Me.RBxx11, "Abjad numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx11, "ا ب ج د ه و ز ح ط")
		Me.RBxx11.UseVisualStyleBackColor = False
		'
		'RBxx10
		'
		Me.RBxx10.AutoSize = True
		Me.RBxx10.BackColor = System.Drawing.Color.YellowGreen
		Me.RBxx10.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx10.Location = New System.Drawing.Point(1, 1813)
		Me.RBxx10.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx10.Name = "RBxx10"
		Me.RBxx10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx10.Size = New System.Drawing.Size(145, 20)
		Me.RBxx10.TabIndex = 76
		Me.RBxx10.Text = "ヘブライ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx10, "Hebrew numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx10, "א ב ג ד ה ו ז ח ט")
		Me.RBxx10.UseVisualStyleBackColor = False
		'
		'RBxx09
		'
		Me.RBxx09.AutoSize = True
		Me.RBxx09.BackColor = System.Drawing.Color.Peru
		Me.RBxx09.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx09.Location = New System.Drawing.Point(1, 1792)
		Me.RBxx09.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx09.Name = "RBxx09"
		Me.RBxx09.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx09.Size = New System.Drawing.Size(145, 20)
		Me.RBxx09.TabIndex = 75
		Me.RBxx09.Text = "ゲエズ数字（エチオピア）"
		Me.ToolTip2.SetToolTip(Me.RBxx09, "Ge'ez (Amharic, Ethiopic) numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx09, "　፩ ፪ ፫ ፬ ፭ ፮ ፯ ፰ ፱　")
		Me.RBxx09.UseVisualStyleBackColor = False
		'
		'RBxx08
		'
		Me.RBxx08.AutoSize = True
		Me.RBxx08.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.RBxx08.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx08.Location = New System.Drawing.Point(1, 1708)
		Me.RBxx08.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx08.Name = "RBxx08"
		Me.RBxx08.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx08.Size = New System.Drawing.Size(145, 20)
		Me.RBxx08.TabIndex = 73
		Me.RBxx08.Text = "キリル数字"
		Me.ToolTip2.SetToolTip(Me.RBxx08, "Cyrillic numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx08, "А В Г Д Є Ѕ З И Ѳ")
		Me.RBxx08.UseVisualStyleBackColor = False
		'
		'RBxx07
		'
		Me.RBxx07.AutoSize = True
		Me.RBxx07.BackColor = System.Drawing.Color.Gainsboro
		Me.RBxx07.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx07.Location = New System.Drawing.Point(1, 1666)
		Me.RBxx07.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx07.Name = "RBxx07"
		Me.RBxx07.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx07.Size = New System.Drawing.Size(145, 20)
		Me.RBxx07.TabIndex = 71
		Me.RBxx07.Text = "アルメニア数字"
		Me.ToolTip2.SetToolTip(Me.RBxx07, "Armenian numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx07, "Ա Բ Գ Դ Ե Զ Է Ը Թ")
		Me.RBxx07.UseVisualStyleBackColor = False
		'
		'RBxx06
		'
		Me.RBxx06.AutoSize = True
		Me.RBxx06.BackColor = System.Drawing.Color.Orange
		Me.RBxx06.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx06.Location = New System.Drawing.Point(1, 1645)
		Me.RBxx06.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx06.Name = "RBxx06"
		Me.RBxx06.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx06.Size = New System.Drawing.Size(145, 20)
		Me.RBxx06.TabIndex = 70
		Me.RBxx06.Text = "グルジア数字（ジョージア）"
		Me.ToolTip2.SetToolTip(Me.RBxx06, "Georgian numerals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ムヘドルリ (Mkhedruli 戦士文字…現行のグルジア文字)")
		Me.ToolTip1.SetToolTip(Me.RBxx06, "ა ბ გ დ ე ვ ზ ჱ თ")
		Me.RBxx06.UseVisualStyleBackColor = False
		'
		'RBxx05
		'
		Me.RBxx05.AutoSize = True
		Me.RBxx05.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.RBxx05.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx05.Location = New System.Drawing.Point(1, 1582)
		Me.RBxx05.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx05.Name = "RBxx05"
		Me.RBxx05.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx05.Size = New System.Drawing.Size(145, 20)
		Me.RBxx05.TabIndex = 67
		Me.RBxx05.Text = "ゴート数字"
		Me.ToolTip2.SetToolTip(Me.RBxx05, "Gothic numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx05, "")
		Me.RBxx05.UseVisualStyleBackColor = False
		'
		'RBxx04
		'
		Me.RBxx04.AutoSize = True
		Me.RBxx04.BackColor = System.Drawing.Color.Wheat
		Me.RBxx04.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx04.Location = New System.Drawing.Point(1, 1540)
		Me.RBxx04.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx04.Name = "RBxx04"
		Me.RBxx04.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx04.Size = New System.Drawing.Size(145, 20)
		Me.RBxx04.TabIndex = 65
		Me.RBxx04.Text = "コプト数字"
		Me.ToolTip2.SetToolTip(Me.RBxx04, "Coptic numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx04, "")
		Me.RBxx04.UseVisualStyleBackColor = False
		'
		'RBxx03
		'
		Me.RBxx03.AutoSize = True
		Me.RBxx03.BackColor = System.Drawing.Color.LightCyan
		Me.RBxx03.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx03.Location = New System.Drawing.Point(1, 1498)
		Me.RBxx03.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx03.Name = "RBxx03"
		Me.RBxx03.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx03.Size = New System.Drawing.Size(145, 20)
		Me.RBxx03.TabIndex = 62
		Me.RBxx03.Text = "ギリシア数字・イオニア式"
		Me.ToolTip2.SetToolTip(Me.RBxx03, "Greek numerals (Ionian, Milesian, Alexandrian, alphabetic numerals)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.ToolTip1.SetToolTip(Me.RBxx03, "Α Β Γ Δ Ε Ϛ Ζ Η Θ")
		Me.RBxx03.UseVisualStyleBackColor = False
		'
		'RBxx02
		'
		Me.RBxx02.AutoSize = True
		Me.RBxx02.BackColor = System.Drawing.Color.PaleTurquoise
		Me.RBxx02.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx02.Location = New System.Drawing.Point(1, 1456)
		Me.RBxx02.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx02.Name = "RBxx02"
		Me.RBxx02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx02.Size = New System.Drawing.Size(145, 20)
		Me.RBxx02.TabIndex = 60
		Me.RBxx02.Text = "ギリシア数字・アッティカ式"
		Me.ToolTip2.SetToolTip(Me.RBxx02, "Attic numerals (ancient Greeks, Herodianic, acrophonic numerals)")
		Me.ToolTip1.SetToolTip(Me.RBxx02, "Ι ΙΙ ΙΙΙ ΙΙΙΙ Π ΠΙ ΠΙΙ ΠΙΙΙ ΠΙΙΙΙ")
		Me.RBxx02.UseVisualStyleBackColor = False
		'
		'RBxx01
		'
		Me.RBxx01.AutoSize = True
		Me.RBxx01.BackColor = System.Drawing.Color.LavenderBlush
		Me.RBxx01.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxx01.Location = New System.Drawing.Point(1, 1393)
		Me.RBxx01.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxx01.Name = "RBxx01"
		Me.RBxx01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxx01.Size = New System.Drawing.Size(145, 20)
		Me.RBxx01.TabIndex = 58
		Me.RBxx01.Text = "ローマ数字"
		Me.ToolTip2.SetToolTip(Me.RBxx01, "Roman numerals")
		Me.ToolTip1.SetToolTip(Me.RBxx01, "Ⅰ Ⅱ Ⅲ Ⅳ Ⅴ Ⅵ Ⅶ Ⅷ Ⅸ")
		Me.RBxx01.UseVisualStyleBackColor = False
		'
		'RBxL55
		'
		Me.RBxL55.AutoSize = True
		Me.RBxL55.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL55.Location = New System.Drawing.Point(1, 862)
		Me.RBxL55.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL55.Name = "RBxL55"
		Me.RBxL55.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL55.Size = New System.Drawing.Size(145, 20)
		Me.RBxL55.TabIndex = 38
		Me.RBxL55.Text = "下付き数字"
		Me.ToolTip2.SetToolTip(Me.RBxL55, "Subscript")
		Me.ToolTip1.SetToolTip(Me.RBxL55, "₀₁₂₃₄₅₆₇₈₉")
		Me.RBxL55.UseVisualStyleBackColor = False
		'
		'RBxL54
		'
		Me.RBxL54.AutoSize = True
		Me.RBxL54.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL54.Location = New System.Drawing.Point(1, 841)
		Me.RBxL54.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL54.Name = "RBxL54"
		Me.RBxL54.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL54.Size = New System.Drawing.Size(145, 20)
		Me.RBxL54.TabIndex = 37
		Me.RBxL54.Text = "上付き数字"
		Me.ToolTip2.SetToolTip(Me.RBxL54, "Superscript")
		Me.ToolTip1.SetToolTip(Me.RBxL54, "⁰¹²³⁴⁵⁶⁷⁸⁹")
		Me.RBxL54.UseVisualStyleBackColor = False
		'
		'RBxL53
		'
		Me.RBxL53.AutoSize = True
		Me.RBxL53.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
		Me.RBxL53.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL53.Location = New System.Drawing.Point(1, 274)
		Me.RBxL53.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL53.Name = "RBxL53"
		Me.RBxL53.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL53.Size = New System.Drawing.Size(145, 20)
		Me.RBxL53.TabIndex = 8
		Me.RBxL53.Text = "チャクマ数字"
		Me.ToolTip2.SetToolTip(Me.RBxL53, "Chakma digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
		Me.ToolTip1.SetToolTip(Me.RBxL53, "𑄶𑄷𑄸𑄹𑄺𑄻𑄼𑄽𑄾𑄿")
		Me.RBxL53.UseVisualStyleBackColor = False
		'
		'RBxL47
		'
		Me.RBxL47.AutoSize = True
		Me.RBxL47.BackColor = System.Drawing.Color.Chocolate
		Me.RBxL47.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL47.Location = New System.Drawing.Point(1, 820)
		Me.RBxL47.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL47.Name = "RBxL47"
		Me.RBxL47.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL47.Size = New System.Drawing.Size(145, 20)
		Me.RBxL47.TabIndex = 36
		Me.RBxL47.Text = "ヴァイ数字（リベリア）"
		Me.ToolTip2.SetToolTip(Me.RBxL47, "Vai digits (Liberia, Sierra Leone)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(West Africa)")
		Me.ToolTip1.SetToolTip(Me.RBxL47, "꘠꘡꘢꘣꘤꘥꘦꘧꘨꘩")
		Me.RBxL47.UseVisualStyleBackColor = False
		'
		'RBxL49
		'
		Me.RBxL49.AutoSize = True
		Me.RBxL49.BackColor = System.Drawing.Color.PeachPuff
		Me.RBxL49.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL49.Location = New System.Drawing.Point(1, 694)
		Me.RBxL49.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL49.Name = "RBxL49"
		Me.RBxL49.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL49.Size = New System.Drawing.Size(145, 20)
		Me.RBxL49.TabIndex = 31
		Me.RBxL49.Text = "スンダ数字(インドネシア)"
		Me.ToolTip2.SetToolTip(Me.RBxL49, "Sundanese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Java)")
		Me.ToolTip1.SetToolTip(Me.RBxL49, "᮰᮱᮲᮳᮴᮵᮶᮷᮸᮹")
		Me.RBxL49.UseVisualStyleBackColor = False
		'
		'RBxL40
		'
		Me.RBxL40.AutoSize = True
		Me.RBxL40.BackColor = System.Drawing.Color.LightGreen
		Me.RBxL40.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL40.Location = New System.Drawing.Point(1, 295)
		Me.RBxL40.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL40.Name = "RBxL40"
		Me.RBxL40.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL40.Size = New System.Drawing.Size(145, 20)
		Me.RBxL40.TabIndex = 12
		Me.RBxL40.Text = "マニプール数字"
		Me.ToolTip2.SetToolTip(Me.RBxL40, "Meetei Mayek digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Manipur," &
				" India)")
		Me.ToolTip1.SetToolTip(Me.RBxL40, "꯰꯱꯲꯳꯴꯵꯶꯷꯸꯹")
		Me.RBxL40.UseVisualStyleBackColor = False
		'
		'RBxL41
		'
		Me.RBxL41.AutoSize = True
		Me.RBxL41.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(110, Byte), Integer))
		Me.RBxL41.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL41.Location = New System.Drawing.Point(1, 589)
		Me.RBxL41.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL41.Name = "RBxL41"
		Me.RBxL41.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL41.Size = New System.Drawing.Size(145, 20)
		Me.RBxL41.TabIndex = 17
		Me.RBxL41.Text = "チャム数字（カンボジア）"
		Me.ToolTip2.SetToolTip(Me.RBxL41, "Cham digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cambodia)")
		Me.ToolTip1.SetToolTip(Me.RBxL41, "꩐꩑꩒꩓꩔꩕꩖꩗꩘꩙")
		Me.RBxL41.UseVisualStyleBackColor = False
		'
		'RBxL45
		'
		Me.RBxL45.AutoSize = True
		Me.RBxL45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(90, Byte), Integer))
		Me.RBxL45.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL45.Location = New System.Drawing.Point(1, 400)
		Me.RBxL45.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL45.Name = "RBxL45"
		Me.RBxL45.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL45.Size = New System.Drawing.Size(145, 20)
		Me.RBxL45.TabIndex = 26
		Me.RBxL45.Text = "カヤー数字（ミャンマー）"
		Me.ToolTip2.SetToolTip(Me.RBxL45, "Kayah Li digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Myanmar, Thailand)")
		Me.ToolTip1.SetToolTip(Me.RBxL45, "꤀꤁꤂꤃꤄꤅꤆꤇꤈꤉")
		Me.RBxL45.UseVisualStyleBackColor = False
		'
		'RBxL48
		'
		Me.RBxL48.AutoSize = True
		Me.RBxL48.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL48.Location = New System.Drawing.Point(1, 883)
		Me.RBxL48.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL48.Name = "RBxL48"
		Me.RBxL48.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL48.Size = New System.Drawing.Size(145, 20)
		Me.RBxL48.TabIndex = 39
		Me.RBxL48.Text = "全角数字"
		Me.ToolTip2.SetToolTip(Me.RBxL48, "Fullwidth")
		Me.ToolTip1.SetToolTip(Me.RBxL48, "０１２３４５６７８９")
		Me.RBxL48.UseVisualStyleBackColor = False
		'
		'RBxL39
		'
		Me.RBxL39.AutoSize = True
		Me.RBxL39.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
		Me.RBxL39.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL39.Location = New System.Drawing.Point(1, 232)
		Me.RBxL39.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL39.Name = "RBxL39"
		Me.RBxL39.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL39.Size = New System.Drawing.Size(145, 20)
		Me.RBxL39.TabIndex = 11
		Me.RBxL39.Text = "オル・チキ数字"
		Me.ToolTip2.SetToolTip(Me.RBxL39, "Ol Chiki digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
		Me.ToolTip1.SetToolTip(Me.RBxL39, "᱐᱑᱒᱓᱔᱕᱖᱗᱘᱙")
		Me.RBxL39.UseVisualStyleBackColor = False
		'
		'RBxL38
		'
		Me.RBxL38.AutoSize = True
		Me.RBxL38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
		Me.RBxL38.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL38.Location = New System.Drawing.Point(1, 190)
		Me.RBxL38.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL38.Name = "RBxL38"
		Me.RBxL38.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL38.Size = New System.Drawing.Size(145, 20)
		Me.RBxL38.TabIndex = 4
		Me.RBxL38.Text = "サウラーシュトラ数字"
		Me.ToolTip2.SetToolTip(Me.RBxL38, "Saurashtra digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
		Me.ToolTip1.SetToolTip(Me.RBxL38, "꣐꣑꣒꣓꣔꣕꣖꣗꣘꣙")
		Me.RBxL38.UseVisualStyleBackColor = False
		'
		'RBxL46
		'
		Me.RBxL46.AutoSize = True
		Me.RBxL46.BackColor = System.Drawing.Color.PeachPuff
		Me.RBxL46.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL46.Location = New System.Drawing.Point(1, 715)
		Me.RBxL46.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL46.Name = "RBxL46"
		Me.RBxL46.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL46.Size = New System.Drawing.Size(145, 20)
		Me.RBxL46.TabIndex = 32
		Me.RBxL46.Text = "ジャワ数字(インドネシア)"
		Me.ToolTip2.SetToolTip(Me.RBxL46, "Javanese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Java)")
		Me.ToolTip1.SetToolTip(Me.RBxL46, "꧐꧑꧒꧓꧔꧕꧖꧗꧘꧙")
		Me.RBxL46.UseVisualStyleBackColor = False
		'
		'RBxL44
		'
		Me.RBxL44.AutoSize = True
		Me.RBxL44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(120, Byte), Integer))
		Me.RBxL44.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL44.Location = New System.Drawing.Point(1, 421)
		Me.RBxL44.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL44.Name = "RBxL44"
		Me.RBxL44.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL44.Size = New System.Drawing.Size(145, 20)
		Me.RBxL44.TabIndex = 25
		Me.RBxL44.Text = "シャン数字（ミャンマー）"
		Me.ToolTip2.SetToolTip(Me.RBxL44, "Myanmar Shan digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)")
		Me.ToolTip1.SetToolTip(Me.RBxL44, "႐႑႒႓႔႕႖႗႘႙")
		Me.RBxL44.UseVisualStyleBackColor = False
		'
		'RBxL42
		'
		Me.RBxL42.AutoSize = True
		Me.RBxL42.BackColor = System.Drawing.Color.Gainsboro
		Me.RBxL42.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL42.Location = New System.Drawing.Point(1, 505)
		Me.RBxL42.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL42.Name = "RBxL42"
		Me.RBxL42.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL42.Size = New System.Drawing.Size(145, 20)
		Me.RBxL42.TabIndex = 21
		Me.RBxL42.Text = "タム数字（タイ・タム）"
		Me.ToolTip2.SetToolTip(Me.RBxL42, "Tai Tham Tham digits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Lanna, Tai Lü, Khün, Northern Thai)")
		Me.ToolTip1.SetToolTip(Me.RBxL42, "᪐᪑᪒᪓᪔᪕᪖᪗᪘᪙")
		Me.RBxL42.UseVisualStyleBackColor = False
		'
		'RBxL43
		'
		Me.RBxL43.AutoSize = True
		Me.RBxL43.BackColor = System.Drawing.Color.Gainsboro
		Me.RBxL43.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL43.Location = New System.Drawing.Point(1, 484)
		Me.RBxL43.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL43.Name = "RBxL43"
		Me.RBxL43.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL43.Size = New System.Drawing.Size(145, 20)
		Me.RBxL43.TabIndex = 22
		Me.RBxL43.Text = "ホーラ数字（タイ・タム）"
		Me.ToolTip2.SetToolTip(Me.RBxL43, "Tai Tham Hola digits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Lanna, Tai Lü, Khün, Northern Thai)")
		Me.ToolTip1.SetToolTip(Me.RBxL43, "᪀᪁᪂᪃᪄᪅᪆᪇᪈᪉")
		Me.RBxL43.UseVisualStyleBackColor = False
		'
		'RBxL37
		'
		Me.RBxL37.AutoSize = True
		Me.RBxL37.BackColor = System.Drawing.Color.Orange
		Me.RBxL37.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL37.Location = New System.Drawing.Point(1, 631)
		Me.RBxL37.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL37.Name = "RBxL37"
		Me.RBxL37.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL37.Size = New System.Drawing.Size(145, 20)
		Me.RBxL37.TabIndex = 28
		Me.RBxL37.Text = "レプチャ数字（ブータン）"
		Me.ToolTip2.SetToolTip(Me.RBxL37, "Lepcha digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bhutan, Sikkim, India)")
		Me.ToolTip1.SetToolTip(Me.RBxL37, "᱀᱁᱂᱃᱄᱅᱆᱇᱈᱉")
		Me.RBxL37.UseVisualStyleBackColor = False
		'
		'RBxL33
		'
		Me.RBxL33.AutoSize = True
		Me.RBxL33.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.RBxL33.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL33.Location = New System.Drawing.Point(1, 925)
		Me.RBxL33.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL33.Name = "RBxL33"
		Me.RBxL33.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL33.Size = New System.Drawing.Size(145, 20)
		Me.RBxL33.TabIndex = 41
		Me.RBxL33.Text = "二重線"
		Me.ToolTip2.SetToolTip(Me.RBxL33, "Double Struck (Open Face, Blackboard Bold)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical " &
				"Alphanumeric Characters]")
		Me.ToolTip1.SetToolTip(Me.RBxL33, "𝟘𝟙𝟚𝟛𝟜𝟝𝟞𝟟𝟠𝟡")
		Me.RBxL33.UseVisualStyleBackColor = False
		'
		'RBxL32
		'
		Me.RBxL32.AutoSize = True
		Me.RBxL32.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.RBxL32.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL32.Location = New System.Drawing.Point(1, 904)
		Me.RBxL32.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL32.Name = "RBxL32"
		Me.RBxL32.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL32.Size = New System.Drawing.Size(145, 20)
		Me.RBxL32.TabIndex = 40
		Me.RBxL32.Text = "太字"
		Me.ToolTip2.SetToolTip(Me.RBxL32, "Bold " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
		Me.ToolTip1.SetToolTip(Me.RBxL32, "𝟎𝟏𝟐𝟑𝟒𝟓𝟔𝟕𝟖𝟗")
		Me.RBxL32.UseVisualStyleBackColor = False
		'
		'RBxL35
		'
		Me.RBxL35.AutoSize = True
		Me.RBxL35.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.RBxL35.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL35.Location = New System.Drawing.Point(1, 967)
		Me.RBxL35.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL35.Name = "RBxL35"
		Me.RBxL35.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL35.Size = New System.Drawing.Size(145, 20)
		Me.RBxL35.TabIndex = 43
		Me.RBxL35.Text = "太字のゴシック体"
		Me.ToolTip2.SetToolTip(Me.RBxL35, "Bold Sans Serif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
		Me.ToolTip1.SetToolTip(Me.RBxL35, "𝟬𝟭𝟮𝟯𝟰𝟱𝟲𝟳𝟴𝟵")
		Me.RBxL35.UseVisualStyleBackColor = False
		'
		'RBxL34
		'
		Me.RBxL34.AutoSize = True
		Me.RBxL34.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.RBxL34.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL34.Location = New System.Drawing.Point(1, 946)
		Me.RBxL34.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL34.Name = "RBxL34"
		Me.RBxL34.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL34.Size = New System.Drawing.Size(145, 20)
		Me.RBxL34.TabIndex = 42
		Me.RBxL34.Text = "ゴシック体"
		Me.ToolTip2.SetToolTip(Me.RBxL34, "Sans Serif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
		Me.ToolTip1.SetToolTip(Me.RBxL34, "𝟢𝟣𝟤𝟥𝟦𝟧𝟨𝟩𝟪𝟫")
		Me.RBxL34.UseVisualStyleBackColor = False
		'
		'RBxL36
		'
		Me.RBxL36.AutoSize = True
		Me.RBxL36.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.RBxL36.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL36.Location = New System.Drawing.Point(1, 988)
		Me.RBxL36.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL36.Name = "RBxL36"
		Me.RBxL36.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL36.Size = New System.Drawing.Size(145, 20)
		Me.RBxL36.TabIndex = 44
		Me.RBxL36.Text = "等幅フォント"
		Me.ToolTip2.SetToolTip(Me.RBxL36, "Monospace" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
		Me.ToolTip1.SetToolTip(Me.RBxL36, "𝟶𝟷𝟸𝟹𝟺𝟻𝟼𝟽𝟾𝟿")
		Me.RBxL36.UseVisualStyleBackColor = False
		'
		'RBxL26
		'
		Me.RBxL26.AutoSize = True
		Me.RBxL26.BackColor = System.Drawing.Color.Gold
		Me.RBxL26.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL26.Location = New System.Drawing.Point(1, 1156)
		Me.RBxL26.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL26.Name = "RBxL26"
		Me.RBxL26.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL26.Size = New System.Drawing.Size(145, 20)
		Me.RBxL26.TabIndex = 52
		Me.RBxL26.Text = "チュノム数字（ベトナム）"
		Me.ToolTip2.SetToolTip(Me.RBxL26, "Vietnamese numerals (Native)")
		Me.ToolTip1.SetToolTip(Me.RBxL26, "𥘶𠬠𠄩𠀧𦊚𠄼𦒹𦉱𠔭𠃩")
		Me.RBxL26.UseVisualStyleBackColor = False
		'
		'RBxL25
		'
		Me.RBxL25.AutoSize = True
		Me.RBxL25.BackColor = System.Drawing.Color.Gold
		Me.RBxL25.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL25.Location = New System.Drawing.Point(1, 1135)
		Me.RBxL25.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL25.Name = "RBxL25"
		Me.RBxL25.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL25.Size = New System.Drawing.Size(145, 20)
		Me.RBxL25.TabIndex = 51
		Me.RBxL25.Text = "ハングル数字"
		Me.ToolTip2.SetToolTip(Me.RBxL25, "Korean numerals")
		Me.ToolTip1.SetToolTip(Me.RBxL25, "영일이삼사오육칠팔구")
		Me.RBxL25.UseVisualStyleBackColor = False
		'
		'RBxL02
		'
		Me.RBxL02.AutoSize = True
		Me.RBxL02.BackColor = System.Drawing.Color.PaleGoldenrod
		Me.RBxL02.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL02.Location = New System.Drawing.Point(1, 43)
		Me.RBxL02.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL02.Name = "RBxL02"
		Me.RBxL02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL02.Size = New System.Drawing.Size(145, 20)
		Me.RBxL02.TabIndex = 3
		Me.RBxL02.Text = "ペルシア数字"
		Me.ToolTip2.SetToolTip(Me.RBxL02, "Extended Arabic-Indic digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Persian / Per" & "so-Arabic variant)")
		Me.ToolTip1.SetToolTip(Me.RBxL02, "۰۱۲۳۴۵۶۷۸۹")
		Me.RBxL02.UseVisualStyleBackColor = False
		'
		'RBxL19
		'
		Me.RBxL19.AutoSize = True
		Me.RBxL19.BackColor = System.Drawing.Color.Gold
		Me.RBxL19.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL19.Location = New System.Drawing.Point(1, 1009)
		Me.RBxL19.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL19.Name = "RBxL19"
		Me.RBxL19.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL19.Size = New System.Drawing.Size(145, 20)
		Me.RBxL19.TabIndex = 45
		Me.RBxL19.Text = "漢数字・常用（小写）"
		Me.ToolTip2.SetToolTip(Me.RBxL19, "Chinese / Japanese numerals (Basic numbers)")
		Me.ToolTip1.SetToolTip(Me.RBxL19, "〇一二三四五六七八九")
		Me.RBxL19.UseVisualStyleBackColor = False
		'
		'RBxL00
		'
		Me.RBxL00.AutoSize = True
		Me.RBxL00.BackColor = System.Drawing.Color.Honeydew
		Me.RBxL00.Checked = True
		Me.RBxL00.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL00.Location = New System.Drawing.Point(1, 1)
		Me.RBxL00.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL00.Name = "RBxL00"
		Me.RBxL00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL00.Size = New System.Drawing.Size(145, 20)
		Me.RBxL00.TabIndex = 1
		Me.RBxL00.TabStop = True
		Me.RBxL00.Text = "アラビア数字(算用数字)"
		Me.ToolTip2.SetToolTip(Me.RBxL00, "Arabic numerals (Western Arabic)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（インド・アラビア数字）(Hindu" &
				"-Arabic numerals)")
		Me.ToolTip1.SetToolTip(Me.RBxL00, "0123456789")
		Me.RBxL00.UseVisualStyleBackColor = False
		'
		'RBxL01
		'
		Me.RBxL01.AutoSize = True
		Me.RBxL01.BackColor = System.Drawing.Color.LemonChiffon
		Me.RBxL01.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL01.Location = New System.Drawing.Point(1, 22)
		Me.RBxL01.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL01.Name = "RBxL01"
		Me.RBxL01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL01.Size = New System.Drawing.Size(145, 20)
		Me.RBxL01.TabIndex = 2
		Me.RBxL01.Text = "アラビア・インド数字"
		Me.ToolTip2.SetToolTip(Me.RBxL01, "Arabic-Indic digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Eastern Arabic)")
		Me.ToolTip1.SetToolTip(Me.RBxL01, "٠١٢٣٤٥٦٧٨٩")
		Me.RBxL01.UseVisualStyleBackColor = False
		'
		'RBxL03
		'
		Me.RBxL03.AutoSize = True
		Me.RBxL03.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
		Me.RBxL03.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL03.Location = New System.Drawing.Point(1, 211)
		Me.RBxL03.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL03.Name = "RBxL03"
		Me.RBxL03.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL03.Size = New System.Drawing.Size(145, 20)
		Me.RBxL03.TabIndex = 10
		Me.RBxL03.Text = "オリヤー数字"
		Me.ToolTip2.SetToolTip(Me.RBxL03, "Oriya digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
		Me.ToolTip1.SetToolTip(Me.RBxL03, "୦୧୨୩୪୫୬୭୮୯      ")
		Me.RBxL03.UseVisualStyleBackColor = False
		'
		'RBxL04
		'
		Me.RBxL04.AutoSize = True
		Me.RBxL04.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
		Me.RBxL04.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL04.Location = New System.Drawing.Point(1, 337)
		Me.RBxL04.Margin = New System.Windows.Forms.Padding(0)
		Me.RBxL04.Name = "RBxL04"
		Me.RBxL04.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
		Me.RBxL04.Size = New System.Drawing.Size(145, 20)
		Me.RBxL04.TabIndex = 14
		Me.RBxL04.Text = "カンナダ数字"
		Me.ToolTip2.SetToolTip(Me.RBxL04, "Kannada digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
		Me.ToolTip1.SetToolTip(Me.RBxL04, "೦೧೨೩೪೫೬೭೮೯   ")
		Me.RBxL04.UseVisualStyleBackColor = False
		'
		'RBxL05
		'
		Me.RBxL05.AutoSize = True
		Me.RBxL05.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
		Me.RBxL05.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RBxL05.Location = New System.Drawing.Point(1, 169)
	End Sub
#End Region
End Class
