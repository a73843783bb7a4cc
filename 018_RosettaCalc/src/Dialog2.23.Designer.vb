Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        '
        'rbdBina12
        '
        Me.rbdBina12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina12.Location = New System.Drawing.Point(124, 40)
        Me.rbdBina12.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina12.Name = "rbdBina12"
        Me.rbdBina12.Size = New System.Drawing.Size(62, 21)
        Me.rbdBina12.TabIndex = 7
        Me.rbdBina12.Text = "11b"
        Me.rbdBina12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina12, "11b")
        Me.ToolTip2.SetToolTip(Me.rbdBina12, "binary の [ b ] を使う")
        Me.rbdBina12.UseVisualStyleBackColor = False
        '
        'rbdBina11
        '
        Me.rbdBina11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina11.AutoSize = True
        Me.rbdBina11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina11.Location = New System.Drawing.Point(62, 40)
        Me.rbdBina11.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina11.Name = "rbdBina11"
        Me.rbdBina11.Size = New System.Drawing.Size(62, 21)
        Me.rbdBina11.TabIndex = 5
        Me.rbdBina11.Text = "0b11"
        Me.rbdBina11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina11, "0b11")
        Me.ToolTip2.SetToolTip(Me.rbdBina11, "binary の [ b ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.rbdBina11.UseVisualStyleBackColor = False
        '
        'rbdBina07
        '
        Me.rbdBina07.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina07.AutoSize = True
        Me.rbdBina07.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina07.Location = New System.Drawing.Point(62, 20)
        Me.rbdBina07.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina07.Name = "rbdBina07"
        Me.rbdBina07.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina07.TabIndex = 6
        Me.rbdBina07.Text = "0B11"
        Me.rbdBina07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina07, "0B11")
        Me.ToolTip2.SetToolTip(Me.rbdBina07, "Binary の [ B ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.rbdBina07.UseVisualStyleBackColor = False
        '
        'rbdBina08
        '
        Me.rbdBina08.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina08.AutoSize = True
        Me.rbdBina08.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina08.Location = New System.Drawing.Point(124, 20)
        Me.rbdBina08.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina08.Name = "rbdBina08"
        Me.rbdBina08.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina08.TabIndex = 8
        Me.rbdBina08.Text = "11B"
        Me.rbdBina08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina08, "11B")
        Me.ToolTip2.SetToolTip(Me.rbdBina08, "Binary の [ B ] を使う")
        Me.rbdBina08.UseVisualStyleBackColor = False
        '
        'rbdBina09
        '
        Me.rbdBina09.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina09.AutoSize = True
        Me.rbdBina09.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina09.Location = New System.Drawing.Point(186, 20)
        Me.rbdBina09.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina09.Name = "rbdBina09"
        Me.rbdBina09.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina09.TabIndex = 9
        Me.rbdBina09.Text = "11(B)"
        Me.rbdBina09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina09, "11(B)")
        Me.ToolTip2.SetToolTip(Me.rbdBina09, "Binary の [ B ] を使う")
        Me.rbdBina09.UseVisualStyleBackColor = False
        '
        'rbdBina10
        '
        Me.rbdBina10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina10.AutoSize = True
        Me.rbdBina10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdBina10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina10.Location = New System.Drawing.Point(248, 20)
        Me.rbdBina10.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina10.Name = "rbdBina10"
        Me.rbdBina10.Size = New System.Drawing.Size(63, 20)
        Me.rbdBina10.TabIndex = 12
        Me.rbdBina10.Text = "(11)B"
        Me.rbdBina10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina10, "(11)B")
        Me.ToolTip2.SetToolTip(Me.rbdBina10, "Binary の [ B ] を使う")
        Me.rbdBina10.UseVisualStyleBackColor = False
        '
        'rbdBina01
        '
        Me.rbdBina01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina01.AutoSize = True
        Me.rbdBina01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina01.Location = New System.Drawing.Point(62, 0)
        Me.rbdBina01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina01.Name = "rbdBina01"
        Me.rbdBina01.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina01.TabIndex = 4
        Me.rbdBina01.Text = "11₂"
        Me.rbdBina01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina01, "11₂")
        Me.ToolTip2.SetToolTip(Me.rbdBina01, "変換結果に、基数を下付き文字で明記")
        Me.rbdBina01.UseVisualStyleBackColor = True
        '
        'rbdBina02
        '
        Me.rbdBina02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina02.AutoSize = True
        Me.rbdBina02.Checked = True
        Me.rbdBina02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina02.Location = New System.Drawing.Point(124, 0)
        Me.rbdBina02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina02.Name = "rbdBina02"
        Me.rbdBina02.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina02.TabIndex = 2
        Me.rbdBina02.TabStop = True
        Me.rbdBina02.Text = "11₍₂₎"
        Me.rbdBina02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina02, "11₍₂₎")
        Me.ToolTip2.SetToolTip(Me.rbdBina02, "変換結果に、基数を下付き文字(括弧付き)で明記")
        Me.rbdBina02.UseVisualStyleBackColor = True
        '
        'rbdBina05
        '
        Me.rbdBina05.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina05.AutoSize = True
        Me.rbdBina05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina05.Location = New System.Drawing.Point(186, 0)
        Me.rbdBina05.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina05.Name = "rbdBina05"
        Me.rbdBina05.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina05.TabIndex = 3
        Me.rbdBina05.Text = "11(2)"
        Me.rbdBina05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina05, "11(2)")
        Me.ToolTip2.SetToolTip(Me.rbdBina05, "変換結果に、基数を括弧付きで明記")
        Me.rbdBina05.UseVisualStyleBackColor = True
        '
        'rbdBina03
        '
        Me.rbdBina03.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina03.AutoSize = True
        Me.rbdBina03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina03.Location = New System.Drawing.Point(0, 40)
        Me.rbdBina03.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina03.Name = "rbdBina03"
        Me.rbdBina03.Size = New System.Drawing.Size(62, 21)
        Me.rbdBina03.TabIndex = 11
        Me.rbdBina03.Text = "(11)₂"
        Me.rbdBina03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina03, "(11)₂")
        Me.ToolTip2.SetToolTip(Me.rbdBina03, "変換結果を括弧で囲み、基数を下付き文字で明記")
        Me.rbdBina03.UseVisualStyleBackColor = True
        '
        'rbdBina00
        '
        Me.rbdBina00.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina00.AutoSize = True
        Me.rbdBina00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina00.Location = New System.Drawing.Point(0, 0)
        Me.rbdBina00.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina00.Name = "rbdBina00"
        Me.rbdBina00.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina00.TabIndex = 1
        Me.rbdBina00.Text = "11"
        Me.rbdBina00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina00, "11")
        Me.ToolTip2.SetToolTip(Me.rbdBina00, "変換結果のみ （基数明記なし）")
        Me.rbdBina00.UseVisualStyleBackColor = True
        '
        'rbdBina04
        '
        Me.rbdBina04.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdBina04.AutoSize = True
        Me.rbdBina04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdBina04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdBina04.Location = New System.Drawing.Point(0, 20)
        Me.rbdBina04.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdBina04.Name = "rbdBina04"
        Me.rbdBina04.Size = New System.Drawing.Size(62, 20)
        Me.rbdBina04.TabIndex = 14
        Me.rbdBina04.Text = "(11)"
        Me.rbdBina04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdBina04, "(11)")
        Me.ToolTip2.SetToolTip(Me.rbdBina04, "変換結果を括弧で囲む （基数明記なし）")
        Me.rbdBina04.UseVisualStyleBackColor = True
        '
        'rbdOcta06
        '
        Me.rbdOcta06.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta06.AutoSize = True
        Me.rbdOcta06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta06.Location = New System.Drawing.Point(248, 0)
        Me.rbdOcta06.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta06.Name = "rbdOcta06"
        Me.rbdOcta06.Size = New System.Drawing.Size(63, 20)
        Me.rbdOcta06.TabIndex = 11
        Me.rbdOcta06.Text = "(11)8"
        Me.rbdOcta06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta06, "(11)8")
        Me.ToolTip2.SetToolTip(Me.rbdOcta06, "変換結果を括弧で囲み、基数を明記")
        Me.rbdOcta06.UseVisualStyleBackColor = True
        '
        'rbdOcta00
        '
        Me.rbdOcta00.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta00.AutoSize = True
        Me.rbdOcta00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta00.Location = New System.Drawing.Point(0, 0)
        Me.rbdOcta00.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta00.Name = "rbdOcta00"
        Me.rbdOcta00.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta00.TabIndex = 1
        Me.rbdOcta00.Text = "11"
        Me.rbdOcta00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta00, "11")
        Me.ToolTip2.SetToolTip(Me.rbdOcta00, "変換結果のみ （基数明記なし）")
        Me.rbdOcta00.UseVisualStyleBackColor = True
        '
        'rbdOcta09
        '
        Me.rbdOcta09.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta09.AutoSize = True
        Me.rbdOcta09.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta09.Location = New System.Drawing.Point(186, 20)
        Me.rbdOcta09.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta09.Name = "rbdOcta09"
        Me.rbdOcta09.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta09.TabIndex = 7
        Me.rbdOcta09.Text = "11(O)"
        Me.rbdOcta09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta09, "11(O)")
        Me.ToolTip2.SetToolTip(Me.rbdOcta09, "Octal の [ O ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※大文字の[オー]と[ゼロ]は誤認しやすいため小文字または数字[８]の表現を推奨")
        Me.rbdOcta09.UseVisualStyleBackColor = False
        '
        'rbdOcta07
        '
        Me.rbdOcta07.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta07.AutoSize = True
        Me.rbdOcta07.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta07.Location = New System.Drawing.Point(62, 20)
        Me.rbdOcta07.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta07.Name = "rbdOcta07"
        Me.rbdOcta07.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta07.TabIndex = 5
        Me.rbdOcta07.Text = "0O11"
        Me.rbdOcta07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta07, "011")
        Me.ToolTip2.SetToolTip(Me.rbdOcta07, "Octal の [ O ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※大文字の[オー]と[ゼロ]は誤認しやすいため小文字または数字[８]の表現を推奨")
        Me.rbdOcta07.UseVisualStyleBackColor = False
        '
        'rbdOcta01
        '
        Me.rbdOcta01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta01.AutoSize = True
        Me.rbdOcta01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta01.Location = New System.Drawing.Point(62, 0)
        Me.rbdOcta01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta01.Name = "rbdOcta01"
        Me.rbdOcta01.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta01.TabIndex = 4
        Me.rbdOcta01.Text = "11₈"
        Me.rbdOcta01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta01, "11₈")
        Me.ToolTip2.SetToolTip(Me.rbdOcta01, "変換結果に、基数を下付き文字で明記")
        Me.rbdOcta01.UseVisualStyleBackColor = True
        '
        'rbdOcta02
        '
        Me.rbdOcta02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta02.AutoSize = True
        Me.rbdOcta02.Checked = True
        Me.rbdOcta02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta02.Location = New System.Drawing.Point(124, 0)
        Me.rbdOcta02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta02.Name = "rbdOcta02"
        Me.rbdOcta02.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta02.TabIndex = 2
        Me.rbdOcta02.TabStop = True
        Me.rbdOcta02.Text = "11₍₈₎"
        Me.rbdOcta02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta02, "11₍₈₎")
        Me.ToolTip2.SetToolTip(Me.rbdOcta02, "変換結果に、基数を下付き文字(括弧付き)で明記")
        Me.rbdOcta02.UseVisualStyleBackColor = True
        '
        'rbdOcta08
        '
        Me.rbdOcta08.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta08.AutoSize = True
        Me.rbdOcta08.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta08.Location = New System.Drawing.Point(124, 20)
        Me.rbdOcta08.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta08.Name = "rbdOcta08"
        Me.rbdOcta08.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta08.TabIndex = 6
        Me.rbdOcta08.Text = "11O"
        Me.rbdOcta08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta08, "11O")
        Me.ToolTip2.SetToolTip(Me.rbdOcta08, "Octal の [ O ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※大文字の[オー]と[ゼロ]は誤認しやすいため小文字または数字[８]の表現を推奨")
        Me.rbdOcta08.UseVisualStyleBackColor = False
        '
        'rbdOcta05
        '
        Me.rbdOcta05.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta05.AutoSize = True
        Me.rbdOcta05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta05.Location = New System.Drawing.Point(186, 0)
        Me.rbdOcta05.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta05.Name = "rbdOcta05"
        Me.rbdOcta05.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta05.TabIndex = 3
        Me.rbdOcta05.Text = "11(8)"
        Me.rbdOcta05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta05, "11(8)")
        Me.ToolTip2.SetToolTip(Me.rbdOcta05, "変換結果に、基数を括弧付きで明記")
        Me.rbdOcta05.UseVisualStyleBackColor = True
        '
        'rbdOcta03
        '
        Me.rbdOcta03.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta03.AutoSize = True
        Me.rbdOcta03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta03.Location = New System.Drawing.Point(0, 40)
        Me.rbdOcta03.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta03.Name = "rbdOcta03"
        Me.rbdOcta03.Size = New System.Drawing.Size(62, 21)
        Me.rbdOcta03.TabIndex = 8
        Me.rbdOcta03.Text = "(11)₈"
        Me.rbdOcta03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta03, "(11)₈")
        Me.ToolTip2.SetToolTip(Me.rbdOcta03, "変換結果を括弧で囲み、基数を下付き文字で明記")
        Me.rbdOcta03.UseVisualStyleBackColor = True
        '
        'rbdOcta10
        '
        Me.rbdOcta10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta10.AutoSize = True
        Me.rbdOcta10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta10.Location = New System.Drawing.Point(248, 20)
        Me.rbdOcta10.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta10.Name = "rbdOcta10"
        Me.rbdOcta10.Size = New System.Drawing.Size(63, 20)
        Me.rbdOcta10.TabIndex = 9
        Me.rbdOcta10.Text = "(11)O"
        Me.rbdOcta10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta10, "(11)O")
        Me.ToolTip2.SetToolTip(Me.rbdOcta10, "Octal の [ O ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※大文字の[オー]と[ゼロ]は誤認しやすいため小文字または数字[８]の表現を推奨")
        Me.rbdOcta10.UseVisualStyleBackColor = False
        '
        'rbdOcta04
        '
        Me.rbdOcta04.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta04.AutoSize = True
        Me.rbdOcta04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta04.Location = New System.Drawing.Point(0, 20)
        Me.rbdOcta04.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta04.Name = "rbdOcta04"
        Me.rbdOcta04.Size = New System.Drawing.Size(62, 20)
        Me.rbdOcta04.TabIndex = 10
        Me.rbdOcta04.Text = "(11)"
        Me.rbdOcta04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta04, "(11)")
        Me.ToolTip2.SetToolTip(Me.rbdOcta04, "変換結果を括弧で囲む （基数明記なし）")
        Me.rbdOcta04.UseVisualStyleBackColor = True
        '
        'rbdHexa06
        '
        Me.rbdHexa06.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa06.AutoSize = True
        Me.rbdHexa06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa06.Location = New System.Drawing.Point(248, 0)
        Me.rbdHexa06.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa06.Name = "rbdHexa06"
        Me.rbdHexa06.Size = New System.Drawing.Size(63, 28)
        Me.rbdHexa06.TabIndex = 15
        Me.rbdHexa06.Text = "(11)16"
        Me.rbdHexa06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa06, "(11)16")
        Me.ToolTip2.SetToolTip(Me.rbdHexa06, "変換結果を括弧で囲み、基数を明記")
        Me.rbdHexa06.UseVisualStyleBackColor = True
        '
        'rbdHexa00
        '
        Me.rbdHexa00.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa00.AutoSize = True
        Me.rbdHexa00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa00.Location = New System.Drawing.Point(0, 0)
        Me.rbdHexa00.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa00.Name = "rbdHexa00"
        Me.rbdHexa00.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa00.TabIndex = 1
        Me.rbdHexa00.Text = "11"
        Me.rbdHexa00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa00, "11")
        Me.ToolTip2.SetToolTip(Me.rbdHexa00, "変換結果のみ （基数明記なし）")
        Me.rbdHexa00.UseVisualStyleBackColor = True
        '
        'rbdHexa14
        '
        Me.rbdHexa14.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa14.AutoSize = True
        Me.rbdHexa14.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa14.Location = New System.Drawing.Point(248, 56)
        Me.rbdHexa14.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa14.Name = "rbdHexa14"
        Me.rbdHexa14.Size = New System.Drawing.Size(63, 28)
        Me.rbdHexa14.TabIndex = 12
        Me.rbdHexa14.Text = "(11)x"
        Me.rbdHexa14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa14, "(11)x")
        Me.ToolTip2.SetToolTip(Me.rbdHexa14, "hexa の [ x ] を使う")
        Me.rbdHexa14.UseVisualStyleBackColor = False
        '
        'rbdHexa11
        '
        Me.rbdHexa11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa11.AutoSize = True
        Me.rbdHexa11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa11.Location = New System.Drawing.Point(62, 56)
        Me.rbdHexa11.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa11.Name = "rbdHexa11"
        Me.rbdHexa11.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa11.TabIndex = 5
        Me.rbdHexa11.Text = "0x11"
        Me.rbdHexa11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa11, "0x11")
        Me.ToolTip2.SetToolTip(Me.rbdHexa11, "hexa の [ x ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する")
        Me.rbdHexa11.UseVisualStyleBackColor = False
        '
        'rbdHexa12
        '
        Me.rbdHexa12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa12.AutoSize = True
        Me.rbdHexa12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa12.Location = New System.Drawing.Point(124, 56)
        Me.rbdHexa12.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa12.Name = "rbdHexa12"
        Me.rbdHexa12.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa12.TabIndex = 7
        Me.rbdHexa12.Text = "11x"
        Me.rbdHexa12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa12, "11x")
        Me.ToolTip2.SetToolTip(Me.rbdHexa12, "hexa の [ x ] を使う")
        Me.rbdHexa12.UseVisualStyleBackColor = False
        '
        'rbdHexa13
        '
        Me.rbdHexa13.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa13.AutoSize = True
        Me.rbdHexa13.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa13.Location = New System.Drawing.Point(186, 56)
        Me.rbdHexa13.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa13.Name = "rbdHexa13"
        Me.rbdHexa13.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa13.TabIndex = 10
        Me.rbdHexa13.Text = "11(x)"
        Me.rbdHexa13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa13, "11(x)")
        Me.ToolTip2.SetToolTip(Me.rbdHexa13, "hexa の [ x ] を使う")
        Me.rbdHexa13.UseVisualStyleBackColor = False
        '
        'rbdHexa07
        '
        Me.rbdHexa07.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa07.AutoSize = True
        Me.rbdHexa07.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa07.Location = New System.Drawing.Point(62, 28)
        Me.rbdHexa07.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa07.Name = "rbdHexa07"
        Me.rbdHexa07.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa07.TabIndex = 6
        Me.rbdHexa07.Text = "0X11"
        Me.rbdHexa07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa07, "0X11")
        Me.ToolTip2.SetToolTip(Me.rbdHexa07, "HEXA の [ X ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する")
        Me.rbdHexa07.UseVisualStyleBackColor = False
        '
        'rbdHexa08
        '
        Me.rbdHexa08.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa08.AutoSize = True
        Me.rbdHexa08.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa08.Location = New System.Drawing.Point(124, 28)
        Me.rbdHexa08.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa08.Name = "rbdHexa08"
        Me.rbdHexa08.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa08.TabIndex = 8
        Me.rbdHexa08.Text = "11X"
        Me.rbdHexa08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa08, "11X")
        Me.ToolTip2.SetToolTip(Me.rbdHexa08, "HEXA の [ X ] を使う")
        Me.rbdHexa08.UseVisualStyleBackColor = False
        '
        'rbdHexa09
        '
        Me.rbdHexa09.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa09.AutoSize = True
        Me.rbdHexa09.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa09.Location = New System.Drawing.Point(186, 28)
        Me.rbdHexa09.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa09.Name = "rbdHexa09"
        Me.rbdHexa09.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa09.TabIndex = 9
        Me.rbdHexa09.Text = "11(X)"
        Me.rbdHexa09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa09, "11(X)")
        Me.ToolTip2.SetToolTip(Me.rbdHexa09, "HEXA の [ X ] を使う")
        Me.rbdHexa09.UseVisualStyleBackColor = False
        '
        'rbdHexa03
        '
        Me.rbdHexa03.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa03.AutoSize = True
        Me.rbdHexa03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa03.Location = New System.Drawing.Point(0, 56)
        Me.rbdHexa03.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa03.Name = "rbdHexa03"
        Me.rbdHexa03.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa03.TabIndex = 11
        Me.rbdHexa03.Text = "(11)₁₆"
        Me.rbdHexa03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa03, "(11)₁₆")
        Me.ToolTip2.SetToolTip(Me.rbdHexa03, "変換結果を括弧で囲み、基数を下付き文字で明記")
        Me.rbdHexa03.UseVisualStyleBackColor = True
        '
        'rbdHexa01
        '
        Me.rbdHexa01.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa01.AutoSize = True
        Me.rbdHexa01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa01.Location = New System.Drawing.Point(62, 0)
        Me.rbdHexa01.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa01.Name = "rbdHexa01"
        Me.rbdHexa01.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa01.TabIndex = 4
        Me.rbdHexa01.Text = "11₁₆"
        Me.rbdHexa01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa01, "11₁₆")
        Me.ToolTip2.SetToolTip(Me.rbdHexa01, "変換結果に、基数を下付き文字で明記")
        Me.rbdHexa01.UseVisualStyleBackColor = True
        '
        'rbdHexa02
        '
        Me.rbdHexa02.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa02.AutoSize = True
        Me.rbdHexa02.Checked = True
        Me.rbdHexa02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa02.Location = New System.Drawing.Point(124, 0)
        Me.rbdHexa02.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa02.Name = "rbdHexa02"
        Me.rbdHexa02.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa02.TabIndex = 2
        Me.rbdHexa02.TabStop = True
        Me.rbdHexa02.Text = "11₍₁₆₎"
        Me.rbdHexa02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa02, "11₍₁₆₎")
        Me.ToolTip2.SetToolTip(Me.rbdHexa02, "変換結果に、基数を下付き文字(括弧付き)で明記")
        Me.rbdHexa02.UseVisualStyleBackColor = True
        '
        'rbdHexa05
        '
        Me.rbdHexa05.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa05.AutoSize = True
        Me.rbdHexa05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa05.Location = New System.Drawing.Point(186, 0)
        Me.rbdHexa05.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa05.Name = "rbdHexa05"
        Me.rbdHexa05.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa05.TabIndex = 3
        Me.rbdHexa05.Text = "11(16)"
        Me.rbdHexa05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa05, "11(16)")
        Me.ToolTip2.SetToolTip(Me.rbdHexa05, "変換結果に、基数を括弧付きで明記")
        Me.rbdHexa05.UseVisualStyleBackColor = True
        '
        'rbdHexa10
        '
        Me.rbdHexa10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa10.AutoSize = True
        Me.rbdHexa10.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdHexa10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa10.Location = New System.Drawing.Point(248, 28)
        Me.rbdHexa10.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa10.Name = "rbdHexa10"
        Me.rbdHexa10.Size = New System.Drawing.Size(63, 28)
        Me.rbdHexa10.TabIndex = 13
        Me.rbdHexa10.Text = "(11)X"
        Me.rbdHexa10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa10, "(11)X")
        Me.ToolTip2.SetToolTip(Me.rbdHexa10, "HEXA の [ X ] を使う")
        Me.rbdHexa10.UseVisualStyleBackColor = False
        '
        'rbdHexa04
        '
        Me.rbdHexa04.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdHexa04.AutoSize = True
        Me.rbdHexa04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdHexa04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdHexa04.Location = New System.Drawing.Point(0, 28)
        Me.rbdHexa04.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdHexa04.Name = "rbdHexa04"
        Me.rbdHexa04.Size = New System.Drawing.Size(62, 28)
        Me.rbdHexa04.TabIndex = 14
        Me.rbdHexa04.Text = "(11)"
        Me.rbdHexa04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdHexa04, "(11)")
        Me.ToolTip2.SetToolTip(Me.rbdHexa04, "変換結果を括弧で囲む （基数明記なし）")
        Me.rbdHexa04.UseVisualStyleBackColor = True
        '
        'rbcRdix0
        '
        Me.rbcRdix0.AutoSize = True
        Me.rbcRdix0.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.rbcRdix0.Checked = True
        Me.rbcRdix0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbcRdix0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbcRdix0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbcRdix0.Location = New System.Drawing.Point(88, 1)
        Me.rbcRdix0.Margin = New System.Windows.Forms.Padding(0)
        Me.rbcRdix0.Name = "rbcRdix0"
        Me.rbcRdix0.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbcRdix0.Size = New System.Drawing.Size(202, 20)
        Me.rbcRdix0.TabIndex = 2
        Me.rbcRdix0.TabStop = True
        Me.rbcRdix0.Text = "数字→英大文字→英小文字"
        Me.rbcRdix0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbcRdix0, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz+/")
        Me.ToolTip2.SetToolTip(Me.rbcRdix0, resources.GetString("rbcRdix0.ToolTip"))
        Me.rbcRdix0.UseVisualStyleBackColor = False
        '
        'rbcRdix1
        '
        Me.rbcRdix1.AutoSize = True
        Me.rbcRdix1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.rbcRdix1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbcRdix1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbcRdix1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbcRdix1.Location = New System.Drawing.Point(88, 22)
        Me.rbcRdix1.Margin = New System.Windows.Forms.Padding(0)
        Me.rbcRdix1.Name = "rbcRdix1"
        Me.rbcRdix1.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbcRdix1.Size = New System.Drawing.Size(202, 21)
        Me.rbcRdix1.TabIndex = 4
        Me.rbcRdix1.Text = "数字→英小文字→英大文字"
        Me.rbcRdix1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbcRdix1, "0123456789abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ+/")
        Me.ToolTip2.SetToolTip(Me.rbcRdix1, resources.GetString("rbcRdix1.ToolTip"))
        Me.rbcRdix1.UseVisualStyleBackColor = False
        '
        'rbcRdix2
        '
        Me.rbcRdix2.AutoSize = True
        Me.rbcRdix2.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.rbcRdix2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbcRdix2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbcRdix2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbcRdix2.Location = New System.Drawing.Point(291, 1)
        Me.rbcRdix2.Margin = New System.Windows.Forms.Padding(0)
        Me.rbcRdix2.Name = "rbcRdix2"
        Me.rbcRdix2.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbcRdix2.Size = New System.Drawing.Size(186, 20)
        Me.rbcRdix2.TabIndex = 3
        Me.rbcRdix2.Text = "英大文字→英小文字→数字"
        Me.rbcRdix2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbcRdix2, "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/")
        Me.ToolTip2.SetToolTip(Me.rbcRdix2, resources.GetString("rbcRdix2.ToolTip"))
        Me.rbcRdix2.UseVisualStyleBackColor = False
        '
        'rbcRdix3
        '
        Me.rbcRdix3.AutoSize = True
        Me.rbcRdix3.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.rbcRdix3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbcRdix3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbcRdix3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.rbcRdix3.Location = New System.Drawing.Point(291, 22)
        Me.rbcRdix3.Margin = New System.Windows.Forms.Padding(0)
        Me.rbcRdix3.Name = "rbcRdix3"
        Me.rbcRdix3.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.rbcRdix3.Size = New System.Drawing.Size(186, 21)
        Me.rbcRdix3.TabIndex = 5
        Me.rbcRdix3.Text = "英小文字→英大文字→数字"
        Me.rbcRdix3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbcRdix3, "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789+/")
        Me.ToolTip2.SetToolTip(Me.rbcRdix3, resources.GetString("rbcRdix3.ToolTip"))
        Me.rbcRdix3.UseVisualStyleBackColor = False
        '
        'RBcf22
        '
        Me.RBcf22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.RBcf22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf22.Location = New System.Drawing.Point(35, 1)
        Me.RBcf22.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf22.Name = "RBcf22"
        Me.RBcf22.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBcf22.Size = New System.Drawing.Size(16, 19)
        Me.RBcf22.TabIndex = 482
        Me.RBcf22.Tag = "Cuneiform"
        Me.RBcf22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf22, "𒐕𒑊𒐕" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(57888) & Global.Microsoft.VisualBasic.ChrW(57897) & Global.Microsoft.VisualBasic.ChrW(57888))
        Me.ToolTip2.SetToolTip(Me.RBcf22, "[進法３]　10進ａ・[100] の数字を使用　　Decimal (100)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本としてきた １～９ と 10～50 の数字に加え、その延長となる 60～90 の数字と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さらに [100] をあらわす数字を決めて、「十進法」で表現する方法です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[100] より上の桁については [10] 系の数字を前置して乗数での表現となります。")
        Me.RBcf22.UseVisualStyleBackColor = False
        '
        'RBcf23
        '
        Me.RBcf23.BackColor = System.Drawing.Color.Khaki
        Me.RBcf23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf23.Location = New System.Drawing.Point(52, 1)
        Me.RBcf23.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf23.Name = "RBcf23"
        Me.RBcf23.Padding = New System.Windows.Forms.Padding(2, 0, 3, 0)
        Me.RBcf23.Size = New System.Drawing.Size(16, 19)
        Me.RBcf23.TabIndex = 483
        Me.RBcf23.Tag = "Cuneiform"
        Me.RBcf23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf23, "𒐕𒑊𒐕" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(57888) & Global.Microsoft.VisualBasic.ChrW(57897) & Global.Microsoft.VisualBasic.ChrW(57888))
        Me.ToolTip2.SetToolTip(Me.RBcf23, "[進法４]　10進ｂ・[100][1000] の数字を使用　　Decimal (1000)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基本としてきた １～９ と 10～50 の数字に加え、その延長となる 60～90 の数字と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さらに [100] [1000] をあらわす数字を決めて、「十進法」で表現する方法です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[1000] より上の桁については [10] 系の数字を前置して乗数での表現となります。")
        Me.RBcf23.UseVisualStyleBackColor = False
        '
        'RBcf24
        '
        Me.RBcf24.BackColor = System.Drawing.Color.Khaki
        Me.RBcf24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcf24.Location = New System.Drawing.Point(69, 1)
        Me.RBcf24.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcf24.Name = "RBcf24"
        Me.RBcf24.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.RBcf24.Size = New System.Drawing.Size(20, 19)
        Me.RBcf24.TabIndex = 484
        Me.RBcf24.Tag = "Cuneiform"
        Me.RBcf24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RBcf24, "𒐕𒑊𒐕" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(57888) & Global.Microsoft.VisualBasic.ChrW(57897) & Global.Microsoft.VisualBasic.ChrW(57888))
        Me.ToolTip2.SetToolTip(Me.RBcf24, resources.GetString("RBcf24.ToolTip"))
        Me.RBcf24.UseVisualStyleBackColor = False
        '
        'rbdOcta13
        '
        Me.rbdOcta13.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta13.AutoSize = True
        Me.rbdOcta13.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta13.Location = New System.Drawing.Point(186, 40)
        Me.rbdOcta13.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta13.Name = "rbdOcta13"
        Me.rbdOcta13.Size = New System.Drawing.Size(62, 21)
        Me.rbdOcta13.TabIndex = 12
        Me.rbdOcta13.Text = "11(o)"
        Me.rbdOcta13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta13, "11(o)")
        Me.ToolTip2.SetToolTip(Me.rbdOcta13, "octal の [ o ] を使う")
        Me.rbdOcta13.UseVisualStyleBackColor = False
        '
        'rbdOcta14
        '
        Me.rbdOcta14.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta14.AutoSize = True
        Me.rbdOcta14.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta14.Location = New System.Drawing.Point(248, 40)
        Me.rbdOcta14.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta14.Name = "rbdOcta14"
        Me.rbdOcta14.Size = New System.Drawing.Size(63, 21)
        Me.rbdOcta14.TabIndex = 13
        Me.rbdOcta14.Text = "(11)o"
        Me.rbdOcta14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta14, "(11)o")
        Me.ToolTip2.SetToolTip(Me.rbdOcta14, "octal の [ o ] を使う")
        Me.rbdOcta14.UseVisualStyleBackColor = False
        '
        'rbdOcta12
        '
        Me.rbdOcta12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta12.AutoSize = True
        Me.rbdOcta12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta12.Location = New System.Drawing.Point(124, 40)
        Me.rbdOcta12.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta12.Name = "rbdOcta12"
        Me.rbdOcta12.Size = New System.Drawing.Size(62, 21)
        Me.rbdOcta12.TabIndex = 14
        Me.rbdOcta12.Text = "11o"
        Me.rbdOcta12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta12, "11o")
        Me.ToolTip2.SetToolTip(Me.rbdOcta12, "octal の [ o ] を使う")
        Me.rbdOcta12.UseVisualStyleBackColor = False
        '
        'rbdOcta11
        '
        Me.rbdOcta11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbdOcta11.AutoSize = True
        Me.rbdOcta11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.rbdOcta11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbdOcta11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbdOcta11.Location = New System.Drawing.Point(62, 40)
        Me.rbdOcta11.Margin = New System.Windows.Forms.Padding(0)
        Me.rbdOcta11.Name = "rbdOcta11"
        Me.rbdOcta11.Size = New System.Drawing.Size(62, 21)
        Me.rbdOcta11.TabIndex = 15
        Me.rbdOcta11.Text = "0o11"
        Me.rbdOcta11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.rbdOcta11, "0o11")
        Me.ToolTip2.SetToolTip(Me.rbdOcta11, "octal の [ o ] を使う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先頭に数字の [ 0 ] を置いて一般の十進数との表現上の違いを強調する")
        Me.rbdOcta11.UseVisualStyleBackColor = False
        '
        'RBet10
        '
        Me.RBet10.AutoSize = True
        Me.RBet10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RBet10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RBet10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBet10.Location = New System.Drawing.Point(86, 1)
        Me.RBet10.Margin = New System.Windows.Forms.Padding(0)
        Me.RBet10.Name = "RBet10"
        Me.RBet10.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
    End Sub

End Class
