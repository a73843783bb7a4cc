Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button_EudcOFF3.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF3.TabIndex = 31
        Me.Button_EudcOFF3.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF3, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF3.UseVisualStyleBackColor = True
        '
        'Button_EudcON3
        '
        Me.Button_EudcON3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON3.Location = New System.Drawing.Point(55, 0)
        Me.Button_EudcON3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON3.Name = "Button_EudcON3"
        Me.Button_EudcON3.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON3.TabIndex = 30
        Me.Button_EudcON3.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON3, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON3.UseVisualStyleBackColor = True
        '
        'CheckBoxHINT4
        '
        Me.CheckBoxHINT4.AutoSize = True
        Me.CheckBoxHINT4.Checked = True
        Me.CheckBoxHINT4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CheckBoxHINT4.Location = New System.Drawing.Point(3, 4)
        Me.CheckBoxHINT4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHINT4.Name = "CheckBoxHINT4"
        Me.CheckBoxHINT4.Size = New System.Drawing.Size(52, 16)
        Me.CheckBoxHINT4.TabIndex = 29
        Me.CheckBoxHINT4.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT4, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT4.UseVisualStyleBackColor = False
        '
        'Button_EudcReset3
        '
        Me.Button_EudcReset3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset3.Location = New System.Drawing.Point(135, 0)
        Me.Button_EudcReset3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset3.Name = "Button_EudcReset3"
        Me.Button_EudcReset3.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset3.TabIndex = 27
        Me.Button_EudcReset3.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset3, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF " & _
                "] に、離すと [ ON ] にします。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正し" & _
                "く反映されるようになります。")
        Me.Button_EudcReset3.UseVisualStyleBackColor = True
        '
        'ButtonDGVDN
        '
        Me.ButtonDGVDN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDGVDN.Location = New System.Drawing.Point(244, 22)
        Me.ButtonDGVDN.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonDGVDN.Name = "ButtonDGVDN"
        Me.ButtonDGVDN.Size = New System.Drawing.Size(78, 19)
        Me.ButtonDGVDN.TabIndex = 19
        Me.ButtonDGVDN.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.ButtonDGVDN, "小さく (-1)")
        Me.ButtonDGVDN.UseVisualStyleBackColor = True
        '
        'ButtonDGVUP
        '
        Me.ButtonDGVUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDGVUP.Location = New System.Drawing.Point(244, 1)
        Me.ButtonDGVUP.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonDGVUP.Name = "ButtonDGVUP"
        Me.ButtonDGVUP.Size = New System.Drawing.Size(78, 19)
        Me.ButtonDGVUP.TabIndex = 18
        Me.ButtonDGVUP.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.ButtonDGVUP, "大きく (+1)")
        Me.ButtonDGVUP.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(89, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "6400字"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label7, "Unicode 私用領域（PUA : Private Use Area）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+E000　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+F8FF　　　6400字" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00～FF＝16×16＝256" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0～F8＝16+9＝25" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25×256＝6400字")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(89, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "1880字"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label8, "Shift_JIS 外字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF040  (= U+E000)　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF9FC  (= U+E757)　　　1880" & _
                "字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F" & _
                "＝16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4～F＝12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "40～FC（内 7F を除く。FD, FE, FF も除外）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(40～FF)-4＝12×16-4＝188" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F0～F9＝10" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "188×10＝1880字")
        '
        'CheckBoxMode
        '
        Me.CheckBoxMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode.AutoSize = True
        Me.CheckBoxMode.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxMode.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxMode.Checked = True
        Me.CheckBoxMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxMode.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxMode.Location = New System.Drawing.Point(3, 2)
        Me.CheckBoxMode.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxMode.Name = "CheckBoxMode"
        Me.CheckBoxMode.Size = New System.Drawing.Size(78, 36)
        Me.CheckBoxMode.TabIndex = 32
        Me.CheckBoxMode.Text = "外字ファイル" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "から選択"
        Me.CheckBoxMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxMode, resources.GetString("CheckBoxMode.ToolTip"))
        Me.CheckBoxMode.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(54, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "変更/解除"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(85, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 20)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "変更/解除"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonLBLnm
        '
        Me.ButtonLBLnm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLnm.Location = New System.Drawing.Point(2, 73)
        Me.ButtonLBLnm.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ButtonLBLnm.Name = "ButtonLBLnm"
        Me.ButtonLBLnm.Size = New System.Drawing.Size(23, 20)
        Me.ButtonLBLnm.TabIndex = 21
        Me.ButtonLBLnm.Text = "▬"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLnm, "すべての表示を元の大きさに戻す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　外字一覧 (16)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　拡大表示 (80)")
        Me.ButtonLBLnm.UseVisualStyleBackColor = True
        '
        'ButtonLBLDN
        '
        Me.ButtonLBLDN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLDN.Location = New System.Drawing.Point(2, 94)
        Me.ButtonLBLDN.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.ButtonLBLDN.Name = "ButtonLBLDN"
        Me.ButtonLBLDN.Size = New System.Drawing.Size(23, 73)
        Me.ButtonLBLDN.TabIndex = 1
        Me.ButtonLBLDN.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLDN, "小さく (-2)")
        Me.ButtonLBLDN.UseVisualStyleBackColor = True
        '
        'ButtonLBLUP
        '
        Me.ButtonLBLUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonLBLUP.Location = New System.Drawing.Point(2, 0)
        Me.ButtonLBLUP.Margin = New System.Windows.Forms.Padding(2, 0, 0, 1)
        Me.ButtonLBLUP.Name = "ButtonLBLUP"
        Me.ButtonLBLUP.Size = New System.Drawing.Size(23, 72)
        Me.ButtonLBLUP.TabIndex = 0
        Me.ButtonLBLUP.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.ButtonLBLUP, "大きく (+2)")
        Me.ButtonLBLUP.UseVisualStyleBackColor = True
        '
        'Button_DescFolderOpen
        '
        Me.Button_DescFolderOpen.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_DescFolderOpen.Location = New System.Drawing.Point(483, 33)
        Me.Button_DescFolderOpen.Name = "Button_DescFolderOpen"
        Me.Button_DescFolderOpen.Size = New System.Drawing.Size(97, 23)
        Me.Button_DescFolderOpen.TabIndex = 12
        Me.Button_DescFolderOpen.Text = "フォルダを開く"
        Me.ToolTip1.SetToolTip(Me.Button_DescFolderOpen, resources.GetString("Button_DescFolderOpen.ToolTip"))
        Me.Button_DescFolderOpen.UseVisualStyleBackColor = True
        '
        'Button_DescFileOpen
        '
        Me.Button_DescFileOpen.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_DescFileOpen.Location = New System.Drawing.Point(483, 3)
        Me.Button_DescFileOpen.Name = "Button_DescFileOpen"
        Me.Button_DescFileOpen.Size = New System.Drawing.Size(97, 23)
        Me.Button_DescFileOpen.TabIndex = 10
        Me.Button_DescFileOpen.Text = "記入を開始"
        Me.ToolTip1.SetToolTip(Me.Button_DescFileOpen, resources.GetString("Button_DescFileOpen.ToolTip"))
        Me.Button_DescFileOpen.UseVisualStyleBackColor = True
        '
        'ComboBox_DescDefaultFont
        '
        Me.ComboBox_DescDefaultFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox_DescDefaultFont.DropDownWidth = 190
        Me.ComboBox_DescDefaultFont.FormattingEnabled = True
        Me.ComboBox_DescDefaultFont.Location = New System.Drawing.Point(208, 0)
        Me.ComboBox_DescDefaultFont.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ComboBox_DescDefaultFont.Name = "ComboBox_DescDefaultFont"
        Me.ComboBox_DescDefaultFont.Size = New System.Drawing.Size(102, 20)
        Me.ComboBox_DescDefaultFont.Sorted = True
        Me.ComboBox_DescDefaultFont.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.ComboBox_DescDefaultFont, "説明部分の表示に使うフォントを変更できます。（外字の列以外の部分）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字の列につい" & _
                "ては外字ファイルがリンクしているフォントで表示しており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上側のコンボボックスにて選択できます。")
        '
        'Button_DescSearch
        '
        Me.Button_DescSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_DescSearch.Location = New System.Drawing.Point(483, 0)
        Me.Button_DescSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_DescSearch.Name = "Button_DescSearch"
        Me.Button_DescSearch.Size = New System.Drawing.Size(99, 20)
        Me.Button_DescSearch.TabIndex = 11
        Me.Button_DescSearch.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.Button_DescSearch, "入力した検索ワードを持つ説明を検索します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字のコードや、外字そのものでも検索できます。")
        Me.Button_DescSearch.UseVisualStyleBackColor = True
        '
        'CheckBox_DescSize
        '
        Me.CheckBox_DescSize.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_DescSize.AutoSize = True
        Me.CheckBox_DescSize.Checked = True
        Me.CheckBox_DescSize.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DescSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_DescSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_DescSize.Location = New System.Drawing.Point(684, 0)
        Me.CheckBox_DescSize.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBox_DescSize.Name = "CheckBox_DescSize"
        Me.CheckBox_DescSize.Size = New System.Drawing.Size(46, 20)
        Me.CheckBox_DescSize.TabIndex = 15
        Me.CheckBox_DescSize.Text = "中"
        Me.CheckBox_DescSize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox_DescSize.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBox_DescSize, "大 (40)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「一覧」タブ右下の拡大表示の初期値の半分の大きさです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "中 (16)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「一覧」タブの一覧表の外字の初期値と同じ大きさです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小 (9)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左右の文字コードや説明などの文字と同じ大きさです。")
        Me.CheckBox_DescSize.UseVisualStyleBackColor = True
        '
        'Button_DescClear
        '
        Me.Button_DescClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_DescClear.Location = New System.Drawing.Point(582, 0)
        Me.Button_DescClear.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_DescClear.Name = "Button_DescClear"
        Me.Button_DescClear.Size = New System.Drawing.Size(99, 20)
        Me.Button_DescClear.TabIndex = 14
        Me.Button_DescClear.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.Button_DescClear, "このボタンを押すと、検索ワードはクリアされ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在有効な説明を持つ外字がすべて表示されます。")
        Me.Button_DescClear.UseVisualStyleBackColor = True
        '
        'Button_EudcReset4
        '
        Me.Button_EudcReset4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset4.Location = New System.Drawing.Point(135, 0)
        Me.Button_EudcReset4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset4.Name = "Button_EudcReset4"
        Me.Button_EudcReset4.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset4.TabIndex = 33
        Me.Button_EudcReset4.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset4, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF " & _
                "] に、離すと [ ON ] にします。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正し" & _
                "く反映されるようになります。")
        Me.Button_EudcReset4.UseVisualStyleBackColor = True
        '
        'Button_EudcOFF4
        '
        Me.Button_EudcOFF4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF4.Location = New System.Drawing.Point(95, 0)
        Me.Button_EudcOFF4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF4.Name = "Button_EudcOFF4"
        Me.Button_EudcOFF4.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF4.TabIndex = 32
        Me.Button_EudcOFF4.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF4, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF4.UseVisualStyleBackColor = True
        '
        'Button_EudcON4
        '
        Me.Button_EudcON4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON4.Location = New System.Drawing.Point(55, 0)
        Me.Button_EudcON4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON4.Name = "Button_EudcON4"
        Me.Button_EudcON4.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON4.TabIndex = 31
        Me.Button_EudcON4.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON4, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CheckBox1.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(52, 16)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'RadioButton_DescSelect
        '
        Me.RadioButton_DescSelect.AutoSize = True
        Me.RadioButton_DescSelect.Checked = True
        Me.RadioButton_DescSelect.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadioButton_DescSelect.Location = New System.Drawing.Point(124, 4)
        Me.RadioButton_DescSelect.Margin = New System.Windows.Forms.Padding(7, 0, 3, 0)
        Me.RadioButton_DescSelect.Name = "RadioButton_DescSelect"
        Me.RadioButton_DescSelect.Size = New System.Drawing.Size(105, 16)
        Me.RadioButton_DescSelect.TabIndex = 1
        Me.RadioButton_DescSelect.TabStop = True
        Me.RadioButton_DescSelect.Text = "上の表で選択"
        Me.ToolTip1.SetToolTip(Me.RadioButton_DescSelect, "注目する外字ファイルを、上段の表から選んだひとつに特定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特定" &
                "されると、この右にある項目が使えるようになります。")
        Me.RadioButton_DescSelect.UseVisualStyleBackColor = True
        '
        'RadioButton_DescALL
        '
        Me.RadioButton_DescALL.AutoSize = True
        Me.RadioButton_DescALL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadioButton_DescALL.Location = New System.Drawing.Point(20, 4)
        Me.RadioButton_DescALL.Margin = New System.Windows.Forms.Padding(20, 0, 3, 0)
        Me.RadioButton_DescALL.Name = "RadioButton_DescALL"
        Me.RadioButton_DescALL.Size = New System.Drawing.Size(94, 16)
        Me.RadioButton_DescALL.TabIndex = 0
        Me.RadioButton_DescALL.Text = "すべての説明"
        Me.ToolTip1.SetToolTip(Me.RadioButton_DescALL, resources.GetString("RadioButton_DescALL.ToolTip"))
        Me.RadioButton_DescALL.UseVisualStyleBackColor = True
        '
        'ComboBox_DescFont
        '
        Me.ComboBox_DescFont.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBox_DescFont.DropDownWidth = 190
        Me.ComboBox_DescFont.FormattingEnabled = True
        Me.ComboBox_DescFont.Location = New System.Drawing.Point(272, 5)
        Me.ComboBox_DescFont.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.ComboBox_DescFont.Name = "ComboBox_DescFont"
        Me.ComboBox_DescFont.Size = New System.Drawing.Size(206, 20)
        Me.ComboBox_DescFont.Sorted = True
        Me.ComboBox_DescFont.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBox_DescFont, resources.GetString("ComboBox_DescFont.ToolTip"))
        '
        'RadioButton_UnDescriptions
        '
        Me.RadioButton_UnDescriptions.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_UnDescriptions.AutoSize = True
        Me.RadioButton_UnDescriptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadioButton_UnDescriptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_UnDescriptions.Location = New System.Drawing.Point(100, 0)
        Me.RadioButton_UnDescriptions.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_UnDescriptions.Name = "RadioButton_UnDescriptions"
        Me.RadioButton_UnDescriptions.Size = New System.Drawing.Size(100, 22)
        Me.RadioButton_UnDescriptions.TabIndex = 2
        Me.RadioButton_UnDescriptions.Text = "説明なしを検索"
        Me.RadioButton_UnDescriptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_UnDescriptions, resources.GetString("RadioButton_UnDescriptions.ToolTip"))
        Me.RadioButton_UnDescriptions.UseVisualStyleBackColor = True
        '
        'RadioButton_Descriptions
        '
        Me.RadioButton_Descriptions.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Descriptions.AutoSize = True
        Me.RadioButton_Descriptions.Checked = True
        Me.RadioButton_Descriptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadioButton_Descriptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Descriptions.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton_Descriptions.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_Descriptions.Name = "RadioButton_Descriptions"
        Me.RadioButton_Descriptions.Size = New System.Drawing.Size(100, 22)
        Me.RadioButton_Descriptions.TabIndex = 1
        Me.RadioButton_Descriptions.TabStop = True
        Me.RadioButton_Descriptions.Text = "説明あり"
        Me.RadioButton_Descriptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_Descriptions, "外字ファイルと同じ名前を持つ説明用テキストファイルに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "説明が載っている外字を表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & "外字ファイルの選択を切り替えた場合など" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既定ではこちらが選択されます。")
        Me.RadioButton_Descriptions.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(730, 23)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "外字ファイルごとに、個々の外字についての説明を記入できます。記入した説明は、外字の検索にも利用できます。"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'TextBox_DescSearch
        '
        Me.TextBox_DescSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_DescSearch.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_DescSearch.Location = New System.Drawing.Point(313, 1)
        Me.TextBox_DescSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.TextBox_DescSearch.Name = "TextBox_DescSearch"
        Me.TextBox_DescSearch.Size = New System.Drawing.Size(170, 25)
        Me.TextBox_DescSearch.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBox_DescSearch, "入力した検索ワードを持つ説明を検索します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字のコードや、外字そのものでも検索できます。")
        '
        'BtnColorCurve
        '
        Me.BtnColorCurve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnColorCurve.Location = New System.Drawing.Point(59, 46)
        Me.BtnColorCurve.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnColorCurve.Name = "BtnColorCurve"
        Me.BtnColorCurve.Size = New System.Drawing.Size(56, 19)
        Me.BtnColorCurve.TabIndex = 0
        Me.BtnColorCurve.Text = "輪郭線"
        Me.ToolTip1.SetToolTip(Me.BtnColorCurve, "外字エディタの編集画面で、最上段のプルダウンメニュー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「表示(V)」＞「輪郭線(S)」を選んだ際に表示され" &
                "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "輪郭線（初期値は赤）の色を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※外字エディタで作成" &
                "された実際の外字は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　輪郭線で示された曲線に沿って描画されることになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "変更は外字エディタの起動時に適用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（最下段でチェックが入っていれば、当アプリの終了時にも適用されます。）")
        Me.BtnColorCurve.UseVisualStyleBackColor = True
        '
        'BtnColorFitting
        '
        Me.BtnColorFitting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnColorFitting.Location = New System.Drawing.Point(59, 24)
        Me.BtnColorFitting.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnColorFitting.Name = "BtnColorFitting"
        Me.BtnColorFitting.Size = New System.Drawing.Size(56, 19)
        Me.BtnColorFitting.TabIndex = 1
        Me.BtnColorFitting.Text = "描画域"
        Me.ToolTip1.SetToolTip(Me.BtnColorFitting, resources.GetString("BtnColorFitting.ToolTip"))
        Me.BtnColorFitting.UseVisualStyleBackColor = True
        '
        'BtnColorGrid
        '
        Me.BtnColorGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnColorGrid.Location = New System.Drawing.Point(59, 2)
        Me.BtnColorGrid.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnColorGrid.Name = "BtnColorGrid"
        Me.BtnColorGrid.Size = New System.Drawing.Size(56, 19)
        Me.BtnColorGrid.TabIndex = 2
        Me.BtnColorGrid.Text = "格子線"
        Me.ToolTip1.SetToolTip(Me.BtnColorGrid, "外字エディタの編集画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グリッド（縦横のマス目の格子）の細い線の色を変更できます。" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（初期値は灰色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更は外字エディタの起動時に適用されます。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（最下段でチェックが入っていれば、当アプリの終了時にも適用されます。）")
        Me.BtnColorGrid.UseVisualStyleBackColor = True
        '
        'BtnColorReset
        '
        Me.BtnColorReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnColorReset.Location = New System.Drawing.Point(59, 68)
        Me.BtnColorReset.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.BtnColorReset.Name = "BtnColorReset"
        Me.BtnColorReset.Size = New System.Drawing.Size(56, 23)
        Me.BtnColorReset.TabIndex = 3
        Me.BtnColorReset.Text = "現在色"
        Me.ToolTip1.SetToolTip(Me.BtnColorReset, "画面上で変更してしまった色を、３色とも現在適用中の色に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更は外字エディタの起動時に適" &
                "用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（最下段でチェックが入っていれば、当アプリの終了時にも適用されます。）")
        Me.BtnColorReset.UseVisualStyleBackColor = True
        '
        'BtnColorInit
        '
        Me.BtnColorInit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnColorInit.Location = New System.Drawing.Point(4, 68)
        Me.BtnColorInit.Margin = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.BtnColorInit.Name = "BtnColorInit"
        Me.BtnColorInit.Size = New System.Drawing.Size(51, 23)
        Me.BtnColorInit.TabIndex = 4
        Me.BtnColorInit.Text = "初期色"
        Me.ToolTip1.SetToolTip(Me.BtnColorInit, "変更してしまった色を、３色とも規定値の初期色に戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（格子線＝灰色、描画域＝" & _
                "灰色、輪郭線＝赤）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更は外字エディタの起動時に適用されます。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（最下段でチェックが入っていれば、当アプリの終了時にも適用されます。）")
        Me.BtnColorInit.UseVisualStyleBackColor = True
        '
        'LabelColorCurve
        '
        Me.LabelColorCurve.AutoSize = True
        Me.LabelColorCurve.BackColor = System.Drawing.Color.Red
        Me.LabelColorCurve.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelColorCurve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelColorCurve.Location = New System.Drawing.Point(4, 45)
        Me.LabelColorCurve.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LabelColorCurve.Name = "LabelColorCurve"
        Me.LabelColorCurve.Size = New System.Drawing.Size(51, 21)
        Me.LabelColorCurve.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.LabelColorCurve, "【輪郭線】　右のボタンから色を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタの編集画面で、最上段のプルダウンメニュー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「表示(V" &
                ")」＞「輪郭線(S)」を選んだ際に表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "輪郭線（初期値は赤）の色です。")
        '
        'LabelColorFitting
        '
        Me.LabelColorFitting.AutoSize = True
        Me.LabelColorFitting.BackColor = System.Drawing.Color.Gray
        Me.LabelColorFitting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelColorFitting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelColorFitting.Location = New System.Drawing.Point(4, 23)
        Me.LabelColorFitting.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LabelColorFitting.Name = "LabelColorFitting"
        Me.LabelColorFitting.Size = New System.Drawing.Size(51, 21)
        Me.LabelColorFitting.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.LabelColorFitting, "【描画域】　右のボタンから色を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタの編集画面で、最上段のプルダウ" &
                "ンメニュー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「表示(V)」＞「輪郭線(S)」を選んだ際に表示される" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "塗りつぶした描画域（文字になる部分）の色です。")
        '
        'LabelColorGrid
        '
        Me.LabelColorGrid.AutoSize = True
        Me.LabelColorGrid.BackColor = System.Drawing.Color.Gray
        Me.LabelColorGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelColorGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelColorGrid.Location = New System.Drawing.Point(4, 1)
        Me.LabelColorGrid.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LabelColorGrid.Name = "LabelColorGrid"
        Me.LabelColorGrid.Size = New System.Drawing.Size(51, 21)
        Me.LabelColorGrid.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.LabelColorGrid, "【格子線】　右のボタンから色を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字エディタの編集画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グリッド（縦横のマス目の格子）の細い線の色です。")
        '
        'CheckBoxFitting
        '
        Me.CheckBoxFitting.AutoSize = True
        Me.CheckBoxFitting.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxFitting.Checked = True
        Me.CheckBoxFitting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFitting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFitting.Location = New System.Drawing.Point(0, 75)
        Me.CheckBoxFitting.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFitting.Name = "CheckBoxFitting"
        Me.CheckBoxFitting.Size = New System.Drawing.Size(278, 15)
        Me.CheckBoxFitting.TabIndex = 5
        Me.CheckBoxFitting.Text = "その際、編集画面に輪郭線を表示"
        Me.CheckBoxFitting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBoxFitting, resources.GetString("CheckBoxFitting.ToolTip"))
        Me.CheckBoxFitting.UseVisualStyleBackColor = True
        '
        'Button_PitchReset
        '
        Me.Button_PitchReset.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_PitchReset.Location = New System.Drawing.Point(2, 242)
        Me.Button_PitchReset.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button_PitchReset.Name = "Button_PitchReset"
        Me.Button_PitchReset.Size = New System.Drawing.Size(150, 23)
        Me.Button_PitchReset.TabIndex = 41
        Me.Button_PitchReset.Text = "現在の精度を再表示"
        Me.ToolTip1.SetToolTip(Me.Button_PitchReset, resources.GetString("Button_PitchReset.ToolTip"))
        Me.Button_PitchReset.UseVisualStyleBackColor = True
        '
        'Button_PaintExecute
        '
        Me.Button_PaintExecute.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_PaintExecute.Location = New System.Drawing.Point(2, 314)
        Me.Button_PaintExecute.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button_PaintExecute.Name = "Button_PaintExecute"
        Me.Button_PaintExecute.Size = New System.Drawing.Size(150, 23)
        Me.Button_PaintExecute.TabIndex = 42
        Me.Button_PaintExecute.Text = "「ペイント」を新規に起動"
        Me.ToolTip1.SetToolTip(Me.Button_PaintExecute, resources.GetString("Button_PaintExecute.ToolTip"))
        Me.Button_PaintExecute.UseVisualStyleBackColor = True
        '
        'Panel_B
        '
        Me.Panel_B.AutoScroll = True
        Me.Panel_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_B.Controls.Add(Me.Label_B)
        Me.Panel_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_B.Location = New System.Drawing.Point(0, 0)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(105, 155)
        Me.Panel_B.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Panel_B, "ダブルクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面でフォルダが開きます。")
        '
        'Panel_A
        '
        Me.Panel_A.AutoScroll = True
        Me.Panel_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_A.Controls.Add(Me.Label_A)
        Me.Panel_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_A.Location = New System.Drawing.Point(0, 0)
        Me.Panel_A.Name = "Panel_A"
        Me.Panel_A.Size = New System.Drawing.Size(105, 155)
        Me.Panel_A.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Panel_A, "ダブルクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面でフォルダが開きます。")
        '
        'Label_IndicatorALL
        '
        Me.Label_IndicatorALL.AutoSize = True
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label_IndicatorALL, 3)
        Me.Label_IndicatorALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_IndicatorALL.Location = New System.Drawing.Point(4, 43)
        Me.Label_IndicatorALL.Name = "Label_IndicatorALL"
        Me.Label_IndicatorALL.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label_IndicatorALL.Size = New System.Drawing.Size(233, 20)
        Me.Label_IndicatorALL.TabIndex = 12
        Me.Label_IndicatorALL.Text = "★「すべてのフォントにリンクする」 が有効です"
        Me.Label_IndicatorALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_IndicatorALL, "システム規定の外字ファイルが有効かどうかを示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（フォント自体が持つ外字（ベンダー外字）" &
                "や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　個別に設けた外字ファイルに設定した外字よりも" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　優先度は一般に低くなります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（" &
                "ベンダー外字の優先度はベンダー外字自身の設定により異なります）")
        '
        'Label_ShiftJIS
        '
        Me.Label_ShiftJIS.AutoSize = True
        Me.Label_ShiftJIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ShiftJIS.Location = New System.Drawing.Point(145, 22)
        Me.Label_ShiftJIS.Name = "Label_ShiftJIS"
        Me.Label_ShiftJIS.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_ShiftJIS.Size = New System.Drawing.Size(92, 20)
        Me.Label_ShiftJIS.TabIndex = 11
        Me.Label_ShiftJIS.Text = "Label_ShiftJIS"
        Me.Label_ShiftJIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_ShiftJIS, "現在表示位置の Shift_JIS での１６進コードポイントです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RadioButton_Unicode
        '
        Me.RadioButton_Unicode.AutoSize = True
        Me.RadioButton_Unicode.Checked = True
        Me.RadioButton_Unicode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_Unicode.Location = New System.Drawing.Point(4, 1)
        Me.RadioButton_Unicode.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_Unicode.Name = "RadioButton_Unicode"
        Me.RadioButton_Unicode.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_Unicode.Size = New System.Drawing.Size(81, 20)
        Me.RadioButton_Unicode.TabIndex = 8
        Me.RadioButton_Unicode.TabStop = True
        Me.RadioButton_Unicode.Text = "Unicode"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Unicode, "Unicode 私用領域（PUA : Private Use Area）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+E000　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　U+F8FF　　　640" &
                "0字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00～FF＝16×16＝256" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0～F8＝16+9＝25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25×256＝6400字")
        Me.RadioButton_Unicode.UseVisualStyleBackColor = True
        '
        'RadioButton_ShiftJIS
        '
        Me.RadioButton_ShiftJIS.AutoSize = True
        Me.RadioButton_ShiftJIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_ShiftJIS.Location = New System.Drawing.Point(4, 22)
        Me.RadioButton_ShiftJIS.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_ShiftJIS.Name = "RadioButton_ShiftJIS"
        Me.RadioButton_ShiftJIS.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_ShiftJIS.Size = New System.Drawing.Size(81, 20)
        Me.RadioButton_ShiftJIS.TabIndex = 9
        Me.RadioButton_ShiftJIS.Text = "Shift_JIS"
        Me.ToolTip1.SetToolTip(Me.RadioButton_ShiftJIS, "Shift_JIS 外字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF040  (= U+E000)　～" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　0xF9" &
                "FC  (= U+E757)　　　1880字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字数の数え方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～F＝16" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4～F＝12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "40～FC（内 7F を除く。FD, FE, FF も除外）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(40～FF)-4＝12×16-4＝188" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F0～F9＝10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "188×10＝1880字")
        Me.RadioButton_ShiftJIS.UseVisualStyleBackColor = True
        '
        'Label_Unicode
        '
        Me.Label_Unicode.AutoSize = True
        Me.Label_Unicode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Unicode.Location = New System.Drawing.Point(145, 1)
        Me.Label_Unicode.Name = "Label_Unicode"
        Me.Label_Unicode.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_Unicode.Size = New System.Drawing.Size(92, 20)
        Me.Label_Unicode.TabIndex = 10
        Me.Label_Unicode.Text = "Label_Unicode"
        Me.Label_Unicode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Unicode, "現在表示位置の Unicode での１６進コードポイントです。")
        '
        'Label_IndicatorEudc
        '
        Me.Label_IndicatorEudc.AutoSize = True
        Me.Label_IndicatorEudc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_IndicatorEudc.Location = New System.Drawing.Point(3, 0)
        Me.Label_IndicatorEudc.Name = "Label_IndicatorEudc"
        Me.Label_IndicatorEudc.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label_IndicatorEudc.Size = New System.Drawing.Size(233, 20)
        Me.Label_IndicatorEudc.TabIndex = 13
        Me.Label_IndicatorEudc.Text = "●「指定したフォントにリンクする」 が有効です"
        Me.Label_IndicatorEudc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_IndicatorEudc, "個別に設けた外字ファイルが有効かどうかを示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（システム規定の外字ファイルに設定した外字よりも" &
                " 優先度は高くなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　フォント自体が持つ外字（ベンダー外字）に対する " & _
                "優先度は一般に低くなります。）" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ベンダー外字の優先度はベンダー外字自身の設定により異なります）")
        '
        'Label_EudcFileName
        '
        Me.Label_EudcFileName.AutoSize = True
        Me.Label_EudcFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_EudcFileName.Location = New System.Drawing.Point(3, 0)
        Me.Label_EudcFileName.Name = "Label_EudcFileName"
        Me.Label_EudcFileName.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.Label_EudcFileName.Size = New System.Drawing.Size(76, 20)
        Me.Label_EudcFileName.TabIndex = 14
        Me.Label_EudcFileName.Text = "Label_EudcFileName"
        Me.Label_EudcFileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_EudcFileName, "選択したフォントにリンクが登録されている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "個別に設けた外字ファイル名を表示してい" &
                "ます。")
        '
        'Label_ALLFileName
        '
        Me.Label_ALLFileName.AutoSize = True
        Me.Label_ALLFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ALLFileName.Location = New System.Drawing.Point(244, 43)
        Me.Label_ALLFileName.Name = "Label_ALLFileName"
        Me.Label_ALLFileName.Size = New System.Drawing.Size(78, 20)
        Me.Label_ALLFileName.TabIndex = 24
        Me.Label_ALLFileName.Text = "Label_ALLFileName"
        Me.Label_ALLFileName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_ALLFileName, "システム規定の外字ファイル名です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（このファイル名は「外字エディタ」では表示されません。）")
        '
        'Button_B
        '
        Me.TableLayoutPanel8.SetColumnSpan(Me.Button_B, 2)
        Me.Button_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_B.Location = New System.Drawing.Point(0, 45)
        Me.Button_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B.Name = "Button_B"
        Me.Button_B.Size = New System.Drawing.Size(115, 20)
        Me.Button_B.TabIndex = 3
        Me.Button_B.Text = "任意のフォルダを選択"
        Me.ToolTip1.SetToolTip(Me.Button_B, "Windowsエクスプローラの要領で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "任意のフォルダを選択できます。")
        Me.Button_B.UseVisualStyleBackColor = True
        '
        'Button_DescRefresh
        '
        Me.Button_DescRefresh.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_DescRefresh.Enabled = False
        Me.Button_DescRefresh.Location = New System.Drawing.Point(586, 3)
        Me.Button_DescRefresh.Name = "Button_DescRefresh"
        Me.TableLayoutPanel16.SetRowSpan(Me.Button_DescRefresh, 2)
        Me.Button_DescRefresh.Size = New System.Drawing.Size(97, 53)
        Me.Button_DescRefresh.TabIndex = 11
        Me.Button_DescRefresh.Text = "変更を反映"
        Me.ToolTip1.SetToolTip(Me.Button_DescRefresh, "変更を反映" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　メモ帳での文字説明の記入が終わって「上書き" &
                "保存」したあと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　当アプリに文字説明を再認識させるには、このボタンを押します。")
        Me.Button_DescRefresh.UseVisualStyleBackColor = True
        '
        'Button_Hint
        '
        Me.Button_Hint.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_Hint.Location = New System.Drawing.Point(483, 63)
        Me.Button_Hint.Name = "Button_Hint"
        Me.Button_Hint.Size = New System.Drawing.Size(97, 23)
        Me.Button_Hint.TabIndex = 14
        Me.Button_Hint.Text = "記入要領"
        Me.ToolTip1.SetToolTip(Me.Button_Hint, "記入要領" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　文字の説明を記入するためのルールは、こちらをご参照ください。" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　記入例を含んだ解説が開きます。実際の記入例はスクロールしてご覧ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（当方が提供している" &
                "サンプル等の外字ファイルを選択している場合、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　記入例の内容は、選択した外字ファイルに応じた初期データが表示されます。）")
        Me.Button_Hint.UseVisualStyleBackColor = True
        '
        'Label_Track2Value
        '
        Me.Label_Track2Value.AutoSize = True
        Me.Label_Track2Value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Track2Value.Location = New System.Drawing.Point(1, 1)
        Me.Label_Track2Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Track2Value.Name = "Label_Track2Value"
        Me.Label_Track2Value.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_Track2Value.Size = New System.Drawing.Size(24, 18)
        Me.Label_Track2Value.TabIndex = 7
        Me.Label_Track2Value.Text = "1"
        Me.Label_Track2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label_Track2Value, "ページ")
        '
        'TrackBar2
        '
        Me.TrackBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(0, 20)
        Me.TrackBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar2.Maximum = 24
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(26, 190)
        Me.TrackBar2.TabIndex = 6
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBar2, resources.GetString("TrackBar2.ToolTip"))
        Me.TrackBar2.Value = 24
        '
        'DataGridViewExEUDC
        '
        Me.DataGridViewExEUDC.AllowUserToAddRows = False
        Me.DataGridViewExEUDC.AllowUserToDeleteRows = False
        Me.DataGridViewExEUDC.AllowUserToResizeRows = False
        Me.DataGridViewExEUDC.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewExEUDC.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewExEUDC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewExEUDC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExEUDC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewExEUDC.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewExEUDC.Location = New System.Drawing.Point(1, 1)
        Me.DataGridViewExEUDC.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewExEUDC.MultiSelect = False
        Me.DataGridViewExEUDC.Name = "DataGridViewExEUDC"
        Me.DataGridViewExEUDC.ReadOnly = True
        Me.DataGridViewExEUDC.RowHeadersVisible = False
        Me.DataGridViewExEUDC.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewExEUDC.RowTemplate.Height = 21
        Me.DataGridViewExEUDC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewExEUDC.Size = New System.Drawing.Size(98, 73)
        Me.DataGridViewExEUDC.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DataGridViewExEUDC, "現在有効な外字ファイル名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★ すべてのフォントにリンクする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "● 指定したフォントにリンクする")
        '
        'DGVEx_EUDCfiles
        '
        Me.DGVEx_EUDCfiles.AllowUserToAddRows = False
        Me.DGVEx_EUDCfiles.AllowUserToDeleteRows = False
        Me.DGVEx_EUDCfiles.AllowUserToResizeRows = False
        Me.DGVEx_EUDCfiles.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVEx_EUDCfiles.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DGVEx_EUDCfiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVEx_EUDCfiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEx_EUDCfiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVEx_EUDCfiles.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DGVEx_EUDCfiles.Location = New System.Drawing.Point(1, 1)
        Me.DGVEx_EUDCfiles.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVEx_EUDCfiles.MultiSelect = False
        Me.DGVEx_EUDCfiles.Name = "DGVEx_EUDCfiles"
        Me.DGVEx_EUDCfiles.ReadOnly = True
        Me.DGVEx_EUDCfiles.RowHeadersVisible = False
        Me.DGVEx_EUDCfiles.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGVEx_EUDCfiles.RowTemplate.Height = 21
        Me.DGVEx_EUDCfiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVEx_EUDCfiles.Size = New System.Drawing.Size(321, 85)
        Me.DGVEx_EUDCfiles.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.DGVEx_EUDCfiles, "現在有効な外字ファイル名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★ すべてのフォントにリンクする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "● 指定したフォントにリンクする")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CtrlToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 26)
        '
        'CtrlToolStripMenuItem
        '
        Me.CtrlToolStripMenuItem.Name = "CtrlToolStripMenuItem"
        Me.CtrlToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CtrlToolStripMenuItem.Text = "コピー （ctrl + C）"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(148, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(744, 413)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(736, 387)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "外字エディタ　精度切替"
    End Sub

End Class
