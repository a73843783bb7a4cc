Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(121, 39)
        Me.TableLayoutPanel43.TabIndex = 488
        '
        'ButtonGaijiLink
        '
        Me.ButtonGaijiLink.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ButtonGaijiLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGaijiLink.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonGaijiLink.Location = New System.Drawing.Point(68, 19)
        Me.ButtonGaijiLink.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGaijiLink.Name = "ButtonGaijiLink"
        Me.ButtonGaijiLink.Size = New System.Drawing.Size(53, 20)
        Me.ButtonGaijiLink.TabIndex = 486
        Me.ButtonGaijiLink.Tag = ""
        Me.ButtonGaijiLink.Text = "リンク"
        Me.ToolTip2.SetToolTip(Me.ButtonGaijiLink, resources.GetString("ButtonGaijiLink.ToolTip"))
        Me.ButtonGaijiLink.UseVisualStyleBackColor = False
        '
        'CheckBoxGaiji
        '
        Me.CheckBoxGaiji.AutoSize = True
        Me.CheckBoxGaiji.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CheckBoxGaiji.Checked = True
        Me.CheckBoxGaiji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel43.SetColumnSpan(Me.CheckBoxGaiji, 3)
        Me.CheckBoxGaiji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxGaiji.Location = New System.Drawing.Point(0, 0)
        Me.CheckBoxGaiji.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxGaiji.Name = "CheckBoxGaiji"
        Me.CheckBoxGaiji.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.CheckBoxGaiji.Size = New System.Drawing.Size(121, 19)
        Me.CheckBoxGaiji.TabIndex = 484
        Me.CheckBoxGaiji.Tag = "HGPｺﾞｼｯｸE"
        Me.CheckBoxGaiji.Text = "特定外字"
        Me.CheckBoxGaiji.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxGaiji, resources.GetString("CheckBoxGaiji.ToolTip"))
        Me.CheckBoxGaiji.UseVisualStyleBackColor = False
        '
        'ButtonGaijiFont
        '
        Me.ButtonGaijiFont.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ButtonGaijiFont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGaijiFont.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonGaijiFont.Location = New System.Drawing.Point(16, 19)
        Me.ButtonGaijiFont.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonGaijiFont.Name = "ButtonGaijiFont"
        Me.ButtonGaijiFont.Size = New System.Drawing.Size(52, 20)
        Me.ButtonGaijiFont.TabIndex = 485
        Me.ButtonGaijiFont.Tag = "HGPｺﾞｼｯｸE"
        Me.ButtonGaijiFont.Text = "フォント"
        Me.ToolTip2.SetToolTip(Me.ButtonGaijiFont, "[フォント]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「外字」用のフォントを設定します。（特定外字を含む）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "十進法に基づく[0]～[9]を使う「数字」ページ、または「キートップの変更」においては" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「基本」ページの「特定外字」にチェックが入ると、特定の種類を一括変更します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "さらに「記数法２」ページでは、選択により、いくつかの種類を対象にできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現在の外字用フォントは次のようになっています。")
        Me.ButtonGaijiFont.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Location = New System.Drawing.Point(0, 19)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label55.Size = New System.Drawing.Size(16, 20)
        Me.Label55.TabIndex = 487
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonKihonSettei
        '
        Me.ButtonKihonSettei.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel26.SetColumnSpan(Me.ButtonKihonSettei, 6)
        Me.ButtonKihonSettei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKihonSettei.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonKihonSettei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKihonSettei.Location = New System.Drawing.Point(1, 1)
        Me.ButtonKihonSettei.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonKihonSettei.Name = "ButtonKihonSettei"
        Me.ButtonKihonSettei.Size = New System.Drawing.Size(689, 20)
        Me.ButtonKihonSettei.TabIndex = 474
        Me.ButtonKihonSettei.Text = "基本設定"
        Me.ToolTip2.SetToolTip(Me.ButtonKihonSettei, "ここでクリックすると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（shift キーを押しながらクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　最新の説明書に更新して表示されます。）")
        Me.ButtonKihonSettei.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel31.ColumnCount = 1
        Me.TableLayoutPanel26.SetColumnSpan(Me.TableLayoutPanel31, 2)
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label48, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel128, 0, 1)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(170, 103)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel31, 3)
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(233, 61)
        Me.TableLayoutPanel31.TabIndex = 49
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(1, 1)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(231, 20)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "小数点以下（拡張）"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label48, "電卓画面の桁数スライダが右端のときに入る値を変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上の項目タイトルをクリック" & _
        "すると説明が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TableLayoutPanel128
        '
        Me.TableLayoutPanel128.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TableLayoutPanel128.ColumnCount = 2
        Me.TableLayoutPanel128.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel128.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel128.Controls.Add(Me.TableLayoutPanel_UDdecimal, 0, 0)
        Me.TableLayoutPanel128.Controls.Add(Me.TableLayoutPanel169, 1, 0)
        Me.TableLayoutPanel128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel128.Location = New System.Drawing.Point(1, 22)
        Me.TableLayoutPanel128.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel128.Name = "TableLayoutPanel128"
        Me.TableLayoutPanel128.RowCount = 1
        Me.TableLayoutPanel128.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel128.Size = New System.Drawing.Size(231, 38)
        Me.TableLayoutPanel128.TabIndex = 94
        '
        'TableLayoutPanel_UDdecimal
        '
        Me.TableLayoutPanel_UDdecimal.ColumnCount = 3
        Me.TableLayoutPanel_UDdecimal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 76.0!))
        Me.TableLayoutPanel_UDdecimal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel_UDdecimal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel_UDdecimal.Controls.Add(Me.NumUDdecimal, 1, 0)
        Me.TableLayoutPanel_UDdecimal.Controls.Add(Me.LblUDdecimal, 0, 0)
        Me.TableLayoutPanel_UDdecimal.Controls.Add(Me.LblUDdecimal2, 2, 0)
        Me.TableLayoutPanel_UDdecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_UDdecimal.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_UDdecimal.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_UDdecimal.Name = "TableLayoutPanel_UDdecimal"
        Me.TableLayoutPanel_UDdecimal.RowCount = 1
        Me.TableLayoutPanel_UDdecimal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_UDdecimal.Size = New System.Drawing.Size(138, 38)
        Me.TableLayoutPanel_UDdecimal.TabIndex = 0
        '
        'NumUDdecimal
        '
        Me.NumUDdecimal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NumUDdecimal.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUDdecimal.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUDdecimal.Location = New System.Drawing.Point(41, 8)
        Me.NumUDdecimal.Margin = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.NumUDdecimal.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumUDdecimal.Name = "NumUDdecimal"
        Me.NumUDdecimal.Size = New System.Drawing.Size(83, 26)
        Me.NumUDdecimal.TabIndex = 93
        Me.NumUDdecimal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.NumUDdecimal, resources.GetString("NumUDdecimal.ToolTip"))
        Me.NumUDdecimal.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'LblUDdecimal
        '
        Me.LblUDdecimal.BackColor = System.Drawing.Color.Transparent
        Me.LblUDdecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUDdecimal.Location = New System.Drawing.Point(0, 0)
        Me.LblUDdecimal.Margin = New System.Windows.Forms.Padding(0)
        Me.LblUDdecimal.Name = "LblUDdecimal"
        Me.LblUDdecimal.Size = New System.Drawing.Size(41, 38)
        Me.LblUDdecimal.TabIndex = 95
        Me.LblUDdecimal.Text = "有効　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　桁数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（予備）"
        Me.LblUDdecimal.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip2.SetToolTip(Me.LblUDdecimal, resources.GetString("LblUDdecimal.ToolTip"))
        '
        'LblUDdecimal2
        '
        Me.LblUDdecimal2.BackColor = System.Drawing.Color.Transparent
        Me.LblUDdecimal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblUDdecimal2.Location = New System.Drawing.Point(124, 0)
        Me.LblUDdecimal2.Margin = New System.Windows.Forms.Padding(0)
        Me.LblUDdecimal2.Name = "LblUDdecimal2"
        Me.LblUDdecimal2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LblUDdecimal2.Size = New System.Drawing.Size(14, 38)
        Me.LblUDdecimal2.TabIndex = 94
        Me.LblUDdecimal2.Text = "桁"
        Me.LblUDdecimal2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel169
        '
        Me.TableLayoutPanel169.ColumnCount = 4
        Me.TableLayoutPanel169.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.0!))
        Me.TableLayoutPanel169.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.0!))
        Me.TableLayoutPanel169.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.0!))
        Me.TableLayoutPanel169.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel169.Controls.Add(Me.Label46, 1, 0)
        Me.TableLayoutPanel169.Controls.Add(Me.ComboBoxMaxDecimal, 1, 1)
        Me.TableLayoutPanel169.Controls.Add(Me.CheckBoxFastCalc, 3, 0)
        Me.TableLayoutPanel169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel169.Location = New System.Drawing.Point(138, 0)
        Me.TableLayoutPanel169.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel169.Name = "TableLayoutPanel169"
        Me.TableLayoutPanel169.RowCount = 2
        Me.TableLayoutPanel169.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel169.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel169.Size = New System.Drawing.Size(93, 38)
        Me.TableLayoutPanel169.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel169.SetColumnSpan(Me.Label46, 2)
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Location = New System.Drawing.Point(1, 0)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(0, 1, 3, 0)
        Me.Label46.Size = New System.Drawing.Size(59, 17)
        Me.Label46.TabIndex = 101
        Me.Label46.Text = "最大桁数"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        '
        'ComboBoxMaxDecimal
        '
        Me.ComboBoxMaxDecimal.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel169.SetColumnSpan(Me.ComboBoxMaxDecimal, 2)
        Me.ComboBoxMaxDecimal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxMaxDecimal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMaxDecimal.DropDownWidth = 80
        Me.ComboBoxMaxDecimal.FormattingEnabled = True
        Me.ComboBoxMaxDecimal.Items.AddRange(New Object() {"50", "100", "200", "300", "400", "500", "600", "700", "800", "900", "1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000", "10000"})
        Me.ComboBoxMaxDecimal.Location = New System.Drawing.Point(1, 17)
        Me.ComboBoxMaxDecimal.Margin = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.ComboBoxMaxDecimal.MaxDropDownItems = 6
        Me.ComboBoxMaxDecimal.Name = "ComboBoxMaxDecimal"
        Me.ComboBoxMaxDecimal.Size = New System.Drawing.Size(59, 20)
        Me.ComboBoxMaxDecimal.TabIndex = 100
        Me.ToolTip2.SetToolTip(Me.ComboBoxMaxDecimal, resources.GetString("ComboBoxMaxDecimal.ToolTip"))
        '
        'CheckBoxFastCalc
        '
        Me.CheckBoxFastCalc.AutoSize = True
        Me.CheckBoxFastCalc.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBoxFastCalc.Checked = True
        Me.CheckBoxFastCalc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFastCalc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFastCalc.Location = New System.Drawing.Point(60, 0)
        Me.CheckBoxFastCalc.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBoxFastCalc.Name = "CheckBoxFastCalc"
        Me.CheckBoxFastCalc.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.TableLayoutPanel169.SetRowSpan(Me.CheckBoxFastCalc, 2)
        Me.CheckBoxFastCalc.Size = New System.Drawing.Size(33, 38)
        Me.CheckBoxFastCalc.TabIndex = 102
        Me.CheckBoxFastCalc.Text = "速算"
        Me.CheckBoxFastCalc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip2.SetToolTip(Me.CheckBoxFastCalc, resources.GetString("CheckBoxFastCalc.ToolTip"))
        Me.CheckBoxFastCalc.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel135
        '
        Me.TableLayoutPanel135.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel135.ColumnCount = 8
        Me.TableLayoutPanel26.SetColumnSpan(Me.TableLayoutPanel135, 2)
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel135.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel135.Controls.Add(Me.RBc1, 0, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc3, 2, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.Label112, 0, 0)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc0, 0, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc2, 1, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.RBcA, 1, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBcB, 2, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBcX, 6, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.TableLayoutPanel180, 6, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc8, 5, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc4, 5, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc7, 3, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc9, 4, 1)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc5, 3, 2)
        Me.TableLayoutPanel135.Controls.Add(Me.RBc6, 4, 2)
        Me.TableLayoutPanel135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel135.Location = New System.Drawing.Point(125, 22)
        Me.TableLayoutPanel135.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel135.Name = "TableLayoutPanel135"
        Me.TableLayoutPanel135.RowCount = 3
        Me.TableLayoutPanel135.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel135.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel135.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel135.Size = New System.Drawing.Size(233, 80)
        Me.TableLayoutPanel135.TabIndex = 475
        '
        'RBc1
        '
        Me.RBc1.AutoSize = True
        Me.RBc1.BackColor = System.Drawing.Color.LightGray
        Me.RBc1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc1.Location = New System.Drawing.Point(1, 51)
        Me.RBc1.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc1.Name = "RBc1"
        Me.RBc1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc1.Size = New System.Drawing.Size(27, 28)
        Me.RBc1.TabIndex = 102
        Me.RBc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc1, "ライト")
        Me.RBc1.UseVisualStyleBackColor = False
        '
        'RBc3
        '
        Me.RBc3.AutoSize = True
        Me.RBc3.BackColor = System.Drawing.Color.Pink
        Me.RBc3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc3.Location = New System.Drawing.Point(57, 51)
        Me.RBc3.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc3.Name = "RBc3"
        Me.RBc3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RBc3.Size = New System.Drawing.Size(27, 28)
        Me.RBc3.TabIndex = 2
        Me.RBc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc3, "ピンク")
        Me.RBc3.UseVisualStyleBackColor = False
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel135.SetColumnSpan(Me.Label112, 8)
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(1, 1)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(231, 20)
        Me.Label112.TabIndex = 97
        Me.Label112.Text = "本体色"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label112, "電卓の本体色は、表示枠（電卓の表示画面の外枠）の色と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本体部分（電卓のテンキー部分の下" & _
        "地）の色との２色が設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "左側の１２色は、１色ずつ表示していますが調" & _
        "整済みの２色ずつになっており" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示しているのは表示枠と本体部分をあわせた２色の系統（イメージ）色で" & _
        "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右側の［変更］では、自由な配色に変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右上部分で好みの色を指定します。")
        '
        'RBc0
        '
        Me.RBc0.AutoSize = True
        Me.RBc0.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RBc0.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc0.Checked = True
        Me.RBc0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc0.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RBc0.Location = New System.Drawing.Point(1, 22)
        Me.RBc0.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc0.Name = "RBc0"
        Me.RBc0.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc0.Size = New System.Drawing.Size(27, 28)
        Me.RBc0.TabIndex = 1
        Me.RBc0.TabStop = True
        Me.RBc0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc0, "シック")
        Me.RBc0.UseVisualStyleBackColor = False
        '
        'RBc2
        '
        Me.RBc2.AutoSize = True
        Me.RBc2.BackColor = System.Drawing.Color.LightBlue
        Me.RBc2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc2.Location = New System.Drawing.Point(29, 51)
        Me.RBc2.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc2.Name = "RBc2"
        Me.RBc2.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc2.Size = New System.Drawing.Size(27, 28)
        Me.RBc2.TabIndex = 0
        Me.RBc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc2, "アクア")
        Me.RBc2.UseVisualStyleBackColor = False
        '
        'RBcA
        '
        Me.RBcA.AutoSize = True
        Me.RBcA.BackColor = System.Drawing.Color.DodgerBlue
        Me.RBcA.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBcA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBcA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBcA.Location = New System.Drawing.Point(29, 22)
        Me.RBcA.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcA.Name = "RBcA"
        Me.RBcA.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcA.Size = New System.Drawing.Size(27, 28)
        Me.RBcA.TabIndex = 105
        Me.RBcA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcA, "ブルー")
        Me.RBcA.UseVisualStyleBackColor = False
        '
        'RBcB
        '
        Me.RBcB.AutoSize = True
        Me.RBcB.BackColor = System.Drawing.Color.Tomato
        Me.RBcB.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBcB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBcB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBcB.Location = New System.Drawing.Point(57, 22)
        Me.RBcB.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcB.Name = "RBcB"
        Me.RBcB.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcB.Size = New System.Drawing.Size(27, 28)
        Me.RBcB.TabIndex = 106
        Me.RBcB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcB, "レッド")
        Me.RBcB.UseVisualStyleBackColor = False
        '
        'RBcX
        '
        Me.RBcX.AutoSize = True
        Me.RBcX.BackColor = System.Drawing.Color.SteelBlue
        Me.RBcX.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TableLayoutPanel135.SetColumnSpan(Me.RBcX, 2)
        Me.RBcX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBcX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBcX.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.RBcX.Location = New System.Drawing.Point(169, 51)
        Me.RBcX.Margin = New System.Windows.Forms.Padding(0)
        Me.RBcX.Name = "RBcX"
        Me.RBcX.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBcX.Size = New System.Drawing.Size(63, 28)
        Me.RBcX.TabIndex = 107
        Me.RBcX.Text = "[変更]"
        Me.RBcX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBcX, "ここにチェックが入ると、電卓本体にこの色が反映されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この色を変える" & _
        "には、上に示した2色の部分をクリックしてください。")
        Me.RBcX.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel180
        '
        Me.TableLayoutPanel180.ColumnCount = 1
        Me.TableLayoutPanel135.SetColumnSpan(Me.TableLayoutPanel180, 2)
        Me.TableLayoutPanel180.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel180.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel180.Controls.Add(Me.LabelBaseColor, 0, 1)
        Me.TableLayoutPanel180.Controls.Add(Me.LabelFlameColor, 0, 0)
        Me.TableLayoutPanel180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel180.Location = New System.Drawing.Point(169, 22)
        Me.TableLayoutPanel180.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel180.Name = "TableLayoutPanel180"
        Me.TableLayoutPanel180.RowCount = 2
        Me.TableLayoutPanel180.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel180.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel180.Size = New System.Drawing.Size(63, 28)
        Me.TableLayoutPanel180.TabIndex = 109
        '
        'LabelBaseColor
        '
        Me.LabelBaseColor.AutoSize = True
        Me.LabelBaseColor.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelBaseColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelBaseColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelBaseColor.Location = New System.Drawing.Point(0, 14)
        Me.LabelBaseColor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelBaseColor.Name = "LabelBaseColor"
        Me.LabelBaseColor.Size = New System.Drawing.Size(63, 14)
        Me.LabelBaseColor.TabIndex = 113
        Me.ToolTip2.SetToolTip(Me.LabelBaseColor, "ここをクリックすると、変更可能な４箇所の色の設定画面が開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本体部分（電卓のテンキー部" & _
        "分の下地）の色から設定します。")
        '
        'LabelFlameColor
        '
        Me.LabelFlameColor.AutoSize = True
        Me.LabelFlameColor.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LabelFlameColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelFlameColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelFlameColor.Location = New System.Drawing.Point(0, 0)
        Me.LabelFlameColor.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelFlameColor.Name = "LabelFlameColor"
        Me.LabelFlameColor.Size = New System.Drawing.Size(63, 14)
        Me.LabelFlameColor.TabIndex = 112
        Me.ToolTip2.SetToolTip(Me.LabelFlameColor, "ここをクリックすると、変更可能な４箇所の色の設定画面が開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示枠（電卓の表示画面の外枠）の色か" & _
        "ら設定します。")
        '
        'RBc8
        '
        Me.RBc8.AutoSize = True
        Me.RBc8.BackColor = System.Drawing.Color.Plum
        Me.RBc8.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBc8.Location = New System.Drawing.Point(141, 51)
        Me.RBc8.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc8.Name = "RBc8"
        Me.RBc8.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc8.Size = New System.Drawing.Size(27, 28)
        Me.RBc8.TabIndex = 103
        Me.RBc8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc8, "パープル")
        Me.RBc8.UseVisualStyleBackColor = False
        '
        'RBc4
        '
        Me.RBc4.AutoSize = True
        Me.RBc4.BackColor = System.Drawing.Color.YellowGreen
        Me.RBc4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc4.Location = New System.Drawing.Point(141, 22)
        Me.RBc4.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc4.Name = "RBc4"
        Me.RBc4.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc4.Size = New System.Drawing.Size(27, 28)
        Me.RBc4.TabIndex = 101
        Me.RBc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc4, "グリーン")
        Me.RBc4.UseVisualStyleBackColor = False
        '
        'RBc7
        '
        Me.RBc7.AutoSize = True
        Me.RBc7.BackColor = System.Drawing.Color.Orange
        Me.RBc7.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc7.Location = New System.Drawing.Point(85, 22)
        Me.RBc7.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc7.Name = "RBc7"
        Me.RBc7.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc7.Size = New System.Drawing.Size(27, 28)
        Me.RBc7.TabIndex = 98
        Me.RBc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc7, "オレンジ")
        Me.RBc7.UseVisualStyleBackColor = False
        '
        'RBc9
        '
        Me.RBc9.AutoSize = True
        Me.RBc9.BackColor = System.Drawing.Color.Peru
        Me.RBc9.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBc9.Location = New System.Drawing.Point(113, 22)
        Me.RBc9.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc9.Name = "RBc9"
        Me.RBc9.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc9.Size = New System.Drawing.Size(27, 28)
        Me.RBc9.TabIndex = 104
        Me.RBc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc9, "ブラウン")
        Me.RBc9.UseVisualStyleBackColor = False
        '
        'RBc5
        '
        Me.RBc5.AutoSize = True
        Me.RBc5.BackColor = System.Drawing.Color.Khaki
        Me.RBc5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBc5.Location = New System.Drawing.Point(85, 51)
        Me.RBc5.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc5.Name = "RBc5"
        Me.RBc5.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc5.Size = New System.Drawing.Size(27, 28)
        Me.RBc5.TabIndex = 100
        Me.RBc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc5, "イエロー")
        Me.RBc5.UseVisualStyleBackColor = False
        '
        'RBc6
        '
        Me.RBc6.AutoSize = True
        Me.RBc6.BackColor = System.Drawing.Color.NavajoWhite
        Me.RBc6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RBc6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBc6.Location = New System.Drawing.Point(113, 51)
        Me.RBc6.Margin = New System.Windows.Forms.Padding(0)
        Me.RBc6.Name = "RBc6"
        Me.RBc6.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.RBc6.Size = New System.Drawing.Size(27, 28)
        Me.RBc6.TabIndex = 99
        Me.RBc6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBc6, "ベージュ")
        Me.RBc6.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.TableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel32.ColumnCount = 1
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label97, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.TableLayoutPanelImitateFlame, 0, 1)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(528, 22)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 2
        Me.TableLayoutPanel26.SetRowSpan(Me.TableLayoutPanel32, 2)
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(162, 120)
        Me.TableLayoutPanel32.TabIndex = 479
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(1, 1)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(160, 20)
        Me.Label97.TabIndex = 93
        Me.Label97.Text = "電卓の表示スタイル"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.Label97, "電卓の表示域に表示する文字のスタイル、および" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "テンキーの表面に表示する文字を" & _
        "選べます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここでは電卓画面を模式的に示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "表示域とテンキーの縦横の配置転換は電卓画面でおこないます。")
        '
        'TableLayoutPanelImitateFlame
        '
        Me.TableLayoutPanelImitateFlame.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanelImitateFlame.ColumnCount = 1
        Me.TableLayoutPanelImitateFlame.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelImitateFlame.Controls.Add(Me.TableLayoutPanelImitateBase, 0, 1)
        Me.TableLayoutPanelImitateFlame.Controls.Add(Me.TableLayoutPanel51, 0, 0)
        Me.TableLayoutPanelImitateFlame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelImitateFlame.Location = New System.Drawing.Point(5, 26)
        Me.TableLayoutPanelImitateFlame.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanelImitateFlame.Name = "TableLayoutPanelImitateFlame"
        Me.TableLayoutPanelImitateFlame.RowCount = 2
        Me.TableLayoutPanelImitateFlame.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelImitateFlame.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanelImitateFlame.Size = New System.Drawing.Size(152, 89)
        Me.TableLayoutPanelImitateFlame.TabIndex = 57
        '
        'TableLayoutPanelImitateBase
        '
        Me.TableLayoutPanelImitateBase.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanelImitateBase.ColumnCount = 1
        Me.TableLayoutPanelImitateBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelImitateBase.Controls.Add(Me.ButtonCalcDigitsChange, 0, 0)
        Me.TableLayoutPanelImitateBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelImitateBase.Location = New System.Drawing.Point(0, 59)
        Me.TableLayoutPanelImitateBase.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelImitateBase.Name = "TableLayoutPanelImitateBase"
        Me.TableLayoutPanelImitateBase.RowCount = 1
        Me.TableLayoutPanelImitateBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelImitateBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanelImitateBase.Size = New System.Drawing.Size(152, 30)
        Me.TableLayoutPanelImitateBase.TabIndex = 93
        '
        'ButtonCalcDigitsChange
        '
        Me.ButtonCalcDigitsChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ButtonCalcDigitsChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCalcDigitsChange.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCalcDigitsChange.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCalcDigitsChange.ForeColor = System.Drawing.Color.Gainsboro
        Me.ButtonCalcDigitsChange.Location = New System.Drawing.Point(5, 5)
        Me.ButtonCalcDigitsChange.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonCalcDigitsChange.Name = "ButtonCalcDigitsChange"
        Me.ButtonCalcDigitsChange.Size = New System.Drawing.Size(142, 20)
        Me.ButtonCalcDigitsChange.TabIndex = 94
        Me.ButtonCalcDigitsChange.Text = "キートップの変更"
        Me.ToolTip2.SetToolTip(Me.ButtonCalcDigitsChange, "ここをクリックすると「テンキー変更」の画面が開いて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "電卓の「テンキー部分」の表示スタイルを" & _
        "変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キートップ（数字キー および 小数点キー）に表示している" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字とフォントが変更で" & _
        "きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（電卓で利用する文字の一覧としても使えます。）")
        Me.ButtonCalcDigitsChange.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.ColumnCount = 1
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.RBs1, 0, 1)
        Me.TableLayoutPanel51.Controls.Add(Me.RBs0, 0, 0)
        Me.TableLayoutPanel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel51.Margin = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 2
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(132, 39)
        Me.TableLayoutPanel51.TabIndex = 94
        '
        'RBs1
        '
        Me.RBs1.AutoCheck = False
        Me.RBs1.AutoSize = True
        Me.RBs1.BackColor = System.Drawing.Color.LightGray
        Me.RBs1.Checked = True
        Me.RBs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBs1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBs1.Location = New System.Drawing.Point(0, 21)
        Me.RBs1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.RBs1.Name = "RBs1"
        Me.RBs1.Padding = New System.Windows.Forms.Padding(3, 0, 8, 0)
        Me.RBs1.Size = New System.Drawing.Size(132, 18)
        Me.RBs1.TabIndex = 1
        Me.RBs1.TabStop = True
        Me.RBs1.Text = "斜体"
        Me.RBs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBs1, "斜体")
        Me.RBs1.UseVisualStyleBackColor = False
        '
        'RBs0
        '
        Me.RBs0.AutoCheck = False
        Me.RBs0.AutoSize = True
        Me.RBs0.BackColor = System.Drawing.Color.LightGray
        Me.RBs0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBs0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBs0.Location = New System.Drawing.Point(0, 0)
        Me.RBs0.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.RBs0.Name = "RBs0"
        Me.RBs0.Padding = New System.Windows.Forms.Padding(3, 0, 8, 0)
        Me.RBs0.Size = New System.Drawing.Size(132, 18)
        Me.RBs0.TabIndex = 0
        Me.RBs0.Text = "標準"
        Me.RBs0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RBs0, "標準")
        Me.RBs0.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.ColumnCount = 3
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.5!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.CheckBoxPrior, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.ButtonRestart, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.CheckBoxResetter, 1, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(528, 143)
        Me.TableLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(162, 20)
        Me.TableLayoutPanel46.TabIndex = 484
        '
        'CheckBoxPrior
        '
        Me.CheckBoxPrior.AutoSize = True
        Me.CheckBoxPrior.BackColor = System.Drawing.Color.Firebrick
        Me.CheckBoxPrior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxPrior.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBoxPrior.Location = New System.Drawing.Point(1, 0)
        Me.CheckBoxPrior.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.CheckBoxPrior.Name = "CheckBoxPrior"
        Me.CheckBoxPrior.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.CheckBoxPrior.Size = New System.Drawing.Size(50, 20)
        Me.CheckBoxPrior.TabIndex = 485
        Me.CheckBoxPrior.Text = "優先"
        Me.CheckBoxPrior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
