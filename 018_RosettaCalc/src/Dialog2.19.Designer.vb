Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBcf03
        '
        Me.RBcf03.Size = New System.Drawing.Size(24, 19)
        Me.RBcf03.TabIndex = 482
        Me.RBcf03.Tag = "Cuneiform"
        Me.RBcf03.Text = "D"
        Me.RBcf03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf03, "𒀸 𒐀 𒐁 𒐂 𒐃 𒐄 𒐅 𒐆 𒐇")
        Me.ToolTip2.SetToolTip(Me.RBcf03, "[一の位・Ｄ]　横型－最少列　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　列数がなるだけ少なくなるように構成した様式です。")
        Me.RBcf03.UseVisualStyleBackColor = False
        '
        'RBcf02
        '
        Me.RBcf02.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.RBcf02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf02.Location = New System.Drawing.Point(51, 1)
        Me.RBcf02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf02.Name = "RBcf02"
        Me.RBcf02.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf02.Size = New System.Drawing.Size(24, 19)
        Me.RBcf02.TabIndex = 481
        Me.RBcf02.Tag = "Cuneiform"
        Me.RBcf02.Text = "C"
        Me.RBcf02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf02, "𒁹 𒈫 𒐈 𒑖 𒐊 𒐋 𒐌 𒐍 𒑉")
        Me.ToolTip2.SetToolTip(Me.RBcf02, "[一の位・Ｃ]　縦型－略記法　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　新アッシリア王国で使われたとされる [4] の表現を含む様式です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（組み合わせのバリエーションの一端を示したものであり未検証です）")
        Me.RBcf02.UseVisualStyleBackColor = False
        '
        'RBcf00
        '
        Me.RBcf00.BackColor = System.Drawing.Color.Beige
        Me.RBcf00.Checked = True
        Me.RBcf00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf00.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf00.Location = New System.Drawing.Point(1, 1)
        Me.RBcf00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf00.Name = "RBcf00"
        Me.RBcf00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBcf00.Size = New System.Drawing.Size(24, 19)
        Me.RBcf00.TabIndex = 479
        Me.RBcf00.TabStop = True
        Me.RBcf00.Tag = "Cuneiform"
        Me.RBcf00.Text = "A"
        Me.RBcf00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf00, "𒁹 𒈫 𒐈 𒐉 𒐊 𒐋 𒑃 𒐍 𒐎")
        Me.ToolTip2.SetToolTip(Me.RBcf00, "[一の位・Ａ]　縦型－標準（シュメール・アッカド）　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　シュメール・アッカド式の楔形文字による数値表現の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　多くで使われたと思われる、標準的な様式です。")
        Me.RBcf00.UseVisualStyleBackColor = False
        '
        'RBcf01
        '
        Me.RBcf01.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.RBcf01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf01.Location = New System.Drawing.Point(26, 1)
        Me.RBcf01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf01.Name = "RBcf01"
        Me.RBcf01.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf01.Size = New System.Drawing.Size(24, 19)
        Me.RBcf01.TabIndex = 480
        Me.RBcf01.Tag = "Cuneiform"
        Me.RBcf01.Text = "B"
        Me.RBcf01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf01, "𒁹 𒈫 𒐈 𒐼 𒐊 𒐋 𒑂 𒑄 𒑆")
        Me.ToolTip2.SetToolTip(Me.RBcf01, "[一の位・Ｂ]　縦型－バビロニア　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　おもにバビロニア王国で使われたとされる様式です。")
        Me.RBcf01.UseVisualStyleBackColor = False
        '
        'ButtonEgyptianHieroglyphs
        '
        Me.ButtonEgyptianHieroglyphs.BackColor = System.Drawing.Color.Orange
        Me.ButtonEgyptianHieroglyphs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEgyptianHieroglyphs.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEgyptianHieroglyphs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEgyptianHieroglyphs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEgyptianHieroglyphs.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEgyptianHieroglyphs.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEgyptianHieroglyphs.Name = "ButtonEgyptianHieroglyphs"
        Me.ButtonEgyptianHieroglyphs.Size = New System.Drawing.Size(370, 20)
        Me.ButtonEgyptianHieroglyphs.TabIndex = 477
        Me.ButtonEgyptianHieroglyphs.Text = "ヒエログリフ数字　Egyptian Hieroglyphs"
        Me.ToolTip1.SetToolTip(Me.ButtonEgyptianHieroglyphs, "")
        Me.ToolTip2.SetToolTip(Me.ButtonEgyptianHieroglyphs, "クリックすると説明が表示されます。")
        Me.ButtonEgyptianHieroglyphs.UseVisualStyleBackColor = False
        '
        'ButtonGothic
        '
        Me.ButtonGothic.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel214.SetColumnSpan(Me.ButtonGothic, 2)
        Me.ButtonGothic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGothic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGothic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGothic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGothic.Location = New System.Drawing.Point(1, 1)
        Me.ButtonGothic.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGothic.Name = "ButtonGothic"
        Me.ButtonGothic.Size = New System.Drawing.Size(362, 20)
        Me.ButtonGothic.TabIndex = 477
        Me.ButtonGothic.Text = "ゴート数字　Gothic"
        Me.ToolTip2.SetToolTip(Me.ButtonGothic, "（[Analecta], [Code2001], [FreeSerif], [Junicode], [MPH 2B ダマセ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[Noto Sans Gothic], [Quivira], [花園明朝A]  などの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonGothic, "")
        Me.ButtonGothic.UseVisualStyleBackColor = False
        '
        'RBrx4
        '
        Me.RBrx4.AutoSize = True
        Me.RBrx4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx4, 2)
        Me.RBrx4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx4.Font = New System.Drawing.Font("Doulos SIL", 6.75!)
        Me.RBrx4.Location = New System.Drawing.Point(232, 20)
        Me.RBrx4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx4.Name = "RBrx4"
        Me.RBrx4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx4.Size = New System.Drawing.Size(153, 18)
        Me.RBrx4.TabIndex = 5
        Me.RBrx4.Text = "I X C ↀ ↂ  ↈ  |X̅|  |C̅|  |M̅|"
        Me.RBrx4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx4, "I  X  C   ↀ ↂ ↈ  |X̅|  |C̅|  |M̅|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L   Ⅾ  ↁ  ↇ   |V̅|  |L̅|  |D̅|")
        Me.ToolTip2.SetToolTip(Me.RBrx4, "【表現 ④】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「表現 ③」を基本に、「表現 ②」の合成済み単一文字を使う場面を増やした書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[100,000]未満の[500][1,000][5,000][10,000][50,000]には「表現 ②」で設けられた合成済み単一文字を使います。")
        Me.RBrx4.UseVisualStyleBackColor = False
        '
        'RBrx1
        '
        Me.RBrx1.AutoSize = True
        Me.RBrx1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx1, 2)
        Me.RBrx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx1.Font = New System.Drawing.Font("Doulos SIL", 6.75!)
        Me.RBrx1.Location = New System.Drawing.Point(78, 1)
        Me.RBrx1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx1.Name = "RBrx1"
        Me.RBrx1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx1.Size = New System.Drawing.Size(153, 18)
        Me.RBrx1.TabIndex = 4
        Me.RBrx1.Text = ""
        Me.RBrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx1, "")
        Me.ToolTip2.SetToolTip(Me.RBrx1, "【表現 ①】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　500以上の数字にローマ数字の[Ｃ]や[逆向きのＣ]を用いる、古い書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "　ローマ数字の基本の文字（I,V,X,L,C,D,M）は下位をあらわし、500から先の[D]と[M]は使われず" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "　代わりに[Ｃ]や[逆向きのＣ]や[Ｉ]を組み合わせた複数文字の表現となります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "※この「①」では、減算則を用いると、400と1,000など一部の数値で表現が重複します。")
        Me.RBrx1.UseVisualStyleBackColor = False
        '
        'RBrx8
        '
        Me.RBrx8.AutoSize = True
        Me.RBrx8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.RBrx8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx8.Font = New System.Drawing.Font("Doulos SIL", 8.25!)
        Me.RBrx8.Location = New System.Drawing.Point(543, 20)
        Me.RBrx8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx8.Name = "RBrx8"
        Me.RBrx8.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBrx8.Size = New System.Drawing.Size(74, 18)
        Me.RBrx8.TabIndex = 3
        Me.RBrx8.Text = "V $ $"
        Me.RBrx8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx8, "I  X  C  M   X $  C $  M $   X $ $  C $ $  M $ $" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D   V $  L $  D $   V $ $  L $ $  D $ $")
        Me.ToolTip2.SetToolTip(Me.RBrx8, "【表現 ⑧】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ローマ数字の基本の文字（I,V,X,L,C,D,M）を使い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1,000倍ごとに[ $ ]で区切って、繰り返せるようにしたことで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　大きな数を効率良く表現できるようにした、乗算則の書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この中ではもっとも大きな数値に対応します。（1,000桁まで）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例:[1,234,567]=[ I" & _
                Space(1) & "$ CCXXXIV $ DLXVII ]")
        Me.RBrx8.UseVisualStyleBackColor = False
        '
        'RBrx5
        '
        Me.RBrx5.AutoSize = True
        Me.RBrx5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx5, 2)
        Me.RBrx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx5.Font = New System.Drawing.Font("Doulos SIL", 8.25!)
        Me.RBrx5.Location = New System.Drawing.Point(386, 1)
        Me.RBrx5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx5.Name = "RBrx5"
        Me.RBrx5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx5.Size = New System.Drawing.Size(156, 18)
        Me.RBrx5.TabIndex = 6
        Me.RBrx5.Text = "I X C M  X̅  C̅  |X̅| |C̅| |M̅|  "
        Me.RBrx5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx5, "I  X  C  M   X̅   |I̅|  |X̅|  |C̅|  |M̅| " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D   V̅  L̅   |V̅|  |L̅|  |D̅|")
        Me.ToolTip2.SetToolTip(Me.RBrx5, "【表現 ⑤】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「表現 ③」の、上と左右を線で囲んで 100,000倍をあらわす書き方に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1,000～100,000未満の数値では、特別な文字は使わず" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ローマ数字の基本の文字の上に線を引いて 1,000倍をあらわす書き方を追加したものです。")
        Me.RBrx5.UseVisualStyleBackColor = False
        '
        'RBrx7
        '
        Me.RBrx7.AutoSize = True
        Me.RBrx7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBrx7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx7.Font = New System.Drawing.Font("Doulos SIL", 8.25!)
        Me.RBrx7.Location = New System.Drawing.Point(543, 1)
        Me.RBrx7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx7.Name = "RBrx7"
        Me.RBrx7.Padding = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.RBrx7.Size = New System.Drawing.Size(74, 18)
        Me.RBrx7.TabIndex = 2
        Me.RBrx7.Text = "V•M"
        Me.RBrx7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx7, "I  X  C   I•M  X•M  C•M  M•M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D   V•M  L•M  D•M")
        Me.ToolTip2.SetToolTip(Me.RBrx7, "【表現 ⑦】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ローマ数字の基本の文字（I,V,X,L,C,D,M）を使い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1,000以上は文字の右に[•M](=x1000)を付ける、乗算則の書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "例:[1,234,567]=[ MCCXXXIV•M DLXVII ]")
        Me.RBrx7.UseVisualStyleBackColor = False
        '
        'RBrx0
        '
        Me.RBrx0.AutoSize = True
        Me.RBrx0.BackColor = System.Drawing.Color.LavenderBlush
        Me.RBrx0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx0.Font = New System.Drawing.Font("Doulos SIL", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBrx0.Location = New System.Drawing.Point(1, 1)
        Me.RBrx0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx0.Name = "RBrx0"
        Me.RBrx0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel170.SetRowSpan(Me.RBrx0, 2)
        Me.RBrx0.Size = New System.Drawing.Size(76, 37)
        Me.RBrx0.TabIndex = 1
        Me.RBrx0.Text = "I  X  C  M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D"
        Me.RBrx0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx0, "I  X  C  M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D")
        Me.ToolTip2.SetToolTip(Me.RBrx0, resources.GetString("RBrx0.ToolTip"))
        Me.RBrx0.UseVisualStyleBackColor = False
        '
        'RBrx3
        '
        Me.RBrx3.AutoSize = True
        Me.RBrx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx3, 2)
        Me.RBrx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx3.Font = New System.Drawing.Font("Doulos SIL", 6.75!)
        Me.RBrx3.Location = New System.Drawing.Point(232, 1)
        Me.RBrx3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx3.Name = "RBrx3"
        Me.RBrx3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx3.Size = New System.Drawing.Size(153, 18)
        Me.RBrx3.TabIndex = 7
        Me.RBrx3.Text = "I X C M  ↂ  |I̅|  |X̅|  |C̅|  |M̅|"
        Me.RBrx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx3, "I  X  C  M   ↂ   |I̅|  |X̅|  |C̅|  |M̅|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D   ↁ  ↇ   |V̅|  |L̅|  |D̅|")
        Me.ToolTip2.SetToolTip(Me.RBrx3, "【表現 ③】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ローマ数字の基本の文字（I,V,X,L,C,D,M）の、上と左右を線で囲んで 100,000倍をあらわす書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　下位では、基本の文字（I,V,X,L,C,D,M）をすべて使い、それよ" & _
        "り上の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[100,000]未満の[5,000][10,000][50,000]には「表現 ②」で設けられた合成済み単一文字を使います。")
        Me.RBrx3.UseVisualStyleBackColor = False
        '
        'RBrx2
        '
        Me.RBrx2.AutoSize = True
        Me.RBrx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx2, 2)
        Me.RBrx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx2.Font = New System.Drawing.Font("Doulos SIL", 6.75!)
        Me.RBrx2.Location = New System.Drawing.Point(78, 20)
        Me.RBrx2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx2.Name = "RBrx2"
        Me.RBrx2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx2.Size = New System.Drawing.Size(153, 18)
        Me.RBrx2.TabIndex = 8
        Me.RBrx2.Text = ""
        Me.RBrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx2, "")
        Me.ToolTip2.SetToolTip(Me.RBrx2, "【表現 ②】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　500以上の数字にローマ数字の[Ｃ]や[逆向きのＣ]を用いる「表現 ①」を発展させ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[500][1,000][5,000][10,000]では複数文字を合成した単一の文字を用いる書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "※この「表現 ②」では、「表現 ①」の仕組みで発生していた重複の問題は解消されています。")
        Me.RBrx2.UseVisualStyleBackColor = False
        '
        'RBrx6
        '
        Me.RBrx6.AutoSize = True
        Me.RBrx6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RBrx6.Checked = True
        Me.TableLayoutPanel170.SetColumnSpan(Me.RBrx6, 2)
        Me.RBrx6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrx6.Font = New System.Drawing.Font("Doulos SIL", 8.25!)
        Me.RBrx6.Location = New System.Drawing.Point(386, 20)
        Me.RBrx6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrx6.Name = "RBrx6"
        Me.RBrx6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrx6.Size = New System.Drawing.Size(156, 18)
        Me.RBrx6.TabIndex = 9
        Me.RBrx6.TabStop = True
        Me.RBrx6.Text = "I X C M  X̅  C̅  M̅   X̿   C̿   M̿"
        Me.RBrx6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrx6, "I  X  C  M   X̅  C̅  M̅   X̿  C̿  M̿" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V  L  D   V̅  L̅  D̅   V̿  L̿  D̿")
        Me.ToolTip2.SetToolTip(Me.RBrx6, "【表現 ⑥】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ローマ数字の基本の文字（I,V,X,L,C,D,M）を使い、上に線を引く本数で 1,000の倍数をあらわす書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上線は２本までですが、十分に実用的な数値範囲が表現でき、わかりやすくな" & _
        "っています。")
        Me.RBrx6.UseVisualStyleBackColor = False
        '
        'RBc80
        '
        Me.RBc80.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc80.Checked = True
        Me.RBc80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc80.Location = New System.Drawing.Point(1, 1)
        Me.RBc80.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc80.Name = "RBc80"
        Me.RBc80.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc80.Size = New System.Drawing.Size(118, 20)
        Me.RBc80.TabIndex = 81
        Me.RBc80.TabStop = True
        Me.RBc80.Text = "[ ҂ ] を繰り返し"
        Me.RBc80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc80, "[ ҂ ]")
        Me.ToolTip2.SetToolTip(Me.RBc80, "1,000を示す記号[ ҂ ]を繰り返し使い、再利用する文字を増やす方式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大６桁[999,999]までを表現します。")
        Me.RBc80.UseVisualStyleBackColor = False
        '
        'RBc81
        '
        Me.RBc81.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc81.Location = New System.Drawing.Point(120, 1)
        Me.RBc81.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc81.Name = "RBc81"
        Me.RBc81.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc81.Size = New System.Drawing.Size(118, 20)
        Me.RBc81.TabIndex = 82
        Me.RBc81.Text = "[ ○ ] など７種類"
        Me.RBc81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc81, "[  ꙲][  ꙱][  ꙰][　҉][　҈][  ⃝][ ҂ ]")
        Me.ToolTip2.SetToolTip(Me.RBc81, "[ ○ ]など７種類の記号を使い、一の位の文字を繰り返し再利用する方式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大１０桁[9,999,999,999]までを表現します。（対応フォント少）")
        Me.RBc81.UseVisualStyleBackColor = False
        '
        'RBrt7
        '
        Me.RBrt7.AutoSize = True
        Me.RBrt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBrt7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt7.Location = New System.Drawing.Point(543, 1)
        Me.RBrt7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt7.Name = "RBrt7"
        Me.RBrt7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt7.Size = New System.Drawing.Size(74, 18)
        Me.RBrt7.TabIndex = 8
        Me.RBrt7.Tag = ""
        Me.RBrt7.Text = "ⅴⅰⅰ"
        Me.RBrt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt7, "ⅰ ⅰⅰ ⅰⅰⅰ ⅰⅴ ⅴ ⅴⅰ ⅴⅰⅰ ⅴⅰⅰⅰ ⅰⅹ ⅹ")
        Me.ToolTip2.SetToolTip(Me.RBrt7, "【ローマ単文字・小文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Unicodeでローマ数字向けに特に用意されている文字の小文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここでは「ローマ数字の単文字」と呼びます。組文字を使わない書き方で" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ラテン文字の全角文字ともやや趣が異なります。")
        Me.RBrt7.UseVisualStyleBackColor = False
        '
        'RBrt6
        '
        Me.RBrt6.AutoSize = True
        Me.RBrt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.RBrt6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt6.Location = New System.Drawing.Point(466, 1)
        Me.RBrt6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt6.Name = "RBrt6"
        Me.RBrt6.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt6.Size = New System.Drawing.Size(76, 18)
        Me.RBrt6.TabIndex = 7
        Me.RBrt6.Tag = ""
        Me.RBrt6.Text = "ⅤⅠⅠ"
        Me.RBrt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt6, "Ⅰ ⅠⅠ ⅠⅠⅠ ⅠⅤ Ⅴ ⅤⅠ ⅤⅠⅠ ⅤⅠⅠⅠ ⅠⅩ Ⅹ")
        Me.ToolTip2.SetToolTip(Me.RBrt6, "【ローマ単文字・大文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Unicodeでローマ数字向けに特に用意されている文字の大文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここでは「ローマ数字の単文字」と呼びます。組文字を使わない書き方で" & _
            "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ラテン文字の全角文字ともやや趣が異なります。")
        Me.RBrt6.UseVisualStyleBackColor = False
        '
        'RBrt5
        '
        Me.RBrt5.AutoSize = True
        Me.RBrt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RBrt5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt5.Location = New System.Drawing.Point(386, 1)
        Me.RBrt5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt5.Name = "RBrt5"
        Me.RBrt5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt5.Size = New System.Drawing.Size(79, 18)
        Me.RBrt5.TabIndex = 6
        Me.RBrt5.Tag = ""
        Me.RBrt5.Text = "ⅶ"
        Me.RBrt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt5, "ⅰ ⅱ ⅲ ⅳ ⅴ ⅵ ⅶ ⅷ ⅸ ⅹ")
        Me.ToolTip2.SetToolTip(Me.RBrt5, "【ローマ組文字・小文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Unicodeでローマ数字向けに特に用意されている「組文字」の小文字を使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　500未満の組文字は12（ⅻ）までしか用意されていないため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　13以上の表現は「ローマ数字の単文字」（右）と同じになります。")
        Me.RBrt5.UseVisualStyleBackColor = False
        '
        'RBrt3
        '
        Me.RBrt3.AutoSize = True
        Me.RBrt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.RBrt3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt3.Location = New System.Drawing.Point(232, 1)
        Me.RBrt3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt3.Name = "RBrt3"
        Me.RBrt3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt3.Size = New System.Drawing.Size(76, 18)
        Me.RBrt3.TabIndex = 5
        Me.RBrt3.Tag = ""
        Me.RBrt3.Text = "ｖｉｉ"
        Me.RBrt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt3, "ｉ ｉｉ ｉｉｉ ｉｖ ｖ ｖｉ ｖｉｉ ｖｉｉｉ ｉｘ ｘ")
        Me.ToolTip2.SetToolTip(Me.RBrt3, "【全角小文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「全角ラテン文字アルファベット」の小文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　電卓画面の「全」ボタンの相互変換により、半角小文字に変換も可能で" & _
            "す。")
        Me.RBrt3.UseVisualStyleBackColor = False
        '
        'RBrt1
        '
        Me.RBrt1.AutoSize = True
        Me.RBrt1.BackColor = System.Drawing.Color.LavenderBlush
        Me.RBrt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt1.Location = New System.Drawing.Point(78, 1)
        Me.RBrt1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt1.Name = "RBrt1"
        Me.RBrt1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt1.Size = New System.Drawing.Size(76, 18)
        Me.RBrt1.TabIndex = 4
        Me.RBrt1.Tag = ""
        Me.RBrt1.Text = "vii"
        Me.RBrt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt1, "i ii iii iv v vi vii viii ix x")
        Me.ToolTip2.SetToolTip(Me.RBrt1, "【半角小文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　広く用いられる「ラテン文字アルファベット」の小文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　いわゆる「半角英字」（ASCII文字）の小文字で、汎用性が高く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　電卓画面の「全」ボタンにより、全角小文字に変換も" & _
            "可能です。")
        Me.RBrt1.UseVisualStyleBackColor = False
        '
        'RBrt4
        '
        Me.RBrt4.AutoSize = True
        Me.RBrt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.RBrt4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt4.Location = New System.Drawing.Point(309, 1)
        Me.RBrt4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt4.Name = "RBrt4"
        Me.RBrt4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt4.Size = New System.Drawing.Size(76, 18)
        Me.RBrt4.TabIndex = 3
        Me.RBrt4.Tag = ""
        Me.RBrt4.Text = "Ⅶ"
        Me.RBrt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt4, "Ⅰ Ⅱ Ⅲ Ⅳ Ⅴ Ⅵ Ⅶ Ⅷ Ⅸ Ⅹ")
        Me.ToolTip2.SetToolTip(Me.RBrt4, "【ローマ組文字・大文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Unicodeでローマ数字向けに特に用意されている「組文字」の大文字を使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　500未満の組文字は12（Ⅻ）までしか用意されていないため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　13以上の表現は「ローマ数字の単文字」（右）と同じになります。")
        Me.RBrt4.UseVisualStyleBackColor = False
        '
        'RBrt2
        '
        Me.RBrt2.AutoSize = True
        Me.RBrt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.RBrt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt2.Location = New System.Drawing.Point(155, 1)
        Me.RBrt2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt2.Name = "RBrt2"
        Me.RBrt2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt2.Size = New System.Drawing.Size(76, 18)
        Me.RBrt2.TabIndex = 2
        Me.RBrt2.Tag = ""
        Me.RBrt2.Text = "ＶＩＩ"
        Me.RBrt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt2, "Ｉ ＩＩ ＩＩＩ ＩＶ Ｖ ＶＩ ＶＩＩ ＶＩＩＩ ＩＸ Ｘ")
        Me.ToolTip2.SetToolTip(Me.RBrt2, "【全角大文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「全角ラテン文字アルファベット」の大文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　電卓画面の「全」ボタンの相互変換により、半角大文字に変換も可能で" & _
            "す。")
        Me.RBrt2.UseVisualStyleBackColor = False
        '
        'RBrt0
        '
        Me.RBrt0.AutoSize = True
        Me.RBrt0.BackColor = System.Drawing.Color.LavenderBlush
        Me.RBrt0.Checked = True
        Me.RBrt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrt0.Location = New System.Drawing.Point(1, 1)
        Me.RBrt0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrt0.Name = "RBrt0"
        Me.RBrt0.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBrt0.Size = New System.Drawing.Size(76, 18)
        Me.RBrt0.TabIndex = 1
        Me.RBrt0.TabStop = True
        Me.RBrt0.Tag = ""
        Me.RBrt0.Text = "VII"
        Me.RBrt0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrt0, "I II III IV V VI VII VIII IX X")
        Me.ToolTip2.SetToolTip(Me.RBrt0, "【半角大文字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　広く用いられる「ラテン文字アルファベット」の大文字を組み合わせて使う書き方です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　いわゆる「半角英字」（ASCII文字）の大文字で、汎用性が高く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　電卓画面の「全」ボタンにより、全角大文字に変換も可能です" & _
            "。")
        Me.RBrt0.UseVisualStyleBackColor = False
        '
        'RBh11
        '
        Me.RBh11.AutoSize = True
        Me.RBh11.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.RBh11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBh11.Checked = True
        Me.RBh11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBh11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBh11.Location = New System.Drawing.Point(120, 1)
        Me.RBh11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBh11.Name = "RBh11"
        Me.RBh11.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBh11.Size = New System.Drawing.Size(118, 19)
        Me.RBh11.TabIndex = 29
        Me.RBh11.TabStop = True
        Me.RBh11.Text = "א׳"
        Me.RBh11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBh11, "א׳")
        Me.ToolTip2.SetToolTip(Me.RBh11, "[1000]=アレフ（א・1）にゲレシュ（'）を付加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・[1]～[999]までの書き方を、[1000]の繰り上げをあらわす[ ' ](ゲレシュ)を付けて繰り返す書き方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[ ' ](ゲレシュ)は[1,00" & _
                "0]や[1,000,000]のような[1000]ごとの「桁区切り」として振る舞います。）")
        Me.RBh11.UseVisualStyleBackColor = False
        '
        'RBh10
        '
        Me.RBh10.AutoSize = True
        Me.RBh10.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.RBh10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBh10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBh10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBh10.Location = New System.Drawing.Point(1, 1)
        Me.RBh10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBh10.Name = "RBh10"
        Me.RBh10.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBh10.Size = New System.Drawing.Size(118, 19)
        Me.RBh10.TabIndex = 28
        Me.RBh10.Text = "תת״ר"
        Me.RBh10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBh10, "תת״ר")
        Me.ToolTip2.SetToolTip(Me.RBh10, "[1000]=タヴ（400・ת）が２つとレーシュ（200・ר）の組み合わせ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・[500]～[800]と同様に、[100]～[400]の文字に[400](タヴ)を繰り返し用いる書き方【[999,999]ま" & _
                "で】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（アレフベートには[400](タヴ)以上の文字は無いので、最大の文字[400](タヴ)の個数で表現します）")
        Me.RBh10.UseVisualStyleBackColor = False
        '
        'RBh01
        '
        Me.RBh01.AutoSize = True
        Me.RBh01.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.RBh01.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBh01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBh01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBh01.Location = New System.Drawing.Point(120, 1)
        Me.RBh01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBh01.Name = "RBh01"
        Me.RBh01.Padding = New System.Windows.Forms.Padding(15, 0, 3, 0)
        Me.RBh01.Size = New System.Drawing.Size(118, 50)
        Me.RBh01.TabIndex = 29
        Me.RBh01.Text = "ך 　　ן " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ם　　ף" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ץ　　　"
        Me.RBh01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBh01, "ך 　　ן " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ם　　ף" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ץ　　　")
        Me.ToolTip2.SetToolTip(Me.RBh01, "[500]=カフ・ソフィート。カフ（כ）の語末形（ソフィート）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[600]=メム・ソフィート。メム（מ）の語末形（ソフィート）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[700]=ヌン・ソフィート。ヌン（נ）の語末形（ソフィート）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[800]=ペー・ソフィート。ペー（פ）の語末形（ソフィート）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[" & _
                "900]=ツァディ・ソフィート。ツァディ（צ）の語末形（ソフィート）")
        Me.RBh01.UseVisualStyleBackColor = False
        '
        'RBh00
        '
        Me.RBh00.AutoSize = True
        Me.RBh00.BackColor = System.Drawing.Color.Honeydew
        Me.RBh00.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBh00.Checked = True
        Me.RBh00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBh00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBh00.Location = New System.Drawing.Point(1, 1)
        Me.RBh00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBh00.Name = "RBh00"
        Me.RBh00.Padding = New System.Windows.Forms.Padding(15, 0, 3, 0)
        Me.RBh00.Size = New System.Drawing.Size(118, 50)
        Me.RBh00.TabIndex = 28
        Me.RBh00.TabStop = True
        Me.RBh00.Text = "ת״ק　　ת״ש" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ת״ר　　ת״ת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "תת״ק　　　 "
        Me.RBh00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBh00, "ת״ק　　ת״ש" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ת״ר　　ת״ת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "תת״ק　　　 ")
        Me.ToolTip2.SetToolTip(Me.RBh00, "[500]=タヴ（400・ת）とクフ（100・ק）の組み合わせ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[600]=タヴ（400・ת）とレーシュ（200・ר）の組み合わせ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[700]=タヴ（400・ת）" & _
                "とシン（300・ש）の組み合わせ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[800]=タヴ（400・ת）が２つの組み合わせ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[900]=タヴ（400・ת）が２つとクフ（100・ק）の組み合わせ")
        Me.RBh00.UseVisualStyleBackColor = False
        '
        'RBa30
        '
        Me.RBa30.BackColor = System.Drawing.Color.LemonChiffon
        Me.RBa30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa30.Checked = True
        Me.RBa30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa30.Location = New System.Drawing.Point(1, 1)
        Me.RBa30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa30.Name = "RBa30"
        Me.RBa30.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBa30.Size = New System.Drawing.Size(117, 50)
        Me.RBa30.TabIndex = 84
        Me.RBa30.TabStop = True
        Me.RBa30.Text = "س　　　ض" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ص　　　ظ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ش　　　غ" & Global.Microsoft.VisualBasic.ChrW(8206)
        Me.RBa30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa30, "س　　　ض" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ص　　　ظ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ش　　　غ" & Global.Microsoft.VisualBasic.ChrW(8206))
        Me.ToolTip2.SetToolTip(Me.RBa30, "[ 800 ] ダード　　[ 60 ] スィーン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ 900 ] ザー　　　[ 90 ] サード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ 1000 ] ガイン　 [ 300 ] シーン")
        Me.RBa30.UseVisualStyleBackColor = False
        '
        'RBa31
        '
        Me.RBa31.BackColor = System.Drawing.Color.Khaki
        Me.RBa31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel113.SetColumnSpan(Me.RBa31, 2)
        Me.RBa31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa31.Location = New System.Drawing.Point(119, 1)
        Me.RBa31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa31.Name = "RBa31"
        Me.RBa31.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa31.Size = New System.Drawing.Size(119, 50)
        Me.RBa31.TabIndex = 85
        Me.RBa31.Text = "ص　　　ظ" & Global.Microsoft.VisualBasic.ChrW(8206) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ض　　　غ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "س　　　ش"
        Me.RBa31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa31, "ص　　　ظ" & Global.Microsoft.VisualBasic.ChrW(8206) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ض　　　غ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "س　　　ش")
        Me.ToolTip2.SetToolTip(Me.RBa31, "[ 800 ] ザー　　　[ 60 ] サード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ 900 ] ガイン　　[ 90 ] ダード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ 1000 ] シーン　 [ 300 ] スィーン")
        Me.RBa31.UseVisualStyleBackColor = False
        '
        'RBa10
        '
        Me.RBa10.BackColor = System.Drawing.Color.LemonChiffon
        Me.RBa10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa10.Checked = True
        Me.RBa10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa10.Location = New System.Drawing.Point(1, 1)
        Me.RBa10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa10.Name = "RBa10"
        Me.RBa10.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa10.Size = New System.Drawing.Size(117, 19)
        Me.RBa10.TabIndex = 84
        Me.RBa10.TabStop = True
        Me.RBa10.Text = "ك"
        Me.RBa10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa10, "ك")
        Me.ToolTip2.SetToolTip(Me.RBa10, "[ 20 ] カーフ")
        Me.RBa10.UseVisualStyleBackColor = False
        '
        'RBa11
        '
        Me.RBa11.BackColor = System.Drawing.Color.BurlyWood
        Me.RBa11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa11.Location = New System.Drawing.Point(119, 1)
        Me.RBa11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa11.Name = "RBa11"
        Me.RBa11.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa11.Size = New System.Drawing.Size(58, 19)
        Me.RBa11.TabIndex = 85
        Me.RBa11.Text = "ک"
        Me.RBa11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa11, "ک")
        Me.ToolTip2.SetToolTip(Me.RBa11, "[ 20 ]")
        Me.RBa11.UseVisualStyleBackColor = False
        '
        'RBa12
        '
        Me.RBa12.BackColor = System.Drawing.Color.Goldenrod
        Me.RBa12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa12.Location = New System.Drawing.Point(178, 1)
        Me.RBa12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa12.Name = "RBa12"
        Me.RBa12.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa12.Size = New System.Drawing.Size(60, 19)
        Me.RBa12.TabIndex = 86
        Me.RBa12.Text = "گ"
        Me.RBa12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa12, "گ")
        Me.ToolTip2.SetToolTip(Me.RBa12, "[ 20 ]")
        Me.RBa12.UseVisualStyleBackColor = False
        '
        'RBa00
        '
        Me.RBa00.BackColor = System.Drawing.Color.LemonChiffon
        Me.RBa00.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa00.Checked = True
        Me.RBa00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa00.Location = New System.Drawing.Point(1, 1)
        Me.RBa00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa00.Name = "RBa00"
        Me.RBa00.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa00.Size = New System.Drawing.Size(117, 19)
        Me.RBa00.TabIndex = 84
        Me.RBa00.TabStop = True
        Me.RBa00.Text = "ه　　　ي"
        Me.RBa00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa00, "ه　　　ي")
        Me.ToolTip2.SetToolTip(Me.RBa00, "[ 10 ] ヤー　[ 5 ] ハー")
        Me.RBa00.UseVisualStyleBackColor = False
        '
        'RBa01
        '
        Me.RBa01.BackColor = System.Drawing.Color.BurlyWood
        Me.RBa01.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel108.SetColumnSpan(Me.RBa01, 2)
        Me.RBa01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa01.Location = New System.Drawing.Point(119, 1)
        Me.RBa01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa01.Name = "RBa01"
        Me.RBa01.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa01.Size = New System.Drawing.Size(119, 19)
        Me.RBa01.TabIndex = 85
        Me.RBa01.Text = "ﻫ　　　ی"
        Me.RBa01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa01, "ﻫ　　　ی")
        Me.ToolTip2.SetToolTip(Me.RBa01, "[ 10 ]　[ 5 ]")
        Me.RBa01.UseVisualStyleBackColor = False
        '
        'RBa20
        '
        Me.RBa20.BackColor = System.Drawing.Color.LemonChiffon
        Me.RBa20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBa20.Checked = True
        Me.RBa20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa20.Location = New System.Drawing.Point(1, 1)
        Me.RBa20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa20.Name = "RBa20"
        Me.RBa20.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa20.Size = New System.Drawing.Size(117, 19)
        Me.RBa20.TabIndex = 84
        Me.RBa20.TabStop = True
        Me.RBa20.Text = "ب　　ج　　ز"
        Me.RBa20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa20, "ب　　ج　　ز")
        Me.ToolTip2.SetToolTip(Me.RBa20, "[ 7 ] ザーイ　[ 3 ] ジーム　[ 2 ] バー")
        Me.RBa20.UseVisualStyleBackColor = False
        '
        'RBa21
        '
        Me.RBa21.BackColor = System.Drawing.Color.Goldenrod
        Me.RBa21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel103.SetColumnSpan(Me.RBa21, 2)
        Me.RBa21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBa21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBa21.Location = New System.Drawing.Point(119, 1)
        Me.RBa21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBa21.Name = "RBa21"
        Me.RBa21.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBa21.Size = New System.Drawing.Size(119, 19)
        Me.RBa21.TabIndex = 85
        Me.RBa21.Text = "پ　　چ　　ژ"
        Me.RBa21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBa21, "پ　　چ　　ژ")
        Me.ToolTip2.SetToolTip(Me.RBa21, "[ 7 ]　[ 3 ]　[ 2 ]")
        Me.RBa21.UseVisualStyleBackColor = False
        '
        'RBgg00
        '
        Me.RBgg00.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBgg00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgg00.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgg00.Location = New System.Drawing.Point(1, 1)
        Me.RBgg00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgg00.Name = "RBgg00"
        Me.RBgg00.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBgg00.Size = New System.Drawing.Size(120, 19)
        Me.RBgg00.TabIndex = 81
        Me.RBgg00.Text = "ႳჃ  /  ⴓ  /  უ"
        Me.RBgg00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgg00, "ႳჃ  /  ⴓ  /  უ")
        Me.ToolTip2.SetToolTip(Me.RBgg00, "[400]の表現に使う文字の選択肢(1)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は ムルグロヴァニ / ヌスフリ / ムヘドルリ の[400](1)）")
        Me.RBgg00.UseVisualStyleBackColor = False
        '
        'RBgg01
        '
        Me.RBgg01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBgg01.Checked = True
        Me.RBgg01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgg01.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgg01.Location = New System.Drawing.Point(122, 1)
        Me.RBgg01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgg01.Name = "RBgg01"
        Me.RBgg01.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBgg01.Size = New System.Drawing.Size(120, 19)
        Me.RBgg01.TabIndex = 82
        Me.RBgg01.TabStop = True
        Me.RBgg01.Text = "Ⴣ  /  ⴣ  /  ჳ"
        Me.RBgg01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgg01, "Ⴣ  /  ⴣ  /  ჳ")
        Me.ToolTip2.SetToolTip(Me.RBgg01, "[400]の表現に使う文字の選択肢(2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（例示は ムルグロヴァニ / ヌスフリ / ムヘドルリ の[400](2)）")
        Me.RBgg01.UseVisualStyleBackColor = False
        '
        'RBg10
        '
        Me.RBg10.BackColor = System.Drawing.Color.LightCyan
        Me.RBg10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg10.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg10.Location = New System.Drawing.Point(1, 1)
        Me.RBg10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg10.Name = "RBg10"
        Me.RBg10.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg10.Size = New System.Drawing.Size(119, 19)
        Me.RBg10.TabIndex = 0
        Me.RBg10.Text = "Ϝʹ / ϝʹ"
        Me.RBg10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg10, "Ϝʹ / ϝʹ")
        Me.ToolTip2.SetToolTip(Me.RBg10, "ディガンマ。（古代記法）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ Γ ] (ガンマ、数字の３をあらわす) が上下に重なった形。(3x2=6)")
        Me.RBg10.UseVisualStyleBackColor = False
        '
        'RBg12
        '
        Me.RBg12.BackColor = System.Drawing.Color.Cyan
        Me.RBg12.Checked = True
        Me.RBg12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg12.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg12.Location = New System.Drawing.Point(121, 21)
        Me.RBg12.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg12.Name = "RBg12"
        Me.RBg12.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBg12.Size = New System.Drawing.Size(78, 19)
        Me.RBg12.TabIndex = 1
        Me.RBg12.TabStop = True
        Me.RBg12.Text = "Ϛʹ / ϛʹ"
        Me.RBg12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg12, "Ϛʹ / ϛʹ")
        Me.ToolTip2.SetToolTip(Me.RBg12, "スティグマ。（現代の記法）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "元はシグマとタウの合字。現代ギリシア語では利用頻度が低い文字のため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形が似ているシグマの語末形（ςʹ）で代用されることもあります。")
        Me.RBg12.UseVisualStyleBackColor = False
        '
        'RBg11
        '
        Me.RBg11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel48.SetColumnSpan(Me.RBg11, 2)
    End Sub
End Class
