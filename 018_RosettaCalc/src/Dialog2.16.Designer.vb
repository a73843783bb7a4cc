Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.LBkcK.Text = "[兆]→[𤾓萬]　（ベトナム語）"
        Me.LBkcK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcJ
        '
        Me.LBkcJ.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcJ, 2)
        Me.LBkcJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcJ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcJ.Location = New System.Drawing.Point(181, 295)
        Me.LBkcJ.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcJ.Name = "LBkcJ"
        Me.LBkcJ.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcJ.Size = New System.Drawing.Size(490, 20)
        Me.LBkcJ.TabIndex = 127
        Me.LBkcJ.Text = "[億]→[𨒒萬]　（ベトナム語）"
        Me.LBkcJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcI
        '
        Me.LBkcI.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcI, 2)
        Me.LBkcI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcI.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcI.Location = New System.Drawing.Point(181, 274)
        Me.LBkcI.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcI.Name = "LBkcI"
        Me.LBkcI.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcI.Size = New System.Drawing.Size(490, 20)
        Me.LBkcI.TabIndex = 126
        Me.LBkcI.Text = "[萬]→[𠬠萬] [億]→[𠬠億] [兆]→[𠬠兆] [秭]→[𠬠秭]　（ベトナム語）"
        Me.LBkcI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcK
        '
        Me.CBkcK.AutoSize = True
        Me.CBkcK.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CBkcK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcK.Location = New System.Drawing.Point(1, 316)
        Me.CBkcK.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcK.Name = "CBkcK"
        Me.CBkcK.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcK.Size = New System.Drawing.Size(179, 20)
        Me.CBkcK.TabIndex = 125
        Me.CBkcK.Text = "チュハン(漢字)の [兆] を [𤾓萬]"
        Me.CBkcK.UseVisualStyleBackColor = False
        '
        'CBkcJ
        '
        Me.CBkcJ.AutoSize = True
        Me.CBkcJ.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CBkcJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcJ.Location = New System.Drawing.Point(1, 295)
        Me.CBkcJ.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcJ.Name = "CBkcJ"
        Me.CBkcJ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcJ.Size = New System.Drawing.Size(179, 20)
        Me.CBkcJ.TabIndex = 124
        Me.CBkcJ.Text = "チュハン(漢字)の [億] を [𨒒萬]"
        Me.CBkcJ.UseVisualStyleBackColor = False
        '
        'CBkcI
        '
        Me.CBkcI.AutoSize = True
        Me.CBkcI.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CBkcI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcI.Location = New System.Drawing.Point(1, 274)
        Me.CBkcI.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcI.Name = "CBkcI"
        Me.CBkcI.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcI.Size = New System.Drawing.Size(179, 20)
        Me.CBkcI.TabIndex = 123
        Me.CBkcI.Text = "チュハン(漢字)で １ (𠬠)を明記"
        Me.CBkcI.UseVisualStyleBackColor = False
        '
        'LBkcH
        '
        Me.LBkcH.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcH, 2)
        Me.LBkcH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcH.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcH.Location = New System.Drawing.Point(181, 253)
        Me.LBkcH.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcH.Name = "LBkcH"
        Me.LBkcH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcH.Size = New System.Drawing.Size(490, 20)
        Me.LBkcH.TabIndex = 122
        Me.LBkcH.Text = "[一],[十],[百],[千],[萬],[億],[兆],(𨒒兆),(𤾓兆),[秭]　（ベトナム語）"
        Me.LBkcH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcH
        '
        Me.CBkcH.AutoSize = True
        Me.CBkcH.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.CBkcH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkcH.Location = New System.Drawing.Point(1, 253)
        Me.CBkcH.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcH.Name = "CBkcH"
        Me.CBkcH.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcH.Size = New System.Drawing.Size(179, 20)
        Me.CBkcH.TabIndex = 121
        Me.CBkcH.Text = "チュハン(漢字)のルールを適用"
        Me.CBkcH.UseVisualStyleBackColor = False
        '
        'LBkcG
        '
        Me.LBkcG.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcG, 2)
        Me.LBkcG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcG.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcG.Location = New System.Drawing.Point(181, 148)
        Me.LBkcG.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcG.Name = "LBkcG"
        Me.LBkcG.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcG.Size = New System.Drawing.Size(490, 20)
        Me.LBkcG.TabIndex = 120
        Me.LBkcG.Text = "[10]→[十] [100]→[一百] [110]→[一百一] [1000]→[一千]　（中国語）"
        Me.LBkcG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcG
        '
        Me.CBkcG.AutoSize = True
        Me.CBkcG.BackColor = System.Drawing.Color.LightSalmon
        Me.CBkcG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcG.Location = New System.Drawing.Point(1, 148)
        Me.CBkcG.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcG.Name = "CBkcG"
        Me.CBkcG.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcG.Size = New System.Drawing.Size(179, 20)
        Me.CBkcG.TabIndex = 119
        Me.CBkcG.Text = "１ に中国語のルールを適用"
        Me.CBkcG.UseVisualStyleBackColor = False
        '
        'LBkcF
        '
        Me.LBkcF.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcF, 2)
        Me.LBkcF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcF.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcF.Location = New System.Drawing.Point(181, 232)
        Me.LBkcF.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcF.Name = "LBkcF"
        Me.LBkcF.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcF.Size = New System.Drawing.Size(490, 20)
        Me.LBkcF.TabIndex = 118
        Me.LBkcF.Text = "（同上・縦書き）"
        Me.LBkcF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcF
        '
        Me.CBkcF.AutoSize = True
        Me.CBkcF.BackColor = System.Drawing.Color.Plum
        Me.CBkcF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcF.Location = New System.Drawing.Point(1, 232)
        Me.CBkcF.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcF.Name = "CBkcF"
        Me.CBkcF.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcF.Size = New System.Drawing.Size(179, 20)
        Me.CBkcF.TabIndex = 117
        Me.CBkcF.Text = "蘇州号碼で[縦書き]"
        Me.CBkcF.UseVisualStyleBackColor = False
        '
        'LBkcE
        '
        Me.LBkcE.BackColor = System.Drawing.Color.Plum
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcE, 2)
        Me.LBkcE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcE.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcE.Location = New System.Drawing.Point(181, 211)
        Me.LBkcE.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcE.Name = "LBkcE"
        Me.LBkcE.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcE.Size = New System.Drawing.Size(490, 20)
        Me.LBkcE.TabIndex = 116
        Me.LBkcE.Text = "[1]→[〡元] [10]→[十元] [11]→[〡一 / 十元] [1.1]→[〡一 / 元] （通貨スタイル）"
        Me.LBkcE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcE
        '
        Me.CBkcE.AutoSize = True
        Me.CBkcE.BackColor = System.Drawing.Color.Plum
        Me.CBkcE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcE.Location = New System.Drawing.Point(1, 211)
        Me.CBkcE.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcE.Name = "CBkcE"
        Me.CBkcE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcE.Size = New System.Drawing.Size(179, 20)
        Me.CBkcE.TabIndex = 115
        Me.CBkcE.Text = "蘇州号碼のルールを適用"
        Me.CBkcE.UseVisualStyleBackColor = False
        '
        'LBkcD
        '
        Me.LBkcD.BackColor = System.Drawing.Color.Salmon
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcD, 2)
        Me.LBkcD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcD.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcD.Location = New System.Drawing.Point(181, 169)
        Me.LBkcD.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcD.Name = "LBkcD"
        Me.LBkcD.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcD.Size = New System.Drawing.Size(490, 20)
        Me.LBkcD.TabIndex = 114
        Me.LBkcD.Text = "[2]→[两] [20]→[二十] [200]→[两百] [210]→[二百一] [2000]→[两千]　（中国語）"
        Me.LBkcD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcD
        '
        Me.CBkcD.AutoSize = True
        Me.CBkcD.BackColor = System.Drawing.Color.Salmon
        Me.CBkcD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcD.Location = New System.Drawing.Point(1, 169)
        Me.CBkcD.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcD.Name = "CBkcD"
        Me.CBkcD.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcD.Size = New System.Drawing.Size(179, 20)
        Me.CBkcD.TabIndex = 113
        Me.CBkcD.Text = "２ に[兩]([两])のルールを適用"
        Me.CBkcD.UseVisualStyleBackColor = False
        '
        'LBkcX
        '
        Me.LBkcX.BackColor = System.Drawing.Color.Cyan
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcX, 2)
        Me.LBkcX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcX.Location = New System.Drawing.Point(181, 589)
        Me.LBkcX.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcX.Name = "LBkcX"
        Me.LBkcX.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcX.Size = New System.Drawing.Size(490, 20)
        Me.LBkcX.TabIndex = 112
        Me.LBkcX.Text = "[1234,1234,…]→[一二三四 千二百三十四大数…]（位取り部分との区別に空白を挿入）"
        Me.LBkcX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcX
        '
        Me.CBkcX.AutoSize = True
        Me.CBkcX.BackColor = System.Drawing.Color.Cyan
        Me.CBkcX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcX.Location = New System.Drawing.Point(1, 589)
        Me.CBkcX.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcX.Name = "CBkcX"
        Me.CBkcX.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcX.Size = New System.Drawing.Size(179, 20)
        Me.CBkcX.TabIndex = 111
        Me.CBkcX.Text = "最大の命数にも[十][百][千]"
        Me.CBkcX.UseVisualStyleBackColor = False
        '
        'LBkcB
        '
        Me.LBkcB.BackColor = System.Drawing.Color.Violet
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcB, 2)
        Me.LBkcB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcB.Location = New System.Drawing.Point(181, 631)
        Me.LBkcB.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcB.Name = "LBkcB"
        Me.LBkcB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcB.Size = New System.Drawing.Size(490, 20)
        Me.LBkcB.TabIndex = 110
        Me.LBkcB.Text = "[清浄]→[清][浄]"
        Me.LBkcB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkcA
        '
        Me.LBkcA.BackColor = System.Drawing.Color.Violet
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcA, 2)
        Me.LBkcA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkcA.Location = New System.Drawing.Point(181, 610)
        Me.LBkcA.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcA.Name = "LBkcA"
        Me.LBkcA.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcA.Size = New System.Drawing.Size(490, 20)
        Me.LBkcA.TabIndex = 109
        Me.LBkcA.Text = "[虚空]→[虚][空]　（[空虚]→[空][虚]）"
        Me.LBkcA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcB
        '
        Me.CBkcB.AutoSize = True
        Me.CBkcB.BackColor = System.Drawing.Color.Violet
        Me.CBkcB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcB.Location = New System.Drawing.Point(1, 631)
        Me.CBkcB.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcB.Name = "CBkcB"
        Me.CBkcB.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.CBkcB.Size = New System.Drawing.Size(179, 20)
        Me.CBkcB.TabIndex = 108
        Me.CBkcB.Text = "[清浄]の命数を分割"
        Me.CBkcB.UseVisualStyleBackColor = False
        '
        'CBkcA
        '
        Me.CBkcA.AutoSize = True
        Me.CBkcA.BackColor = System.Drawing.Color.Violet
        Me.CBkcA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcA.Location = New System.Drawing.Point(1, 610)
        Me.CBkcA.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcA.Name = "CBkcA"
        Me.CBkcA.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.CBkcA.Size = New System.Drawing.Size(179, 20)
        Me.CBkcA.TabIndex = 107
        Me.CBkcA.Text = "[虚空]([空虚])の命数を分割"
        Me.CBkcA.UseVisualStyleBackColor = False
        '
        'LBkcC
        '
        Me.LBkcC.BackColor = System.Drawing.Color.Cyan
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkcC, 2)
        Me.LBkcC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkcC.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkcC.Location = New System.Drawing.Point(181, 547)
        Me.LBkcC.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkcC.Name = "LBkcC"
        Me.LBkcC.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkcC.Size = New System.Drawing.Size(490, 20)
        Me.LBkcC.TabIndex = 106
        Me.LBkcC.Text = "[极][恒河沙]→[极恒河沙]　（中国語）"
        Me.LBkcC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkcC
        '
        Me.CBkcC.AutoSize = True
        Me.CBkcC.BackColor = System.Drawing.Color.Cyan
        Me.CBkcC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkcC.Location = New System.Drawing.Point(1, 547)
        Me.CBkcC.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkcC.Name = "CBkcC"
        Me.CBkcC.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkcC.Size = New System.Drawing.Size(179, 20)
        Me.CBkcC.TabIndex = 105
        Me.CBkcC.Text = "[极]と[恒河沙]の命数を結合"
        Me.CBkcC.UseVisualStyleBackColor = False
        '
        'LBkc9
        '
        Me.LBkc9.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc9, 2)
        Me.LBkc9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc9.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkc9.Location = New System.Drawing.Point(181, 778)
        Me.LBkc9.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc9.Name = "LBkc9"
        Me.LBkc9.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc9.Size = New System.Drawing.Size(490, 20)
        Me.LBkc9.TabIndex = 104
        Me.LBkc9.Text = "[3.14](三元一分四厘)→[三元一角四分](小写)　[叁元壹角肆分](大写)　（中国語）"
        Me.LBkc9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkc9
        '
        Me.CBkc9.AutoSize = True
        Me.CBkc9.BackColor = System.Drawing.Color.LightSalmon
        Me.CBkc9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc9.Location = New System.Drawing.Point(1, 778)
        Me.CBkc9.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc9.Name = "CBkc9"
        Me.CBkc9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc9.Size = New System.Drawing.Size(179, 20)
        Me.CBkc9.TabIndex = 103
        Me.CBkc9.Text = "小数第一位として[角]を挿入"
        Me.CBkc9.UseVisualStyleBackColor = False
        '
        'LBkc7
        '
        Me.LBkc7.BackColor = System.Drawing.Color.Cyan
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc7, 2)
        Me.LBkc7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc7.Location = New System.Drawing.Point(181, 568)
        Me.LBkc7.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc7.Name = "LBkc7"
        Me.LBkc7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc7.Size = New System.Drawing.Size(490, 20)
        Me.LBkc7.TabIndex = 102
        Me.LBkc7.Text = "[無量大数]→[無量][大数]"
        Me.LBkc7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkc8
        '
        Me.LBkc8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc8, 2)
        Me.LBkc8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc8.Location = New System.Drawing.Point(181, 652)
        Me.LBkc8.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc8.Name = "LBkc8"
        Me.LBkc8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc8.Size = New System.Drawing.Size(490, 20)
        Me.LBkc8.TabIndex = 101
        Me.LBkc8.Text = "[0.123](〇・一分二厘三毛)→[〇・一割二分三厘]　（日本語での場面に応じた用法）"
        Me.LBkc8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel115
        '
        Me.TableLayoutPanel115.ColumnCount = 5
        Me.TableLayoutPanel115.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel115.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.00017!))
        Me.TableLayoutPanel115.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.00017!))
        Me.TableLayoutPanel115.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.99982!))
        Me.TableLayoutPanel115.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.99984!))
        Me.TableLayoutPanel115.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel115.Controls.Add(Me.RBkc3, 1, 0)
        Me.TableLayoutPanel115.Controls.Add(Me.RBkc8, 4, 0)
        Me.TableLayoutPanel115.Controls.Add(Me.RBkc6, 3, 0)
        Me.TableLayoutPanel115.Controls.Add(Me.RBkc4, 2, 0)
        Me.TableLayoutPanel115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel115.Location = New System.Drawing.Point(410, 1)
        Me.TableLayoutPanel115.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel115.Name = "TableLayoutPanel115"
        Me.TableLayoutPanel115.RowCount = 1
        Me.TableLayoutPanel115.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel115.Size = New System.Drawing.Size(261, 20)
        Me.TableLayoutPanel115.TabIndex = 56
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Orange
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(0, 0)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(50, 20)
        Me.Label106.TabIndex = 97
        Me.Label106.Text = "命数法"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label106, "漢字文化圏に特有の「命数法」を選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（推奨セットを利用している場合は、推奨セットで選んだ時点で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各言語に合わせた標準的な命数法が選択されています。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「万進万万進」は便宜的なもので一般的な呼称ではありません。）")
        '
        'RBkc3
        '
        Me.RBkc3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkc3.AutoSize = True
        Me.RBkc3.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkc3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkc3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBkc3.Location = New System.Drawing.Point(50, 0)
        Me.RBkc3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkc3.Name = "RBkc3"
        Me.RBkc3.Size = New System.Drawing.Size(40, 20)
        Me.RBkc3.TabIndex = 96
        Me.RBkc3.Text = "千進"
        Me.RBkc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkc3, resources.GetString("RBkc3.ToolTip"))
        Me.RBkc3.UseVisualStyleBackColor = False
        '
        'RBkc8
        '
        Me.RBkc8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkc8.AutoSize = True
        Me.RBkc8.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkc8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkc8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkc8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBkc8.Location = New System.Drawing.Point(208, 0)
        Me.RBkc8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkc8.Name = "RBkc8"
        Me.RBkc8.Size = New System.Drawing.Size(53, 20)
        Me.RBkc8.TabIndex = 95
        Me.RBkc8.Text = "万万進"
        Me.RBkc8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkc8, resources.GetString("RBkc8.ToolTip"))
        Me.RBkc8.UseVisualStyleBackColor = False
        '
        'RBkc6
        '
        Me.RBkc6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkc6.AutoSize = True
        Me.RBkc6.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkc6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkc6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBkc6.Location = New System.Drawing.Point(130, 0)
        Me.RBkc6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkc6.Name = "RBkc6"
        Me.RBkc6.Size = New System.Drawing.Size(78, 20)
        Me.RBkc6.TabIndex = 94
        Me.RBkc6.Text = "万進万万進"
        Me.RBkc6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkc6, resources.GetString("RBkc6.ToolTip"))
        Me.RBkc6.UseVisualStyleBackColor = False
        '
        'RBkc4
        '
        Me.RBkc4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkc4.AutoSize = True
        Me.RBkc4.BackColor = System.Drawing.Color.Gold
        Me.RBkc4.Checked = True
        Me.RBkc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkc4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkc4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBkc4.Location = New System.Drawing.Point(90, 0)
        Me.RBkc4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkc4.Name = "RBkc4"
        Me.RBkc4.Size = New System.Drawing.Size(40, 20)
        Me.RBkc4.TabIndex = 93
        Me.RBkc4.TabStop = True
        Me.RBkc4.Text = "万進"
        Me.RBkc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkc4, resources.GetString("RBkc4.ToolTip"))
        Me.RBkc4.UseVisualStyleBackColor = False
        '
        'CBkc8
        '
        Me.CBkc8.AutoSize = True
        Me.CBkc8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CBkc8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc8.Location = New System.Drawing.Point(1, 652)
        Me.CBkc8.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc8.Name = "CBkc8"
        Me.CBkc8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc8.Size = New System.Drawing.Size(179, 20)
        Me.CBkc8.TabIndex = 100
        Me.CBkc8.Text = "小数第一位として[割]を挿入"
        Me.CBkc8.UseVisualStyleBackColor = False
        '
        'LBkc6
        '
        Me.LBkc6.BackColor = System.Drawing.Color.DodgerBlue
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc6, 2)
        Me.LBkc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc6.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkc6.Location = New System.Drawing.Point(181, 337)
        Me.LBkc6.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc6.Name = "LBkc6"
        Me.LBkc6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc6.Size = New System.Drawing.Size(490, 20)
        Me.LBkc6.TabIndex = 99
        Me.LBkc6.Text = "[𠬠],[𨒒],[𤾓],[𠦳],(𨒒𠦳),(𤾓𠦳),[兆],(𨒒兆),(𤾓兆),[秭]　（ベトナム語）"
        Me.LBkc6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkc6
        '
        Me.CBkc6.AutoSize = True
        Me.CBkc6.BackColor = System.Drawing.Color.DodgerBlue
        Me.CBkc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc6.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBkc6.Location = New System.Drawing.Point(1, 337)
        Me.CBkc6.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc6.Name = "CBkc6"
        Me.CBkc6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc6.Size = New System.Drawing.Size(179, 20)
        Me.CBkc6.TabIndex = 98
        Me.CBkc6.Text = "チュノム(𡨸喃)のルールを適用"
        Me.CBkc6.UseVisualStyleBackColor = False
        '
        'CBkc0
        '
        Me.CBkc0.AutoSize = True
        Me.CBkc0.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CBkc0.Checked = True
        Me.CBkc0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBkc0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc0.Location = New System.Drawing.Point(1, 1)
        Me.CBkc0.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc0.Name = "CBkc0"
        Me.CBkc0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc0.Size = New System.Drawing.Size(179, 20)
        Me.CBkc0.TabIndex = 92
        Me.CBkc0.Text = "整数部に繰上げ命数を併記"
        Me.CBkc0.UseVisualStyleBackColor = False
        '
        'LBkc1
        '
        Me.LBkc1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LBkc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc1.Location = New System.Drawing.Point(181, 22)
        Me.LBkc1.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc1.Name = "LBkc1"
        Me.LBkc1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc1.Size = New System.Drawing.Size(228, 20)
        Me.LBkc1.TabIndex = 89
        Me.LBkc1.Text = "[1.23](一・二三)→[一・二分三厘]"
        Me.LBkc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkc0
        '
        Me.LBkc0.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LBkc0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc0.Location = New System.Drawing.Point(181, 1)
        Me.LBkc0.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc0.Name = "LBkc0"
        Me.LBkc0.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc0.Size = New System.Drawing.Size(228, 20)
        Me.LBkc0.TabIndex = 82
        Me.LBkc0.Text = "[12,345](一二三四五)→[一万二三四五]"
        Me.LBkc0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkc2
        '
        Me.LBkc2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc2, 2)
        Me.LBkc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc2.Location = New System.Drawing.Point(181, 43)
        Me.LBkc2.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc2.Name = "LBkc2"
        Me.LBkc2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc2.Size = New System.Drawing.Size(490, 20)
        Me.LBkc2.TabIndex = 78
        Me.LBkc2.Text = "[12,345](一万二三四五)→[一万二千三百四十五]　　　[101](一〇一)→[百一] (日本語"& ")"
        Me.LBkc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkc5
        '
        Me.CBkc5.AutoSize = True
        Me.CBkc5.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.CBkc5.Checked = True
        Me.CBkc5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBkc5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc5.Location = New System.Drawing.Point(1, 526)
        Me.CBkc5.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc5.Name = "CBkc5"
        Me.CBkc5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc5.Size = New System.Drawing.Size(179, 20)
        Me.CBkc5.TabIndex = 57
        Me.CBkc5.Text = "命数の繰上げで １ を明記"
        Me.CBkc5.UseVisualStyleBackColor = False
        '
        'LBkc5
        '
        Me.LBkc5.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc5, 2)
        Me.LBkc5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc5.Location = New System.Drawing.Point(181, 526)
        Me.LBkc5.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc5.Name = "LBkc5"
        Me.LBkc5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc5.Size = New System.Drawing.Size(490, 20)
        Me.LBkc5.TabIndex = 56
        Me.LBkc5.Text = "[10,000]→[一万]　（日本語など）　　　　（朝鮮語では１は明記せず[만](万)のみ）"
        Me.LBkc5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkc3
        '
        Me.LBkc3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc3, 2)
        Me.LBkc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBkc3.Location = New System.Drawing.Point(181, 64)
        Me.LBkc3.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc3.Name = "LBkc3"
        Me.LBkc3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc3.Size = New System.Drawing.Size(490, 20)
        Me.LBkc3.TabIndex = 72
        Me.LBkc3.Text = "[1,110](千百十)→[一千一百一十]　（日本語の大字[壱千壱百壱拾]、小切手など）"
        Me.LBkc3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBkc4
        '
        Me.LBkc4.BackColor = System.Drawing.Color.LightSalmon
        Me.TableLayoutPanel59.SetColumnSpan(Me.LBkc4, 2)
        Me.LBkc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBkc4.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBkc4.Location = New System.Drawing.Point(181, 127)
        Me.LBkc4.Margin = New System.Windows.Forms.Padding(0)
        Me.LBkc4.Name = "LBkc4"
        Me.LBkc4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LBkc4.Size = New System.Drawing.Size(490, 20)
        Me.LBkc4.TabIndex = 76
        Me.LBkc4.Text = "[101]→[百〇一] [1,001]→[千〇一] [1,100]→[千一]　（中国語）"
        Me.LBkc4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBkc4
        '
        Me.CBkc4.AutoSize = True
        Me.CBkc4.BackColor = System.Drawing.Color.LightSalmon
        Me.CBkc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc4.Location = New System.Drawing.Point(1, 127)
        Me.CBkc4.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc4.Name = "CBkc4"
        Me.CBkc4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc4.Size = New System.Drawing.Size(179, 20)
        Me.CBkc4.TabIndex = 73
        Me.CBkc4.Text = "途中 ０ まとめ ・ 末尾 ０ 省略"
        Me.CBkc4.UseVisualStyleBackColor = False
        '
        'CBkc2
        '
        Me.CBkc2.AutoSize = True
        Me.CBkc2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CBkc2.Checked = True
        Me.CBkc2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBkc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc2.Location = New System.Drawing.Point(1, 43)
        Me.CBkc2.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc2.Name = "CBkc2"
        Me.CBkc2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc2.Size = New System.Drawing.Size(179, 20)
        Me.CBkc2.TabIndex = 77
        Me.CBkc2.Text = "位取りの[十][百][千]を併記"
        Me.CBkc2.UseVisualStyleBackColor = False
        '
        'CBkc3
        '
        Me.CBkc3.AutoSize = True
        Me.CBkc3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CBkc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc3.Location = New System.Drawing.Point(1, 64)
        Me.CBkc3.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc3.Name = "CBkc3"
        Me.CBkc3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc3.Size = New System.Drawing.Size(179, 20)
        Me.CBkc3.TabIndex = 69
        Me.CBkc3.Text = "[十][百][千]の位に １ を明記"
        Me.CBkc3.UseVisualStyleBackColor = False
        '
        'CBkc1
        '
        Me.CBkc1.AutoSize = True
        Me.CBkc1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CBkc1.Checked = True
        Me.CBkc1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBkc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBkc1.Location = New System.Drawing.Point(1, 22)
        Me.CBkc1.Margin = New System.Windows.Forms.Padding(0)
        Me.CBkc1.Name = "CBkc1"
        Me.CBkc1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CBkc1.Size = New System.Drawing.Size(179, 20)
        Me.CBkc1.TabIndex = 88
        Me.CBkc1.Text = "小数部の各桁に命数を併記"
        Me.CBkc1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel93
        '
        Me.TableLayoutPanel93.ColumnCount = 11
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd6, 7, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd8, 9, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd9x, 10, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd7, 8, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd5, 6, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd3, 4, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd4, 5, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd2, 3, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd1, 2, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.LabelKanjiDecimals, 0, 0)
        Me.TableLayoutPanel93.Controls.Add(Me.RBkd0, 1, 0)
        Me.TableLayoutPanel93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel93.Location = New System.Drawing.Point(410, 22)
        Me.TableLayoutPanel93.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel93.Name = "TableLayoutPanel93"
        Me.TableLayoutPanel93.RowCount = 1
        Me.TableLayoutPanel93.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel93.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel93.Size = New System.Drawing.Size(261, 20)
        Me.TableLayoutPanel93.TabIndex = 97
        '
        'RBkd6
        '
        Me.RBkd6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd6.AutoSize = True
        Me.RBkd6.BackColor = System.Drawing.Color.Peru
        Me.RBkd6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd6.Location = New System.Drawing.Point(176, 0)
        Me.RBkd6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd6.Name = "RBkd6"
        Me.RBkd6.Size = New System.Drawing.Size(21, 20)
        Me.RBkd6.TabIndex = 10
        Me.RBkd6.Text = "圓"
        Me.RBkd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd6, "[圓] =通貨単位の漢字「円」の旧字体・繁体字")
        Me.RBkd6.UseVisualStyleBackColor = False
        '
        'RBkd8
        '
        Me.RBkd8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd8.AutoSize = True
        Me.RBkd8.BackColor = System.Drawing.Color.Peru
        Me.RBkd8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd8.Location = New System.Drawing.Point(218, 0)
        Me.RBkd8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd8.Name = "RBkd8"
        Me.RBkd8.Size = New System.Drawing.Size(21, 20)
        Me.RBkd8.TabIndex = 9
        Me.RBkd8.Text = "원"
        Me.RBkd8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd8, "[원] =通貨単位のハングル「ウォン」")
        Me.RBkd8.UseVisualStyleBackColor = False
        '
        'RBkd9x
        '
        Me.RBkd9x.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd9x.AutoSize = True
        Me.RBkd9x.BackColor = System.Drawing.Color.DarkOrange
        Me.RBkd9x.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd9x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd9x.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkd9x.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkd9x.Location = New System.Drawing.Point(239, 0)
        Me.RBkd9x.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd9x.Name = "RBkd9x"
        Me.RBkd9x.Size = New System.Drawing.Size(22, 20)
        Me.RBkd9x.TabIndex = 8
        Me.RBkd9x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd9x, resources.GetString("RBkd9x.ToolTip"))
        Me.RBkd9x.UseVisualStyleBackColor = False
        '
        'RBkd7
        '
        Me.RBkd7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd7.AutoSize = True
        Me.RBkd7.BackColor = System.Drawing.Color.Peru
        Me.RBkd7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd7.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkd7.Location = New System.Drawing.Point(197, 0)
        Me.RBkd7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd7.Name = "RBkd7"
        Me.RBkd7.Size = New System.Drawing.Size(21, 20)
        Me.RBkd7.TabIndex = 7
        Me.RBkd7.Text = "元"
        Me.RBkd7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd7, "[元] =通貨単位の漢字")
        Me.RBkd7.UseVisualStyleBackColor = False
        '
        'RBkd5
        '
        Me.RBkd5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd5.AutoSize = True
        Me.RBkd5.BackColor = System.Drawing.Color.Peru
        Me.RBkd5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd5.Location = New System.Drawing.Point(155, 0)
        Me.RBkd5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd5.Name = "RBkd5"
        Me.RBkd5.Size = New System.Drawing.Size(21, 20)
        Me.RBkd5.TabIndex = 6
    End Sub
End Class
