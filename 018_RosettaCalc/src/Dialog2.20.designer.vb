Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'RBg11
        '
        Me.RBg11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg11.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg11.Location = New System.Drawing.Point(121, 1)
        Me.RBg11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg11.Name = "RBg11"
        Me.RBg11.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg11.Size = New System.Drawing.Size(121, 19)
        Me.RBg11.TabIndex = 2
        Me.RBg11.Text = "ΣΤʹ / στʹ"
        Me.RBg11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg11, "ΣΤʹ / στʹ")
        Me.ToolTip2.SetToolTip(Me.RBg11, "シグマ（Σ）とタウ（Τ）の合字。（古代記法）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ここでは２文字のペアとして扱います。）")
        Me.RBg11.UseVisualStyleBackColor = False
        '
        'RBg20
        '
        Me.RBg20.BackColor = System.Drawing.Color.LightCyan
        Me.TableLayoutPanel49.SetColumnSpan(Me.RBg20, 2)
        Me.RBg20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg20.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg20.Location = New System.Drawing.Point(1, 1)
        Me.RBg20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg20.Name = "RBg20"
        Me.RBg20.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg20.Size = New System.Drawing.Size(119, 19)
        Me.RBg20.TabIndex = 1
        Me.RBg20.Text = "Ϙʹ / ϙʹ"
        Me.RBg20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg20, "Ϙʹ / ϙʹ")
        Me.ToolTip2.SetToolTip(Me.RBg20, "コッパ。（旧字形・古代記法）")
        Me.RBg20.UseVisualStyleBackColor = False
        '
        'RBg21
        '
        Me.RBg21.BackColor = System.Drawing.Color.Cyan
        Me.RBg21.Checked = True
        Me.TableLayoutPanel49.SetColumnSpan(Me.RBg21, 2)
        Me.RBg21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg21.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg21.Location = New System.Drawing.Point(121, 1)
        Me.RBg21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg21.Name = "RBg21"
        Me.RBg21.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg21.Size = New System.Drawing.Size(121, 19)
        Me.RBg21.TabIndex = 2
        Me.RBg21.TabStop = True
        Me.RBg21.Text = "Ϟʹ / ϟʹ"
        Me.RBg21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg21, "Ϟʹ / ϟʹ")
        Me.ToolTip2.SetToolTip(Me.RBg21, "コッパ。（新字形・現代の記法）")
        Me.RBg21.UseVisualStyleBackColor = False
        '
        'RBg30
        '
        Me.RBg30.BackColor = System.Drawing.Color.LightCyan
        Me.TableLayoutPanel68.SetColumnSpan(Me.RBg30, 2)
        Me.RBg30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg30.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg30.Location = New System.Drawing.Point(1, 1)
        Me.RBg30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg30.Name = "RBg30"
        Me.RBg30.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg30.Size = New System.Drawing.Size(119, 19)
        Me.RBg30.TabIndex = 1
        Me.RBg30.Text = "Ͳʹ / ͳʹ"
        Me.RBg30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg30, "Ͳʹ / ͳʹ")
        Me.ToolTip2.SetToolTip(Me.RBg30, "サンピ。（旧字形・古代記法）（タウ(Τ/τ)とは別の字）")
        Me.RBg30.UseVisualStyleBackColor = False
        '
        'RBg31
        '
        Me.RBg31.BackColor = System.Drawing.Color.Cyan
        Me.RBg31.Checked = True
        Me.TableLayoutPanel68.SetColumnSpan(Me.RBg31, 2)
        Me.RBg31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg31.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg31.Location = New System.Drawing.Point(121, 1)
        Me.RBg31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg31.Name = "RBg31"
        Me.RBg31.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBg31.Size = New System.Drawing.Size(121, 19)
        Me.RBg31.TabIndex = 2
        Me.RBg31.TabStop = True
        Me.RBg31.Text = "Ϡʹ / ϡʹ"
        Me.RBg31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg31, "Ϡʹ / ϡʹ")
        Me.ToolTip2.SetToolTip(Me.RBg31, "サンピ。（新字形・現代の記法）")
        Me.RBg31.UseVisualStyleBackColor = False
        '
        'RBg13
        '
        Me.RBg13.BackColor = System.Drawing.Color.Cyan
        Me.RBg13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBg13.Font = New System.Drawing.Font("DejaVu Sans Condensed", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg13.Location = New System.Drawing.Point(200, 21)
        Me.RBg13.Margin = New System.Windows.Forms.Padding(0)
        Me.RBg13.Name = "RBg13"
        Me.RBg13.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBg13.Size = New System.Drawing.Size(42, 19)
        Me.RBg13.TabIndex = 3
        Me.RBg13.Text = "ςʹ"
        Me.RBg13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBg13, "ςʹ")
        Me.ToolTip2.SetToolTip(Me.RBg13, "シグマ（Σ/σ）の語末形（ς=ファイナルシグマ）。（現代の記法・代用）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "利用頻度の低いスティグマに形が似ているため、代用として用いら" & _
                "れることがあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "語末形は小文字だけで、大文字はありません。")
        Me.RBg13.UseVisualStyleBackColor = False
        '
        'RBc72
        '
        Me.RBc72.AutoSize = True
        Me.RBc72.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc72.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc72.Location = New System.Drawing.Point(159, 1)
        Me.RBc72.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc72.Name = "RBc72"
        Me.RBc72.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc72.Size = New System.Drawing.Size(79, 18)
        Me.RBc72.TabIndex = 5
        Me.RBc72.Text = "Ꙋ҃ / ꙋ҃"
        Me.RBc72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc72, "Ꙋ҃ / ꙋ҃")
        Me.ToolTip2.SetToolTip(Me.RBc72, "[ 400 ]")
        Me.RBc72.UseVisualStyleBackColor = False
        '
        'RBc71
        '
        Me.RBc71.AutoSize = True
        Me.RBc71.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc71.Location = New System.Drawing.Point(80, 1)
        Me.RBc71.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc71.Name = "RBc71"
        Me.RBc71.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc71.Size = New System.Drawing.Size(78, 18)
        Me.RBc71.TabIndex = 3
        Me.RBc71.Text = "Ѹ҃  / ѹ҃"
        Me.RBc71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc71, "Ѹ҃  / ѹ҃")
        Me.ToolTip2.SetToolTip(Me.RBc71, "[ 400 ]")
        Me.RBc71.UseVisualStyleBackColor = False
        '
        'RBc70
        '
        Me.RBc70.AutoSize = True
        Me.RBc70.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc70.Checked = True
        Me.RBc70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc70.Location = New System.Drawing.Point(1, 1)
        Me.RBc70.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc70.Name = "RBc70"
        Me.RBc70.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc70.Size = New System.Drawing.Size(78, 18)
        Me.RBc70.TabIndex = 2
        Me.RBc70.TabStop = True
        Me.RBc70.Text = "Ѵ҃  / ѵ҃"
        Me.RBc70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc70, "Ѵ҃  / ѵ҃")
        Me.ToolTip2.SetToolTip(Me.RBc70, "[ 400 ]")
        Me.RBc70.UseVisualStyleBackColor = False
        '
        'RBc10
        '
        Me.RBc10.AutoSize = True
        Me.RBc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc10.Checked = True
        Me.RBc10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc10.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc10.Location = New System.Drawing.Point(1, 1)
        Me.RBc10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc10.Name = "RBc10"
        Me.RBc10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc10.Size = New System.Drawing.Size(58, 18)
        Me.RBc10.TabIndex = 0
        Me.RBc10.TabStop = True
        Me.RBc10.Text = "Ѕ҃ / ѕ҃"
        Me.RBc10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc10, "Ѕ҃  / ѕ҃")
        Me.ToolTip2.SetToolTip(Me.RBc10, "[ 6 ]")
        Me.RBc10.UseVisualStyleBackColor = False
        '
        'RBc11
        '
        Me.RBc11.AutoSize = True
        Me.RBc11.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc11.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc11.Location = New System.Drawing.Point(60, 1)
        Me.RBc11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc11.Name = "RBc11"
        Me.RBc11.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc11.Size = New System.Drawing.Size(58, 18)
        Me.RBc11.TabIndex = 1
        Me.RBc11.Text = "Ꙃ҃ / ꙃ҃"
        Me.RBc11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc11, "Ꙃ҃  / ꙃ҃")
        Me.ToolTip2.SetToolTip(Me.RBc11, "[ 6 ]")
        Me.RBc11.UseVisualStyleBackColor = False
        '
        'RBgA1
        '
        Me.RBgA1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.RBgA1.Checked = True
        Me.TableLayoutPanel125.SetColumnSpan(Me.RBgA1, 2)
        Me.RBgA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgA1.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgA1.Location = New System.Drawing.Point(121, 1)
        Me.RBgA1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgA1.Name = "RBgA1"
        Me.RBgA1.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgA1.Size = New System.Drawing.Size(121, 19)
        Me.RBgA1.TabIndex = 2
        Me.RBgA1.TabStop = True
        Me.RBgA1.Text = "𐅃"
        Me.RBgA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgA1, "𐅃")
        Me.ToolTip2.SetToolTip(Me.RBgA1, "[5]をあらわす記号文字。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50, 500, 5000, 50000 は常にこれに似た書体になります。")
        Me.RBgA1.UseVisualStyleBackColor = False
        '
        'RBgA0
        '
        Me.RBgA0.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel125.SetColumnSpan(Me.RBgA0, 2)
        Me.RBgA0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgA0.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgA0.Location = New System.Drawing.Point(1, 1)
        Me.RBgA0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgA0.Name = "RBgA0"
        Me.RBgA0.Padding = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.RBgA0.Size = New System.Drawing.Size(119, 19)
        Me.RBgA0.TabIndex = 1
        Me.RBgA0.Text = "Π"
        Me.RBgA0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgA0, "Π")
        Me.ToolTip2.SetToolTip(Me.RBgA0, "ピー（パイ）。5＝ペンテ（ΠΕΝΤΕ）の頭文字。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "円周率を示すπ（パイ）の大文字。(イオニア式では80。)")
        Me.RBgA0.UseVisualStyleBackColor = False
        '
        'CbxIonianMark
        '
        Me.CbxIonianMark.AutoSize = True
        Me.CbxIonianMark.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CbxIonianMark.CheckAlign = System.Drawing.ContentAlignment.TopRight
        Me.CbxIonianMark.Checked = True
        Me.CbxIonianMark.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxIonianMark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxIonianMark.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxIonianMark.Location = New System.Drawing.Point(1, 1)
        Me.CbxIonianMark.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxIonianMark.Name = "CbxIonianMark"
        Me.CbxIonianMark.Padding = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.TableLayoutPanel126.SetRowSpan(Me.CbxIonianMark, 2)
        Me.CbxIonianMark.Size = New System.Drawing.Size(31, 39)
        Me.CbxIonianMark.TabIndex = 476
        Me.CbxIonianMark.Text = "右上"
        Me.CbxIonianMark.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.CbxIonianMark, "[    ʹ ]")
        Me.ToolTip2.SetToolTip(Me.CbxIonianMark, resources.GetString("CbxIonianMark.ToolTip"))
        Me.CbxIonianMark.UseVisualStyleBackColor = False
        '
        'CbxHebrewGershaim
        '
        Me.CbxHebrewGershaim.AutoSize = True
        Me.CbxHebrewGershaim.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CbxHebrewGershaim.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CbxHebrewGershaim.Checked = True
        Me.CbxHebrewGershaim.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxHebrewGershaim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxHebrewGershaim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxHebrewGershaim.Location = New System.Drawing.Point(1, 1)
        Me.CbxHebrewGershaim.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxHebrewGershaim.Name = "CbxHebrewGershaim"
        Me.CbxHebrewGershaim.Padding = New System.Windows.Forms.Padding(10, 1, 3, 0)
        Me.CbxHebrewGershaim.Size = New System.Drawing.Size(118, 19)
        Me.CbxHebrewGershaim.TabIndex = 476
        Me.CbxHebrewGershaim.Text = "[ ״ ]"
        Me.CbxHebrewGershaim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CbxHebrewGershaim, "[ ״ ]")
        Me.ToolTip2.SetToolTip(Me.CbxHebrewGershaim, "ヘブライ語の数字が２文字以上のときにつける記号[ ״ ](GERSHAYIM)を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付ける場合はチェックを入れま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "常に省略する場合はチェックを外します。")
        Me.CbxHebrewGershaim.UseVisualStyleBackColor = False
        '
        'CbxRoman4
        '
        Me.CbxRoman4.AutoSize = True
        Me.CbxRoman4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CbxRoman4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxRoman4.Font = New System.Drawing.Font("Doulos SIL", 9.0!)
        Me.CbxRoman4.Location = New System.Drawing.Point(1, 1)
        Me.CbxRoman4.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxRoman4.Name = "CbxRoman4"
        Me.CbxRoman4.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.CbxRoman4.Size = New System.Drawing.Size(50, 20)
        Me.CbxRoman4.TabIndex = 9
        Me.CbxRoman4.Text = "cIↄ"
        Me.CbxRoman4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CbxRoman4, "cIↄ")
        Me.ToolTip2.SetToolTip(Me.CbxRoman4, resources.GetString("CbxRoman4.ToolTip"))
        Me.CbxRoman4.UseVisualStyleBackColor = False
        '
        'CbxHebrewGeresh
        '
        Me.CbxHebrewGeresh.AutoSize = True
        Me.CbxHebrewGeresh.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.CbxHebrewGeresh.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CbxHebrewGeresh.Checked = True
        Me.CbxHebrewGeresh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbxHebrewGeresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CbxHebrewGeresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxHebrewGeresh.Location = New System.Drawing.Point(120, 1)
        Me.CbxHebrewGeresh.Margin = New System.Windows.Forms.Padding(0)
        Me.CbxHebrewGeresh.Name = "CbxHebrewGeresh"
        Me.CbxHebrewGeresh.Padding = New System.Windows.Forms.Padding(10, 1, 3, 0)
        Me.CbxHebrewGeresh.Size = New System.Drawing.Size(118, 19)
        Me.CbxHebrewGeresh.TabIndex = 30
        Me.CbxHebrewGeresh.Text = "[ ׳ ]"
        Me.CbxHebrewGeresh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CbxHebrewGeresh, "[ ׳ ]")
        Me.ToolTip2.SetToolTip(Me.CbxHebrewGeresh, "ヘブライ語の数字が１桁の１文字のときにつける記号[ ׳ ](GERESH) を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付け" & _
                "る場合はチェックを入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "常に省略する場合はチェックを外し" & _
                "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[1000]以上の、桁区切り用の記号[ ׳ ](GERESH) も省略されます。）")
        Me.CbxHebrewGeresh.UseVisualStyleBackColor = False
        '
        'RBmay3
        '
        Me.RBmay3.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.RBmay3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay3.Location = New System.Drawing.Point(102, 1)
        Me.RBmay3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay3.Name = "RBmay3"
        Me.RBmay3.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay3.Size = New System.Drawing.Size(23, 19)
        Me.RBmay3.TabIndex = 482
        Me.RBmay3.Text = "D"
        Me.RBmay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay3, "")
        Me.ToolTip2.SetToolTip(Me.RBmay3, "Ｄ. 象形文字 ②［横書き］・ベンダー外字　Hieroglyph 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Maya]フォント独自設定の Unicode 第15面「" & _
                "私用面Ａ」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(U+F6200～U+F6847) から選択的に利用（ベンダー外字）")
        Me.RBmay3.UseVisualStyleBackColor = False
        '
        'RBmay2
        '
        Me.RBmay2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.RBmay2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay2.Location = New System.Drawing.Point(77, 1)
        Me.RBmay2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay2.Name = "RBmay2"
        Me.RBmay2.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay2.Size = New System.Drawing.Size(24, 19)
        Me.RBmay2.TabIndex = 481
        Me.RBmay2.Text = "C"
        Me.RBmay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay2, "")
        Me.ToolTip2.SetToolTip(Me.RBmay2, "Ｃ. 象形文字 ①［横書き］・ベンダー外字　Hieroglyph 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Maya]フォント独自設定の Unicode 第15面「" & _
                "私用面Ａ」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(U+F6200～U+F6847) から選択的に利用（ベンダー外字）")
        Me.RBmay2.UseVisualStyleBackColor = False
        '
        'RBmay0
        '
        Me.RBmay0.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.RBmay0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay0.Location = New System.Drawing.Point(29, 1)
        Me.RBmay0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay0.Name = "RBmay0"
        Me.RBmay0.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay0.Size = New System.Drawing.Size(23, 19)
        Me.RBmay0.TabIndex = 479
        Me.RBmay0.Text = "A"
        Me.RBmay0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay0, "")
        Me.ToolTip2.SetToolTip(Me.RBmay0, "Ａ. 記号数字 ①［横式-縦書き］・ベンダー外字　HV (Horizontal-Vertical)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Maya]フォント独自設定の Unicode 第15" & _
                "面「私用面Ａ」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(U+" & _
                "F6200～U+F6847) から選択的に利用（ベンダー外字）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２文字（数値[20]）以上は「縦書き」になりますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓画面の縦幅を十分に拡げてご" & _
                "利用ください。")
        Me.RBmay0.UseVisualStyleBackColor = False
        '
        'RBmay1
        '
        Me.RBmay1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.RBmay1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay1.Location = New System.Drawing.Point(53, 1)
        Me.RBmay1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay1.Name = "RBmay1"
        Me.RBmay1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay1.Size = New System.Drawing.Size(23, 19)
        Me.RBmay1.TabIndex = 480
        Me.RBmay1.Text = "B"
        Me.RBmay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay1, "")
        Me.ToolTip2.SetToolTip(Me.RBmay1, "Ｂ. 記号数字 ②［縦式-横書き］・ベンダー外字　VH (Vertical-Horizontal)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Maya]フォント独自設定の Unicode" & _
                " 第15面「私用面Ａ」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(U+F6200～U+F6847) から選択的に利用（ベンダー外字）")
        Me.RBmay1.UseVisualStyleBackColor = False
        '
        'ButtonMaya
        '
        Me.ButtonMaya.BackColor = System.Drawing.Color.YellowGreen
        Me.TableLayoutPanel133.SetColumnSpan(Me.ButtonMaya, 5)
        Me.ButtonMaya.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMaya.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMaya.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonMaya.Location = New System.Drawing.Point(1, 1)
        Me.ButtonMaya.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMaya.Name = "ButtonMaya"
        Me.ButtonMaya.Size = New System.Drawing.Size(321, 20)
        Me.ButtonMaya.TabIndex = 477
        Me.ButtonMaya.Text = "マヤ数字　Maya"
        Me.ToolTip2.SetToolTip(Me.ButtonMaya, resources.GetString("ButtonMaya.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonMaya, resources.GetString("ButtonMaya.ToolTip1"))
        Me.ButtonMaya.UseVisualStyleBackColor = False
        '
        'ButtonRumi
        '
        Me.ButtonRumi.BackColor = System.Drawing.Color.Sienna
        Me.TableLayoutPanel226.SetColumnSpan(Me.ButtonRumi, 4)
        Me.ButtonRumi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRumi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRumi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRumi.Location = New System.Drawing.Point(1, 1)
        Me.ButtonRumi.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRumi.Name = "ButtonRumi"
        Me.ButtonRumi.Size = New System.Drawing.Size(362, 20)
        Me.ButtonRumi.TabIndex = 478
        Me.ButtonRumi.Tag = "Rumi"
        Me.ButtonRumi.Text = "ルーミー数字記号　Rumi Numeral Symbols"
        Me.ToolTip2.SetToolTip(Me.ButtonRumi, "（[花園明朝A] などの対応フォント、ASCII文字非対応の [Rumi] フォント、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　または、電卓専用に登録した【" & _
                "特定外字】を利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Rumi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Arabic-Rwmy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで" & _
                "クリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の" & _
                "説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonRumi, "𐹠𐹡𐹢𐹣𐹤𐹥𐹦𐹧𐹨𐹩" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5_4_3_2_1_0_/_._-_>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(57344) & Global.Microsoft.VisualBasic.ChrW(57345) & Global.Microsoft.VisualBasic.ChrW(57346) & Global.Microsoft.VisualBasic.ChrW(57347) & Global.Microsoft.VisualBasic.ChrW(57348) & Global.Microsoft.VisualBasic.ChrW(57349) & Global.Microsoft.VisualBasic.ChrW(57350) & Global.Microsoft.VisualBasic.ChrW(57351) & Global.Microsoft.VisualBasic.ChrW(57352) & Global.Microsoft.VisualBasic.ChrW(57360))
        Me.ButtonRumi.UseVisualStyleBackColor = False
        '
        'ButtonEgyptians
        '
        Me.ButtonEgyptians.BackColor = System.Drawing.Color.Orange
        Me.TableLayoutPanel227.SetColumnSpan(Me.ButtonEgyptians, 4)
        Me.ButtonEgyptians.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEgyptians.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEgyptians.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEgyptians.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEgyptians.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEgyptians.Name = "ButtonEgyptians"
        Me.ButtonEgyptians.Size = New System.Drawing.Size(362, 20)
        Me.ButtonEgyptians.TabIndex = 477
        Me.ButtonEgyptians.Text = "エジプト系数字　Egyptians (Hieratic, Demotic, Meroitic)"
        Me.ToolTip2.SetToolTip(Me.ButtonEgyptians, resources.GetString("ButtonEgyptians.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonEgyptians, "")
        Me.ButtonEgyptians.UseVisualStyleBackColor = False
        '
        'RBc20
        '
        Me.RBc20.AutoSize = True
        Me.RBc20.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc20.Checked = True
        Me.RBc20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc20.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc20.Location = New System.Drawing.Point(1, 1)
        Me.RBc20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc20.Name = "RBc20"
        Me.RBc20.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc20.Size = New System.Drawing.Size(58, 18)
        Me.RBc20.TabIndex = 0
        Me.RBc20.TabStop = True
        Me.RBc20.Text = "З҃ / з҃"
        Me.RBc20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc20, "З҃  / з҃")
        Me.ToolTip2.SetToolTip(Me.RBc20, "[ 7 ]")
        Me.RBc20.UseVisualStyleBackColor = False
        '
        'RBc21
        '
        Me.RBc21.AutoSize = True
        Me.RBc21.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc21.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc21.Location = New System.Drawing.Point(60, 1)
        Me.RBc21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc21.Name = "RBc21"
        Me.RBc21.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc21.Size = New System.Drawing.Size(58, 18)
        Me.RBc21.TabIndex = 1
        Me.RBc21.Text = "Ꙁ҃ / ꙁ҃"
        Me.RBc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc21, "Ꙁ҃  / ꙁ҃")
        Me.ToolTip2.SetToolTip(Me.RBc21, "[ 7 ]")
        Me.RBc21.UseVisualStyleBackColor = False
        '
        'RBc30
        '
        Me.RBc30.AutoSize = True
        Me.RBc30.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc30.Checked = True
        Me.RBc30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc30.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc30.Location = New System.Drawing.Point(1, 1)
        Me.RBc30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc30.Name = "RBc30"
        Me.RBc30.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc30.Size = New System.Drawing.Size(58, 18)
        Me.RBc30.TabIndex = 0
        Me.RBc30.TabStop = True
        Me.RBc30.Text = "І҃ / і҃"
        Me.RBc30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc30, "І҃  / і҃")
        Me.ToolTip2.SetToolTip(Me.RBc30, "[ 10 ]")
        Me.RBc30.UseVisualStyleBackColor = False
        '
        'RBc31
        '
        Me.RBc31.AutoSize = True
        Me.RBc31.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc31.Font = New System.Drawing.Font("Quivira", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc31.Location = New System.Drawing.Point(60, 1)
        Me.RBc31.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc31.Name = "RBc31"
        Me.RBc31.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc31.Size = New System.Drawing.Size(58, 18)
        Me.RBc31.TabIndex = 1
        Me.RBc31.Text = "Ї҃ / ї҃"
        Me.RBc31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc31, "Ї҃  / ї҃")
        Me.ToolTip2.SetToolTip(Me.RBc31, "[ 10 ]")
        Me.RBc31.UseVisualStyleBackColor = False
        '
        'RBc40
        '
        Me.RBc40.AutoSize = True
        Me.RBc40.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc40.Checked = True
        Me.RBc40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc40.Location = New System.Drawing.Point(1, 1)
        Me.RBc40.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc40.Name = "RBc40"
        Me.RBc40.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc40.Size = New System.Drawing.Size(58, 18)
        Me.RBc40.TabIndex = 0
        Me.RBc40.TabStop = True
        Me.RBc40.Text = "Ч҃  / ч҃"
        Me.RBc40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc40, "Ч҃  / ч҃")
        Me.ToolTip2.SetToolTip(Me.RBc40, "[ 90 ]")
        Me.RBc40.UseVisualStyleBackColor = False
        '
        'RBc41
        '
        Me.RBc41.AutoSize = True
        Me.RBc41.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc41.Location = New System.Drawing.Point(60, 1)
        Me.RBc41.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc41.Name = "RBc41"
        Me.RBc41.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc41.Size = New System.Drawing.Size(58, 18)
        Me.RBc41.TabIndex = 1
        Me.RBc41.Text = "Ҁ҃  / ҁ҃"
        Me.RBc41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc41, "Ҁ҃  / ҁ҃")
        Me.ToolTip2.SetToolTip(Me.RBc41, "[ 90 ]")
        Me.RBc41.UseVisualStyleBackColor = False
        '
        'RBc50
        '
        Me.RBc50.AutoSize = True
        Me.RBc50.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc50.Checked = True
        Me.RBc50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc50.Location = New System.Drawing.Point(1, 1)
        Me.RBc50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc50.Name = "RBc50"
        Me.RBc50.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc50.Size = New System.Drawing.Size(58, 18)
        Me.RBc50.TabIndex = 0
        Me.RBc50.TabStop = True
        Me.RBc50.Text = "Ѡ҃ / ѡ҃"
        Me.RBc50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc50, "Ѡ҃  / ѡ҃")
        Me.ToolTip2.SetToolTip(Me.RBc50, "[ 800 ]")
        Me.RBc50.UseVisualStyleBackColor = False
        '
        'RBc51
        '
        Me.RBc51.AutoSize = True
        Me.RBc51.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc51.Location = New System.Drawing.Point(60, 1)
        Me.RBc51.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc51.Name = "RBc51"
        Me.RBc51.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc51.Size = New System.Drawing.Size(58, 18)
        Me.RBc51.TabIndex = 1
        Me.RBc51.Text = "Ѿ҃ / ѿ҃"
        Me.RBc51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc51, "Ѿ҃  / ѿ҃")
        Me.ToolTip2.SetToolTip(Me.RBc51, "[ 800 ]")
        Me.RBc51.UseVisualStyleBackColor = False
        '
        'RBc60
        '
        Me.RBc60.AutoSize = True
        Me.RBc60.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc60.Checked = True
        Me.RBc60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc60.Location = New System.Drawing.Point(1, 1)
        Me.RBc60.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc60.Name = "RBc60"
        Me.RBc60.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc60.Size = New System.Drawing.Size(58, 18)
        Me.RBc60.TabIndex = 0
        Me.RBc60.TabStop = True
        Me.RBc60.Text = "Ц҃  / ц҃"
        Me.RBc60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc60, "Ц҃  / ц҃")
        Me.ToolTip2.SetToolTip(Me.RBc60, "[ 900 ]")
        Me.RBc60.UseVisualStyleBackColor = False
        '
        'RBc61
        '
        Me.RBc61.AutoSize = True
        Me.RBc61.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBc61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBc61.Location = New System.Drawing.Point(60, 1)
        Me.RBc61.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc61.Name = "RBc61"
        Me.RBc61.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc61.Size = New System.Drawing.Size(58, 18)
        Me.RBc61.TabIndex = 1
        Me.RBc61.Text = "Ѧ҃  / ѧ҃"
        Me.RBc61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBc61, "Ѧ҃  / ѧ҃")
        Me.ToolTip2.SetToolTip(Me.RBc61, "[ 900 ]")
        Me.RBc61.UseVisualStyleBackColor = False
        '
        'ButtonEtruscans
        '
        Me.ButtonEtruscans.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel238.SetColumnSpan(Me.ButtonEtruscans, 2)
        Me.ButtonEtruscans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEtruscans.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEtruscans.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEtruscans.Location = New System.Drawing.Point(1, 1)
        Me.ButtonEtruscans.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEtruscans.Name = "ButtonEtruscans"
        Me.ButtonEtruscans.Size = New System.Drawing.Size(321, 20)
        Me.ButtonEtruscans.TabIndex = 477
        Me.ButtonEtruscans.Text = "エトルリア系数字　Etruscans"
        Me.ToolTip2.SetToolTip(Me.ButtonEtruscans, resources.GetString("ButtonEtruscans.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.ButtonEtruscans, "")
        Me.ButtonEtruscans.UseVisualStyleBackColor = False
        '
        'RBlv10
        '
        Me.RBlv10.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv10.Location = New System.Drawing.Point(31, 1)
        Me.RBlv10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv10.Name = "RBlv10"
        Me.RBlv10.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv10.Size = New System.Drawing.Size(29, 19)
        Me.RBlv10.TabIndex = 479
        Me.RBlv10.Text = "B"
        Me.RBlv10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv10, "")
        Me.ToolTip2.SetToolTip(Me.RBlv10, resources.GetString("RBlv10.ToolTip"))
        Me.RBlv10.UseVisualStyleBackColor = False
        '
        'RBlv00
        '
        Me.RBlv00.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv00.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv00.Checked = True
        Me.RBlv00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv00.Location = New System.Drawing.Point(1, 1)
        Me.RBlv00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv00.Name = "RBlv00"
        Me.RBlv00.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv00.Size = New System.Drawing.Size(29, 19)
        Me.RBlv00.TabIndex = 480
        Me.RBlv00.TabStop = True
        Me.RBlv00.Text = "A"
        Me.RBlv00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv00, "")
        Me.ToolTip2.SetToolTip(Me.RBlv00, resources.GetString("RBlv00.ToolTip"))
        Me.RBlv00.UseVisualStyleBackColor = False
        '
        'RBlv20
        '
        Me.RBlv20.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv20.Location = New System.Drawing.Point(61, 1)
        Me.RBlv20.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv20.Name = "RBlv20"
        Me.RBlv20.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv20.Size = New System.Drawing.Size(29, 19)
        Me.RBlv20.TabIndex = 482
        Me.RBlv20.Text = "C"
        Me.RBlv20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv20, "")
        Me.ToolTip2.SetToolTip(Me.RBlv20, resources.GetString("RBlv20.ToolTip"))
        Me.RBlv20.UseVisualStyleBackColor = False
        '
        'RBlv30
        '
        Me.RBlv30.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv30.Location = New System.Drawing.Point(91, 1)
        Me.RBlv30.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv30.Name = "RBlv30"
        Me.RBlv30.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv30.Size = New System.Drawing.Size(29, 19)
        Me.RBlv30.TabIndex = 481
        Me.RBlv30.Text = "D"
        Me.RBlv30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv30, "")
        Me.ToolTip2.SetToolTip(Me.RBlv30, resources.GetString("RBlv30.ToolTip"))
        Me.RBlv30.UseVisualStyleBackColor = False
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
        Me.RBxL13.Size = New System.Drawing.Size(142, 20)
        Me.RBxL13.TabIndex = 53
        Me.RBxL13.Tag = ""
        Me.RBxL13.Text = "ブラーフミー数字（後期）"
        Me.ToolTip1.SetToolTip(Me.RBxL13, "𑁦𑁧𑁨𑁩𑁪𑁫𑁬𑁭𑁮𑁯")
        Me.ToolTip2.SetToolTip(Me.RBxL13, resources.GetString("RBxL13.ToolTip"))
        Me.RBxL13.UseVisualStyleBackColor = False
        '
        'RBxL50
        '
        Me.RBxL50.AutoSize = True
        Me.RBxL50.BackColor = System.Drawing.Color.Silver
        Me.RBxL50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBxL50.Location = New System.Drawing.Point(1, 1177)
        Me.RBxL50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBxL50.Name = "RBxL50"
        Me.RBxL50.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBxL50.Size = New System.Drawing.Size(142, 20)
        Me.RBxL50.TabIndex = 54
        Me.RBxL50.Tag = "Sorang Sompeng digits (India)"
        Me.RBxL50.Text = "ソラング・ソンペング数字"
        Me.ToolTip1.SetToolTip(Me.RBxL50, "")
        Me.ToolTip2.SetToolTip(Me.RBxL50, "Sorang Sompeng digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利" & _
                "用可能】")
        Me.RBxL50.UseVisualStyleBackColor = False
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
        Me.RBxL51.Size = New System.Drawing.Size(142, 20)
        Me.RBxL51.TabIndex = 55
        Me.RBxL51.Tag = ""
        Me.RBxL51.Text = "シャーラダー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL51, "𑇐𑇑𑇒𑇓𑇔𑇕𑇖𑇗𑇘𑇙")
        Me.ToolTip2.SetToolTip(Me.RBxL51, "Sharada digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL51.UseVisualStyleBackColor = False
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
        Me.RBxL52.Size = New System.Drawing.Size(142, 20)
        Me.RBxL52.TabIndex = 56
        Me.RBxL52.Tag = ""
        Me.RBxL52.Text = "タークリー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL52, "𑛀𑛁𑛂𑛃𑛄𑛅𑛆𑛇𑛈𑛉")
        Me.ToolTip2.SetToolTip(Me.RBxL52, "Takri digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)")
        Me.RBxL52.UseVisualStyleBackColor = False
    End Sub

End Class
