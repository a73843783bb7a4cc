Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'ButtonCountingRodsNum
        '
        Me.ButtonCountingRodsNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCountingRodsNum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCountingRodsNum.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCountingRodsNum.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonCountingRodsNum.Location = New System.Drawing.Point(1, 1)
        Me.ButtonCountingRodsNum.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCountingRodsNum.Name = "ButtonCountingRodsNum"
        Me.ButtonCountingRodsNum.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonCountingRodsNum.Size = New System.Drawing.Size(300, 20)
        Me.ButtonCountingRodsNum.TabIndex = 477
        Me.ButtonCountingRodsNum.Text = "算木数字　Counting Rods"
        Me.ToolTip2.SetToolTip(Me.ButtonCountingRodsNum, resources.GetString("ButtonCountingRodsNum.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonCountingRodsNum, "〇 𝍩 𝍪 𝍫 𝍬 𝍭 𝍮 𝍯 𝍰 𝍱" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "〇 𝍠 𝍡 𝍢 𝍣 𝍤 𝍥 𝍦 𝍧 𝍨")
        Me.ButtonCountingRodsNum.UseVisualStyleBackColor = False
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
        Me.RBxL36.Size = New System.Drawing.Size(142, 20)
        Me.RBxL36.TabIndex = 44
        Me.RBxL36.Text = "等幅フォント"
        Me.ToolTip1.SetToolTip(Me.RBxL36, "𝟶𝟷𝟸𝟹𝟺𝟻𝟼𝟽𝟾𝟿")
        Me.ToolTip2.SetToolTip(Me.RBxL36, "Monospace" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
        Me.RBxL36.UseVisualStyleBackColor = False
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
        Me.RBxL34.Size = New System.Drawing.Size(142, 20)
        Me.RBxL34.TabIndex = 42
        Me.RBxL34.Text = "ゴシック体"
        Me.ToolTip1.SetToolTip(Me.RBxL34, "𝟢𝟣𝟤𝟥𝟦𝟧𝟨𝟩𝟪𝟫")
        Me.ToolTip2.SetToolTip(Me.RBxL34, "Sans Serif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
        Me.RBxL34.UseVisualStyleBackColor = False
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
        Me.RBxL35.Size = New System.Drawing.Size(142, 20)
        Me.RBxL35.TabIndex = 43
        Me.RBxL35.Text = "太字のゴシック体"
        Me.ToolTip1.SetToolTip(Me.RBxL35, "𝟬𝟭𝟮𝟯𝟰𝟱𝟲𝟳𝟴𝟵")
        Me.ToolTip2.SetToolTip(Me.RBxL35, "Bold Sans Serif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
        Me.RBxL35.UseVisualStyleBackColor = False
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
        Me.RBxL32.Size = New System.Drawing.Size(142, 20)
        Me.RBxL32.TabIndex = 40
        Me.RBxL32.Text = "太字"
        Me.ToolTip1.SetToolTip(Me.RBxL32, "𝟎𝟏𝟐𝟑𝟒𝟓𝟔𝟕𝟖𝟗")
        Me.ToolTip2.SetToolTip(Me.RBxL32, "Bold " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
        Me.RBxL32.UseVisualStyleBackColor = False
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
        Me.RBxL33.Size = New System.Drawing.Size(142, 20)
        Me.RBxL33.TabIndex = 41
        Me.RBxL33.Text = "二重線"
        Me.ToolTip1.SetToolTip(Me.RBxL33, "𝟘𝟙𝟚𝟛𝟜𝟝𝟞𝟟𝟠𝟡")
        Me.ToolTip2.SetToolTip(Me.RBxL33, "Double Struck (Open Face, Blackboard Bold)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Mathematical Alphanumeric Characters]")
        Me.RBxL33.UseVisualStyleBackColor = False
        '
        'ButtonCoptic
        '
        Me.ButtonCoptic.BackColor = System.Drawing.Color.Peru
        Me.TableLayoutPanel183.SetColumnSpan(Me.ButtonCoptic, 2)
        Me.ButtonCoptic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCoptic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCoptic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCoptic.Location = New System.Drawing.Point(1, 1)
        Me.ButtonCoptic.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCoptic.Name = "ButtonCoptic"
        Me.ButtonCoptic.Size = New System.Drawing.Size(362, 20)
        Me.ButtonCoptic.TabIndex = 477
        Me.ButtonCoptic.Text = "コプト数字　Coptic"
        Me.ToolTip2.SetToolTip(Me.ButtonCoptic, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新し" & _
        "て表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonCoptic, "")
        Me.ButtonCoptic.UseVisualStyleBackColor = False
        '
        'RBcp02
        '
        Me.RBcp02.BackColor = System.Drawing.Color.SandyBrown
        Me.RBcp02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcp02.Location = New System.Drawing.Point(121, 1)
        Me.RBcp02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp02.Name = "RBcp02"
        Me.RBcp02.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBcp02.Size = New System.Drawing.Size(59, 18)
        Me.RBcp02.TabIndex = 84
        Me.RBcp02.Tag = ""
        Me.RBcp02.Text = "Ｃ"
        Me.RBcp02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcp02, "Α̅ Β̅ Γ̅ Δ̅ Ε̅ Ϛ̅ Ζ̅ Η̅ Θ̅ Ι̅")
        Me.ToolTip2.SetToolTip(Me.RBcp02, "「代用コプト文字（ギリシア文字）の 大文字」を使う書き方です。")
        Me.RBcp02.UseVisualStyleBackColor = False
        '
        'RBcp00
        '
        Me.RBcp00.BackColor = System.Drawing.Color.Wheat
        Me.RBcp00.Checked = True
        Me.RBcp00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcp00.Location = New System.Drawing.Point(1, 1)
        Me.RBcp00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp00.Name = "RBcp00"
        Me.RBcp00.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBcp00.Size = New System.Drawing.Size(59, 18)
        Me.RBcp00.TabIndex = 81
        Me.RBcp00.TabStop = True
        Me.RBcp00.Tag = ""
        Me.RBcp00.Text = "Ａ"
        Me.RBcp00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcp00, "")
        Me.ToolTip2.SetToolTip(Me.RBcp00, "「コプト文字の 大文字」を使う書き方です。(対応フォント少)")
        Me.RBcp00.UseVisualStyleBackColor = False
        '
        'RBcp01
        '
        Me.RBcp01.BackColor = System.Drawing.Color.Wheat
        Me.RBcp01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcp01.Location = New System.Drawing.Point(61, 1)
        Me.RBcp01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp01.Name = "RBcp01"
        Me.RBcp01.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBcp01.Size = New System.Drawing.Size(59, 18)
        Me.RBcp01.TabIndex = 82
        Me.RBcp01.Tag = ""
        Me.RBcp01.Text = "Ｂ"
        Me.RBcp01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcp01, "")
        Me.ToolTip2.SetToolTip(Me.RBcp01, "「コプト文字の 小文字」を使う書き方です。(対応フォント少)")
        Me.RBcp01.UseVisualStyleBackColor = False
        '
        'RBcp03
        '
        Me.RBcp03.BackColor = System.Drawing.Color.SandyBrown
        Me.RBcp03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcp03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcp03.Location = New System.Drawing.Point(181, 1)
        Me.RBcp03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcp03.Name = "RBcp03"
        Me.RBcp03.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBcp03.Size = New System.Drawing.Size(62, 18)
        Me.RBcp03.TabIndex = 85
        Me.RBcp03.Tag = ""
        Me.RBcp03.Text = "Ｄ"
        Me.RBcp03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcp03, "α̅ β̅ γ̅ δ̅ ε̅ ϛ̅ ζ̅ η̅ θ̅ ι̅")
        Me.ToolTip2.SetToolTip(Me.RBcp03, "「代用コプト文字（ギリシア文字）の 小文字」を使う書き方です。")
        Me.RBcp03.UseVisualStyleBackColor = False
        '
        'RBc00
        '
        Me.RBc00.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc00.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc00.Location = New System.Drawing.Point(1, 1)
        Me.RBc00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc00.Name = "RBc00"
        Me.RBc00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc00.Size = New System.Drawing.Size(118, 19)
        Me.RBc00.TabIndex = 81
        Me.RBc00.Text = "大文字 (А҃  В҃  Г҃ )"
        Me.RBc00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc00, "А҃ В҃ Г҃ Д҃ Є҃ Ѕ҃ З҃ И҃ Ѳ҃ І҃")
        Me.ToolTip2.SetToolTip(Me.RBc00, "キリル文字の大文字（А҃ В҃ Г҃ ）を使う書き方です。(Capital Letter)")
        Me.RBc00.UseVisualStyleBackColor = False
        '
        'RBc01
        '
        Me.RBc01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc01.Checked = True
        Me.RBc01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc01.Location = New System.Drawing.Point(120, 1)
        Me.RBc01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc01.Name = "RBc01"
        Me.RBc01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc01.Size = New System.Drawing.Size(118, 19)
        Me.RBc01.TabIndex = 82
        Me.RBc01.TabStop = True
        Me.RBc01.Text = "小文字 (а҃  в҃  г҃ )"
        Me.RBc01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc01, "а҃ в҃ г҃ д҃ є҃ ѕ҃ з҃ и҃ ѳ҃ і҃")
        Me.ToolTip2.SetToolTip(Me.RBc01, "キリル文字の小文字（а҃ в҃ г҃）を使う書き方です。(small letter)")
        Me.RBc01.UseVisualStyleBackColor = False
        '
        'RBgt1
        '
        Me.RBgt1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.RBgt1.Checked = True
        Me.TableLayoutPanel173.SetColumnSpan(Me.RBgt1, 2)
        Me.RBgt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgt1.Location = New System.Drawing.Point(121, 1)
        Me.RBgt1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgt1.Name = "RBgt1"
        Me.RBgt1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgt1.Size = New System.Drawing.Size(121, 19)
        Me.RBgt1.TabIndex = 2
        Me.RBgt1.TabStop = True
        Me.RBgt1.Text = "小文字 （αʹ βʹ γʹ）"
        Me.RBgt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgt1, "αʹ βʹ γʹ δʹ εʹ ϛʹ ζʹ ηʹ θʹ ιʹ")
        Me.ToolTip2.SetToolTip(Me.RBgt1, "ギリシア文字アルファベット（アルファ、ベータ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小文字（αʹ βʹ γʹ）を使う書き方です。(small letter)")
        Me.RBgt1.UseVisualStyleBackColor = False
        '
        'RBgt0
        '
        Me.RBgt0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TableLayoutPanel173.SetColumnSpan(Me.RBgt0, 2)
        Me.RBgt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgt0.Location = New System.Drawing.Point(1, 1)
        Me.RBgt0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgt0.Name = "RBgt0"
        Me.RBgt0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgt0.Size = New System.Drawing.Size(119, 19)
        Me.RBgt0.TabIndex = 1
        Me.RBgt0.Text = "大文字 （Αʹ Βʹ Γʹ）"
        Me.RBgt0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgt0, "Αʹ Βʹ Γʹ Δʹ Εʹ Ϛʹ Ζʹ Ηʹ Θʹ Ιʹ")
        Me.ToolTip2.SetToolTip(Me.RBgt0, "ギリシア文字アルファベット（アルファ、ベータ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大文字（Αʹ Βʹ Γʹ）を使う書き方です。(Capital Letter)")
        Me.RBgt0.UseVisualStyleBackColor = False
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
        Me.RBxL37.Size = New System.Drawing.Size(142, 20)
        Me.RBxL37.TabIndex = 28
        Me.RBxL37.Text = "レプチャ数字（ブータン）"
        Me.ToolTip1.SetToolTip(Me.RBxL37, "᱀᱁᱂᱃᱄᱅᱆᱇᱈᱉")
        Me.ToolTip2.SetToolTip(Me.RBxL37, "Lepcha digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bhutan, Sikkim, India)")
        Me.RBxL37.UseVisualStyleBackColor = False
        '
        'RBggt2
        '
        Me.RBggt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBggt2.Checked = True
        Me.RBggt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBggt2.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBggt2.Location = New System.Drawing.Point(155, 1)
        Me.RBggt2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBggt2.Name = "RBggt2"
        Me.RBggt2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBggt2.Size = New System.Drawing.Size(87, 18)
        Me.RBggt2.TabIndex = 83
        Me.RBggt2.TabStop = True
        Me.RBggt2.Text = "ა ბ გ"
        Me.RBggt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBggt2, "ა ბ გ დ ე ვ ზ ჱ თ ი")
        Me.ToolTip2.SetToolTip(Me.RBggt2, "文字種３" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グルジア文字の ムヘドルリ (Mkhedruli 戦士文字…現行のグルジア文字" & _
        ") を使う書き方です。")
        Me.RBggt2.UseVisualStyleBackColor = False
        '
        'RBggt0
        '
        Me.RBggt0.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RBggt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBggt0.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBggt0.Location = New System.Drawing.Point(1, 1)
        Me.RBggt0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBggt0.Name = "RBggt0"
        Me.RBggt0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBggt0.Size = New System.Drawing.Size(76, 18)
        Me.RBggt0.TabIndex = 81
        Me.RBggt0.Text = "Ⴀ Ⴁ Ⴂ"
        Me.RBggt0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBggt0, "Ⴀ Ⴁ Ⴂ Ⴃ Ⴄ Ⴅ Ⴆ Ⴡ Ⴇ Ⴈ")
        Me.ToolTip2.SetToolTip(Me.RBggt0, "文字種１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グルジア文字の ムルグロヴァニ (Mrgvlovani 丸文字 / Asomtavruli 大文字" & _
        ") を使う書き方です。")
        Me.RBggt0.UseVisualStyleBackColor = False
        '
        'RBggt1
        '
        Me.RBggt1.BackColor = System.Drawing.Color.NavajoWhite
        Me.RBggt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBggt1.Font = New System.Drawing.Font("DejaVu Serif Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBggt1.Location = New System.Drawing.Point(78, 1)
        Me.RBggt1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBggt1.Name = "RBggt1"
        Me.RBggt1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBggt1.Size = New System.Drawing.Size(76, 18)
        Me.RBggt1.TabIndex = 82
        Me.RBggt1.Text = "ⴀ ⴁ ⴂ"
        Me.RBggt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBggt1, "ⴀ ⴁ ⴂ ⴃ ⴄ ⴅ ⴆ ⴡ ⴇ ⴈ")
        Me.ToolTip2.SetToolTip(Me.RBggt1, "文字種２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グルジア文字の ヌスフリ (Nuskhuri 目録文字、小文字) " & _
        "を使う書き方です。")
        Me.RBggt1.UseVisualStyleBackColor = False
        '
        'RBamt0
        '
        Me.RBamt0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RBamt0.Checked = True
        Me.RBamt0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBamt0.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBamt0.Location = New System.Drawing.Point(1, 1)
        Me.RBamt0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBamt0.Name = "RBamt0"
        Me.RBamt0.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBamt0.Size = New System.Drawing.Size(120, 19)
        Me.RBamt0.TabIndex = 81
        Me.RBamt0.TabStop = True
        Me.RBamt0.Text = "大文字 （ Ա Բ Գ ）"
        Me.RBamt0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBamt0, "Ա Բ Գ Դ Ե Զ Է Ը Թ Ժ")
        Me.ToolTip2.SetToolTip(Me.RBamt0, "アルメニア文字の大文字（Ա Բ Գ）を使う書き方です。(Capital Letter)")
        Me.RBamt0.UseVisualStyleBackColor = False
        '
        'RBamt1
        '
        Me.RBamt1.BackColor = System.Drawing.Color.Gainsboro
        Me.RBamt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBamt1.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBamt1.Location = New System.Drawing.Point(122, 1)
        Me.RBamt1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBamt1.Name = "RBamt1"
        Me.RBamt1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBamt1.Size = New System.Drawing.Size(120, 19)
        Me.RBamt1.TabIndex = 82
        Me.RBamt1.Text = "小文字 （ ա բ գ ）"
        Me.RBamt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBamt1, "ա բ գ դ ե զ է ը թ ժ")
        Me.ToolTip2.SetToolTip(Me.RBamt1, "アルメニア文字の小文字（ա բ գ）を使う書き方です。(small letter)")
        Me.RBamt1.UseVisualStyleBackColor = False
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
        Me.RBxL43.Size = New System.Drawing.Size(142, 20)
        Me.RBxL43.TabIndex = 22
        Me.RBxL43.Text = "ホーラ数字（タイ・タム）"
        Me.ToolTip1.SetToolTip(Me.RBxL43, "᪀᪁᪂᪃᪄᪅᪆᪇᪈᪉")
        Me.ToolTip2.SetToolTip(Me.RBxL43, resources.GetString("RBxL43.ToolTip"))
        Me.RBxL43.UseVisualStyleBackColor = False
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
        Me.RBxL42.Size = New System.Drawing.Size(142, 20)
        Me.RBxL42.TabIndex = 21
        Me.RBxL42.Text = "タム数字（タイ・タム）"
        Me.ToolTip1.SetToolTip(Me.RBxL42, "᪐᪑᪒᪓᪔᪕᪖᪗᪘᪙")
        Me.ToolTip2.SetToolTip(Me.RBxL42, resources.GetString("RBxL42.ToolTip"))
        Me.RBxL42.UseVisualStyleBackColor = False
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
        Me.RBxL44.Size = New System.Drawing.Size(142, 20)
        Me.RBxL44.TabIndex = 25
        Me.RBxL44.Text = "シャン数字（ミャンマー）"
        Me.ToolTip1.SetToolTip(Me.RBxL44, "႐႑႒႓႔႕႖႗႘႙")
        Me.ToolTip2.SetToolTip(Me.RBxL44, "Myanmar Shan digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Burma / Myanmar)")
        Me.RBxL44.UseVisualStyleBackColor = False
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
        Me.RBxL46.Size = New System.Drawing.Size(142, 20)
        Me.RBxL46.TabIndex = 32
        Me.RBxL46.Text = "ジャワ数字(インドネシア)"
        Me.ToolTip1.SetToolTip(Me.RBxL46, "꧐꧑꧒꧓꧔꧕꧖꧗꧘꧙")
        Me.ToolTip2.SetToolTip(Me.RBxL46, "Javanese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Java" & _
        ")")
        Me.RBxL46.UseVisualStyleBackColor = False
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
        Me.RBxL38.Size = New System.Drawing.Size(142, 20)
        Me.RBxL38.TabIndex = 4
        Me.RBxL38.Text = "サウラーシュトラ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL38, "꣐꣑꣒꣓꣔꣕꣖꣗꣘꣙")
        Me.ToolTip2.SetToolTip(Me.RBxL38, "Saurashtra digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL38.UseVisualStyleBackColor = False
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
        Me.RBxL39.Size = New System.Drawing.Size(142, 20)
        Me.RBxL39.TabIndex = 11
        Me.RBxL39.Text = "オル・チキ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL39, "᱐᱑᱒᱓᱔᱕᱖᱗᱘᱙")
        Me.ToolTip2.SetToolTip(Me.RBxL39, "Ol Chiki digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL39.UseVisualStyleBackColor = False
        '
        'RBxL48
        '
        Me.RBxL48.AutoSize = True
        Me.RBxL48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL48.Location = New System.Drawing.Point(1, 883)
        Me.RBxL48.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL48.Name = "RBxL48"
        Me.RBxL48.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL48.Size = New System.Drawing.Size(142, 20)
        Me.RBxL48.TabIndex = 39
        Me.RBxL48.Text = "全角数字"
        Me.ToolTip1.SetToolTip(Me.RBxL48, "０１２３４５６７８９")
        Me.ToolTip2.SetToolTip(Me.RBxL48, "Fullwidth")
        Me.RBxL48.UseVisualStyleBackColor = False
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
        Me.RBxL45.Size = New System.Drawing.Size(142, 20)
        Me.RBxL45.TabIndex = 26
        Me.RBxL45.Text = "カヤー数字（ミャンマー）"
        Me.ToolTip1.SetToolTip(Me.RBxL45, "꤀꤁꤂꤃꤄꤅꤆꤇꤈꤉")
        Me.ToolTip2.SetToolTip(Me.RBxL45, "Kayah Li digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Myanmar, Thailand)")
        Me.RBxL45.UseVisualStyleBackColor = False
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
        Me.RBxL41.Size = New System.Drawing.Size(142, 20)
        Me.RBxL41.TabIndex = 17
        Me.RBxL41.Text = "チャム数字（カンボジア）"
        Me.ToolTip1.SetToolTip(Me.RBxL41, "꩐꩑꩒꩓꩔꩕꩖꩗꩘꩙")
        Me.ToolTip2.SetToolTip(Me.RBxL41, "Cham digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cambodia)")
        Me.RBxL41.UseVisualStyleBackColor = False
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
        Me.RBxL40.Size = New System.Drawing.Size(142, 20)
        Me.RBxL40.TabIndex = 12
        Me.RBxL40.Text = "マニプール数字"
        Me.ToolTip1.SetToolTip(Me.RBxL40, "꯰꯱꯲꯳꯴꯵꯶꯷꯸꯹")
        Me.ToolTip2.SetToolTip(Me.RBxL40, "Meetei Mayek digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Manipur, India)")
        Me.RBxL40.UseVisualStyleBackColor = False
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
        Me.RBxL49.Size = New System.Drawing.Size(142, 20)
        Me.RBxL49.TabIndex = 31
        Me.RBxL49.Text = "スンダ数字(インドネシア)"
        Me.ToolTip1.SetToolTip(Me.RBxL49, "᮰᮱᮲᮳᮴᮵᮶᮷᮸᮹")
        Me.ToolTip2.SetToolTip(Me.RBxL49, "Sundanese digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Indonesian island of Java" & _
        ")")
        Me.RBxL49.UseVisualStyleBackColor = False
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
        Me.RBxL47.Size = New System.Drawing.Size(142, 20)
        Me.RBxL47.TabIndex = 36
        Me.RBxL47.Text = "ヴァイ数字（リベリア）"
        Me.ToolTip1.SetToolTip(Me.RBxL47, "꘠꘡꘢꘣꘤꘥꘦꘧꘨꘩")
        Me.ToolTip2.SetToolTip(Me.RBxL47, "Vai digits (Liberia, Sierra Leone)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(West Afr" & _
        "ica)")
        Me.RBxL47.UseVisualStyleBackColor = False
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
        Me.RBxL53.Size = New System.Drawing.Size(142, 20)
        Me.RBxL53.TabIndex = 8
        Me.RBxL53.Text = "チャクマ数字"
        Me.ToolTip1.SetToolTip(Me.RBxL53, "𑄶𑄷𑄸𑄹𑄺𑄻𑄼𑄽𑄾𑄿")
        Me.ToolTip2.SetToolTip(Me.RBxL53, "Chakma digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL53.UseVisualStyleBackColor = False
        '
        'RBxL54
        '
        Me.RBxL54.AutoSize = True
        Me.RBxL54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL54.Location = New System.Drawing.Point(1, 841)
        Me.RBxL54.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL54.Name = "RBxL54"
        Me.RBxL54.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL54.Size = New System.Drawing.Size(142, 20)
        Me.RBxL54.TabIndex = 37
        Me.RBxL54.Text = "上付き数字"
        Me.ToolTip1.SetToolTip(Me.RBxL54, "⁰¹²³⁴⁵⁶⁷⁸⁹")
        Me.ToolTip2.SetToolTip(Me.RBxL54, "Superscript")
        Me.RBxL54.UseVisualStyleBackColor = False
        '
        'RBxL55
        '
        Me.RBxL55.AutoSize = True
        Me.RBxL55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL55.Location = New System.Drawing.Point(1, 862)
        Me.RBxL55.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL55.Name = "RBxL55"
        Me.RBxL55.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL55.Size = New System.Drawing.Size(142, 20)
        Me.RBxL55.TabIndex = 38
        Me.RBxL55.Text = "下付き数字"
        Me.ToolTip1.SetToolTip(Me.RBxL55, "₀₁₂₃₄₅₆₇₈₉")
        Me.ToolTip2.SetToolTip(Me.RBxL55, "Subscript")
        Me.RBxL55.UseVisualStyleBackColor = False
        '
        'ButtonHieroglyphs
        '
        Me.ButtonHieroglyphs.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel197.SetColumnSpan(Me.ButtonHieroglyphs, 4)
        Me.ButtonHieroglyphs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonHieroglyphs.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHieroglyphs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHieroglyphs.Location = New System.Drawing.Point(1, 1)
        Me.ButtonHieroglyphs.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonHieroglyphs.Name = "ButtonHieroglyphs"
        Me.ButtonHieroglyphs.Size = New System.Drawing.Size(362, 20)
        Me.ButtonHieroglyphs.TabIndex = 477
        Me.ButtonHieroglyphs.Text = "エジプト・ヒエログリフ数字　Egyptian Hieroglyph"
        Me.ToolTip2.SetToolTip(Me.ButtonHieroglyphs, resources.GetString("ButtonHieroglyphs.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonHieroglyphs, "")
        Me.ButtonHieroglyphs.UseVisualStyleBackColor = False
        '
        'ButtonCuneiforms
        '
        Me.ButtonCuneiforms.BackColor = System.Drawing.Color.Khaki
        Me.TableLayoutPanel204.SetColumnSpan(Me.ButtonCuneiforms, 5)
        Me.ButtonCuneiforms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCuneiforms.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCuneiforms.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCuneiforms.Location = New System.Drawing.Point(1, 1)
        Me.ButtonCuneiforms.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCuneiforms.Name = "ButtonCuneiforms"
        Me.ButtonCuneiforms.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonCuneiforms.Size = New System.Drawing.Size(340, 20)
        Me.ButtonCuneiforms.TabIndex = 477
        Me.ButtonCuneiforms.Tag = "Cuneiform"
        Me.ButtonCuneiforms.Text = "楔形数字　Cuneiform"
        Me.ToolTip2.SetToolTip(Me.ButtonCuneiforms, resources.GetString("ButtonCuneiforms.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonCuneiforms, "")
        Me.ButtonCuneiforms.UseVisualStyleBackColor = False
        '
        'RBay11
        '
        Me.RBay11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RBay11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay11.Location = New System.Drawing.Point(130, 1)
        Me.RBay11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay11.Name = "RBay11"
        Me.RBay11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay11.Size = New System.Drawing.Size(129, 19)
        Me.RBay11.TabIndex = 479
        Me.RBay11.Text = "繰り上げ (子音 k - )"
        Me.RBay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBay11, "(क) कि कु कृ कॢ के कै को कौ")
        Me.ToolTip2.SetToolTip(Me.RBay11, "数値[100]の表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "繰り上がって次の母音の最初の子音" & _
        " (子音 k - ) を用いる。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（10の18" & _
        "乗では自動的に [ हौ ] (子音 h - ) が採られる。）")
        Me.RBay11.UseVisualStyleBackColor = False
        '
        'RBay10
        '
        Me.RBay10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBay10.Checked = True
        Me.RBay10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBay10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBay10.Location = New System.Drawing.Point(1, 1)
        Me.RBay10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBay10.Name = "RBay10"
        Me.RBay10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBay10.Size = New System.Drawing.Size(128, 19)
        Me.RBay10.TabIndex = 480
        Me.RBay10.TabStop = True
        Me.RBay10.Text = "末尾 (子音 h - )"
        Me.RBay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBay10, "ह हि हु हृ हॢ हे है हो हौ")
        Me.ToolTip2.SetToolTip(Me.RBay10, "数値[100]の表現。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "繰り上げずに最後の子音 (子音 h" & _
                    " - ) を用いる。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10の18乗までを仕様どおりに" & _
                    "表現する。")
        Me.RBay10.UseVisualStyleBackColor = False
        '
        'ButtonAegean
        '
        Me.ButtonAegean.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonAegean.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAegean.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAegean.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAegean.Location = New System.Drawing.Point(1, 1)
        Me.ButtonAegean.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonAegean.Name = "ButtonAegean"
        Me.ButtonAegean.Size = New System.Drawing.Size(362, 20)
        Me.ButtonAegean.TabIndex = 477
        Me.ButtonAegean.Text = "エーゲ数字　Aegean"
        Me.ToolTip2.SetToolTip(Me.ButtonAegean, "（[Aegean], [Code2001], [MPH 2B ダマセ], [Noto Sans Symbols], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[Quivira], [Symbola] などの 対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新し" & _
            "て表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonAegean, "𐄇 𐄈 𐄉 𐄊 𐄋 𐄌 𐄍 𐄎 𐄏 𐄐")
        Me.ButtonAegean.UseVisualStyleBackColor = False
        '
        'ButtonBraille
        '
        Me.ButtonBraille.BackColor = System.Drawing.Color.Blue
        Me.TableLayoutPanel199.SetColumnSpan(Me.ButtonBraille, 2)
        Me.ButtonBraille.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBraille.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBraille.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBraille.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonBraille.Location = New System.Drawing.Point(1, 1)
        Me.ButtonBraille.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBraille.Name = "ButtonBraille"
        Me.ButtonBraille.Size = New System.Drawing.Size(362, 20)
        Me.ButtonBraille.TabIndex = 477
        Me.ButtonBraille.Text = "点字数字　Braille"
        Me.ToolTip2.SetToolTip(Me.ButtonBraille, "（[DejaVu Sans], [DejaVu Serif], [Nishiki-teki], [Quivira] などの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　対応フォントを利用し" & _
            "ます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新し" & _
            "て表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonBraille, "⠼ ⠁ ⠃ ⠉ ⠙ ⠑ ⠋ ⠛ ⠓ ⠑ ⠁ ⠚")
        Me.ButtonBraille.UseVisualStyleBackColor = False
        '
        'ButtonDravidians
        '
        Me.ButtonDravidians.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TableLayoutPanel210.SetColumnSpan(Me.ButtonDravidians, 4)
        Me.ButtonDravidians.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDravidians.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDravidians.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDravidians.Location = New System.Drawing.Point(1, 1)
        Me.ButtonDravidians.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDravidians.Name = "ButtonDravidians"
        Me.ButtonDravidians.Size = New System.Drawing.Size(321, 20)
        Me.ButtonDravidians.TabIndex = 477
        Me.ButtonDravidians.Text = "ドラヴィダ系数字　Dravidians"
        Me.ToolTip2.SetToolTip(Me.ButtonDravidians, "• Tamil　タミル数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Malayalam　マラヤーラム数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（s" & _
            "hift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示され" & _
            "ます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonDravidians, "(௦) ௧ ௨ ௩ ௪ ௫ ௬ ௭ ௮ ௯ ௰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(൦) ൧ ൨ ൩ ൪ ൫ ൬ ൭ ൮ ൯ ൰")
        Me.ButtonDravidians.UseVisualStyleBackColor = False
        '
        'RBdv00
        '
        Me.RBdv00.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RBdv00.Checked = True
        Me.RBdv00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdv00.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBdv00.Location = New System.Drawing.Point(1, 1)
        Me.RBdv00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdv00.Name = "RBdv00"
        Me.RBdv00.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBdv00.Size = New System.Drawing.Size(67, 19)
        Me.RBdv00.TabIndex = 479
        Me.RBdv00.TabStop = True
        Me.RBdv00.Text = "Tamil"
        Me.RBdv00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBdv00, "(௦) ௧ ௨ ௩ ௪ ௫ ௬ ௭ ௮ ௯ ௰")
        Me.ToolTip2.SetToolTip(Me.RBdv00, "タミル数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tamil")
        Me.RBdv00.UseVisualStyleBackColor = False
        '
        'RBdv01
        '
        Me.RBdv01.BackColor = System.Drawing.Color.CornflowerBlue
        Me.RBdv01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBdv01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBdv01.Location = New System.Drawing.Point(69, 1)
        Me.RBdv01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBdv01.Name = "RBdv01"
        Me.RBdv01.Padding = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RBdv01.Size = New System.Drawing.Size(84, 19)
        Me.RBdv01.TabIndex = 480
        Me.RBdv01.Text = "Malayalam"
        Me.RBdv01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBdv01, "(൦) ൧ ൨ ൩ ൪ ൫ ൬ ൭ ൮ ൯ ൰")
        Me.ToolTip2.SetToolTip(Me.RBdv01, "マラヤーラム数字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Malayalam")
        Me.RBdv01.UseVisualStyleBackColor = False
        '
        'RBcf21
        '
        Me.RBcf21.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.RBcf21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf21.Location = New System.Drawing.Point(18, 1)
        Me.RBcf21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf21.Name = "RBcf21"
        Me.RBcf21.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBcf21.Size = New System.Drawing.Size(16, 19)
        Me.RBcf21.TabIndex = 481
        Me.RBcf21.Tag = "Cuneiform"
        Me.RBcf21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf21, "𒐕𒑊𒐕" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(57888) & Global.Microsoft.VisualBasic.ChrW(57897) & Global.Microsoft.VisualBasic.ChrW(57888))
        Me.ToolTip2.SetToolTip(Me.RBcf21, resources.GetString("RBcf21.ToolTip"))
        Me.RBcf21.UseVisualStyleBackColor = False
        '
        'RBcf20
        '
        Me.RBcf20.BackColor = System.Drawing.Color.Beige
        Me.RBcf20.Checked = True
        Me.RBcf20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf20.Location = New System.Drawing.Point(1, 1)
        Me.RBcf20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf20.Name = "RBcf20"
        Me.RBcf20.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBcf20.Size = New System.Drawing.Size(16, 19)
        Me.RBcf20.TabIndex = 479
        Me.RBcf20.TabStop = True
        Me.RBcf20.Tag = "Cuneiform"
        Me.RBcf20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf20, "𒐕𒐕" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(57888) & Global.Microsoft.VisualBasic.ChrW(57888))
        Me.ToolTip2.SetToolTip(Me.RBcf20, resources.GetString("RBcf20.ToolTip"))
        Me.RBcf20.UseVisualStyleBackColor = False
        '
        'RBcf03
        '
        Me.RBcf03.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.RBcf03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf03.Location = New System.Drawing.Point(76, 1)
        Me.RBcf03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf03.Name = "RBcf03"
        Me.RBcf03.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
    End Sub

End Class
