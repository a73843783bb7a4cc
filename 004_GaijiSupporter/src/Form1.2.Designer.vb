Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel19.TabIndex = 14
        Me.Label10.AutoSize = True
        Me.TableLayoutPanel19.SetColumnSpan(Me.Label10, 3)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(58, 11)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(267, 12)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "規定リンクの参照先 および リンク先にある外字ファイル"
        '
        'RadioButton_SysFontsEudcRegistry
        '
        Me.RadioButton_SysFontsEudcRegistry.AutoSize = True
        Me.RadioButton_SysFontsEudcRegistry.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TableLayoutPanel19.SetColumnSpan(Me.RadioButton_SysFontsEudcRegistry, 2)
        Me.RadioButton_SysFontsEudcRegistry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_SysFontsEudcRegistry.Location = New System.Drawing.Point(331, 28)
        Me.RadioButton_SysFontsEudcRegistry.Name = "RadioButton_SysFontsEudcRegistry"
        Me.RadioButton_SysFontsEudcRegistry.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_SysFontsEudcRegistry.Size = New System.Drawing.Size(290, 17)
        Me.RadioButton_SysFontsEudcRegistry.TabIndex = 12
        Me.RadioButton_SysFontsEudcRegistry.Text = "規定リンクに記載された外字ファイルの名前を変更する"
        Me.ToolTip1.SetToolTip(Me.RadioButton_SysFontsEudcRegistry, resources.GetString("RadioButton_SysFontsEudcRegistry.ToolTip"))
        Me.RadioButton_SysFontsEudcRegistry.UseVisualStyleBackColor = False
        '
        'RadioButton_SysFontsEudcFiles
        '
        Me.RadioButton_SysFontsEudcFiles.AutoSize = True
        Me.RadioButton_SysFontsEudcFiles.Checked = True
        Me.TableLayoutPanel19.SetColumnSpan(Me.RadioButton_SysFontsEudcFiles, 2)
        Me.RadioButton_SysFontsEudcFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_SysFontsEudcFiles.Location = New System.Drawing.Point(331, 51)
        Me.RadioButton_SysFontsEudcFiles.Name = "RadioButton_SysFontsEudcFiles"
        Me.RadioButton_SysFontsEudcFiles.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RadioButton_SysFontsEudcFiles.Size = New System.Drawing.Size(290, 17)
        Me.RadioButton_SysFontsEudcFiles.TabIndex = 13
        Me.RadioButton_SysFontsEudcFiles.TabStop = True
        Me.RadioButton_SysFontsEudcFiles.Text = "規定リンク先で選択した外字ファイルの名前を変更する"
        Me.ToolTip1.SetToolTip(Me.RadioButton_SysFontsEudcFiles, resources.GetString("RadioButton_SysFontsEudcFiles.ToolTip"))
        Me.RadioButton_SysFontsEudcFiles.UseVisualStyleBackColor = False
        '
        'Label_SystemDefaultEUDCFont
        '
        Me.Label_SystemDefaultEUDCFont.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label_SystemDefaultEUDCFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SystemDefaultEUDCFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_SystemDefaultEUDCFont.Location = New System.Drawing.Point(75, 25)
        Me.Label_SystemDefaultEUDCFont.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Label_SystemDefaultEUDCFont.Name = "Label_SystemDefaultEUDCFont"
        Me.Label_SystemDefaultEUDCFont.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label_SystemDefaultEUDCFont.Size = New System.Drawing.Size(243, 22)
        Me.Label_SystemDefaultEUDCFont.TabIndex = 2
        Me.Label_SystemDefaultEUDCFont.Text = "Label_SystemDefaultEUDCFont"
        Me.Label_SystemDefaultEUDCFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label_SystemDefaultEUDCFont, resources.GetString("Label_SystemDefaultEUDCFont.ToolTip"))
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(75, 51)
        Me.SplitContainer5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Panel_F)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.Panel_LBF)
        Me.TableLayoutPanel19.SetRowSpan(Me.SplitContainer5, 3)
        Me.SplitContainer5.Size = New System.Drawing.Size(243, 52)
        Me.SplitContainer5.SplitterDistance = 99
        Me.SplitContainer5.TabIndex = 11
        '
        'Panel_F
        '
        Me.Panel_F.AutoScroll = True
        Me.Panel_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_F.Controls.Add(Me.Label_F)
        Me.Panel_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_F.Location = New System.Drawing.Point(0, 0)
        Me.Panel_F.Name = "Panel_F"
        Me.Panel_F.Size = New System.Drawing.Size(99, 52)
        Me.Panel_F.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Panel_F, "ダブルクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別画面でフォルダが開きます。")
        '
        'Label_F
        '
        Me.Label_F.AutoSize = True
        Me.Label_F.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_F.Location = New System.Drawing.Point(0, 0)
        Me.Label_F.Name = "Label_F"
        Me.Label_F.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label_F.Size = New System.Drawing.Size(46, 15)
        Me.Label_F.TabIndex = 1
        Me.Label_F.Text = "Label_F"
        Me.ToolTip1.SetToolTip(Me.Label_F, resources.GetString("Label_F.ToolTip"))
        '
        'Panel_LBF
        '
        Me.Panel_LBF.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_LBF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_LBF.Controls.Add(Me.ListBox_F)
        Me.Panel_LBF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_LBF.Location = New System.Drawing.Point(0, 0)
        Me.Panel_LBF.Name = "Panel_LBF"
        Me.Panel_LBF.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel_LBF.Size = New System.Drawing.Size(140, 52)
        Me.Panel_LBF.TabIndex = 10
        '
        'ListBox_F
        '
        Me.ListBox_F.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_F.FormattingEnabled = True
        Me.ListBox_F.ItemHeight = 12
        Me.ListBox_F.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_F.Name = "ListBox_F"
        Me.ListBox_F.Size = New System.Drawing.Size(133, 45)
        Me.ListBox_F.Sorted = True
        Me.ListBox_F.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.ListBox_F, "パスのフォルダ内にある外字ファイルの一覧 (.TTE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項目をクリックすると、右の" & _
                "欄で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択した外字ファイルの名前を変更できます。")
        '
        'ButtonSystemEUDCfileReName
        '
        Me.ButtonSystemEUDCfileReName.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonSystemEUDCfileReName.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSystemEUDCfileReName.Location = New System.Drawing.Point(479, 74)
        Me.ButtonSystemEUDCfileReName.Name = "ButtonSystemEUDCfileReName"
        Me.ButtonSystemEUDCfileReName.Size = New System.Drawing.Size(142, 23)
        Me.ButtonSystemEUDCfileReName.TabIndex = 4
        Me.ButtonSystemEUDCfileReName.Text = "外字ファイル名を変更"
        Me.ToolTip1.SetToolTip(Me.ButtonSystemEUDCfileReName, "外字ファイルの名前は、２つのファイル ( .TTE , .EUF ) がある場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペアで変更されま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「規定リンクの参照先」で示されたファイル名とは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "異なるファイル名に変更すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「" & _
                "すべてのフォントへリンクする」を解除できます。")
        Me.ButtonSystemEUDCfileReName.UseVisualStyleBackColor = True
        '
        'TextBoxSystemEUDCfileName
        '
        Me.TextBoxSystemEUDCfileName.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBoxSystemEUDCfileName.Location = New System.Drawing.Point(331, 76)
        Me.TextBoxSystemEUDCfileName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.TextBoxSystemEUDCfileName.Name = "TextBoxSystemEUDCfileName"
        Me.TextBoxSystemEUDCfileName.Size = New System.Drawing.Size(142, 19)
        Me.TextBoxSystemEUDCfileName.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxSystemEUDCfileName, "外字ファイルの名前は、２つのファイル ( .TTE , .EUF ) がある場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ペアで変更されま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「システム規定の外字ファイルのパス」で示されたファイル名とは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "異なるファイル名" & _
                "に変更すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「すべてのフォントへリンクする」を解除できます。")
        '
        'Label_systemEUDC_Indicator
        '
        Me.Label_systemEUDC_Indicator.BackColor = System.Drawing.Color.Yellow
        Me.Label_systemEUDC_Indicator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel19.SetColumnSpan(Me.Label_systemEUDC_Indicator, 2)
        Me.Label_systemEUDC_Indicator.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_systemEUDC_Indicator.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_systemEUDC_Indicator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_systemEUDC_Indicator.Location = New System.Drawing.Point(331, 0)
        Me.Label_systemEUDC_Indicator.Name = "Label_systemEUDC_Indicator"
        Me.Label_systemEUDC_Indicator.Size = New System.Drawing.Size(290, 20)
        Me.Label_systemEUDC_Indicator.TabIndex = 10
        Me.Label_systemEUDC_Indicator.Text = "☆ 「すべてのフォントにリンクする」は無効です"
        Me.Label_systemEUDC_Indicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_systemEUDC_Indicator, "規定リンクが参照する外字ファイルは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現時点では存在していません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Button_EudcOFF1
        '
        Me.Button_EudcOFF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF1.Location = New System.Drawing.Point(95, 209)
        Me.Button_EudcOFF1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF1.Name = "Button_EudcOFF1"
        Me.Button_EudcOFF1.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF1.TabIndex = 40
        Me.Button_EudcOFF1.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF1, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF1.UseVisualStyleBackColor = True
        '
        'Button_EudcON1
        '
        Me.Button_EudcON1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON1.Location = New System.Drawing.Point(55, 209)
        Me.Button_EudcON1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON1.Name = "Button_EudcON1"
        Me.Button_EudcON1.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON1.TabIndex = 39
        Me.Button_EudcON1.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON1, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON1.UseVisualStyleBackColor = True
        '
        'CheckBoxHINT2
        '
        Me.CheckBoxHINT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHINT2.AutoSize = True
        Me.CheckBoxHINT2.Checked = True
        Me.CheckBoxHINT2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT2.Location = New System.Drawing.Point(3, 213)
        Me.CheckBoxHINT2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHINT2.Name = "CheckBoxHINT2"
        Me.CheckBoxHINT2.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxHINT2.TabIndex = 36
        Me.CheckBoxHINT2.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT2, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT2.UseVisualStyleBackColor = False
        '
        'Button_EudcReset1
        '
        Me.Button_EudcReset1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset1.Location = New System.Drawing.Point(135, 209)
        Me.Button_EudcReset1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset1.Name = "Button_EudcReset1"
        Me.Button_EudcReset1.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset1.TabIndex = 4
        Me.Button_EudcReset1.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset1, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF ] に、離すと [ ON ] にし" & _
                "ます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正しく反映されるようになります。")
        Me.Button_EudcReset1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TableLayoutPanel20)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(14, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(702, 199)
        Me.Panel2.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 7
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.5!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.TableLayoutPanel15, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label13, 4, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontADD, 4, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontRemove, 4, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.ButtonEUDCfontReplace, 4, 2)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 6
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(700, 197)
        Me.TableLayoutPanel20.TabIndex = 8
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel20.SetColumnSpan(Me.TableLayoutPanel15, 3)
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.DataGridViewEx1, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(75, 13)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel20.SetRowSpan(Me.TableLayoutPanel15, 4)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(397, 179)
        Me.TableLayoutPanel15.TabIndex = 7
        '
        'DataGridViewEx1
        '
        Me.DataGridViewEx1.AllowUserToAddRows = False
        Me.DataGridViewEx1.AllowUserToDeleteRows = False
        Me.DataGridViewEx1.AllowUserToResizeRows = False
        Me.DataGridViewEx1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewEx1.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewEx1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewEx1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEx1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridViewEx1.Location = New System.Drawing.Point(1, 1)
        Me.DataGridViewEx1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewEx1.MultiSelect = False
        Me.DataGridViewEx1.Name = "DataGridViewEx1"
        Me.DataGridViewEx1.ReadOnly = True
        Me.DataGridViewEx1.RowHeadersVisible = False
        Me.DataGridViewEx1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewEx1.RowTemplate.Height = 21
        Me.DataGridViewEx1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEx1.Size = New System.Drawing.Size(395, 177)
        Me.DataGridViewEx1.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel20.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(478, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(217, 95)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "● 有効 （対象の外字ファイルがあるリンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▲ 無効 （対象の外字ファイルがないリンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "△ 無効 （インストール済フォントがないリンク）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○ 無効 （リンク未登録。登録可）"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonEUDCfontADD
        '
        Me.ButtonEUDCfontADD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontADD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontADD.Location = New System.Drawing.Point(478, 13)
        Me.ButtonEUDCfontADD.Name = "ButtonEUDCfontADD"
        Me.ButtonEUDCfontADD.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontADD.TabIndex = 3
        Me.ButtonEUDCfontADD.Text = "リンクを登録"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontADD, "特定のフォントと外字ファイルとのリンク（関連付け）を登録して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォント経由で外字" & _
                "がきちんと表示されるように、有効化します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（「すべてのフォントにリンクする」も有効な場合、重複箇所では" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「指定したフォントにリンクする」の外字が優先されます。）" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ひとつのフォントに対してリンクできる外字ファイルはひとつだけです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字ファイルから見た場合は、複数のフォントとのリンクが可能です。")
        Me.ButtonEUDCfontADD.UseVisualStyleBackColor = True
        '
        'ButtonEUDCfontRemove
        '
        Me.ButtonEUDCfontRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontRemove.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontRemove.Location = New System.Drawing.Point(478, 71)
        Me.ButtonEUDCfontRemove.Name = "ButtonEUDCfontRemove"
        Me.ButtonEUDCfontRemove.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontRemove.TabIndex = 1
        Me.ButtonEUDCfontRemove.Text = "リンクを解除"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontRemove, "現在有効な「フォントと外字ファイルとのリンク」を解除します。")
        Me.ButtonEUDCfontRemove.UseVisualStyleBackColor = True
        '
        'ButtonEUDCfontReplace
        '
        Me.ButtonEUDCfontReplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEUDCfontReplace.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEUDCfontReplace.Location = New System.Drawing.Point(478, 42)
        Me.ButtonEUDCfontReplace.Name = "ButtonEUDCfontReplace"
        Me.ButtonEUDCfontReplace.Size = New System.Drawing.Size(142, 23)
        Me.ButtonEUDCfontReplace.TabIndex = 5
        Me.ButtonEUDCfontReplace.Text = "リンクを変更"
        Me.ToolTip1.SetToolTip(Me.ButtonEUDCfontReplace, "現在有効な「フォントと外字ファイルとのリンク」を解除して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "他の外字ファイルとのリンクに変更" & _
                "できます。")
        Me.ButtonEUDCfontReplace.UseVisualStyleBackColor = True
        '
        'Button_LinkMEMO
        '
        Me.Button_LinkMEMO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_LinkMEMO.Location = New System.Drawing.Point(540, 209)
        Me.Button_LinkMEMO.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_LinkMEMO.Name = "Button_LinkMEMO"
        Me.Button_LinkMEMO.Size = New System.Drawing.Size(190, 20)
        Me.Button_LinkMEMO.TabIndex = 8
        Me.Button_LinkMEMO.Text = "現在のリンク状況をメモ帳で確認"
        Me.ToolTip1.SetToolTip(Me.Button_LinkMEMO, resources.GetString("Button_LinkMEMO.ToolTip"))
        Me.Button_LinkMEMO.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(3, 3)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(730, 23)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "文字の表示に利用するフォントに、外字ファイルをリンク（関連付け）させて、外字を表示できるようにします。"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'RadioButton_InstallALL
        '
        Me.RadioButton_InstallALL.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_InstallALL.AutoSize = True
        Me.RadioButton_InstallALL.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_InstallALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_InstallALL.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_InstallALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_InstallALL.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_InstallALL.Location = New System.Drawing.Point(361, 38)
        Me.RadioButton_InstallALL.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_InstallALL.Name = "RadioButton_InstallALL"
        Me.RadioButton_InstallALL.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_InstallALL.TabIndex = 17
        Me.RadioButton_InstallALL.Text = "（ Ａ ⇇ Ｂ ）　一括設置"
        Me.RadioButton_InstallALL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_InstallALL, resources.GetString("RadioButton_InstallALL.ToolTip"))
        Me.RadioButton_InstallALL.UseVisualStyleBackColor = False
        '
        'RadioButton_SaveALL
        '
        Me.RadioButton_SaveALL.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_SaveALL.AutoSize = True
        Me.RadioButton_SaveALL.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_SaveALL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_SaveALL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_SaveALL.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_SaveALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_SaveALL.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_SaveALL.Location = New System.Drawing.Point(171, 38)
        Me.RadioButton_SaveALL.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_SaveALL.Name = "RadioButton_SaveALL"
        Me.RadioButton_SaveALL.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_SaveALL.TabIndex = 16
        Me.RadioButton_SaveALL.Text = "一括保存　（ Ａ ⇉ Ｂ ）"
        Me.RadioButton_SaveALL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_SaveALL, resources.GetString("RadioButton_SaveALL.ToolTip"))
        Me.RadioButton_SaveALL.UseVisualStyleBackColor = False
        '
        'RadioButton_CopyB
        '
        Me.RadioButton_CopyB.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_CopyB.AutoSize = True
        Me.RadioButton_CopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_CopyB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_CopyB.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_CopyB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_CopyB.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_CopyB.Location = New System.Drawing.Point(526, 11)
        Me.RadioButton_CopyB.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_CopyB.Name = "RadioButton_CopyB"
        Me.RadioButton_CopyB.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_CopyB.TabIndex = 15
        Me.RadioButton_CopyB.Text = "複製"
        Me.RadioButton_CopyB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_CopyB, "【複製】 （ Ｂ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ｂで選択した外字ファイルの複製を（あればペアで）つくります。")
        Me.RadioButton_CopyB.UseVisualStyleBackColor = False
        '
        'RadioButton_CopyA
        '
        Me.RadioButton_CopyA.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_CopyA.AutoSize = True
        Me.RadioButton_CopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_CopyA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_CopyA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_CopyA.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_CopyA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_CopyA.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_CopyA.Location = New System.Drawing.Point(82, 11)
        Me.RadioButton_CopyA.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_CopyA.Name = "RadioButton_CopyA"
        Me.RadioButton_CopyA.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_CopyA.TabIndex = 14
        Me.RadioButton_CopyA.Text = "複製"
        Me.RadioButton_CopyA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_CopyA, "【複製】 （ Ａ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ａで選択した外字ファイルの複製を（あればペアで）つくります。")
        Me.RadioButton_CopyA.UseVisualStyleBackColor = False
        '
        'RadioButton_DeleteA
        '
        Me.RadioButton_DeleteA.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_DeleteA.AutoSize = True
        Me.RadioButton_DeleteA.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_DeleteA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_DeleteA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_DeleteA.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.RadioButton_DeleteA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_DeleteA.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_DeleteA.Location = New System.Drawing.Point(82, 65)
        Me.RadioButton_DeleteA.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_DeleteA.Name = "RadioButton_DeleteA"
        Me.RadioButton_DeleteA.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_DeleteA.TabIndex = 11
        Me.RadioButton_DeleteA.Text = "削除"
        Me.RadioButton_DeleteA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_DeleteA, "【削除】 （ Ａ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ａで選択した外字ファイルを（あればペアで）削除します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ここでは念のため完全" & _
                "には削除せず「ごみ箱」へ移動させます。")
        Me.RadioButton_DeleteA.UseVisualStyleBackColor = False
        '
        'RadioButton_MoveBtoA
        '
        Me.RadioButton_MoveBtoA.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_MoveBtoA.AutoSize = True
        Me.RadioButton_MoveBtoA.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_MoveBtoA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_MoveBtoA.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_MoveBtoA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_MoveBtoA.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_MoveBtoA.Location = New System.Drawing.Point(361, 65)
        Me.RadioButton_MoveBtoA.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_MoveBtoA.Name = "RadioButton_MoveBtoA"
        Me.RadioButton_MoveBtoA.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_MoveBtoA.TabIndex = 9
        Me.RadioButton_MoveBtoA.Text = "（ Ａ ⇐ Ｂ ）　　　移動"
        Me.RadioButton_MoveBtoA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_MoveBtoA, resources.GetString("RadioButton_MoveBtoA.ToolTip"))
        Me.RadioButton_MoveBtoA.UseVisualStyleBackColor = False
        '
        'RadioButton_MoveAtoB
        '
        Me.RadioButton_MoveAtoB.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_MoveAtoB.AutoSize = True
        Me.RadioButton_MoveAtoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_MoveAtoB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_MoveAtoB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_MoveAtoB.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_MoveAtoB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_MoveAtoB.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_MoveAtoB.Location = New System.Drawing.Point(171, 65)
        Me.RadioButton_MoveAtoB.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_MoveAtoB.Name = "RadioButton_MoveAtoB"
        Me.RadioButton_MoveAtoB.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_MoveAtoB.TabIndex = 8
        Me.RadioButton_MoveAtoB.Text = "　　移動　（ Ａ ⇒ Ｂ ）"
        Me.RadioButton_MoveAtoB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_MoveAtoB, resources.GetString("RadioButton_MoveAtoB.ToolTip"))
        Me.RadioButton_MoveAtoB.UseVisualStyleBackColor = False
        '
        'RadioButton_Save
        '
        Me.RadioButton_Save.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Save.AutoSize = True
        Me.RadioButton_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_Save.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Save.Checked = True
        Me.RadioButton_Save.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_Save.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Save.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_Save.Location = New System.Drawing.Point(171, 11)
        Me.RadioButton_Save.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_Save.Name = "RadioButton_Save"
        Me.RadioButton_Save.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_Save.TabIndex = 0
        Me.RadioButton_Save.TabStop = True
        Me.RadioButton_Save.Text = "　　保存　（ Ａ → Ｂ ）"
        Me.RadioButton_Save.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_Save, resources.GetString("RadioButton_Save.ToolTip"))
        Me.RadioButton_Save.UseVisualStyleBackColor = False
        '
        'RadioButton_Install
        '
        Me.RadioButton_Install.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Install.AutoSize = True
        Me.RadioButton_Install.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_Install.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_Install.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_Install.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Install.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_Install.Location = New System.Drawing.Point(361, 11)
        Me.RadioButton_Install.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_Install.Name = "RadioButton_Install"
        Me.RadioButton_Install.Size = New System.Drawing.Size(163, 25)
        Me.RadioButton_Install.TabIndex = 1
        Me.RadioButton_Install.Text = "（ Ａ ← Ｂ ）　　　設置"
        Me.RadioButton_Install.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_Install, resources.GetString("RadioButton_Install.ToolTip"))
        Me.RadioButton_Install.UseVisualStyleBackColor = False
        '
        'RadioButton_ReNameA
        '
        Me.RadioButton_ReNameA.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_ReNameA.AutoSize = True
        Me.RadioButton_ReNameA.BackColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_ReNameA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_ReNameA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_ReNameA.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_ReNameA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_ReNameA.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ReNameA.Location = New System.Drawing.Point(82, 38)
        Me.RadioButton_ReNameA.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_ReNameA.Name = "RadioButton_ReNameA"
        Me.RadioButton_ReNameA.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_ReNameA.TabIndex = 10
        Me.RadioButton_ReNameA.Text = "名前の変更"
        Me.RadioButton_ReNameA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_ReNameA, "【名前の変更】 （ Ａ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ａで選択した" & _
                "外字ファイルの名前を（あればペアで）変更します。")
        Me.RadioButton_ReNameA.UseVisualStyleBackColor = False
        '
        'RadioButton_ReNameB
        '
        Me.RadioButton_ReNameB.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_ReNameB.AutoSize = True
        Me.RadioButton_ReNameB.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_ReNameB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_ReNameB.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioButton_ReNameB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_ReNameB.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ReNameB.Location = New System.Drawing.Point(526, 38)
        Me.RadioButton_ReNameB.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_ReNameB.Name = "RadioButton_ReNameB"
        Me.RadioButton_ReNameB.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_ReNameB.TabIndex = 12
        Me.RadioButton_ReNameB.Text = "名前の変更"
        Me.RadioButton_ReNameB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_ReNameB, "【名前の変更】 （ Ｂ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ｂで選択した" & _
                "外字ファイルの名前を（あればペアで）変更します。")
        Me.RadioButton_ReNameB.UseVisualStyleBackColor = False
        '
        'RadioButton_DeleteB
        '
        Me.RadioButton_DeleteB.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_DeleteB.AutoSize = True
        Me.RadioButton_DeleteB.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RadioButton_DeleteB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_DeleteB.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.RadioButton_DeleteB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_DeleteB.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_DeleteB.Location = New System.Drawing.Point(526, 65)
        Me.RadioButton_DeleteB.Margin = New System.Windows.Forms.Padding(1)
        Me.RadioButton_DeleteB.Name = "RadioButton_DeleteB"
        Me.RadioButton_DeleteB.Size = New System.Drawing.Size(87, 25)
        Me.RadioButton_DeleteB.TabIndex = 13
        Me.RadioButton_DeleteB.Text = "削除"
        Me.RadioButton_DeleteB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RadioButton_DeleteB, "【削除】 （ Ｂ ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　Ｂで選択した外字ファイルを（あればペアで）削除します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ここでは念のため完全" & _
                "には削除せず「ごみ箱」へ移動させます。")
        Me.RadioButton_DeleteB.UseVisualStyleBackColor = False
        '
        'TextBox_ReName
        '
        Me.TextBox_ReName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_ReName.Location = New System.Drawing.Point(284, 278)
        Me.TextBox_ReName.Name = "TextBox_ReName"
        Me.TextBox_ReName.Size = New System.Drawing.Size(160, 19)
        Me.TextBox_ReName.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.TextBox_ReName, "外字ファイルの名前は、ペアで変更されます。( .TTE , .EUF )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォントとのリンクで示された" & _
                "ファイル名とは異なるファイル名に変更すると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外字の反映は実質的に解除されます。（ただしリンクの設定は残ります。）")
        '
        'Button_EudcOFF2
        '
        Me.Button_EudcOFF2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF2.Location = New System.Drawing.Point(95, 0)
        Me.Button_EudcOFF2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF2.Name = "Button_EudcOFF2"
        Me.Button_EudcOFF2.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcOFF2.TabIndex = 37
        Me.Button_EudcOFF2.Text = "OFF"
        Me.ToolTip1.SetToolTip(Me.Button_EudcOFF2, "外字の適用を永続的に [ OFF ] にします。")
        Me.Button_EudcOFF2.UseVisualStyleBackColor = True
        '
        'Button_EudcON2
        '
        Me.Button_EudcON2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcON2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcON2.Location = New System.Drawing.Point(55, 0)
        Me.Button_EudcON2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcON2.Name = "Button_EudcON2"
        Me.Button_EudcON2.Size = New System.Drawing.Size(40, 20)
        Me.Button_EudcON2.TabIndex = 36
        Me.Button_EudcON2.Text = "ON"
        Me.ToolTip1.SetToolTip(Me.Button_EudcON2, "外字の適用を永続的に [ ON ] にします。")
        Me.Button_EudcON2.UseVisualStyleBackColor = True
        '
        'CheckBoxHINT3
        '
        Me.CheckBoxHINT3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHINT3.AutoSize = True
        Me.CheckBoxHINT3.Checked = True
        Me.CheckBoxHINT3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHINT3.Location = New System.Drawing.Point(3, 4)
        Me.CheckBoxHINT3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CheckBoxHINT3.Name = "CheckBoxHINT3"
        Me.CheckBoxHINT3.Size = New System.Drawing.Size(49, 16)
        Me.CheckBoxHINT3.TabIndex = 35
        Me.CheckBoxHINT3.Text = "ヒント"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHINT3, "いま見えているヒント表示（ツールチップ）の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示／非表示を切り替えます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（この指定は当アプリ全体で連動します）")
        Me.CheckBoxHINT3.UseVisualStyleBackColor = False
        '
        'Button_EudcReset2
        '
        Me.Button_EudcReset2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcReset2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcReset2.Location = New System.Drawing.Point(135, 0)
        Me.Button_EudcReset2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcReset2.Name = "Button_EudcReset2"
        Me.Button_EudcReset2.Size = New System.Drawing.Size(70, 20)
        Me.Button_EudcReset2.TabIndex = 26
        Me.Button_EudcReset2.Text = "リセット"
        Me.ToolTip1.SetToolTip(Me.Button_EudcReset2, "外字の適用を一時的に [ OFF ] にした後に [ ON ] にして「リセット」します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（ボタンをマウスで押さえると [ OFF ] に、離すと [ ON ] にし" & _
                "ます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字ファイルの状況が正しく反映されるようになります。")
        Me.Button_EudcReset2.UseVisualStyleBackColor = True
        '
        'Label_B
        '
        Me.Label_B.AutoSize = True
        Me.Label_B.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_B.Location = New System.Drawing.Point(0, 0)
        Me.Label_B.Name = "Label_B"
        Me.Label_B.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label_B.Size = New System.Drawing.Size(47, 15)
        Me.Label_B.TabIndex = 11
        Me.Label_B.Text = "Label_B"
        Me.ToolTip1.SetToolTip(Me.Label_B, "作業用の外字ファイル格納用フォルダ（Ｂ）は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下にある Ｂ. ボタンから開く画" & _
                "面で選択します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（Ａ.が [ Fonts ] になっている場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　上にある「EUDCフォルダを指定」の" & _
                "ボタンも利用可能です）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この欄をダブルクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wi" & _
                "ndowsエクスプローラを使って、このフォルダを開くことができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（※外字ファイルの取り扱いにはご注意ください。）")
        '
        'Button_B_Document
        '
        Me.Button_B_Document.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_B_Document.Location = New System.Drawing.Point(46, 25)
        Me.Button_B_Document.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B_Document.Name = "Button_B_Document"
        Me.Button_B_Document.Size = New System.Drawing.Size(69, 20)
        Me.Button_B_Document.TabIndex = 10
        Me.Button_B_Document.Text = "ドキュメント"
        Me.ToolTip1.SetToolTip(Me.Button_B_Document, "はじめに選択されていた「ドキュメント」フォルダに戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（EUDCのような深い位置から戻ってくる場合に便利です。）")
        Me.Button_B_Document.UseVisualStyleBackColor = True
        '
        'Button_B_EUDC
        '
        Me.Button_B_EUDC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_B_EUDC.Location = New System.Drawing.Point(0, 25)
        Me.Button_B_EUDC.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_B_EUDC.Name = "Button_B_EUDC"
        Me.Button_B_EUDC.Size = New System.Drawing.Size(46, 20)
        Me.Button_B_EUDC.TabIndex = 9
        Me.Button_B_EUDC.Text = "Fonts"
        Me.ToolTip1.SetToolTip(Me.Button_B_EUDC, "Ａ側の選択の反対側の場所を簡単に指定できます。")
        Me.Button_B_EUDC.UseVisualStyleBackColor = True
        '
        'Label_A
        '
        Me.Label_A.AutoSize = True
        Me.Label_A.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_A.Location = New System.Drawing.Point(0, 0)
        Me.Label_A.Name = "Label_A"
        Me.Label_A.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label_A.Size = New System.Drawing.Size(47, 15)
        Me.Label_A.TabIndex = 1
        Me.Label_A.Text = "Label_A"
        Me.ToolTip1.SetToolTip(Me.Label_A, resources.GetString("Label_A.ToolTip"))
        '
        'RadioButton_FontsFolder
        '
        Me.RadioButton_FontsFolder.AutoSize = True
        Me.RadioButton_FontsFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_FontsFolder.Location = New System.Drawing.Point(0, 25)
        Me.RadioButton_FontsFolder.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_FontsFolder.Name = "RadioButton_FontsFolder"
        Me.RadioButton_FontsFolder.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.RadioButton_FontsFolder.Size = New System.Drawing.Size(262, 20)
        Me.RadioButton_FontsFolder.TabIndex = 12
        Me.RadioButton_FontsFolder.Text = "Fonts フォルダ  （すべてのフォントにリンクする ★）"
        Me.ToolTip1.SetToolTip(Me.RadioButton_FontsFolder, resources.GetString("RadioButton_FontsFolder.ToolTip"))
        Me.RadioButton_FontsFolder.UseVisualStyleBackColor = True
        '
        'RadioButton_EUDCFolder
        '
        Me.RadioButton_EUDCFolder.AutoSize = True
        Me.RadioButton_EUDCFolder.Checked = True
        Me.RadioButton_EUDCFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton_EUDCFolder.Location = New System.Drawing.Point(0, 45)
        Me.RadioButton_EUDCFolder.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_EUDCFolder.Name = "RadioButton_EUDCFolder"
        Me.RadioButton_EUDCFolder.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.RadioButton_EUDCFolder.Size = New System.Drawing.Size(262, 20)
        Me.RadioButton_EUDCFolder.TabIndex = 13
        Me.RadioButton_EUDCFolder.TabStop = True
        Me.RadioButton_EUDCFolder.Text = "EUDC フォルダ （指定したフォントにリンクする ●）"
        Me.ToolTip1.SetToolTip(Me.RadioButton_EUDCFolder, resources.GetString("RadioButton_EUDCFolder.ToolTip"))
        Me.RadioButton_EUDCFolder.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(730, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "外字ファイル ( .TTE , .EUF ) の保存・設置などの管理をします。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Button_EudcOFF3
        '
        Me.Button_EudcOFF3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_EudcOFF3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_EudcOFF3.Location = New System.Drawing.Point(95, 0)
        Me.Button_EudcOFF3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_EudcOFF3.Name = "Button_EudcOFF3"
    End Sub

End Class
