Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'RadioButtonDummyArea121
        '
        Me.RadioButtonDummyArea121.AutoSize = True
        Me.RadioButtonDummyArea121.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RadioButtonDummyArea121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonDummyArea121.Enabled = False
        Me.RadioButtonDummyArea121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButtonDummyArea121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonDummyArea121.ForeColor = System.Drawing.Color.Gainsboro
        Me.RadioButtonDummyArea121.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonDummyArea121.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonDummyArea121.Name = "RadioButtonDummyArea121"
        Me.RadioButtonDummyArea121.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonDummyArea121.TabIndex = 3
        Me.RadioButtonDummyArea121.Text = "左"
        Me.RadioButtonDummyArea121.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksArea113
        '
        Me.RadioButtonClicksArea113.AutoSize = True
        Me.RadioButtonClicksArea113.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksArea113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksArea113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksArea113.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksArea113.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksArea113.Name = "RadioButtonClicksArea113"
        Me.RadioButtonClicksArea113.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksArea113.TabIndex = 3
        Me.RadioButtonClicksArea113.Text = "右"
        Me.RadioButtonClicksArea113.UseVisualStyleBackColor = False
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(16, 238)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(123, 15)
        Me.Label192.TabIndex = 97
        Me.Label192.Text = "6.設定画面の表示"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(16, 82)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(78, 15)
        Me.Label177.TabIndex = 95
        Me.Label177.Text = "2.手動進行"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.Location = New System.Drawing.Point(16, 160)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(86, 15)
        Me.Label176.TabIndex = 5
        Me.Label176.Text = "4.モード切替"
        Me.ToolTip1.SetToolTip(Me.Label176, "初期エリア選択画面での「モード切替」機能は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通常（指定した画面の大きさから・指定した分割手順・指定したクリック" & _
        "回数）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "でエリア選択する方法と、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "モード切替時の「特定範囲」" & _
        "で選択する方法とを、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "交互に切り替える機能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(16, 43)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(122, 15)
        Me.Label174.TabIndex = 3
        Me.Label174.Text = "1.主な目的の処理"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label244)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox35.Controls.Add(Me.Label245)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel20)
        Me.GroupBox35.Controls.Add(Me.Label201)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel18)
        Me.GroupBox35.Controls.Add(Me.Label204)
        Me.GroupBox35.Controls.Add(Me.Label218)
        Me.GroupBox35.Controls.Add(Me.Label217)
        Me.GroupBox35.Controls.Add(Me.Label216)
        Me.GroupBox35.Controls.Add(Me.Label215)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox35.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox35.Controls.Add(Me.Label193)
        Me.GroupBox35.Controls.Add(Me.Label175)
        Me.GroupBox35.Controls.Add(Me.Label172)
        Me.GroupBox35.Controls.Add(Me.Label21)
        Me.GroupBox35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(389, 5)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(379, 276)
        Me.GroupBox35.TabIndex = 2
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "ＵＦＯ操作系　クリックボタンの選択"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.Location = New System.Drawing.Point(140, 241)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(231, 12)
        Me.Label244.TabIndex = 125
        Me.Label244.Text = "（ＵＦＯカーソルの指示方向に瞬間移動が可能）"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr600, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr623, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr622, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr621, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr611, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr613, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButtonClicksCrsr612, 1, 0)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(56, 254)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'RadioButtonClicksCrsr600
        '
        Me.RadioButtonClicksCrsr600.AutoSize = True
        Me.RadioButtonClicksCrsr600.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr600.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksCrsr600.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr600.Name = "RadioButtonClicksCrsr600"
        Me.RadioButtonClicksCrsr600.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksCrsr600.TabIndex = 77
        Me.RadioButtonClicksCrsr600.Text = "不要"
        Me.RadioButtonClicksCrsr600.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr623
        '
        Me.RadioButtonClicksCrsr623.AutoSize = True
        Me.RadioButtonClicksCrsr623.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr623.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr623.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr623.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksCrsr623.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr623.Name = "RadioButtonClicksCrsr623"
        Me.RadioButtonClicksCrsr623.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr623.TabIndex = 76
        Me.RadioButtonClicksCrsr623.Text = "右"
        Me.RadioButtonClicksCrsr623.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr622
        '
        Me.RadioButtonClicksCrsr622.AutoSize = True
        Me.RadioButtonClicksCrsr622.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr622.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr622.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr622.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksCrsr622.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr622.Name = "RadioButtonClicksCrsr622"
        Me.RadioButtonClicksCrsr622.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr622.TabIndex = 75
        Me.RadioButtonClicksCrsr622.Text = "中"
        Me.RadioButtonClicksCrsr622.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr621
        '
        Me.RadioButtonClicksCrsr621.AutoSize = True
        Me.RadioButtonClicksCrsr621.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr621.Checked = True
        Me.RadioButtonClicksCrsr621.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr621.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr621.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksCrsr621.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr621.Name = "RadioButtonClicksCrsr621"
        Me.RadioButtonClicksCrsr621.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr621.TabIndex = 74
        Me.RadioButtonClicksCrsr621.TabStop = True
        Me.RadioButtonClicksCrsr621.Text = "左"
        Me.RadioButtonClicksCrsr621.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr611
        '
        Me.RadioButtonClicksCrsr611.AutoSize = True
        Me.RadioButtonClicksCrsr611.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr611.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr611.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr611.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr611.Name = "RadioButtonClicksCrsr611"
        Me.RadioButtonClicksCrsr611.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr611.TabIndex = 70
        Me.RadioButtonClicksCrsr611.Text = "左"
        Me.RadioButtonClicksCrsr611.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr613
        '
        Me.RadioButtonClicksCrsr613.AutoSize = True
        Me.RadioButtonClicksCrsr613.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr613.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr613.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr613.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr613.Name = "RadioButtonClicksCrsr613"
        Me.RadioButtonClicksCrsr613.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr613.TabIndex = 73
        Me.RadioButtonClicksCrsr613.Text = "右"
        Me.RadioButtonClicksCrsr613.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr612
        '
        Me.RadioButtonClicksCrsr612.AutoSize = True
        Me.RadioButtonClicksCrsr612.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr612.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr612.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr612.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr612.Name = "RadioButtonClicksCrsr612"
        Me.RadioButtonClicksCrsr612.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr612.TabIndex = 72
        Me.RadioButtonClicksCrsr612.Text = "中"
        Me.RadioButtonClicksCrsr612.UseVisualStyleBackColor = False
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.Location = New System.Drawing.Point(16, 238)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(104, 15)
        Me.Label245.TabIndex = 123
        Me.Label245.Text = "6.ワープ（跳躍）"
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel20.ColumnCount = 3
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Label247, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label209, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label246, 0, 0)
        Me.TableLayoutPanel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(56, 18)
        Me.TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel20.TabIndex = 122
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.SandyBrown
        Me.Label247.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.Location = New System.Drawing.Point(130, 1)
        Me.Label247.Margin = New System.Windows.Forms.Padding(0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(128, 16)
        Me.Label247.TabIndex = 9
        Me.Label247.Text = "ダブルクリック"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.DarkGray
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(259, 1)
        Me.Label209.Margin = New System.Windows.Forms.Padding(0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(51, 16)
        Me.Label209.TabIndex = 8
        Me.Label209.Text = "不要"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.YellowGreen
        Me.Label246.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.Location = New System.Drawing.Point(1, 1)
        Me.Label246.Margin = New System.Windows.Forms.Padding(0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(128, 16)
        Me.Label246.TabIndex = 7
        Me.Label246.Text = "１クリック"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(143, 163)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(228, 12)
        Me.Label201.TabIndex = 121
        Me.Label201.Text = "（ＵＦＯカーソル／ＵＦＯスキャナ を交互に切替）"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 7
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr500, 6, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr523, 5, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr522, 4, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr521, 3, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr511, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr513, 2, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButtonClicksCrsr512, 1, 0)
        Me.TableLayoutPanel18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(56, 176)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel18.TabIndex = 10
        '
        'RadioButtonClicksCrsr500
        '
        Me.RadioButtonClicksCrsr500.AutoSize = True
        Me.RadioButtonClicksCrsr500.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr500.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksCrsr500.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr500.Name = "RadioButtonClicksCrsr500"
        Me.RadioButtonClicksCrsr500.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksCrsr500.TabIndex = 62
        Me.RadioButtonClicksCrsr500.Text = "不要"
        Me.RadioButtonClicksCrsr500.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr523
        '
        Me.RadioButtonClicksCrsr523.AutoSize = True
        Me.RadioButtonClicksCrsr523.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr523.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr523.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr523.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksCrsr523.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr523.Name = "RadioButtonClicksCrsr523"
        Me.RadioButtonClicksCrsr523.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr523.TabIndex = 61
        Me.RadioButtonClicksCrsr523.Text = "右"
        Me.RadioButtonClicksCrsr523.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr522
        '
        Me.RadioButtonClicksCrsr522.AutoSize = True
        Me.RadioButtonClicksCrsr522.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr522.Checked = True
        Me.RadioButtonClicksCrsr522.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr522.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr522.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksCrsr522.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr522.Name = "RadioButtonClicksCrsr522"
        Me.RadioButtonClicksCrsr522.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr522.TabIndex = 60
        Me.RadioButtonClicksCrsr522.TabStop = True
        Me.RadioButtonClicksCrsr522.Text = "中"
        Me.RadioButtonClicksCrsr522.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr521
        '
        Me.RadioButtonClicksCrsr521.AutoSize = True
        Me.RadioButtonClicksCrsr521.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr521.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr521.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr521.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksCrsr521.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr521.Name = "RadioButtonClicksCrsr521"
        Me.RadioButtonClicksCrsr521.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr521.TabIndex = 59
        Me.RadioButtonClicksCrsr521.Text = "左"
        Me.RadioButtonClicksCrsr521.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr511
        '
        Me.RadioButtonClicksCrsr511.AutoSize = True
        Me.RadioButtonClicksCrsr511.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr511.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr511.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr511.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr511.Name = "RadioButtonClicksCrsr511"
        Me.RadioButtonClicksCrsr511.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr511.TabIndex = 56
        Me.RadioButtonClicksCrsr511.Text = "左"
        Me.RadioButtonClicksCrsr511.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr513
        '
        Me.RadioButtonClicksCrsr513.AutoSize = True
        Me.RadioButtonClicksCrsr513.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr513.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr513.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr513.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr513.Name = "RadioButtonClicksCrsr513"
        Me.RadioButtonClicksCrsr513.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr513.TabIndex = 58
        Me.RadioButtonClicksCrsr513.Text = "右"
        Me.RadioButtonClicksCrsr513.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr512
        '
        Me.RadioButtonClicksCrsr512.AutoSize = True
        Me.RadioButtonClicksCrsr512.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr512.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr512.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr512.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr512.Name = "RadioButtonClicksCrsr512"
        Me.RadioButtonClicksCrsr512.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr512.TabIndex = 57
        Me.RadioButtonClicksCrsr512.Text = "中"
        Me.RadioButtonClicksCrsr512.UseVisualStyleBackColor = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(16, 160)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(81, 15)
        Me.Label204.TabIndex = 119
        Me.Label204.Text = "4.ＵＦＯ切替"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(174, 202)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(197, 12)
        Me.Label218.TabIndex = 118
        Me.Label218.Text = "（定位置の登録と巡回、複合的な操作）"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.Location = New System.Drawing.Point(142, 85)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(229, 12)
        Me.Label217.TabIndex = 117
        Me.Label217.Text = "（ＵＦＯカーソルのみ・方向や機能を次へ進める）"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.Location = New System.Drawing.Point(72, 124)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(299, 12)
        Me.Label216.TabIndex = 116
        Me.Label216.Text = "（スピード切替。移動中も切替可、高/中/低/超低速 の４速）"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.Location = New System.Drawing.Point(174, 46)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(197, 12)
        Me.Label215.TabIndex = 115
        Me.Label215.Text = "（機能の選択、方向移動の開始と停止）"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 7
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr400, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr423, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr422, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr421, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr411, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr413, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButtonClicksCrsr412, 1, 0)
        Me.TableLayoutPanel5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(56, 215)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel5.TabIndex = 11
        '
        'RadioButtonClicksCrsr400
        '
        Me.RadioButtonClicksCrsr400.AutoSize = True
        Me.RadioButtonClicksCrsr400.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr400.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksCrsr400.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr400.Name = "RadioButtonClicksCrsr400"
        Me.RadioButtonClicksCrsr400.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksCrsr400.TabIndex = 69
        Me.RadioButtonClicksCrsr400.Text = "不要"
        Me.RadioButtonClicksCrsr400.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr423
        '
        Me.RadioButtonClicksCrsr423.AutoSize = True
        Me.RadioButtonClicksCrsr423.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr423.Checked = True
        Me.RadioButtonClicksCrsr423.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr423.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksCrsr423.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr423.Name = "RadioButtonClicksCrsr423"
        Me.RadioButtonClicksCrsr423.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr423.TabIndex = 68
        Me.RadioButtonClicksCrsr423.TabStop = True
        Me.RadioButtonClicksCrsr423.Text = "右"
        Me.RadioButtonClicksCrsr423.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr422
        '
        Me.RadioButtonClicksCrsr422.AutoSize = True
        Me.RadioButtonClicksCrsr422.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr422.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr422.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksCrsr422.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr422.Name = "RadioButtonClicksCrsr422"
        Me.RadioButtonClicksCrsr422.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr422.TabIndex = 67
        Me.RadioButtonClicksCrsr422.Text = "中"
        Me.RadioButtonClicksCrsr422.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr421
        '
        Me.RadioButtonClicksCrsr421.AutoSize = True
        Me.RadioButtonClicksCrsr421.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr421.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr421.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksCrsr421.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr421.Name = "RadioButtonClicksCrsr421"
        Me.RadioButtonClicksCrsr421.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr421.TabIndex = 66
        Me.RadioButtonClicksCrsr421.Text = "左"
        Me.RadioButtonClicksCrsr421.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr411
        '
        Me.RadioButtonClicksCrsr411.AutoSize = True
        Me.RadioButtonClicksCrsr411.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr411.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr411.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr411.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr411.Name = "RadioButtonClicksCrsr411"
        Me.RadioButtonClicksCrsr411.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr411.TabIndex = 63
        Me.RadioButtonClicksCrsr411.Text = "左"
        Me.RadioButtonClicksCrsr411.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr413
        '
        Me.RadioButtonClicksCrsr413.AutoSize = True
        Me.RadioButtonClicksCrsr413.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr413.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr413.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr413.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr413.Name = "RadioButtonClicksCrsr413"
        Me.RadioButtonClicksCrsr413.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr413.TabIndex = 65
        Me.RadioButtonClicksCrsr413.Text = "右"
        Me.RadioButtonClicksCrsr413.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr412
        '
        Me.RadioButtonClicksCrsr412.AutoSize = True
        Me.RadioButtonClicksCrsr412.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr412.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr412.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr412.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr412.Name = "RadioButtonClicksCrsr412"
        Me.RadioButtonClicksCrsr412.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr412.TabIndex = 64
        Me.RadioButtonClicksCrsr412.Text = "中"
        Me.RadioButtonClicksCrsr412.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 7
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr300, 6, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr323, 5, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr322, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr321, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr311, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr313, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButtonClicksCrsr312, 1, 0)
        Me.TableLayoutPanel12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(56, 99)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel12.TabIndex = 8
        '
        'RadioButtonClicksCrsr300
        '
        Me.RadioButtonClicksCrsr300.AutoSize = True
        Me.RadioButtonClicksCrsr300.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr300.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksCrsr300.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr300.Name = "RadioButtonClicksCrsr300"
        Me.RadioButtonClicksCrsr300.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksCrsr300.TabIndex = 48
        Me.RadioButtonClicksCrsr300.Text = "不要"
        Me.RadioButtonClicksCrsr300.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr323
        '
        Me.RadioButtonClicksCrsr323.AutoSize = True
        Me.RadioButtonClicksCrsr323.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr323.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksCrsr323.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr323.Name = "RadioButtonClicksCrsr323"
        Me.RadioButtonClicksCrsr323.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr323.TabIndex = 47
        Me.RadioButtonClicksCrsr323.Text = "右"
        Me.RadioButtonClicksCrsr323.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr322
        '
        Me.RadioButtonClicksCrsr322.AutoSize = True
        Me.RadioButtonClicksCrsr322.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr322.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksCrsr322.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr322.Name = "RadioButtonClicksCrsr322"
        Me.RadioButtonClicksCrsr322.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr322.TabIndex = 46
        Me.RadioButtonClicksCrsr322.Text = "中"
        Me.RadioButtonClicksCrsr322.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr321
        '
        Me.RadioButtonClicksCrsr321.AutoSize = True
        Me.RadioButtonClicksCrsr321.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksCrsr321.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksCrsr321.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr321.Name = "RadioButtonClicksCrsr321"
        Me.RadioButtonClicksCrsr321.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr321.TabIndex = 45
        Me.RadioButtonClicksCrsr321.Text = "左"
        Me.RadioButtonClicksCrsr321.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr311
        '
        Me.RadioButtonClicksCrsr311.AutoSize = True
        Me.RadioButtonClicksCrsr311.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr311.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksCrsr311.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr311.Name = "RadioButtonClicksCrsr311"
        Me.RadioButtonClicksCrsr311.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr311.TabIndex = 42
        Me.RadioButtonClicksCrsr311.Text = "左"
        Me.RadioButtonClicksCrsr311.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr313
        '
        Me.RadioButtonClicksCrsr313.AutoSize = True
        Me.RadioButtonClicksCrsr313.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr313.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksCrsr313.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr313.Name = "RadioButtonClicksCrsr313"
        Me.RadioButtonClicksCrsr313.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr313.TabIndex = 44
        Me.RadioButtonClicksCrsr313.Text = "右"
        Me.RadioButtonClicksCrsr313.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr312
        '
        Me.RadioButtonClicksCrsr312.AutoSize = True
        Me.RadioButtonClicksCrsr312.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr312.Checked = True
        Me.RadioButtonClicksCrsr312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr312.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksCrsr312.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr312.Name = "RadioButtonClicksCrsr312"
        Me.RadioButtonClicksCrsr312.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr312.TabIndex = 43
        Me.RadioButtonClicksCrsr312.TabStop = True
        Me.RadioButtonClicksCrsr312.Text = "中"
        Me.RadioButtonClicksCrsr312.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 7
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr200, 6, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr223, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr222, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr221, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr213, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr212, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButtonClicksCrsr211, 0, 0)
        Me.TableLayoutPanel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(56, 137)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(311, 18)
        Me.TableLayoutPanel11.TabIndex = 9
        '
        'RadioButtonClicksCrsr200
        '
        Me.RadioButtonClicksCrsr200.AutoSize = True
        Me.RadioButtonClicksCrsr200.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksCrsr200.Location = New System.Drawing.Point(259, 1)
        Me.RadioButtonClicksCrsr200.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr200.Name = "RadioButtonClicksCrsr200"
        Me.RadioButtonClicksCrsr200.Size = New System.Drawing.Size(51, 16)
        Me.RadioButtonClicksCrsr200.TabIndex = 55
        Me.RadioButtonClicksCrsr200.Text = "不要"
        Me.RadioButtonClicksCrsr200.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr223
        '
        Me.RadioButtonClicksCrsr223.AutoSize = True
        Me.RadioButtonClicksCrsr223.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksCrsr223.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksCrsr223.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksCrsr223.Name = "RadioButtonClicksCrsr223"
        Me.RadioButtonClicksCrsr223.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksCrsr223.TabIndex = 54
        Me.RadioButtonClicksCrsr223.Text = "右"
        Me.RadioButtonClicksCrsr223.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksCrsr222
        '
        Me.RadioButtonClicksCrsr222.AutoSize = True
        Me.RadioButtonClicksCrsr222.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksCrsr222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksCrsr222.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
