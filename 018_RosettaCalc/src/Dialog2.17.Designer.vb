Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ:
    'この手順を変更するには、Windows フォーム デザイナーを使用して行います。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBkd5
        '
        Me.RBkd5.Text = "円"
        Me.RBkd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd5, "[円] =通貨単位の漢字")
        Me.RBkd5.UseVisualStyleBackColor = False
        '
        'RBkd3
        '
        Me.RBkd3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd3.AutoSize = True
        Me.RBkd3.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkd3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd3.Location = New System.Drawing.Point(113, 0)
        Me.RBkd3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd3.Name = "RBkd3"
        Me.RBkd3.Size = New System.Drawing.Size(21, 20)
        Me.RBkd3.TabIndex = 5
        Me.RBkd3.Text = "點"
        Me.RBkd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd3, "[點] =漢字「点」の旧字体・繁体字")
        Me.RBkd3.UseVisualStyleBackColor = False
        '
        'RBkd4
        '
        Me.RBkd4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd4.AutoSize = True
        Me.RBkd4.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkd4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd4.Location = New System.Drawing.Point(134, 0)
        Me.RBkd4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd4.Name = "RBkd4"
        Me.RBkd4.Size = New System.Drawing.Size(21, 20)
        Me.RBkd4.TabIndex = 4
        Me.RBkd4.Text = "점"
        Me.RBkd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd4, "[점] =ハングルの「点」")
        Me.RBkd4.UseVisualStyleBackColor = False
        '
        'RBkd2
        '
        Me.RBkd2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd2.AutoSize = True
        Me.RBkd2.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkd2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd2.Location = New System.Drawing.Point(92, 0)
        Me.RBkd2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd2.Name = "RBkd2"
        Me.RBkd2.Size = New System.Drawing.Size(21, 20)
        Me.RBkd2.TabIndex = 3
        Me.RBkd2.Text = "点"
        Me.RBkd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd2, "[点] =漢字")
        Me.RBkd2.UseVisualStyleBackColor = False
        '
        'RBkd1
        '
        Me.RBkd1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd1.AutoSize = True
        Me.RBkd1.BackColor = System.Drawing.Color.Goldenrod
        Me.RBkd1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd1.Location = New System.Drawing.Point(71, 0)
        Me.RBkd1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd1.Name = "RBkd1"
        Me.RBkd1.Size = New System.Drawing.Size(21, 20)
        Me.RBkd1.TabIndex = 2
        Me.RBkd1.Text = "."
        Me.RBkd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd1, "[.] =ピリオド")
        Me.RBkd1.UseVisualStyleBackColor = False
        '
        'LabelKanjiDecimals
        '
        Me.LabelKanjiDecimals.BackColor = System.Drawing.Color.Orange
        Me.LabelKanjiDecimals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKanjiDecimals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelKanjiDecimals.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKanjiDecimals.Location = New System.Drawing.Point(0, 0)
        Me.LabelKanjiDecimals.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelKanjiDecimals.Name = "LabelKanjiDecimals"
        Me.LabelKanjiDecimals.Size = New System.Drawing.Size(50, 20)
        Me.LabelKanjiDecimals.TabIndex = 0
        Me.LabelKanjiDecimals.Text = "小数点"
        Me.LabelKanjiDecimals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelKanjiDecimals, resources.GetString("LabelKanjiDecimals.ToolTip"))
        '
        'RBkd0
        '
        Me.RBkd0.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBkd0.AutoSize = True
        Me.RBkd0.BackColor = System.Drawing.Color.Gold
        Me.RBkd0.Checked = True
        Me.RBkd0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBkd0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RBkd0.Location = New System.Drawing.Point(50, 0)
        Me.RBkd0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBkd0.Name = "RBkd0"
        Me.RBkd0.Size = New System.Drawing.Size(21, 20)
        Me.RBkd0.TabIndex = 1
        Me.RBkd0.TabStop = True
        Me.RBkd0.Text = "・"
        Me.RBkd0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBkd0, "[・] =中黒")
        Me.RBkd0.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'ButtonHebrew
        '
        Me.ButtonHebrew.BackColor = System.Drawing.Color.LimeGreen
        Me.TableLayoutPanel42.SetColumnSpan(Me.ButtonHebrew, 2)
        Me.ButtonHebrew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonHebrew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHebrew.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHebrew.Location = New System.Drawing.Point(1, 1)
        Me.ButtonHebrew.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonHebrew.Name = "ButtonHebrew"
        Me.ButtonHebrew.Size = New System.Drawing.Size(321, 20)
        Me.ButtonHebrew.TabIndex = 475
        Me.ButtonHebrew.Text = "ヘブライ数字　Hebrew"
        Me.ToolTip2.SetToolTip(Me.ButtonHebrew, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonHebrew, "א ב ג ד ה ו ז ח ט י" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15=טו" & Global.Microsoft.VisualBasic.ChrW(8206) & ", 16=טז")
        Me.ButtonHebrew.UseVisualStyleBackColor = False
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
        Me.RBxL26.Size = New System.Drawing.Size(142, 20)
        Me.RBxL26.TabIndex = 52
        Me.RBxL26.Text = "チュノム数字（ベトナム）"
        Me.ToolTip1.SetToolTip(Me.RBxL26, "𥘶𠬠𠄩𠀧𦊚𠄼𦒹𦉱𠔭𠃩")
        Me.ToolTip2.SetToolTip(Me.RBxL26, "Vietnamese numerals (Native)")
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
        Me.RBxL25.Size = New System.Drawing.Size(142, 20)
        Me.RBxL25.TabIndex = 51
        Me.RBxL25.Text = "ハングル数字"
        Me.ToolTip1.SetToolTip(Me.RBxL25, "영일이삼사오육칠팔구")
        Me.ToolTip2.SetToolTip(Me.RBxL25, "Korean numerals")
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
        Me.RBxL02.Size = New System.Drawing.Size(142, 20)
        Me.RBxL02.TabIndex = 3
        Me.RBxL02.Text = "ペルシア数字"
        Me.ToolTip1.SetToolTip(Me.RBxL02, "۰۱۲۳۴۵۶۷۸۹")
        Me.ToolTip2.SetToolTip(Me.RBxL02, resources.GetString("RBxL02.ToolTip"))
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
        Me.RBxL19.Size = New System.Drawing.Size(142, 20)
        Me.RBxL19.TabIndex = 45
        Me.RBxL19.Text = "漢数字・常用（小写）"
        Me.ToolTip1.SetToolTip(Me.RBxL19, "〇一二三四五六七八九")
        Me.ToolTip2.SetToolTip(Me.RBxL19, "Chinese / Japanese numerals (Basic numbers)")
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
        Me.RBxL00.Size = New System.Drawing.Size(142, 20)
        Me.RBxL00.TabIndex = 1
        Me.RBxL00.TabStop = True
        Me.RBxL00.Text = "アラビア数字(算用数字)"
        Me.ToolTip1.SetToolTip(Me.RBxL00, "0123456789")
        Me.ToolTip2.SetToolTip(Me.RBxL00, resources.GetString("RBxL00.ToolTip"))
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
        Me.RBxL01.Size = New System.Drawing.Size(142, 20)
        Me.RBxL01.TabIndex = 2
        Me.RBxL01.Text = "アラビア・インド数字"
        Me.ToolTip1.SetToolTip(Me.RBxL01, "٠١٢٣٤٥٦٧٨٩")
        Me.ToolTip2.SetToolTip(Me.RBxL01, resources.GetString("RBxL01.ToolTip"))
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
        Me.RBxL03.Size = New System.Drawing.Size(142, 20)
        Me.RBxL03.TabIndex = 10
        Me.RBxL03.Text = "オリヤー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL03, "୦୧୨୩୪୫୬୭୮୯      ")
        Me.ToolTip2.SetToolTip(Me.RBxL03, "Oriya digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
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
        Me.RBxL04.Size = New System.Drawing.Size(142, 20)
        Me.RBxL04.TabIndex = 14
        Me.RBxL04.Text = "カンナダ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL04, "೦೧೨೩೪೫೬೭೮೯   ")
        Me.ToolTip2.SetToolTip(Me.RBxL04, "Kannada digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL04.UseVisualStyleBackColor = False
        '
        'RBxL05
        '
        Me.RBxL05.AutoSize = True
        Me.RBxL05.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.RBxL05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL05.Location = New System.Drawing.Point(1, 169)
        Me.RBxL05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL05.Name = "RBxL05"
        Me.RBxL05.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL05.Size = New System.Drawing.Size(142, 20)
        Me.RBxL05.TabIndex = 6
        Me.RBxL05.Text = "グジャラーティー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL05, "૦૧૨૩૪૫૬૭૮૯")
        Me.ToolTip2.SetToolTip(Me.RBxL05, "Gujarati digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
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
        Me.RBxL06.Size = New System.Drawing.Size(142, 20)
        Me.RBxL06.TabIndex = 18
        Me.RBxL06.Text = "クメール数字(カンボジア)"
        Me.ToolTip1.SetToolTip(Me.RBxL06, "០១២៣៤៥៦៧៨៩         ")
        Me.ToolTip2.SetToolTip(Me.RBxL06, "Khmer digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cambodia)")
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
        Me.RBxL07.Size = New System.Drawing.Size(142, 20)
        Me.RBxL07.TabIndex = 7
        Me.RBxL07.Text = "グルムキー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL07, "੦੧੨੩੪੫੬੭੮੯     ")
        Me.ToolTip2.SetToolTip(Me.RBxL07, "Gurmukhi digits (Punjabi)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India, Pakistan)")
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
        Me.RBxL28.Size = New System.Drawing.Size(142, 20)
        Me.RBxL28.TabIndex = 23
        Me.RBxL28.Text = "新タイ・ルー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL28, "᧐᧑᧒᧓᧔᧕᧖᧗᧘᧙")
        Me.ToolTip2.SetToolTip(Me.RBxL28, "New Tai Lue digits (Simplified Tai Lue)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Tai Lü language)")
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
        Me.RBxL08.Size = New System.Drawing.Size(142, 20)
        Me.RBxL08.TabIndex = 19
        Me.RBxL08.Text = "タイ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL08, "๐๑๒๓๔๕๖๗๘๙   ")
        Me.ToolTip2.SetToolTip(Me.RBxL08, "Thai digits")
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
        Me.RBxL09.Size = New System.Drawing.Size(142, 20)
        Me.RBxL09.TabIndex = 15
        Me.RBxL09.Text = "タミル数字"
        Me.ToolTip1.SetToolTip(Me.RBxL09, "௦௧௨௩௪௫௬௭௮௯　")
        Me.ToolTip2.SetToolTip(Me.RBxL09, "Tamil digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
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
        Me.RBxL10.Size = New System.Drawing.Size(142, 20)
        Me.RBxL10.TabIndex = 29
        Me.RBxL10.Text = "チベット数字"
        Me.ToolTip1.SetToolTip(Me.RBxL10, "༠༡༢༣༤༥༦༧༨༩               ")
        Me.ToolTip2.SetToolTip(Me.RBxL10, "Tibetan digits")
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
        Me.RBxL11.Size = New System.Drawing.Size(142, 20)
        Me.RBxL11.TabIndex = 5
        Me.RBxL11.Text = "デーヴァナーガリー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL11, "०१२३४५६७८९")
        Me.ToolTip2.SetToolTip(Me.RBxL11, "Devanagari digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India) (Marathi numerals / Sanskrit and Hindi)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "デーヴァナーガ" & _
                "リーは現在のインドで多数派を占めるヒンディー語などを表記する文字です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その数値表現には、こちらの デー" & _
                "ヴァナーガリー数字 が用いられます。")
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
        Me.RBxL12.Size = New System.Drawing.Size(142, 20)
        Me.RBxL12.TabIndex = 13
        Me.RBxL12.Text = "テルグ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL12, "౦౧౨౩౪౫౬౭౮౯   ")
        Me.ToolTip2.SetToolTip(Me.RBxL12, "Telugu digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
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
        Me.RBxL29.Size = New System.Drawing.Size(142, 20)
        Me.RBxL29.TabIndex = 33
        Me.RBxL29.Text = "バリ数字（インドネシア）"
        Me.ToolTip1.SetToolTip(Me.RBxL29, "᭐᭑᭒᭓᭔᭕᭖᭗᭘᭙")
        Me.ToolTip2.SetToolTip(Me.RBxL29, "Balinese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Bali)")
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
        Me.RBxL30.Size = New System.Drawing.Size(142, 20)
        Me.RBxL30.TabIndex = 24
        Me.RBxL30.Text = "ビルマ数字（ミャンマー）"
        Me.ToolTip1.SetToolTip(Me.RBxL30, "၀၁၂၃၄၅၆၇၈၉")
        Me.ToolTip2.SetToolTip(Me.RBxL30, "Burmese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)")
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
        Me.RBxL18.Size = New System.Drawing.Size(142, 20)
        Me.RBxL18.TabIndex = 35
        Me.RBxL18.Text = "ンコ数字（ギニア）"
        Me.ToolTip1.SetToolTip(Me.RBxL18, "߉߈߇߆߅߄߃߂߁߀")
        Me.ToolTip2.SetToolTip(Me.RBxL18, resources.GetString("RBxL18.ToolTip"))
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
        Me.RBxL27.Size = New System.Drawing.Size(142, 20)
        Me.RBxL27.TabIndex = 34
        Me.RBxL27.Text = "オスマニャ数字（ソマリア）"
        Me.ToolTip1.SetToolTip(Me.RBxL27, "𐒠𐒡𐒢𐒣𐒤𐒥𐒦𐒧𐒨𐒩")
        Me.ToolTip2.SetToolTip(Me.RBxL27, "Osmanya digits (Somali)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Somalia, East Africa)")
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
        Me.RBxL31.Size = New System.Drawing.Size(142, 20)
        Me.RBxL31.TabIndex = 27
        Me.RBxL31.Text = "リンブ数字（ネパール）"
        Me.ToolTip1.SetToolTip(Me.RBxL31, "᥆᥇᥈᥉᥊᥋᥌᥍᥎᥏")
        Me.ToolTip2.SetToolTip(Me.RBxL31, "Limbu digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nepal, Bhutan, India)")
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
        Me.RBxL17.Size = New System.Drawing.Size(142, 20)
        Me.RBxL17.TabIndex = 20
        Me.RBxL17.Text = "ラーオ数字（ラオス）"
        Me.ToolTip1.SetToolTip(Me.RBxL17, "໐໑໒໓໔໕໖໗໘໙     ")
        Me.ToolTip2.SetToolTip(Me.RBxL17, "Lao digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Laos)")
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
        Me.RBxL16.Size = New System.Drawing.Size(142, 20)
        Me.RBxL16.TabIndex = 30
        Me.RBxL16.Text = "モンゴル数字"
        Me.ToolTip1.SetToolTip(Me.RBxL16, "᠐᠑᠒᠓᠔᠕᠖᠗᠘᠙     ")
        Me.ToolTip2.SetToolTip(Me.RBxL16, resources.GetString("RBxL16.ToolTip"))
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
        Me.RBxL15.Size = New System.Drawing.Size(142, 20)
        Me.RBxL15.TabIndex = 16
        Me.RBxL15.Text = "マラヤーラム数字"
        Me.ToolTip1.SetToolTip(Me.RBxL15, "൦൧൨൩൪൫൬൭൮൯")
        Me.ToolTip2.SetToolTip(Me.RBxL15, "Malayalam digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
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
        Me.RBxL14.Size = New System.Drawing.Size(142, 20)
        Me.RBxL14.TabIndex = 9
        Me.RBxL14.Text = "ベンガル数字"
        Me.ToolTip1.SetToolTip(Me.RBxL14, "০১২৩৪৫৬৭৮৯")
        Me.ToolTip2.SetToolTip(Me.RBxL14, "Bengali digits (Assamese numerals)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bangladesh, India)")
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
        Me.RBxL20.Size = New System.Drawing.Size(142, 20)
        Me.RBxL20.TabIndex = 46
        Me.RBxL20.Text = "漢数字・大字（日本）"
        Me.ToolTip1.SetToolTip(Me.RBxL20, "零壱弐参四五六七八九")
        Me.ToolTip2.SetToolTip(Me.RBxL20, "Japanese numerals (Formal numbers)")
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
        Me.RBxL21.Size = New System.Drawing.Size(142, 20)
        Me.RBxL21.TabIndex = 47
        Me.RBxL21.Text = "漢数字・大写（繁体字）"
        Me.ToolTip1.SetToolTip(Me.RBxL21, "零壹貳叄肆伍陸柒捌玖")
        Me.ToolTip2.SetToolTip(Me.RBxL21, "Chinese numerals (traditional Chinese, Financial)")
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
        Me.RBxL22.Size = New System.Drawing.Size(142, 20)
        Me.RBxL22.TabIndex = 48
        Me.RBxL22.Text = "漢数字・大写（簡体字）"
        Me.ToolTip1.SetToolTip(Me.RBxL22, "零壹贰叁肆伍陆柒捌玖")
        Me.ToolTip2.SetToolTip(Me.RBxL22, "Chinese numerals (simplified Chinese, Financial)")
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
        Me.RBxL23.Size = New System.Drawing.Size(142, 20)
        Me.RBxL23.TabIndex = 49
        Me.RBxL23.Text = "蘇州号碼（縦式）"
        Me.ToolTip1.SetToolTip(Me.RBxL23, "〇〡〢〣〤〥〦〧〨〩")
        Me.ToolTip2.SetToolTip(Me.RBxL23, "Suzhou numerals (vertical)")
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
        Me.RBxL24.Size = New System.Drawing.Size(142, 20)
        Me.RBxL24.TabIndex = 50
        Me.RBxL24.Text = "蘇州号碼（横式）"
        Me.ToolTip1.SetToolTip(Me.RBxL24, "〇一二三〤〥〦〧〨〩")
        Me.ToolTip2.SetToolTip(Me.RBxL24, "Suzhou numerals (horizontal)")
        Me.RBxL24.UseVisualStyleBackColor = False
        '
        'ButtonAryabhata
        '
        Me.ButtonAryabhata.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel129.SetColumnSpan(Me.ButtonAryabhata, 2)
        Me.ButtonAryabhata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAryabhata.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAryabhata.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAryabhata.Location = New System.Drawing.Point(1, 1)
        Me.ButtonAryabhata.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAryabhata.Name = "ButtonAryabhata"
        Me.ButtonAryabhata.Size = New System.Drawing.Size(321, 20)
        Me.ButtonAryabhata.TabIndex = 477
        Me.ButtonAryabhata.Text = "アリヤバータ数字　Aryabhata"
        Me.ToolTip2.SetToolTip(Me.ButtonAryabhata, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonAryabhata, "क ख ग घ ङ च छ ज झ ञ")
        Me.ButtonAryabhata.UseVisualStyleBackColor = False
        '
        'ButtonGeorgian
        '
        Me.ButtonGeorgian.BackColor = System.Drawing.Color.DarkOrange
        Me.TableLayoutPanel102.SetColumnSpan(Me.ButtonGeorgian, 2)
        Me.ButtonGeorgian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGeorgian.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGeorgian.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGeorgian.Location = New System.Drawing.Point(1, 1)
        Me.ButtonGeorgian.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGeorgian.Name = "ButtonGeorgian"
        Me.ButtonGeorgian.Size = New System.Drawing.Size(362, 20)
        Me.ButtonGeorgian.TabIndex = 475
        Me.ButtonGeorgian.Text = "グルジア数字　Georgian"
        Me.ToolTip2.SetToolTip(Me.ButtonGeorgian, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonGeorgian, "Ⴀ Ⴁ Ⴂ Ⴃ Ⴄ Ⴅ Ⴆ Ⴡ Ⴇ Ⴈ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ⴀ ⴁ ⴂ ⴃ ⴄ ⴅ ⴆ ⴡ ⴇ ⴈ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ა ბ გ დ ე ვ ზ ჱ თ ი")
        Me.ButtonGeorgian.UseVisualStyleBackColor = False
        '
        'ButtonAbjad
        '
        Me.ButtonAbjad.BackColor = System.Drawing.Color.DarkKhaki
        Me.TableLayoutPanel95.SetColumnSpan(Me.ButtonAbjad, 2)
        Me.ButtonAbjad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAbjad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAbjad.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAbjad.Location = New System.Drawing.Point(1, 1)
        Me.ButtonAbjad.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAbjad.Name = "ButtonAbjad"
        Me.ButtonAbjad.Size = New System.Drawing.Size(321, 20)
        Me.ButtonAbjad.TabIndex = 475
        Me.ButtonAbjad.Text = "アブジャド数字　Abjad"
        Me.ToolTip2.SetToolTip(Me.ButtonAbjad, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonAbjad, "ا ب ج د ه و ز ح ط ي" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ا پ چ د ﻫ و ژ ح ط ى")
        Me.ButtonAbjad.UseVisualStyleBackColor = False
        '
        'ButtonCyrillic
        '
        Me.ButtonCyrillic.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel181.SetColumnSpan(Me.ButtonCyrillic, 3)
        Me.ButtonCyrillic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCyrillic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCyrillic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCyrillic.Location = New System.Drawing.Point(1, 1)
        Me.ButtonCyrillic.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCyrillic.Name = "ButtonCyrillic"
        Me.ButtonCyrillic.Size = New System.Drawing.Size(321, 20)
        Me.ButtonCyrillic.TabIndex = 478
        Me.ButtonCyrillic.Text = "キリル数字　Cyrillic"
        Me.ToolTip2.SetToolTip(Me.ButtonCyrillic, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonCyrillic, "А В Г Д Є Ѕ З И Ѳ І" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "а в г д є ѕ з и ѳ і")
        Me.ButtonCyrillic.UseVisualStyleBackColor = False
        '
        'ButtonGeez
        '
        Me.ButtonGeez.BackColor = System.Drawing.Color.IndianRed
        Me.TableLayoutPanel192.SetColumnSpan(Me.ButtonGeez, 2)
        Me.ButtonGeez.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGeez.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGeez.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGeez.Location = New System.Drawing.Point(1, 1)
        Me.ButtonGeez.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGeez.Name = "ButtonGeez"
        Me.ButtonGeez.Size = New System.Drawing.Size(321, 20)
        Me.ButtonGeez.TabIndex = 477
        Me.ButtonGeez.Text = "ゲエズ数字　Ge'ez  (Amharic, Ethiopic)"
        Me.ToolTip2.SetToolTip(Me.ButtonGeez, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonGeez, "　፩ ፪ ፫ ፬ ፭ ፮ ፯ ፰ ፱ ፲　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　፳ ፴ ፵ ፶ ፷ ፸ ፹ ፺ ፻ (፼)　")
        Me.ButtonGeez.UseVisualStyleBackColor = False
        '
        'ButtonArmenian
        '
        Me.ButtonArmenian.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel101.SetColumnSpan(Me.ButtonArmenian, 2)
        Me.ButtonArmenian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonArmenian.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonArmenian.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonArmenian.Location = New System.Drawing.Point(1, 1)
        Me.ButtonArmenian.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonArmenian.Name = "ButtonArmenian"
        Me.ButtonArmenian.Size = New System.Drawing.Size(362, 20)
        Me.ButtonArmenian.TabIndex = 476
        Me.ButtonArmenian.Text = "アルメニア数字　Armenian"
        Me.ToolTip2.SetToolTip(Me.ButtonArmenian, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonArmenian, "Ա Բ Գ Դ Ե Զ Է Ը Թ Ժ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ա բ գ դ ե զ է ը թ ժ")
        Me.ButtonArmenian.UseVisualStyleBackColor = False
        '
        'ButtonRoman
        '
        Me.ButtonRoman.BackColor = System.Drawing.Color.Violet
        Me.TableLayoutPanel40.SetColumnSpan(Me.ButtonRoman, 6)
        Me.ButtonRoman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRoman.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRoman.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRoman.Location = New System.Drawing.Point(1, 1)
        Me.ButtonRoman.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRoman.Name = "ButtonRoman"
        Me.ButtonRoman.Size = New System.Drawing.Size(689, 20)
        Me.ButtonRoman.TabIndex = 474
        Me.ButtonRoman.Text = "ローマ数字　Roman"
        Me.ToolTip2.SetToolTip(Me.ButtonRoman, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonRoman, "Ⅰ Ⅱ Ⅲ Ⅳ Ⅴ Ⅵ Ⅶ Ⅷ Ⅸ Ⅹ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ⅰ ⅱ ⅲ ⅳ ⅴ ⅵ ⅶ ⅷ ⅸ ⅹ")
        Me.ButtonRoman.UseVisualStyleBackColor = False
        '
        'ButtonGreek
        '
        Me.ButtonGreek.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TableLayoutPanel41.SetColumnSpan(Me.ButtonGreek, 4)
        Me.ButtonGreek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGreek.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGreek.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGreek.Location = New System.Drawing.Point(1, 1)
        Me.ButtonGreek.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGreek.Name = "ButtonGreek"
        Me.ButtonGreek.Size = New System.Drawing.Size(362, 20)
        Me.ButtonGreek.TabIndex = 475
        Me.ButtonGreek.Text = "ギリシア数字　Greek  (Attic / Ionian)"
        Me.ToolTip2.SetToolTip(Me.ButtonGreek, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（sh" & _
                "ift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonGreek, "Ι ΙΙ ΙΙΙ ΙΙΙΙ 𐅃 𐅃Ι 𐅃ΙΙ 𐅃ΙΙΙ 𐅃ΙΙΙΙ Δ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Α Β Γ Δ Ε Ϛ Ζ Η Θ Ι" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "α β γ δ ε ϛ ζ η θ ι")
        Me.ButtonGreek.UseVisualStyleBackColor = False
        '
        'LabelGreekAttic
        '
        Me.LabelGreekAttic.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LabelGreekAttic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekAttic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekAttic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekAttic.Location = New System.Drawing.Point(1, 22)
        Me.LabelGreekAttic.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekAttic.Name = "LabelGreekAttic"
        Me.TableLayoutPanel41.SetRowSpan(Me.LabelGreekAttic, 2)
        Me.LabelGreekAttic.Size = New System.Drawing.Size(70, 43)
        Me.LabelGreekAttic.TabIndex = 9
        Me.LabelGreekAttic.Text = "アッティカ式"
        Me.LabelGreekAttic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekAttic, "アッティカ式(Attic)は、古代ギリシアの数記法(Ancient Greek)で、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在では一般に用いられる" & _
                "ことはありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシ" & _
                "ア数字・アッティカ式のフォントは、ここを右クリックしても変更できます。")
        Me.ToolTip1.SetToolTip(Me.LabelGreekAttic, "Ι ΙΙ ΙΙΙ ΙΙΙΙ 𐅃 𐅃Ι 𐅃ΙΙ 𐅃ΙΙΙ 𐅃ΙΙΙΙ Δ")
        '
        'LabelGreekIonian
        '
        Me.LabelGreekIonian.BackColor = System.Drawing.Color.LightCyan
        Me.LabelGreekIonian.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGreekIonian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGreekIonian.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGreekIonian.Location = New System.Drawing.Point(1, 67)
        Me.LabelGreekIonian.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGreekIonian.Name = "LabelGreekIonian"
        Me.TableLayoutPanel41.SetRowSpan(Me.LabelGreekIonian, 7)
        Me.LabelGreekIonian.Size = New System.Drawing.Size(70, 170)
        Me.LabelGreekIonian.TabIndex = 2
        Me.LabelGreekIonian.Text = "イオニア式"
        Me.LabelGreekIonian.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.LabelGreekIonian, "イオニア式(Ionian)は、数値の表現に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギ" & _
                "リシア語のアルファベット（α=アルファ、β=ベータ、等）を使う方法です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在でも" & _
                "用いられます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ギリシア数" & _
                "字・イオニア式のフォントは、ここを右クリックしても変更できます。")
        Me.ToolTip1.SetToolTip(Me.LabelGreekIonian, "Αʹ Βʹ Γʹ Δʹ Εʹ Ϛʹ Ζʹ Ηʹ Θʹ Ιʹ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "αʹ βʹ γʹ δʹ εʹ ϛʹ ζ" & _
                "ʹ ηʹ θʹ ιʹ")
        '
        'RBay00
        '
        Me.RBay00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBay00.Checked = True
        Me.RBay00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay00.Location = New System.Drawing.Point(1, 1)
        Me.RBay00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay00.Name = "RBay00"
        Me.RBay00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay00.Size = New System.Drawing.Size(128, 19)
        Me.RBay00.TabIndex = 479
        Me.RBay00.TabStop = True
        Me.RBay00.Text = "[ य्छ ] ([30]＋[7])"
        Me.RBay00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBay00, "[ य्छ ]")
        Me.ToolTip2.SetToolTip(Me.RBay00, "数値[37]の表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アラビア数字の十進法を模した、一般" & _
                "的な方法。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［37］ ＝ ［30］(य) ＋［7］(छ)　→　[ य्छ ] (合字の場合)")
        Me.RBay00.UseVisualStyleBackColor = False
        '
        'RBay01
        '
        Me.RBay01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBay01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay01.Location = New System.Drawing.Point(130, 1)
        Me.RBay01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay01.Name = "RBay01"
        Me.RBay01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay01.Size = New System.Drawing.Size(129, 19)
        Me.RBay01.TabIndex = 480
        Me.RBay01.Text = " [ प्त ] ([21]＋[16])"
        Me.RBay01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBay01, "[ प्त ]")
        Me.ToolTip2.SetToolTip(Me.RBay01, "数値[37]の表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アリヤバータの正弦表に見られる、変則的" & _
                "なパターンの再現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［37］ ＝ ［21］( प ) ＋［16］( त )　→　[ प्त ] (合字の場合)")
        Me.RBay01.UseVisualStyleBackColor = False
        '
        'ButtonCountingRodsNum
        '
        Me.ButtonCountingRodsNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel175.SetColumnSpan(Me.ButtonCountingRodsNum, 2)
    End Sub
End Class
