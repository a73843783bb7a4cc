Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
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
        Me.RBxL56.Size = New System.Drawing.Size(142, 20)
        Me.RBxL56.TabIndex = 57
        Me.RBxL56.Tag = ""
        Me.RBxL56.Text = "バムン数字（カメルーン）"
        Me.ToolTip1.SetToolTip(Me.RBxL56, "ꛯꛦꛧꛨꛩꛪꛫꛬꛭꛮ")
        Me.ToolTip2.SetToolTip(Me.RBxL56, "Bamum digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cameroon, Africa)")
        Me.RBxL56.UseVisualStyleBackColor = False
        '
        'RBgAi
        '
        Me.RBgAi.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.RBgAi.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAi.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAi.Location = New System.Drawing.Point(121, 1)
        Me.RBgAi.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAi.Name = "RBgAi"
        Me.RBgAi.Size = New System.Drawing.Size(12, 19)
        Me.RBgAi.TabIndex = 2
        Me.RBgAi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAi, "𐅙 𐅃 𐅤 𐅩 𐅪 𐅮 𐅱 𐅲 Μ 𐅇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𐅜 𐅥 𐅫")
        Me.ToolTip2.SetToolTip(Me.RBgAi, "Ｉ：THESPIAN")
        Me.RBgAi.UseVisualStyleBackColor = False
        '
        'RBgAa
        '
        Me.RBgAa.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RBgAa.Checked = True
        Me.RBgAa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAa.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAa.Location = New System.Drawing.Point(1, 1)
        Me.RBgAa.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAa.Name = "RBgAa"
        Me.RBgAa.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgAa.Size = New System.Drawing.Size(28, 19)
        Me.RBgAa.TabIndex = 1
        Me.RBgAa.TabStop = True
        Me.RBgAa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAa, "Ι 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAa, "Ａ：basic ATTIC")
        Me.RBgAa.UseVisualStyleBackColor = False
        '
        'RBgAb
        '
        Me.RBgAb.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RBgAb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAb.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAb.Location = New System.Drawing.Point(30, 1)
        Me.RBgAb.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAb.Name = "RBgAb"
        Me.RBgAb.Size = New System.Drawing.Size(12, 19)
        Me.RBgAb.TabIndex = 3
        Me.RBgAb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAb, "Ι 𐅃 𐅣 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAb, "Ｂ：MESSENIAN")
        Me.RBgAb.UseVisualStyleBackColor = False
        '
        'RBgAc
        '
        Me.RBgAc.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.RBgAc.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAc.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAc.Location = New System.Drawing.Point(43, 1)
        Me.RBgAc.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAc.Name = "RBgAc"
        Me.RBgAc.Size = New System.Drawing.Size(12, 19)
        Me.RBgAc.TabIndex = 4
        Me.RBgAc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAc, "Ι 𐅃 Δ 𐅄 Η 𐅬 Χ 𐅆 Μ 𐅇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𐅛")
        Me.ToolTip2.SetToolTip(Me.RBgAc, "Ｃ：EPIDAUREAN")
        Me.RBgAc.UseVisualStyleBackColor = False
        '
        'RBgAd
        '
        Me.RBgAd.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.RBgAd.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAd.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAd.Location = New System.Drawing.Point(56, 1)
        Me.RBgAd.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAd.Name = "RBgAd"
        Me.RBgAd.Size = New System.Drawing.Size(12, 19)
        Me.RBgAd.TabIndex = 5
        Me.RBgAd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAd, "Ι 𐅃 Δ 𐅄 Η 𐅯 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAd, "Ｄ：CARYSTIAN")
        Me.RBgAd.UseVisualStyleBackColor = False
        '
        'RBgAe
        '
        Me.RBgAe.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.RBgAe.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAe.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAe.Location = New System.Drawing.Point(69, 1)
        Me.RBgAe.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAe.Name = "RBgAe"
        Me.RBgAe.Size = New System.Drawing.Size(12, 19)
        Me.RBgAe.TabIndex = 6
        Me.RBgAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAe, "Ι 𐅃 Δ 𐅄 Η 𐅰 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAe, "Ｅ：NAXIAN")
        Me.RBgAe.UseVisualStyleBackColor = False
        '
        'RBgAf
        '
        Me.RBgAf.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RBgAf.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAf.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAf.Location = New System.Drawing.Point(82, 1)
        Me.RBgAf.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAf.Name = "RBgAf"
        Me.RBgAf.Size = New System.Drawing.Size(12, 19)
        Me.RBgAf.TabIndex = 7
        Me.RBgAf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAf, "𐅚 𐅃 𐅢 𐅨 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAf, "Ｆ：HERMIONIAN")
        Me.RBgAf.UseVisualStyleBackColor = False
        '
        'RBgAg
        '
        Me.RBgAg.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RBgAg.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAg.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAg.Location = New System.Drawing.Point(95, 1)
        Me.RBgAg.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAg.Name = "RBgAg"
        Me.RBgAg.Size = New System.Drawing.Size(12, 19)
        Me.RBgAg.TabIndex = 8
        Me.RBgAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAg, "Ι 𐅟 𐅡 𐅦 Η 𐅭 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAg, "Ｇ：TROEZENIAN_1")
        Me.RBgAg.UseVisualStyleBackColor = False
        '
        'RBgAh
        '
        Me.RBgAh.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.RBgAh.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAh.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAh.Location = New System.Drawing.Point(108, 1)
        Me.RBgAh.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAh.Name = "RBgAh"
        Me.RBgAh.Size = New System.Drawing.Size(12, 19)
        Me.RBgAh.TabIndex = 9
        Me.RBgAh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAh, "Ι 𐅟 𐅠 𐅧 Η 𐅭 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAh, "Ｈ：TROEZENIAN_2")
        Me.RBgAh.UseVisualStyleBackColor = False
        '
        'RBgAj
        '
        Me.RBgAj.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.RBgAj.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAj.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAj.Location = New System.Drawing.Point(134, 1)
        Me.RBgAj.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAj.Name = "RBgAj"
        Me.RBgAj.Size = New System.Drawing.Size(12, 19)
        Me.RBgAj.TabIndex = 10
        Me.RBgAj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAj, "Ι 𐅈 𐅉 𐅊 𐅋 𐅌 𐅍 𐅎 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAj, "Ｊ：TALENTS")
        Me.RBgAj.UseVisualStyleBackColor = False
        '
        'RBgAk
        '
        Me.RBgAk.BackColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.RBgAk.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAk.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAk.Location = New System.Drawing.Point(147, 1)
        Me.RBgAk.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAk.Name = "RBgAk"
        Me.RBgAk.Size = New System.Drawing.Size(12, 19)
        Me.RBgAk.TabIndex = 11
        Me.RBgAk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAk, "Ι 𐅏 𐅐 𐅑 𐅒 𐅓 𐅔 𐅆 𐅕 𐅖")
        Me.ToolTip2.SetToolTip(Me.RBgAk, "Ｋ：STATERS")
        Me.RBgAk.UseVisualStyleBackColor = False
        '
        'RBeg04
        '
        Me.RBeg04.BackColor = System.Drawing.Color.Orange
        Me.RBeg04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg04.Location = New System.Drawing.Point(117, 1)
        Me.RBeg04.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg04.Name = "RBeg04"
        Me.RBeg04.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBeg04.Size = New System.Drawing.Size(31, 20)
        Me.RBeg04.TabIndex = 483
        Me.RBeg04.Text = "Ｅ"
        Me.RBeg04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBeg04, "𐧀 𐧁 𐧂 𐧃 𐧄 𐧅 𐧆 𐧇 𐧈 𐧉")
        Me.ToolTip2.SetToolTip(Me.RBeg04, "Ｅ. メロエ数字　Meroitic・②　[999,999]まで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※メロエ数字の[80]および[90]の数字は未発見により字形未確定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unicode標準「メロエ草書体」区画(U+109A0～U+109FF)より" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「メロエ" &
                "数字」(U+109C0～U+109FF)を使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Aegyptus]フォントなどの対応フォントを利用します）")
        Me.RBeg04.UseVisualStyleBackColor = False
        '
        'RBeg03
        '
        Me.RBeg03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBeg03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg03.Location = New System.Drawing.Point(88, 1)
        Me.RBeg03.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg03.Name = "RBeg03"
        Me.RBeg03.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBeg03.Size = New System.Drawing.Size(28, 20)
        Me.RBeg03.TabIndex = 482
        Me.RBeg03.Text = "Ｄ"
        Me.RBeg03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBeg03, "")
        Me.ToolTip2.SetToolTip(Me.RBeg03, "Ｄ. メロエ数字　Meroitic・①　[999,999]まで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※メロエ数字の[80]および[90]の数字は未発見により字形未確定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "メロエ数" &
                "字(U+E1E0～U+E21F)を使用")
        Me.RBeg03.UseVisualStyleBackColor = False
        '
        'RBeg02
        '
        Me.RBeg02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBeg02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg02.Location = New System.Drawing.Point(59, 1)
        Me.RBeg02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg02.Name = "RBeg02"
        Me.RBeg02.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBeg02.Size = New System.Drawing.Size(28, 20)
        Me.RBeg02.TabIndex = 481
        Me.RBeg02.Text = "Ｃ"
        Me.RBeg02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBeg02, "")
        Me.ToolTip2.SetToolTip(Me.RBeg02, "Ｃ. デモティック数字　Demotic　　[9,999]まで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※Unicode登録未定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "デモティック数字(U+E180～U+E1BF)を使用")
        Me.RBeg02.UseVisualStyleBackColor = False
        '
        'RBeg01
        '
        Me.RBeg01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RBeg01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg01.Location = New System.Drawing.Point(30, 1)
        Me.RBeg01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg01.Name = "RBeg01"
        Me.RBeg01.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBeg01.Size = New System.Drawing.Size(28, 20)
        Me.RBeg01.TabIndex = 479
        Me.RBeg01.Text = "Ｂ"
        Me.RBeg01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBeg01, "")
        Me.ToolTip2.SetToolTip(Me.RBeg01, "Ｂ. ヒエラティック数字　Hieratic・②　[999,999]まで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※Unicode登録未定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ヒエラティック数字②(U+E14" &
                "0～U+E17F)を使用")
        Me.RBeg01.UseVisualStyleBackColor = False
        '
        'RBeg00
        '
        Me.RBeg00.BackColor = System.Drawing.Color.Gold
        Me.RBeg00.Checked = True
        Me.RBeg00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBeg00.Location = New System.Drawing.Point(1, 1)
        Me.RBeg00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBeg00.Name = "RBeg00"
        Me.RBeg00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBeg00.Size = New System.Drawing.Size(28, 20)
        Me.RBeg00.TabIndex = 480
        Me.RBeg00.TabStop = True
        Me.RBeg00.Text = "Ａ"
        Me.RBeg00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBeg00, "")
        Me.ToolTip2.SetToolTip(Me.RBeg00, "Ａ. ヒエラティック数字　Hieratic・①　[9,999]まで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※Unicode登録未定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ヒエラティック数字①(U+E1" &
                "00～U+E13F)を使用")
        Me.RBeg00.UseVisualStyleBackColor = False
        '
        'RBcf04
        '
        Me.RBcf04.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.RBcf04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf04.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf04.Location = New System.Drawing.Point(101, 1)
        Me.RBcf04.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf04.Name = "RBcf04"
        Me.RBcf04.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf04.Size = New System.Drawing.Size(24, 19)
        Me.RBcf04.TabIndex = 483
        Me.RBcf04.Tag = "Cuneiform"
        Me.RBcf04.Text = "E"
        Me.RBcf04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf04, "𒀸 𒋰 𒐻 𒐂 𒐃 𒐄 𒐅 𒐆 𒐇")
        Me.ToolTip2.SetToolTip(Me.RBcf04, "[一の位・Ｅ]　横型－２列　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　列数が２列までに収まるよう構成した様式です。")
        Me.RBcf04.UseVisualStyleBackColor = False
        '
        'RBmay4
        '
        Me.RBmay4.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.RBmay4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay4.Location = New System.Drawing.Point(126, 1)
        Me.RBmay4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay4.Name = "RBmay4"
        Me.RBmay4.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay4.Size = New System.Drawing.Size(23, 19)
        Me.RBmay4.TabIndex = 483
        Me.RBmay4.Text = "E"
        Me.RBmay4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay4, "")
        Me.ToolTip2.SetToolTip(Me.RBmay4, "Ｅ. 記号数字 ①［横式-縦書き］・【特定外字】　HV (Horizontal-Vertical)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に「私用領域」区画に外字登録した" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字】マヤ数字（横式）(U+E24" &
                "0～U+E25F)を使用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２文字（数値[20]）以上は「縦書き」になりますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓画面の縦幅を十分に拡げてご利用ください。")
        Me.RBmay4.UseVisualStyleBackColor = False
        '
        'RBet00
        '
        Me.RBet00.AutoSize = True
        Me.RBet00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet00.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet00.Location = New System.Drawing.Point(1, 1)
        Me.RBet00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet00.Name = "RBet00"
        Me.RBet00.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.RBet00.Size = New System.Drawing.Size(41, 19)
        Me.RBet00.TabIndex = 0
        Me.RBet00.Text = "Ａ"
        Me.RBet00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBet00, "𐌠 𐌡 𐌢 𐌣 𐌟")
        Me.ToolTip2.SetToolTip(Me.RBet00, resources.GetString("RBet00.ToolTip"))
        Me.RBet00.UseVisualStyleBackColor = False
        '
        'RBet01
        '
        Me.RBet01.AutoSize = True
        Me.RBet01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet01.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet01.Checked = True
        Me.RBet01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet01.Location = New System.Drawing.Point(43, 1)
        Me.RBet01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet01.Name = "RBet01"
        Me.RBet01.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.RBet01.Size = New System.Drawing.Size(41, 19)
        Me.RBet01.TabIndex = 1
        Me.RBet01.TabStop = True
        Me.RBet01.Text = "ａ"
        Me.RBet01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBet01, "")
        Me.ToolTip2.SetToolTip(Me.RBet01, "エトルリア数字　Etruscan (Old Italic)・②" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[99,999]まで　（選択時の例示数値は[1,987]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エトルリア数字(U+E28" &
                "0～U+E28F)を使用")
        Me.RBet01.UseVisualStyleBackColor = False
        '
        'RBet11
        '
        Me.RBet11.AutoSize = True
        Me.RBet11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet11.Location = New System.Drawing.Point(128, 1)
        Me.RBet11.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet11.Name = "RBet11"
        Me.RBet11.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.RBet11.Size = New System.Drawing.Size(41, 19)
        Me.RBet11.TabIndex = 2
        Me.RBet11.Text = "ｂ"
        Me.RBet11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBet11, "")
        Me.ToolTip2.SetToolTip(Me.RBet11, "ロヴァーシュ(マジャル)数字　Rovás (Magyar, Old Hungarian)・②" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[99,999,999]まで　（選択時の例示数値は[1,987]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ロヴァーシュ(マジャル)数字(U+E29" &
                "0～U+E2AF)を使用")
        Me.RBet11.UseVisualStyleBackColor = False
        '
        'RBet21
        '
        Me.RBet21.AutoSize = True
        Me.RBet21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet21.Location = New System.Drawing.Point(213, 1)
        Me.RBet21.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet21.Name = "RBet21"
        Me.RBet21.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.RBet21.Size = New System.Drawing.Size(46, 19)
        Me.RBet21.TabIndex = 3
        Me.RBet21.Text = "ｃ"
        Me.RBet21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBet21, "")
        Me.ToolTip2.SetToolTip(Me.RBet21, "チュヴァシ数字　Chuvash ・②" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[9,999]まで　（選択時の例示数値は[1,987]）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（※Unicode登録未定により ①は選択不可）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に登録した「私用領域」区画の【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チュヴァシ数字(U+E2B0～U+E" &
                "2CF)を使用")
        Me.RBet21.UseVisualStyleBackColor = False
        '
        'RBmay5
        '
        Me.RBmay5.BackColor = System.Drawing.Color.YellowGreen
        Me.RBmay5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBmay5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBmay5.Location = New System.Drawing.Point(150, 1)
        Me.RBmay5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBmay5.Name = "RBmay5"
        Me.RBmay5.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBmay5.Size = New System.Drawing.Size(23, 19)
        Me.RBmay5.TabIndex = 484
        Me.RBmay5.Text = "F"
        Me.RBmay5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBmay5, "")
        Me.ToolTip2.SetToolTip(Me.RBmay5, "Ｆ. 記号数字 ②［縦式-横書き］・【特定外字】　VH (Vertical-Horizontal)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓専用に「私用領域」区画に外字登録した" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字】マヤ数字（縦式）(U+E2" &
                "60～U+E27F)を使用")
        Me.RBmay5.UseVisualStyleBackColor = False
        '
        'RBgAl
        '
        Me.RBgAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RBgAl.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAl.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAl.Location = New System.Drawing.Point(160, 1)
        Me.RBgAl.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAl.Name = "RBgAl"
        Me.RBgAl.Size = New System.Drawing.Size(12, 19)
        Me.RBgAl.TabIndex = 12
        Me.RBgAl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAl, "𐅘 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAl, "Ｌ：PLETHRON (HERAEUM)")
        Me.RBgAl.UseVisualStyleBackColor = False
        '
        'RBgAm
        '
        Me.RBgAm.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.RBgAm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAm.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAm.Location = New System.Drawing.Point(173, 1)
        Me.RBgAm.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAm.Name = "RBgAm"
        Me.RBgAm.Size = New System.Drawing.Size(12, 19)
        Me.RBgAm.TabIndex = 13
        Me.RBgAm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAm, "Ι 𐅃 𐅗 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAm, "Ｍ：MNAS")
        Me.RBgAm.UseVisualStyleBackColor = False
        '
        'RBgAn
        '
        Me.RBgAn.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RBgAn.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAn.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAn.Location = New System.Drawing.Point(186, 1)
        Me.RBgAn.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAn.Name = "RBgAn"
        Me.RBgAn.Size = New System.Drawing.Size(12, 19)
        Me.RBgAn.TabIndex = 14
        Me.RBgAn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAn, "Ι 𐅳 𐅗 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAn, "Ｎ：MNAS (DELPHIC)")
        Me.RBgAn.UseVisualStyleBackColor = False
        '
        'RBgAo
        '
        Me.RBgAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.RBgAo.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAo.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAo.Location = New System.Drawing.Point(199, 1)
        Me.RBgAo.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAo.Name = "RBgAo"
        Me.RBgAo.Size = New System.Drawing.Size(12, 19)
        Me.RBgAo.TabIndex = 15
        Me.RBgAo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAo, "Ι 𐅃 𐅗 𐅴 Η 𐅅 Χ 𐅆 Μ 𐅇")
        Me.ToolTip2.SetToolTip(Me.RBgAo, "Ｏ：MNAS (STRATIAN)")
        Me.RBgAo.UseVisualStyleBackColor = False
        '
        'RBrm01
        '
        Me.RBrm01.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.RBrm01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrm01.Location = New System.Drawing.Point(50, 1)
        Me.RBrm01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrm01.Name = "RBrm01"
        Me.RBrm01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrm01.Size = New System.Drawing.Size(48, 19)
        Me.RBrm01.TabIndex = 479
        Me.RBrm01.Text = "Ｂ"
        Me.RBrm01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrm01, "5_4_3_2_1_0_/_._-_>")
        Me.ToolTip2.SetToolTip(Me.RBrm01, "Ｂ.【[Rumi]フォント専用】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• 「Rumiフォント」専用の（本来は他の文字の）区画（U+0020～U+004F）を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[Rumi]フォントは Unicodeで利用できますが「ASCII文字非対応フォント」のため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ここを選択する場合 [Rumi]フォント以外は利用不可です）")
        Me.RBrm01.UseVisualStyleBackColor = False
        '
        'RBrm00
        '
        Me.RBrm00.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.RBrm00.Checked = True
        Me.RBrm00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrm00.Location = New System.Drawing.Point(1, 1)
        Me.RBrm00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrm00.Name = "RBrm00"
        Me.RBrm00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrm00.Size = New System.Drawing.Size(48, 19)
        Me.RBrm00.TabIndex = 480
        Me.RBrm00.TabStop = True
        Me.RBrm00.Tag = "Rumi"
        Me.RBrm00.Text = "Ａ"
        Me.RBrm00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrm00, "𐹠𐹡𐹢𐹣𐹤𐹥𐹦𐹧𐹨𐹩")
        Me.ToolTip2.SetToolTip(Me.RBrm00, "Ａ.【Unicode標準】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Unicode「ルーミー数字記号」区画（U+10E60～U+10E7F）を用います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（[花園明朝A], [Noto Sans Symbols2], [Unifont Upper]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　などの対応フォントを利用します。）")
        Me.RBrm00.UseVisualStyleBackColor = False
        '
        'RBrm02
        '
        Me.RBrm02.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.RBrm02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBrm02.Location = New System.Drawing.Point(99, 1)
        Me.RBrm02.Margin = New System.Windows.Forms.Padding(0)
        Me.RBrm02.Name = "RBrm02"
        Me.RBrm02.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBrm02.Size = New System.Drawing.Size(49, 19)
        Me.RBrm02.TabIndex = 481
        Me.RBrm02.Text = "Ｃ"
        Me.RBrm02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBrm02, "")
        Me.ToolTip2.SetToolTip(Me.RBrm02, "Ｃ.【特定外字】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "•電卓専用に登録した「私用領域」区画の【特定外字】（U+E000～U+E02F）を用います。")
        Me.RBrm02.UseVisualStyleBackColor = False
        '
        'RBlv50
        '
        Me.RBlv50.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv50.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv50.Location = New System.Drawing.Point(151, 1)
        Me.RBlv50.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv50.Name = "RBlv50"
        Me.RBlv50.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv50.Size = New System.Drawing.Size(29, 19)
        Me.RBlv50.TabIndex = 483
        Me.RBlv50.Text = "F"
        Me.RBlv50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv50, "")
        Me.ToolTip2.SetToolTip(Me.RBlv50, resources.GetString("RBlv50.ToolTip"))
        Me.RBlv50.UseVisualStyleBackColor = False
        '
        'RBgAp
        '
        Me.RBgAp.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.RBgAp.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAp.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAp.Location = New System.Drawing.Point(212, 1)
        Me.RBgAp.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAp.Name = "RBgAp"
        Me.RBgAp.Size = New System.Drawing.Size(12, 19)
        Me.RBgAp.TabIndex = 16
        Me.RBgAp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAp, "Ι 𐅃 Δ 𐅄 Η 𐅬 Χ 𐅆 Μ 𐅇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𐅞")
        Me.ToolTip2.SetToolTip(Me.RBgAp, "Ｐ：EPIDAUREAN (DRACHMA)")
        Me.RBgAp.UseVisualStyleBackColor = False
        '
        'RBgAq
        '
        Me.RBgAq.BackColor = System.Drawing.Color.MediumTurquoise
        Me.RBgAq.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBgAq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgAq.Font = New System.Drawing.Font("Aegean", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgAq.Location = New System.Drawing.Point(225, 1)
        Me.RBgAq.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgAq.Name = "RBgAq"
        Me.RBgAq.Size = New System.Drawing.Size(17, 19)
        Me.RBgAq.TabIndex = 17
        Me.RBgAq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgAq, "Ι 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆 Μ 𐅇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "𐅝")
        Me.ToolTip2.SetToolTip(Me.RBgAq, "Ｑ：CYRENAIC (DRACHMA)")
        Me.RBgAq.UseVisualStyleBackColor = False
        '
        'RBbh00
        '
        Me.RBbh00.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBbh00.Checked = True
        Me.RBbh00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbh00.Location = New System.Drawing.Point(1, 1)
        Me.RBbh00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbh00.Name = "RBbh00"
        Me.RBbh00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbh00.Size = New System.Drawing.Size(75, 20)
        Me.RBbh00.TabIndex = 480
        Me.RBbh00.TabStop = True
        Me.RBbh00.Text = "Numbers"
        Me.RBbh00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBbh00, "")
        Me.ToolTip2.SetToolTip(Me.RBbh00, resources.GetString("RBbh00.ToolTip"))
        Me.RBbh00.UseVisualStyleBackColor = False
        '
        'RBbh01
        '
        Me.RBbh01.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.RBbh01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBbh01.Location = New System.Drawing.Point(77, 1)
        Me.RBbh01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBbh01.Name = "RBbh01"
        Me.RBbh01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBbh01.Size = New System.Drawing.Size(57, 20)
        Me.RBbh01.TabIndex = 479
        Me.RBbh01.Text = "Digits"
        Me.RBbh01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBbh01, "")
        Me.ToolTip2.SetToolTip(Me.RBbh01, "Brahmi Digits : ゼロを持つ１０個の数字 (0～9)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (✓)【特定外字】私用領域・ブラーフミー数字 (digits) （U+E09A0～U+E0AF）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• (□) Unicode標準・追加多言語面・ブラーフミー文字（U+11000～U+1107F）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　　　のうち、Brahmi Digits [U+11" &
                "066～U+1106F]")
        Me.RBbh01.UseVisualStyleBackColor = False
        '
        'ButtonGlagolitic
        '
        Me.ButtonGlagolitic.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TableLayoutPanel249.SetColumnSpan(Me.ButtonGlagolitic, 2)
        Me.ButtonGlagolitic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGlagolitic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGlagolitic.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonGlagolitic.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ButtonGlagolitic.Location = New System.Drawing.Point(1, 1)
        Me.ButtonGlagolitic.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGlagolitic.Name = "ButtonGlagolitic"
        Me.ButtonGlagolitic.Size = New System.Drawing.Size(321, 20)
        Me.ButtonGlagolitic.TabIndex = 477
        Me.ButtonGlagolitic.Text = "グラゴル数字　Glagolitic"
        Me.ToolTip2.SetToolTip(Me.ButtonGlagolitic, "（[Bukyvede], [FreeSerif], [Menanion Unicode], [MPH 2B ダマセ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[Noto Sans Glagolitic], [Quivira] などの 対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されま" &
                "す。）")
        Me.ToolTip1.SetToolTip(Me.ButtonGlagolitic, "")
        Me.ButtonGlagolitic.UseVisualStyleBackColor = False
        '
        'RBcf05
        '
        Me.RBcf05.BackColor = System.Drawing.Color.Khaki
        Me.TableLayoutPanel206.SetColumnSpan(Me.RBcf05, 2)
        Me.RBcf05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf05.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBcf05.Location = New System.Drawing.Point(126, 1)
        Me.RBcf05.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf05.Name = "RBcf05"
        Me.RBcf05.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcf05.Size = New System.Drawing.Size(22, 19)
        Me.RBcf05.TabIndex = 484
        Me.RBcf05.Tag = "Cuneiform"
        Me.RBcf05.Text = "F"
        Me.RBcf05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf05, "")
        Me.ToolTip2.SetToolTip(Me.RBcf05, "[一の位・Ｆ]　横型－３列　（選択可能な場合）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　列数が３列に揃うよう構成した様式です。")
        Me.RBcf05.UseVisualStyleBackColor = False
        '
        'RBgl00
        '
        Me.RBgl00.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBgl00.Checked = True
        Me.RBgl00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgl00.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgl00.Location = New System.Drawing.Point(1, 1)
        Me.RBgl00.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgl00.Name = "RBgl00"
        Me.RBgl00.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgl00.Size = New System.Drawing.Size(118, 19)
        Me.RBgl00.TabIndex = 81
        Me.RBgl00.TabStop = True
        Me.RBgl00.Text = ""
        Me.RBgl00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgl00, "")
        Me.ToolTip2.SetToolTip(Me.RBgl00, "グラゴル文字の大文字を使う書き方です。(Capital Letter)")
        Me.RBgl00.UseVisualStyleBackColor = False
        '
        'RBgl01
        '
        Me.RBgl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBgl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBgl01.Font = New System.Drawing.Font("Quivira", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBgl01.Location = New System.Drawing.Point(120, 1)
        Me.RBgl01.Margin = New System.Windows.Forms.Padding(0)
        Me.RBgl01.Name = "RBgl01"
        Me.RBgl01.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBgl01.Size = New System.Drawing.Size(118, 19)
        Me.RBgl01.TabIndex = 82
        Me.RBgl01.Text = ""
        Me.RBgl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBgl01, "")
        Me.ToolTip2.SetToolTip(Me.RBgl01, "グラゴル文字の小文字を使う書き方です。(small letter)")
        Me.RBgl01.UseVisualStyleBackColor = False
        '
        'ButtonOldPercian
        '
        Me.ButtonOldPercian.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.ButtonOldPercian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOldPercian.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOldPercian.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOldPercian.Location = New System.Drawing.Point(1, 1)
        Me.ButtonOldPercian.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonOldPercian.Name = "ButtonOldPercian"
        Me.ButtonOldPercian.Size = New System.Drawing.Size(362, 20)
        Me.ButtonOldPercian.TabIndex = 477
        Me.ButtonOldPercian.Text = "古代ペルシア数字　Old Percian"
        Me.ToolTip2.SetToolTip(Me.ButtonOldPercian, "（[Aegean], [Code2001], [FreeSans], [MPH 2B ダマセ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[Noto Sans Old Persian] などの対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。" &
                "）")
        Me.ToolTip1.SetToolTip(Me.ButtonOldPercian, "𐏑 𐏒 𐏓 𐏔 𐏕")
        Me.ButtonOldPercian.UseVisualStyleBackColor = False
        '
        'ButtonCopticEpact
        '
        Me.ButtonCopticEpact.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TableLayoutPanel257.SetColumnSpan(Me.ButtonCopticEpact, 3)
        Me.ButtonCopticEpact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCopticEpact.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCopticEpact.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCopticEpact.Location = New System.Drawing.Point(1, 1)
        Me.ButtonCopticEpact.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopticEpact.Name = "ButtonCopticEpact"
        Me.ButtonCopticEpact.Size = New System.Drawing.Size(362, 20)
        Me.ButtonCopticEpact.TabIndex = 478
        Me.ButtonCopticEpact.Text = "コプト・エパクト数字　Coptic Epact"
        Me.ToolTip2.SetToolTip(Me.ButtonCopticEpact, "（[Aegyptus], [Noto Sans Symbols2], [Symbola]  ([Analecta], [Niles])" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　などの対応フォントを利用します。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" &
                "最新の説明書に更新して表示されます。）")
        Me.ToolTip1.SetToolTip(Me.ButtonCopticEpact, "𐋡 𐋢 𐋣 𐋤 𐋥 𐋦 𐋧 𐋨 𐋩 𐋪")
        Me.ButtonCopticEpact.UseVisualStyleBackColor = False
        '
        'RBlv60
        '
        Me.RBlv60.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv60.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv60.Location = New System.Drawing.Point(181, 1)
        Me.RBlv60.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv60.Name = "RBlv60"
        Me.RBlv60.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv60.Size = New System.Drawing.Size(29, 19)
        Me.RBlv60.TabIndex = 492
        Me.RBlv60.Text = "G"
        Me.RBlv60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv60, "")
        Me.ToolTip2.SetToolTip(Me.RBlv60, resources.GetString("RBlv60.ToolTip"))
        Me.RBlv60.UseVisualStyleBackColor = False
        '
        'RBlv70
        '
        Me.RBlv70.BackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBlv70.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBlv70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBlv70.Location = New System.Drawing.Point(211, 1)
        Me.RBlv70.Margin = New System.Windows.Forms.Padding(0)
        Me.RBlv70.Name = "RBlv70"
        Me.RBlv70.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RBlv70.Size = New System.Drawing.Size(29, 19)
        Me.RBlv70.TabIndex = 493
        Me.RBlv70.Text = "H"
        Me.RBlv70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBlv70, "")
        Me.ToolTip2.SetToolTip(Me.RBlv70, resources.GetString("RBlv70.ToolTip"))
        Me.RBlv70.UseVisualStyleBackColor = False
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
        Me.RBxL57.Size = New System.Drawing.Size(142, 20)
        Me.RBxL57.TabIndex = 750
        Me.RBxL57.Tag = "Khudawadi digits (Sindhi, India)"
        Me.RBxL57.Text = "フダーワーディー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL57, "")
        Me.ToolTip2.SetToolTip(Me.RBxL57, "Khudawadi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sindhi, India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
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
        Me.RBxL58.Size = New System.Drawing.Size(142, 20)
        Me.RBxL58.TabIndex = 751
        Me.RBxL58.Tag = "Modi digits (India)"
        Me.RBxL58.Text = "モーディー数字"
        Me.ToolTip1.SetToolTip(Me.RBxL58, "")
        Me.ToolTip2.SetToolTip(Me.RBxL58, "Modi digits " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(India)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【特定外字(上段)が利用可能】")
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
    End Sub

End Class
