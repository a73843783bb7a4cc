Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'RBkSO
        '
        Me.RBkSO.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSO.Location = New System.Drawing.Point(1, 505)
        Me.RBkSO.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSO.Name = "RBkSO"
        Me.RBkSO.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSO.Size = New System.Drawing.Size(431, 20)
        Me.RBkSO.TabIndex = 105
        Me.RBkSO.Text = "ベトナム語チュハン数字（漢字）[小寫](小写)　【銅毫樞】 ベトナム"
        Me.RBkSO.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpP
        '
        Me.LabelKNJsmpP.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LabelKNJsmpP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpP.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpP.Location = New System.Drawing.Point(433, 526)
        Me.LabelKNJsmpP.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpP.Name = "LabelKNJsmpP"
        Me.LabelKNJsmpP.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpP.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpP.TabIndex = 104
        Me.LabelKNJsmpP.Text = "[216,538]→[貳億萬陸仟伍佰叄拾捌]"
        Me.LabelKNJsmpP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSP
        '
        Me.RBkSP.AutoSize = True
        Me.RBkSP.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RBkSP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSP.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSP.Location = New System.Drawing.Point(1, 526)
        Me.RBkSP.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSP.Name = "RBkSP"
        Me.RBkSP.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSP.Size = New System.Drawing.Size(431, 20)
        Me.RBkSP.TabIndex = 103
        Me.RBkSP.Text = "ベトナム語チュハン数字（漢字）[大寫](大写)　【銅毫樞】 ベトナム"
        Me.RBkSP.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpQ
        '
        Me.LabelKNJsmpQ.BackColor = System.Drawing.Color.DodgerBlue
        Me.LabelKNJsmpQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpQ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpQ.Location = New System.Drawing.Point(433, 547)
        Me.LabelKNJsmpQ.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpQ.Name = "LabelKNJsmpQ"
        Me.LabelKNJsmpQ.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpQ.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpQ.TabIndex = 102
        Me.LabelKNJsmpQ.Text = "[216,538]→[𠄩𤾓𨒒𦒹𠦳𠄼𤾓𠀧𨒒𠔭]"
        Me.LabelKNJsmpQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSQ
        '
        Me.RBkSQ.AutoSize = True
        Me.RBkSQ.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBkSQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSQ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSQ.Location = New System.Drawing.Point(1, 547)
        Me.RBkSQ.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSQ.Name = "RBkSQ"
        Me.RBkSQ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSQ.Size = New System.Drawing.Size(431, 20)
        Me.RBkSQ.TabIndex = 101
        Me.RBkSQ.Text = "ベトナム語チュノム数字（𡨸喃）　　　　　　　【銅毫樞】 ベトナム"
        Me.RBkSQ.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpK
        '
        Me.LabelKNJsmpK.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelKNJsmpK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpK.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpK.Location = New System.Drawing.Point(433, 421)
        Me.LabelKNJsmpK.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpK.Name = "LabelKNJsmpK"
        Me.LabelKNJsmpK.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpK.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpK.TabIndex = 100
        Me.LabelKNJsmpK.Text = "[216,538]→[이십일만육천오백서른여덟]"
        Me.LabelKNJsmpK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSK
        '
        Me.RBkSK.AutoSize = True
        Me.RBkSK.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkSK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSK.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSK.Location = New System.Drawing.Point(1, 421)
        Me.RBkSK.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSK.Name = "RBkSK"
        Me.RBkSK.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSK.Size = New System.Drawing.Size(431, 20)
        Me.RBkSK.TabIndex = 99
        Me.RBkSK.Text = "ハングル数字（한글）（固有数詞）基数詞 (単独) 〔원전〕 韓国,北朝鮮"
        Me.RBkSK.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpD
        '
        Me.LabelKNJsmpD.BackColor = System.Drawing.Color.Salmon
        Me.LabelKNJsmpD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpD.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpD.Location = New System.Drawing.Point(433, 274)
        Me.LabelKNJsmpD.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpD.Name = "LabelKNJsmpD"
        Me.LabelKNJsmpD.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpD.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpD.TabIndex = 98
        Me.LabelKNJsmpD.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmpD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSD
        '
        Me.RBkSD.AutoSize = True
        Me.RBkSD.BackColor = System.Drawing.Color.Salmon
        Me.RBkSD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSD.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSD.Location = New System.Drawing.Point(1, 274)
        Me.RBkSD.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSD.Name = "RBkSD"
        Me.RBkSD.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSD.Size = New System.Drawing.Size(431, 20)
        Me.RBkSD.TabIndex = 97
        Me.RBkSD.Text = "中国風設定例（简体字）【两圆角分】　中国(大陸),シンガポール"
        Me.RBkSD.UseVisualStyleBackColor = False
        '
        'RBkS4
        '
        Me.RBkS4.AutoSize = True
        Me.RBkS4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBkS4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS4.Location = New System.Drawing.Point(1, 85)
        Me.RBkS4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS4.Name = "RBkS4"
        Me.RBkS4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS4.Size = New System.Drawing.Size(431, 20)
        Me.RBkS4.TabIndex = 96
        Me.RBkS4.Text = "日本の大字（近代表現）〔円銭〕"
        Me.ToolTip2.SetToolTip(Me.RBkS4, "「円・銭」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「銭」を省いて「円」までにするには「単位」スタイルにします。")
        Me.RBkS4.UseVisualStyleBackColor = False
        '
        'LabelKNJsmp4
        '
        Me.LabelKNJsmp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelKNJsmp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKNJsmp4.Location = New System.Drawing.Point(433, 85)
        Me.LabelKNJsmp4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp4.Name = "LabelKNJsmp4"
        Me.LabelKNJsmp4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp4.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp4.TabIndex = 95
        Me.LabelKNJsmp4.Text = "[216,538]→[弐拾壱万六千五百参拾八]"
        Me.LabelKNJsmp4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKNJsmpF
        '
        Me.LabelKNJsmpF.BackColor = System.Drawing.Color.LightPink
        Me.LabelKNJsmpF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpF.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpF.Location = New System.Drawing.Point(433, 316)
        Me.LabelKNJsmpF.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpF.Name = "LabelKNJsmpF"
        Me.LabelKNJsmpF.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpF.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpF.TabIndex = 94
        Me.LabelKNJsmpF.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmpF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSF
        '
        Me.RBkSF.AutoSize = True
        Me.RBkSF.BackColor = System.Drawing.Color.LightPink
        Me.RBkSF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSF.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSF.Location = New System.Drawing.Point(1, 316)
        Me.RBkSF.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSF.Name = "RBkSF"
        Me.RBkSF.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSF.Size = New System.Drawing.Size(431, 20)
        Me.RBkSF.TabIndex = 93
        Me.RBkSF.Text = "中国風設定例（简体字）【两块毛分】　中国(大陸),シンガポール"
        Me.RBkSF.UseVisualStyleBackColor = False
        '
        'LabelKNJsmpE
        '
        Me.LabelKNJsmpE.BackColor = System.Drawing.Color.Pink
        Me.LabelKNJsmpE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmpE.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmpE.Location = New System.Drawing.Point(433, 295)
        Me.LabelKNJsmpE.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmpE.Name = "LabelKNJsmpE"
        Me.LabelKNJsmpE.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmpE.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmpE.TabIndex = 92
        Me.LabelKNJsmpE.Text = "[216,538]→[二十一万六千五百三十八]"
        Me.LabelKNJsmpE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkSE
        '
        Me.RBkSE.AutoSize = True
        Me.RBkSE.BackColor = System.Drawing.Color.Pink
        Me.RBkSE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSE.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSE.Location = New System.Drawing.Point(1, 295)
        Me.RBkSE.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSE.Name = "RBkSE"
        Me.RBkSE.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSE.Size = New System.Drawing.Size(431, 20)
        Me.RBkSE.TabIndex = 91
        Me.RBkSE.Text = "中国風設定例（简体字）【两塊毛分】　中国(大陸),シンガポール"
        Me.RBkSE.UseVisualStyleBackColor = False
        '
        'LabelKNJsmp7
        '
        Me.LabelKNJsmp7.BackColor = System.Drawing.Color.Turquoise
        Me.LabelKNJsmp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp7.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmp7.Location = New System.Drawing.Point(433, 148)
        Me.LabelKNJsmp7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp7.Name = "LabelKNJsmp7"
        Me.LabelKNJsmp7.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp7.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp7.TabIndex = 90
        Me.LabelKNJsmp7.Text = "[216,538]→[二十一萬六千五百三十八]"
        Me.LabelKNJsmp7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkS7
        '
        Me.RBkS7.AutoSize = True
        Me.RBkS7.BackColor = System.Drawing.Color.Turquoise
        Me.RBkS7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS7.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkS7.Location = New System.Drawing.Point(1, 148)
        Me.RBkS7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS7.Name = "RBkS7"
        Me.RBkS7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS7.Size = New System.Drawing.Size(431, 20)
        Me.RBkS7.TabIndex = 89
        Me.RBkS7.Text = "中国風設定例（繁體字）〔兩箍角分〕　台湾"
        Me.RBkS7.UseVisualStyleBackColor = False
        '
        'LabelKNJsmp8
        '
        Me.LabelKNJsmp8.BackColor = System.Drawing.Color.Azure
        Me.LabelKNJsmp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp8.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmp8.Location = New System.Drawing.Point(433, 169)
        Me.LabelKNJsmp8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp8.Name = "LabelKNJsmp8"
        Me.LabelKNJsmp8.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp8.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp8.TabIndex = 88
        Me.LabelKNJsmp8.Text = "[216,538]→[二十一萬六千五百三十八]"
        Me.LabelKNJsmp8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkS8
        '
        Me.RBkS8.AutoSize = True
        Me.RBkS8.BackColor = System.Drawing.Color.Azure
        Me.RBkS8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS8.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkS8.Location = New System.Drawing.Point(1, 169)
        Me.RBkS8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS8.Name = "RBkS8"
        Me.RBkS8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS8.Size = New System.Drawing.Size(431, 20)
        Me.RBkS8.TabIndex = 87
        Me.RBkS8.Text = "中国風設定例（繁體字）〔兩圓毫仙〕　香港,マカオ"
        Me.RBkS8.UseVisualStyleBackColor = False
        '
        'LabelKNJsmp9
        '
        Me.LabelKNJsmp9.BackColor = System.Drawing.Color.LightCyan
        Me.LabelKNJsmp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKNJsmp9.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKNJsmp9.Location = New System.Drawing.Point(433, 190)
        Me.LabelKNJsmp9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKNJsmp9.Name = "LabelKNJsmp9"
        Me.LabelKNJsmp9.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelKNJsmp9.Size = New System.Drawing.Size(238, 20)
        Me.LabelKNJsmp9.TabIndex = 86
        Me.LabelKNJsmp9.Text = "[216,538]→[二十一萬六千五百三十八]"
        Me.LabelKNJsmp9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RBkS9
        '
        Me.RBkS9.AutoSize = True
        Me.RBkS9.BackColor = System.Drawing.Color.LightCyan
        Me.RBkS9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS9.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkS9.Location = New System.Drawing.Point(1, 190)
        Me.RBkS9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS9.Name = "RBkS9"
        Me.RBkS9.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS9.Size = New System.Drawing.Size(431, 20)
        Me.RBkS9.TabIndex = 85
        Me.RBkS9.Text = "中国風設定例（繁體字）〔兩蚊毫先〕　香港,マカオ"
        Me.RBkS9.UseVisualStyleBackColor = False
        '
        'RBkSM
        '
        Me.RBkSM.AutoSize = True
        Me.RBkSM.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkSM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSM.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSM.Location = New System.Drawing.Point(1, 463)
        Me.RBkSM.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSM.Name = "RBkSM"
        Me.RBkSM.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSM.Size = New System.Drawing.Size(431, 20)
        Me.RBkSM.TabIndex = 82
        Me.RBkSM.Text = "ハングル数字（한글）（固有数詞）序数詞 [-째]　〔원전〕 韓国,北朝鮮"
        Me.RBkSM.UseVisualStyleBackColor = False
        '
        'RBkSL
        '
        Me.RBkSL.AutoSize = True
        Me.RBkSL.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkSL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSL.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSL.Location = New System.Drawing.Point(1, 442)
        Me.RBkSL.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSL.Name = "RBkSL"
        Me.RBkSL.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSL.Size = New System.Drawing.Size(431, 20)
        Me.RBkSL.TabIndex = 81
        Me.RBkSL.Text = "ハングル数字（한글）（固有数詞）基数詞 (連用) 〔원전〕 韓国,北朝鮮"
        Me.RBkSL.UseVisualStyleBackColor = False
        '
        'RBkSC
        '
        Me.RBkSC.AutoSize = True
        Me.RBkSC.BackColor = System.Drawing.Color.LightSalmon
        Me.RBkSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSC.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSC.Location = New System.Drawing.Point(1, 253)
        Me.RBkSC.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSC.Name = "RBkSC"
        Me.RBkSC.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSC.Size = New System.Drawing.Size(431, 20)
        Me.RBkSC.TabIndex = 79
        Me.RBkSC.Text = "中国風設定例（简体字）【两元角分】　中国(大陸),シンガポール"
        Me.RBkSC.UseVisualStyleBackColor = False
        '
        'RBkSG
        '
        Me.RBkSG.AutoSize = True
        Me.RBkSG.BackColor = System.Drawing.Color.DarkOrange
        Me.RBkSG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSG.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSG.Location = New System.Drawing.Point(1, 337)
        Me.RBkSG.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSG.Name = "RBkSG"
        Me.RBkSG.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSG.Size = New System.Drawing.Size(431, 20)
        Me.RBkSG.TabIndex = 77
        Me.RBkSG.Text = "中国の小写　（简体字）【二元角分】"
        Me.RBkSG.UseVisualStyleBackColor = False
        '
        'RBkSA
        '
        Me.RBkSA.AutoSize = True
        Me.RBkSA.BackColor = System.Drawing.Color.LightBlue
        Me.RBkSA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSA.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSA.Location = New System.Drawing.Point(1, 211)
        Me.RBkSA.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSA.Name = "RBkSA"
        Me.RBkSA.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSA.Size = New System.Drawing.Size(431, 20)
        Me.RBkSA.TabIndex = 75
        Me.RBkSA.Text = "中国の小寫　（繁體字）〔二圓角分〕"
        Me.RBkSA.UseVisualStyleBackColor = False
        '
        'RBkS6
        '
        Me.RBkS6.AutoSize = True
        Me.RBkS6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBkS6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS6.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkS6.Location = New System.Drawing.Point(1, 127)
        Me.RBkS6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS6.Name = "RBkS6"
        Me.RBkS6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS6.Size = New System.Drawing.Size(431, 20)
        Me.RBkS6.TabIndex = 73
        Me.RBkS6.Text = "中国風設定例（繁體字）〔兩圓角分〕　台湾"
        Me.RBkS6.UseVisualStyleBackColor = False
        '
        'RBkSN
        '
        Me.RBkSN.AutoSize = True
        Me.RBkSN.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkSN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSN.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSN.Location = New System.Drawing.Point(1, 484)
        Me.RBkSN.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSN.Name = "RBkSN"
        Me.RBkSN.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSN.Size = New System.Drawing.Size(431, 20)
        Me.RBkSN.TabIndex = 71
        Me.RBkSN.Text = "ハングル数字（한글）（固有数詞）序数詞 [-번째]〔원전〕 韓国,北朝鮮"
        Me.RBkSN.UseVisualStyleBackColor = False
        '
        'RBkS0
        '
        Me.RBkS0.AutoSize = True
        Me.RBkS0.BackColor = System.Drawing.SystemColors.Control
        Me.RBkS0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBkS0.Location = New System.Drawing.Point(1, 1)
        Me.RBkS0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS0.Name = "RBkS0"
        Me.RBkS0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS0.Size = New System.Drawing.Size(431, 20)
        Me.RBkS0.TabIndex = 69
        Me.RBkS0.Text = "アラビア数字(算用数字)"
        Me.ToolTip2.SetToolTip(Me.RBkS0, "「円・銭」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「銭」を省いて「円」までにするには「単位」スタイルにします。")
        Me.RBkS0.UseVisualStyleBackColor = False
        '
        'RBkSJ
        '
        Me.RBkSJ.AutoSize = True
        Me.RBkSJ.BackColor = System.Drawing.Color.YellowGreen
        Me.RBkSJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSJ.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSJ.Location = New System.Drawing.Point(1, 400)
        Me.RBkSJ.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSJ.Name = "RBkSJ"
        Me.RBkSJ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSJ.Size = New System.Drawing.Size(431, 20)
        Me.RBkSJ.TabIndex = 66
        Me.RBkSJ.Text = "ハングル数字（한글）（漢数詞）　　　　　　　　〔원전〕 韓国,北朝鮮"
        Me.RBkSJ.UseVisualStyleBackColor = False
        '
        'RBkSI
        '
        Me.RBkSI.AutoSize = True
        Me.RBkSI.BackColor = System.Drawing.Color.Plum
        Me.RBkSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSI.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSI.Location = New System.Drawing.Point(1, 379)
        Me.RBkSI.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSI.Name = "RBkSI"
        Me.RBkSI.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSI.Size = New System.Drawing.Size(431, 20)
        Me.RBkSI.TabIndex = 65
        Me.RBkSI.Text = "中国の蘇州号碼（苏州花码・草码・菁仔碼）【元毫先】 香港,マカオ,台湾"
        Me.RBkSI.UseVisualStyleBackColor = False
        '
        'RBkSZ
        '
        Me.RBkSZ.AutoSize = True
        Me.RBkSZ.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel24.SetColumnSpan(Me.RBkSZ, 2)
        Me.RBkSZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSZ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkSZ.Location = New System.Drawing.Point(1, 568)
        Me.RBkSZ.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSZ.Name = "RBkSZ"
        Me.RBkSZ.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSZ.Size = New System.Drawing.Size(670, 20)
        Me.RBkSZ.TabIndex = 16
        Me.RBkSZ.Text = "自分で選んだ書式と文字を使う　（推奨セット以外の組み合わせ。漢数字とハングルの混在なども可能です）"
        Me.RBkSZ.UseVisualStyleBackColor = False
        '
        'RBkS1
        '
        Me.RBkS1.AutoSize = True
        Me.RBkS1.BackColor = System.Drawing.Color.LightYellow
        Me.RBkS1.Checked = True
        Me.RBkS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS1.Location = New System.Drawing.Point(1, 22)
        Me.RBkS1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS1.Name = "RBkS1"
        Me.RBkS1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS1.Size = New System.Drawing.Size(431, 20)
        Me.RBkS1.TabIndex = 18
        Me.RBkS1.TabStop = True
        Me.RBkS1.Text = "一般的な書式の漢数字（日本語）〔円銭〕"
        Me.ToolTip2.SetToolTip(Me.RBkS1, "「円・銭」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「銭」を省いて「円」までにするには「単位」スタイルにします。")
        Me.RBkS1.UseVisualStyleBackColor = False
        '
        'RBkS5
        '
        Me.RBkS5.AutoSize = True
        Me.RBkS5.BackColor = System.Drawing.Color.DarkKhaki
        Me.RBkS5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS5.Location = New System.Drawing.Point(1, 106)
        Me.RBkS5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS5.Name = "RBkS5"
        Me.RBkS5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS5.Size = New System.Drawing.Size(431, 20)
        Me.RBkS5.TabIndex = 58
        Me.RBkS5.Text = "日本の大字（古典表現）〔圓錢〕"
        Me.ToolTip2.SetToolTip(Me.RBkS5, "「圓・錢」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「錢」を省いて「圓」までにするには「単位」スタイルにします。")
        Me.RBkS5.UseVisualStyleBackColor = False
        '
        'RBkS3
        '
        Me.RBkS3.AutoSize = True
        Me.RBkS3.BackColor = System.Drawing.Color.Yellow
        Me.RBkS3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS3.Location = New System.Drawing.Point(1, 64)
        Me.RBkS3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS3.Name = "RBkS3"
        Me.RBkS3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS3.Size = New System.Drawing.Size(431, 20)
        Me.RBkS3.TabIndex = 19
        Me.RBkS3.Text = "日本の大字【現行法令書類用】標準セット（小切手･契約書･領収証など）"
        Me.ToolTip2.SetToolTip(Me.RBkS3, "「円・銭」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「銭」を省いて「円」までにするには「単位」スタイルにします。")
        Me.RBkS3.UseVisualStyleBackColor = False
        '
        'RBkS2
        '
        Me.RBkS2.AutoSize = True
        Me.RBkS2.BackColor = System.Drawing.Color.Khaki
        Me.RBkS2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkS2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBkS2.Location = New System.Drawing.Point(1, 43)
        Me.RBkS2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkS2.Name = "RBkS2"
        Me.RBkS2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkS2.Size = New System.Drawing.Size(431, 20)
        Me.RBkS2.TabIndex = 45
        Me.RBkS2.Text = "一般的な書式の漢数字・20・30セット（廿は簡略形であり大字ではない）"
        Me.ToolTip2.SetToolTip(Me.RBkS2, "「円・銭」表記にするには「通貨」スタイルを選びます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「銭」を省いて「円」までにするには「単位」スタイルにします。")
        Me.RBkS2.UseVisualStyleBackColor = False
        '
        'RBkSH
        '
        Me.RBkSH.AutoSize = True
        Me.RBkSH.BackColor = System.Drawing.Color.Tomato
        Me.RBkSH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSH.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSH.Location = New System.Drawing.Point(1, 358)
        Me.RBkSH.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSH.Name = "RBkSH"
        Me.RBkSH.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSH.Size = New System.Drawing.Size(431, 20)
        Me.RBkSH.TabIndex = 44
        Me.RBkSH.Text = "中国の大写　（简体字）【贰元角分】"
        Me.RBkSH.UseVisualStyleBackColor = False
        '
        'RBkSB
        '
        Me.RBkSB.AutoSize = True
        Me.RBkSB.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBkSB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkSB.Font = New System.Drawing.Font("MingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBkSB.Location = New System.Drawing.Point(1, 232)
        Me.RBkSB.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkSB.Name = "RBkSB"
        Me.RBkSB.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBkSB.Size = New System.Drawing.Size(431, 20)
        Me.RBkSB.TabIndex = 20
        Me.RBkSB.Text = "中国の大寫　（繁體字）〔貳圓角分〕"
        Me.RBkSB.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel55.ColumnCount = 1
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.ButtonKanji3, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(10, 0)
        Me.TableLayoutPanel55.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 2
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(691, 275)
        Me.TableLayoutPanel55.TabIndex = 7
        '
        'ButtonKanji3
        '
        Me.ButtonKanji3.BackColor = System.Drawing.Color.Gold
        Me.ButtonKanji3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKanji3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKanji3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKanji3.Location = New System.Drawing.Point(1, 1)
        Me.ButtonKanji3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKanji3.Name = "ButtonKanji3"
        Me.ButtonKanji3.Size = New System.Drawing.Size(689, 20)
        Me.ButtonKanji3.TabIndex = 476
        Me.ButtonKanji3.Text = "文字の選択肢"
        Me.ToolTip2.SetToolTip(Me.ButtonKanji3, "このすぐ上には、上下に動かせる境界線があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonKanji3.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 22)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(689, 252)
        Me.Panel7.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonUserDic, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDicInitialize, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDicDeleteAll, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ComboBoxUserDicFont, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonUserDicLineDelete, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonUserDicLineAdd, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonDicRecovery, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(691, 305)
        Me.TableLayoutPanel2.TabIndex = 46
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(173, 22)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(344, 20)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "上の追加文字列へ登録　ドラッグ＆ドロップ／ダブルクリック／Enter"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'ButtonUserDic
        '
        Me.ButtonUserDic.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ButtonUserDic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonUserDic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUserDic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonUserDic.Location = New System.Drawing.Point(173, 1)
        Me.ButtonUserDic.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonUserDic.Name = "ButtonUserDic"
        Me.ButtonUserDic.Size = New System.Drawing.Size(344, 20)
        Me.ButtonUserDic.TabIndex = 58
        Me.ButtonUserDic.Text = "ユーザー辞書"
        Me.ToolTip2.SetToolTip(Me.ButtonUserDic, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新し" & _
                    "て表示されます。）")
        Me.ButtonUserDic.UseVisualStyleBackColor = False
        '
        'ButtonDicInitialize
        '
        Me.ButtonDicInitialize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonDicInitialize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDicInitialize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDicInitialize.ForeColor = System.Drawing.Color.LimeGreen
        Me.ButtonDicInitialize.Location = New System.Drawing.Point(1, 1)
        Me.ButtonDicInitialize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDicInitialize.Name = "ButtonDicInitialize"
        Me.ButtonDicInitialize.Size = New System.Drawing.Size(85, 20)
        Me.ButtonDicInitialize.TabIndex = 56
        Me.ButtonDicInitialize.Text = "全初期化"
        Me.ToolTip2.SetToolTip(Me.ButtonDicInitialize, "ユーザー辞書をすべて初期化して、インストール直後の状態に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「リサイクラー」によるユーザ辞書の初期化と同等の効果があります。）")
        Me.ButtonDicInitialize.UseVisualStyleBackColor = False
        '
        'ButtonDicDeleteAll
        '
        Me.ButtonDicDeleteAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonDicDeleteAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDicDeleteAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDicDeleteAll.ForeColor = System.Drawing.Color.Red
        Me.ButtonDicDeleteAll.Location = New System.Drawing.Point(87, 1)
        Me.ButtonDicDeleteAll.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDicDeleteAll.Name = "ButtonDicDeleteAll"
        Me.ButtonDicDeleteAll.Size = New System.Drawing.Size(85, 20)
        Me.ButtonDicDeleteAll.TabIndex = 55
        Me.ButtonDicDeleteAll.Text = "全消去"
        Me.ToolTip2.SetToolTip(Me.ButtonDicDeleteAll, "ユーザー辞書の内容をすべて消去し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "空白の１行だけにします。")
        Me.ButtonDicDeleteAll.UseVisualStyleBackColor = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowDrop = True
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.DataGridView3, 5)
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.OldLace
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(1, 43)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView3.ShowCellToolTips = False
        Me.DataGridView3.Size = New System.Drawing.Size(688, 261)
        Me.DataGridView3.TabIndex = 49
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCut, Me.ToolStripMenuItemCopy, Me.ToolStripMenuItemPaste})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 70)
        '
        'ToolStripMenuItemCut
        '
        Me.ToolStripMenuItemCut.Name = "ToolStripMenuItemCut"
        Me.ToolStripMenuItemCut.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItemCut.Text = "切り取り"
        '
        'ToolStripMenuItemCopy
        '
        Me.ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        Me.ToolStripMenuItemCopy.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItemCopy.Text = "コピー"
        '
        'ToolStripMenuItemPaste
        '
        Me.ToolStripMenuItemPaste.Name = "ToolStripMenuItemPaste"
        Me.ToolStripMenuItemPaste.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItemPaste.Text = "貼り付け"
        '
        'ComboBoxUserDicFont
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.ComboBoxUserDicFont, 2)
        Me.ComboBoxUserDicFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxUserDicFont.DropDownHeight = 280
        Me.ComboBoxUserDicFont.DropDownWidth = 200
        Me.ComboBoxUserDicFont.FormattingEnabled = True
        Me.ComboBoxUserDicFont.IntegralHeight = False
        Me.ComboBoxUserDicFont.Location = New System.Drawing.Point(518, 1)
        Me.ComboBoxUserDicFont.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBoxUserDicFont.Name = "ComboBoxUserDicFont"
        Me.ComboBoxUserDicFont.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxUserDicFont.TabIndex = 62
        Me.ToolTip2.SetToolTip(Me.ComboBoxUserDicFont, "表示フォントを変更できます。")
        '
        'ButtonUserDicLineDelete
        '
        Me.ButtonUserDicLineDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUserDicLineDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonUserDicLineDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUserDicLineDelete.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonUserDicLineDelete.Location = New System.Drawing.Point(518, 22)
        Me.ButtonUserDicLineDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonUserDicLineDelete.Name = "ButtonUserDicLineDelete"
        Me.ButtonUserDicLineDelete.Size = New System.Drawing.Size(85, 20)
        Me.ButtonUserDicLineDelete.TabIndex = 60
        Me.ButtonUserDicLineDelete.Text = "行削除"
        Me.ToolTip2.SetToolTip(Me.ButtonUserDicLineDelete, "ユーザー辞書の、赤色またはオレンジ色のカーソルがある１行分を、削除します。")
        Me.ButtonUserDicLineDelete.UseVisualStyleBackColor = False
        '
        'ButtonUserDicLineAdd
        '
        Me.ButtonUserDicLineAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUserDicLineAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonUserDicLineAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUserDicLineAdd.ForeColor = System.Drawing.Color.Lime
        Me.ButtonUserDicLineAdd.Location = New System.Drawing.Point(604, 22)
        Me.ButtonUserDicLineAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonUserDicLineAdd.Name = "ButtonUserDicLineAdd"
    End Sub
End Class
