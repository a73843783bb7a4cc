Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(440, 137)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(259, 18)
        Me.TableLayoutPanel15.TabIndex = 13
        '
        'RadioButtonClicksMacro223
        '
        Me.RadioButtonClicksMacro223.AutoSize = True
        Me.RadioButtonClicksMacro223.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro223.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro223.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksMacro223.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro223.Name = "RadioButtonClicksMacro223"
        Me.RadioButtonClicksMacro223.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro223.TabIndex = 29
        Me.RadioButtonClicksMacro223.Text = "右"
        Me.RadioButtonClicksMacro223.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro222
        '
        Me.RadioButtonClicksMacro222.AutoSize = True
        Me.RadioButtonClicksMacro222.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro222.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksMacro222.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro222.Name = "RadioButtonClicksMacro222"
        Me.RadioButtonClicksMacro222.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro222.TabIndex = 28
        Me.RadioButtonClicksMacro222.Text = "中"
        Me.RadioButtonClicksMacro222.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro221
        '
        Me.RadioButtonClicksMacro221.AutoSize = True
        Me.RadioButtonClicksMacro221.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro221.Checked = True
        Me.RadioButtonClicksMacro221.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonClicksMacro221.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksMacro221.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro221.Name = "RadioButtonClicksMacro221"
        Me.RadioButtonClicksMacro221.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro221.TabIndex = 27
        Me.RadioButtonClicksMacro221.TabStop = True
        Me.RadioButtonClicksMacro221.Text = "左"
        Me.RadioButtonClicksMacro221.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro211
        '
        Me.RadioButtonClicksMacro211.AutoSize = True
        Me.RadioButtonClicksMacro211.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro211.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro211.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksMacro211.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro211.Name = "RadioButtonClicksMacro211"
        Me.RadioButtonClicksMacro211.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro211.TabIndex = 24
        Me.RadioButtonClicksMacro211.Text = "左"
        Me.RadioButtonClicksMacro211.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro213
        '
        Me.RadioButtonClicksMacro213.AutoSize = True
        Me.RadioButtonClicksMacro213.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro213.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro213.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksMacro213.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro213.Name = "RadioButtonClicksMacro213"
        Me.RadioButtonClicksMacro213.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro213.TabIndex = 26
        Me.RadioButtonClicksMacro213.Text = "右"
        Me.RadioButtonClicksMacro213.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro212
        '
        Me.RadioButtonClicksMacro212.AutoSize = True
        Me.RadioButtonClicksMacro212.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro212.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro212.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksMacro212.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro212.Name = "RadioButtonClicksMacro212"
        Me.RadioButtonClicksMacro212.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro212.TabIndex = 25
        Me.RadioButtonClicksMacro212.Text = "中"
        Me.RadioButtonClicksMacro212.UseVisualStyleBackColor = False
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.Location = New System.Drawing.Point(241, 111)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(136, 32)
        Me.Label228.TabIndex = 123
        Me.Label228.Text = "マクロ記録用画面の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "色を指定します。"
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel16.ColumnCount = 6
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro323, 5, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro322, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro321, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro313, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro312, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RadioButtonClicksMacro311, 0, 0)
        Me.TableLayoutPanel16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(440, 98)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(259, 18)
        Me.TableLayoutPanel16.TabIndex = 12
        '
        'RadioButtonClicksMacro323
        '
        Me.RadioButtonClicksMacro323.AutoSize = True
        Me.RadioButtonClicksMacro323.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro323.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro323.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksMacro323.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro323.Name = "RadioButtonClicksMacro323"
        Me.RadioButtonClicksMacro323.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro323.TabIndex = 22
        Me.RadioButtonClicksMacro323.Text = "右"
        Me.RadioButtonClicksMacro323.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro322
        '
        Me.RadioButtonClicksMacro322.AutoSize = True
        Me.RadioButtonClicksMacro322.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro322.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro322.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksMacro322.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro322.Name = "RadioButtonClicksMacro322"
        Me.RadioButtonClicksMacro322.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro322.TabIndex = 21
        Me.RadioButtonClicksMacro322.Text = "中"
        Me.RadioButtonClicksMacro322.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro321
        '
        Me.RadioButtonClicksMacro321.AutoSize = True
        Me.RadioButtonClicksMacro321.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro321.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro321.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksMacro321.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro321.Name = "RadioButtonClicksMacro321"
        Me.RadioButtonClicksMacro321.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro321.TabIndex = 20
        Me.RadioButtonClicksMacro321.Text = "左"
        Me.RadioButtonClicksMacro321.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro313
        '
        Me.RadioButtonClicksMacro313.AutoSize = True
        Me.RadioButtonClicksMacro313.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro313.Checked = True
        Me.RadioButtonClicksMacro313.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro313.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksMacro313.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro313.Name = "RadioButtonClicksMacro313"
        Me.RadioButtonClicksMacro313.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro313.TabIndex = 19
        Me.RadioButtonClicksMacro313.TabStop = True
        Me.RadioButtonClicksMacro313.Text = "右"
        Me.RadioButtonClicksMacro313.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro312
        '
        Me.RadioButtonClicksMacro312.AutoSize = True
        Me.RadioButtonClicksMacro312.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro312.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro312.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksMacro312.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro312.Name = "RadioButtonClicksMacro312"
        Me.RadioButtonClicksMacro312.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro312.TabIndex = 18
        Me.RadioButtonClicksMacro312.Text = "中"
        Me.RadioButtonClicksMacro312.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro311
        '
        Me.RadioButtonClicksMacro311.AutoSize = True
        Me.RadioButtonClicksMacro311.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro311.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro311.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksMacro311.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro311.Name = "RadioButtonClicksMacro311"
        Me.RadioButtonClicksMacro311.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro311.TabIndex = 17
        Me.RadioButtonClicksMacro311.Text = "左"
        Me.RadioButtonClicksMacro311.UseVisualStyleBackColor = False
        '
        'Label_Opacity6
        '
        Me.Label_Opacity6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Opacity6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Opacity6.Location = New System.Drawing.Point(174, 31)
        Me.Label_Opacity6.Name = "Label_Opacity6"
        Me.Label_Opacity6.Size = New System.Drawing.Size(59, 26)
        Me.Label_Opacity6.TabIndex = 121
        Me.Label_Opacity6.Text = "0"
        Me.Label_Opacity6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 6
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro123, 5, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro122, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro121, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro113, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro111, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButtonClicksMacro112, 1, 0)
        Me.TableLayoutPanel17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(440, 59)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(259, 18)
        Me.TableLayoutPanel17.TabIndex = 11
        '
        'RadioButtonClicksMacro123
        '
        Me.RadioButtonClicksMacro123.AutoSize = True
        Me.RadioButtonClicksMacro123.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro123.Location = New System.Drawing.Point(216, 1)
        Me.RadioButtonClicksMacro123.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro123.Name = "RadioButtonClicksMacro123"
        Me.RadioButtonClicksMacro123.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro123.TabIndex = 16
        Me.RadioButtonClicksMacro123.Text = "右"
        Me.RadioButtonClicksMacro123.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro122
        '
        Me.RadioButtonClicksMacro122.AutoSize = True
        Me.RadioButtonClicksMacro122.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro122.Location = New System.Drawing.Point(173, 1)
        Me.RadioButtonClicksMacro122.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro122.Name = "RadioButtonClicksMacro122"
        Me.RadioButtonClicksMacro122.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro122.TabIndex = 15
        Me.RadioButtonClicksMacro122.Text = "中"
        Me.RadioButtonClicksMacro122.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro121
        '
        Me.RadioButtonClicksMacro121.AutoSize = True
        Me.RadioButtonClicksMacro121.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonClicksMacro121.Location = New System.Drawing.Point(130, 1)
        Me.RadioButtonClicksMacro121.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro121.Name = "RadioButtonClicksMacro121"
        Me.RadioButtonClicksMacro121.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro121.TabIndex = 14
        Me.RadioButtonClicksMacro121.Text = "左"
        Me.RadioButtonClicksMacro121.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro113
        '
        Me.RadioButtonClicksMacro113.AutoSize = True
        Me.RadioButtonClicksMacro113.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro113.Location = New System.Drawing.Point(87, 1)
        Me.RadioButtonClicksMacro113.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro113.Name = "RadioButtonClicksMacro113"
        Me.RadioButtonClicksMacro113.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro113.TabIndex = 13
        Me.RadioButtonClicksMacro113.Text = "右"
        Me.RadioButtonClicksMacro113.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro111
        '
        Me.RadioButtonClicksMacro111.AutoSize = True
        Me.RadioButtonClicksMacro111.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro111.Checked = True
        Me.RadioButtonClicksMacro111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro111.Location = New System.Drawing.Point(1, 1)
        Me.RadioButtonClicksMacro111.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro111.Name = "RadioButtonClicksMacro111"
        Me.RadioButtonClicksMacro111.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro111.TabIndex = 11
        Me.RadioButtonClicksMacro111.TabStop = True
        Me.RadioButtonClicksMacro111.Text = "左"
        Me.RadioButtonClicksMacro111.UseVisualStyleBackColor = False
        '
        'RadioButtonClicksMacro112
        '
        Me.RadioButtonClicksMacro112.AutoSize = True
        Me.RadioButtonClicksMacro112.BackColor = System.Drawing.Color.DarkGray
        Me.RadioButtonClicksMacro112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonClicksMacro112.Location = New System.Drawing.Point(44, 1)
        Me.RadioButtonClicksMacro112.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonClicksMacro112.Name = "RadioButtonClicksMacro112"
        Me.RadioButtonClicksMacro112.Size = New System.Drawing.Size(42, 16)
        Me.RadioButtonClicksMacro112.TabIndex = 12
        Me.RadioButtonClicksMacro112.Text = "中"
        Me.RadioButtonClicksMacro112.UseVisualStyleBackColor = False
        '
        'HScrollBar_Opacity6
        '
        Me.HScrollBar_Opacity6.Location = New System.Drawing.Point(16, 59)
        Me.HScrollBar_Opacity6.Maximum = 109
        Me.HScrollBar_Opacity6.Minimum = 1
        Me.HScrollBar_Opacity6.Name = "HScrollBar_Opacity6"
        Me.HScrollBar_Opacity6.Size = New System.Drawing.Size(217, 20)
        Me.HScrollBar_Opacity6.TabIndex = 1
        Me.HScrollBar_Opacity6.TabStop = True
        Me.HScrollBar_Opacity6.Value = 75
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(400, 160)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(80, 15)
        Me.Label207.TabIndex = 99
        Me.Label207.Text = "4.マクロ完了"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(400, 121)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(110, 15)
        Me.Label208.TabIndex = 93
        Me.Label208.Text = "3.マクロ実行開始"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(400, 82)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(150, 15)
        Me.Label210.TabIndex = 92
        Me.Label210.Text = "2.最終追加位置の消去"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.Location = New System.Drawing.Point(400, 43)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(128, 15)
        Me.Label225.TabIndex = 1
        Me.Label225.Text = "1.クリック位置の記録"
        '
        'CheckBoxMacroWarpSW
        '
        Me.CheckBoxMacroWarpSW.AutoSize = True
        Me.CheckBoxMacroWarpSW.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBoxMacroWarpSW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxMacroWarpSW.Location = New System.Drawing.Point(259, 188)
        Me.CheckBoxMacroWarpSW.Name = "CheckBoxMacroWarpSW"
        Me.CheckBoxMacroWarpSW.Size = New System.Drawing.Size(147, 30)
        Me.CheckBoxMacroWarpSW.TabIndex = 10
        Me.CheckBoxMacroWarpSW.Text = "実行時の移動は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ワープ（跳躍）でおこなう"
        Me.CheckBoxMacroWarpSW.UseVisualStyleBackColor = False
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.Location = New System.Drawing.Point(75, 197)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(100, 24)
        Me.Label243.TabIndex = 139
        Me.Label243.Text = "併記する順番の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字の大きさ(倍数)"
        '
        'CheckBoxMacroNumberingSW
        '
        Me.CheckBoxMacroNumberingSW.AutoSize = True
        Me.CheckBoxMacroNumberingSW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxMacroNumberingSW.Location = New System.Drawing.Point(18, 181)
        Me.CheckBoxMacroNumberingSW.Name = "CheckBoxMacroNumberingSW"
        Me.CheckBoxMacroNumberingSW.Size = New System.Drawing.Size(209, 17)
        Me.CheckBoxMacroNumberingSW.TabIndex = 6
        Me.CheckBoxMacroNumberingSW.Text = "記録位置の順番を数字で併記する"
        Me.CheckBoxMacroNumberingSW.UseVisualStyleBackColor = True
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.Location = New System.Drawing.Point(401, 285)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(368, 24)
        Me.Label199.TabIndex = 129
        Me.Label199.Text = "（ワープでは移動中にクリックする危険が減り、実行時間も約半分で済みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "ワープにしない場合は記録した地点間をマウスカーソルが動いて移動します）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonMacroSampleBackImage10
        '
        Me.RadioButtonMacroSampleBackImage10.AutoSize = True
        Me.RadioButtonMacroSampleBackImage10.Location = New System.Drawing.Point(241, 413)
        Me.RadioButtonMacroSampleBackImage10.Name = "RadioButtonMacroSampleBackImage10"
        Me.RadioButtonMacroSampleBackImage10.Size = New System.Drawing.Size(35, 16)
        Me.RadioButtonMacroSampleBackImage10.TabIndex = 42
        Me.RadioButtonMacroSampleBackImage10.Text = "10"
        Me.RadioButtonMacroSampleBackImage10.UseVisualStyleBackColor = True
        '
        'RadioButtonMacroSampleBackImage8
        '
        Me.RadioButtonMacroSampleBackImage8.AutoSize = True
        Me.RadioButtonMacroSampleBackImage8.Location = New System.Drawing.Point(241, 396)
        Me.RadioButtonMacroSampleBackImage8.Name = "RadioButtonMacroSampleBackImage8"
        Me.RadioButtonMacroSampleBackImage8.Size = New System.Drawing.Size(35, 16)
        Me.RadioButtonMacroSampleBackImage8.TabIndex = 41
        Me.RadioButtonMacroSampleBackImage8.Text = "81"
        Me.RadioButtonMacroSampleBackImage8.UseVisualStyleBackColor = True
        '
        'RadioButtonMacroSampleBackImage7
        '
        Me.RadioButtonMacroSampleBackImage7.AutoSize = True
        Me.RadioButtonMacroSampleBackImage7.Location = New System.Drawing.Point(241, 379)
        Me.RadioButtonMacroSampleBackImage7.Name = "RadioButtonMacroSampleBackImage7"
        Me.RadioButtonMacroSampleBackImage7.Size = New System.Drawing.Size(31, 16)
        Me.RadioButtonMacroSampleBackImage7.TabIndex = 40
        Me.RadioButtonMacroSampleBackImage7.Text = "７"
        Me.RadioButtonMacroSampleBackImage7.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TabPage12.Controls.Add(Me.Panel3)
        Me.TabPage12.Location = New System.Drawing.Point(4, 74)
        Me.TabPage12.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(770, 431)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "　その他　"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.SplitContainer1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(770, 431)
        Me.Panel3.TabIndex = 105
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBoxSettingsAllowToEndUser)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonDoubleClickGroupBoxOpen)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAllSettingsInitialize)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label155)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_AutoExecDisable)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label156)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_AutoExec)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label157)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBoxDoubleClick)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Size = New System.Drawing.Size(770, 431)
        Me.SplitContainer1.SplitterDistance = 641
        Me.SplitContainer1.TabIndex = 1
        Me.SplitContainer1.TabStop = False
        '
        'CheckBoxSettingsAllowToEndUser
        '
        Me.CheckBoxSettingsAllowToEndUser.AutoSize = True
        Me.CheckBoxSettingsAllowToEndUser.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxSettingsAllowToEndUser.Location = New System.Drawing.Point(9, 17)
        Me.CheckBoxSettingsAllowToEndUser.Name = "CheckBoxSettingsAllowToEndUser"
        Me.CheckBoxSettingsAllowToEndUser.Size = New System.Drawing.Size(622, 20)
        Me.CheckBoxSettingsAllowToEndUser.TabIndex = 1
        Me.CheckBoxSettingsAllowToEndUser.Text = "ＵＦＯカーソルの動作からも当設定画面の設定値変更を可能にする　　　（初期値=チェッ" & _
    "クなし）"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSettingsAllowToEndUser, "【利用上の注意】　ここにチェックを入れた場合の設定画面の表示中、設定項目の変更には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「ＵＦＯ操作系の機能」を使って、最後に「ＯＫ」を押す" & _
            "ようにしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「ＯＫ」を押す前に初期エリア選択画面を選んでしまうと、設定画面が消えてしまい" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変更した設定項目はキャンセルさ" & _
            "れることになります。ご注意ください。")
        Me.CheckBoxSettingsAllowToEndUser.UseVisualStyleBackColor = True
        '
        'ButtonDoubleClickGroupBoxOpen
        '
        Me.ButtonDoubleClickGroupBoxOpen.Location = New System.Drawing.Point(9, 405)
        Me.ButtonDoubleClickGroupBoxOpen.Name = "ButtonDoubleClickGroupBoxOpen"
        Me.ButtonDoubleClickGroupBoxOpen.Size = New System.Drawing.Size(203, 23)
        Me.ButtonDoubleClickGroupBoxOpen.TabIndex = 5
        Me.ButtonDoubleClickGroupBoxOpen.Text = "クリック関連の参考数値を表示"
        Me.ButtonDoubleClickGroupBoxOpen.UseVisualStyleBackColor = True
        '
        'ButtonAllSettingsInitialize
        '
        Me.ButtonAllSettingsInitialize.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAllSettingsInitialize.Location = New System.Drawing.Point(9, 241)
        Me.ButtonAllSettingsInitialize.Name = "ButtonAllSettingsInitialize"
        Me.ButtonAllSettingsInitialize.Size = New System.Drawing.Size(126, 43)
        Me.ButtonAllSettingsInitialize.TabIndex = 2
        Me.ButtonAllSettingsInitialize.Text = "設定値の初期化"
        Me.ToolTip1.SetToolTip(Me.ButtonAllSettingsInitialize, "このボタンを押すと、設定項目の大部分が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "インストール時の設定に戻ります。（特に困るものを除く）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定画" & _
            "面内のほとんどの項目は、一旦初期化されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "この変更は設定画面でＯＫを押さない限り反映されません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※ 完全にリセットする場合は [TOOLs] をご利用ください。")
        Me.ButtonAllSettingsInitialize.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(68, 45)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(668, 30)
        Me.Label155.TabIndex = 91
        Me.Label155.Text = "この設定画面は、利用者本人が、ＵＦＯカーソルの動きを使って、設定内容を変更でき" & _
    "るようにもできますし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＵＦＯカーソルを使わない設定者が、マウス等を使っ" & _
    "て直接操作しやすいよう、最前面に表示しておくこともできます。"
        '
        'Button_AutoExecDisable
        '
        Me.Button_AutoExecDisable.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_AutoExecDisable.Location = New System.Drawing.Point(9, 357)
        Me.Button_AutoExecDisable.Name = "Button_AutoExecDisable"
        Me.Button_AutoExecDisable.Size = New System.Drawing.Size(126, 29)
        Me.Button_AutoExecDisable.TabIndex = 4
        Me.Button_AutoExecDisable.Text = "自動起動を解除"
        Me.ToolTip1.SetToolTip(Me.Button_AutoExecDisable, "ＵＦＯカーソルが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パソコンが起動するたびに自動で起動しているのを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解除します。")
        Me.Button_AutoExecDisable.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(68, 82)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(603, 30)
        Me.Label156.TabIndex = 92
        Me.Label156.Text = "利用者の状態によっては、ＵＦＯカーソルの動きを限定したほうが安全性が高まる場合" & _
    "もありますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本人が慣れてくると、ＵＦＯカーソルの動か" & _
    "し方は、利用の場面に応じて変化させたい場合もでてきます。"
        '
        'Button_AutoExec
        '
        Me.Button_AutoExec.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_AutoExec.Location = New System.Drawing.Point(9, 313)
        Me.Button_AutoExec.Name = "Button_AutoExec"
        Me.Button_AutoExec.Size = New System.Drawing.Size(126, 43)
        Me.Button_AutoExec.TabIndex = 3
        Me.Button_AutoExec.Text = "当アプリを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自動起動に設定"
        Me.ToolTip1.SetToolTip(Me.Button_AutoExec, "パソコンの起動時に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ＵＦＯカーソル（当アプリ）が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自動的に起動する" & _
            "ようにします。")
        Me.Button_AutoExec.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(68, 119)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(601, 30)
        Me.Label157.TabIndex = 93
        Me.Label157.Text = "初期においては、介助者などの方がマウス等を使って設定していただくことを想定し" & _
    "ていますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その後、利用者本人が慣れたと" & _
    "きには、当画面の内容も変更可能にしたほうが、自由度が上がります。"
        '
        'GroupBoxDoubleClick
        '
        Me.GroupBoxDoubleClick.Controls.Add(Me.ButtonDoubleClickGroupBoxClose)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_miliSecMacro)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label234)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label235)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_nanoSecScanner)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label220)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label221)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_nanoSec2)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label223)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label224)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label130)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label128)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label116)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label34)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label181)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label180)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label33)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_miliSecAreaCarpet)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label64)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label165)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_ControlDoubleClick)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_miliSecUFO)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label166)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label167)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_miliSecAreaLine)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label129)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label164)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label_miliSec2)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label55)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label56)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label47)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label36)
        Me.GroupBoxDoubleClick.Controls.Add(Me.ButtonControlpanelMouse)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label127)
        Me.GroupBoxDoubleClick.Controls.Add(Me.Label219)
        Me.GroupBoxDoubleClick.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBoxDoubleClick.Location = New System.Drawing.Point(5, 5)
        Me.GroupBoxDoubleClick.Name = "GroupBoxDoubleClick"
        Me.GroupBoxDoubleClick.Size = New System.Drawing.Size(763, 425)
        Me.GroupBoxDoubleClick.TabIndex = 6
        Me.GroupBoxDoubleClick.TabStop = False
        Me.GroupBoxDoubleClick.Text = "クリックと速度について"
        '
        'ButtonDoubleClickGroupBoxClose
        '
        Me.ButtonDoubleClickGroupBoxClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDoubleClickGroupBoxClose.Location = New System.Drawing.Point(5, 400)
        Me.ButtonDoubleClickGroupBoxClose.Name = "ButtonDoubleClickGroupBoxClose"
        Me.ButtonDoubleClickGroupBoxClose.Size = New System.Drawing.Size(203, 23)
        Me.ButtonDoubleClickGroupBoxClose.TabIndex = 7
        Me.ButtonDoubleClickGroupBoxClose.Text = "クリック関連の参考数値を閉じる"
        Me.ButtonDoubleClickGroupBoxClose.UseVisualStyleBackColor = True
        '
        'Label_miliSecMacro
        '
        Me.Label_miliSecMacro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSecMacro.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSecMacro.Location = New System.Drawing.Point(680, 354)
        Me.Label_miliSecMacro.Name = "Label_miliSecMacro"
        Me.Label_miliSecMacro.Size = New System.Drawing.Size(59, 18)
        Me.Label_miliSecMacro.TabIndex = 118
        Me.Label_miliSecMacro.Text = "0"
        Me.Label_miliSecMacro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(488, 355)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(189, 16)
        Me.Label234.TabIndex = 117
        Me.Label234.Text = "マクロ実行時の移動での１拍"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(738, 355)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(22, 15)
        Me.Label235.TabIndex = 116
        Me.Label235.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_nanoSecScanner
        '
        Me.Label_nanoSecScanner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_nanoSecScanner.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_nanoSecScanner.Location = New System.Drawing.Point(282, 291)
        Me.Label_nanoSecScanner.Name = "Label_nanoSecScanner"
        Me.Label_nanoSecScanner.Size = New System.Drawing.Size(59, 18)
        Me.Label_nanoSecScanner.TabIndex = 114
        Me.Label_nanoSecScanner.Text = "0"
        Me.Label_nanoSecScanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(57, 291)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(222, 16)
        Me.Label220.TabIndex = 113
        Me.Label220.Text = "UFOスキャナの枠内での移動速度"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.Location = New System.Drawing.Point(340, 292)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(22, 15)
        Me.Label221.TabIndex = 112
        Me.Label221.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_nanoSec2
        '
        Me.Label_nanoSec2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_nanoSec2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_nanoSec2.Location = New System.Drawing.Point(282, 270)
        Me.Label_nanoSec2.Name = "Label_nanoSec2"
        Me.Label_nanoSec2.Size = New System.Drawing.Size(59, 18)
        Me.Label_nanoSec2.TabIndex = 111
        Me.Label_nanoSec2.Text = "0"
        Me.Label_nanoSec2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.Location = New System.Drawing.Point(45, 270)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(234, 16)
        Me.Label223.TabIndex = 110
        Me.Label223.Text = "基準となる疑似カーソルの移動速度"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.Location = New System.Drawing.Point(340, 271)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(22, 15)
        Me.Label224.TabIndex = 109
        Me.Label224.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(29, 194)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(527, 13)
        Me.Label130.TabIndex = 108
        Me.Label130.Text = "つまり実際に利用する場面では「あまり凝った設定にしないこと」が、使いやすくする" & _
    "上で大事になります。"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(29, 58)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(619, 26)
        Me.Label128.TabIndex = 107
        Me.Label128.Text = "疑似カーソルの移動中にはダブルクリックは使えません、というのは（設定の仕方にも" & _
    "よりますが一般的には）、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "人間が２回続けてクリックするよりも、カーソル移" & _
    "動のタイミングのほうが早いので、ダブルクリックでは間に合わないためです。"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(59, 157)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(686, 26)
        Me.Label116.TabIndex = 106
        Me.Label116.Text = "特に「スピード切替」に「ワープ」を併用する場合にダブルクリックを選ぶと、機能時" & _
    "にのみスピード切替、方向時の移動前選択でワープ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動中にはダブ" & _
    "ルクリックで使えない、というように限定的となり、結果として、方向時に便利なスピ" & _
    "ード切替が、利用できなくなります。"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(59, 125)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(650, 26)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "疑似カーソルの移動中にはダブルクリックが使えないため、「スピード切替」や「手動" & _
    "進行」などでダブルクリックを選んでいる場合に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それらの機能が使えるのは、" & _
    "移動が停止している時だけになります。（１クリックを選んでいれば、移動中でも利用" & _
    "できます。）"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.Location = New System.Drawing.Point(59, 93)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(631, 26)
        Me.Label181.TabIndex = 102
        Me.Label181.Text = "疑似カーソルでの「移動の開始停止」にダブルクリックを選択できないようにしている" & _
    "のはそのためで、移動の開始はできますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移動中においては停止さ" & _
    "せようとしてもダブルクリックでは間に合わず、止まらなくなるためです。安全のた" & _
    "めにそうしています。"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(29, 243)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(679, 13)
        Me.Label180.TabIndex = 101
        Me.Label180.Text = "メトロノームの拍子などを設定する際の参考にできます。　（必要な場合は下のボタン" & _
    "からもコントロールパネルの設定を変更できます）"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(29, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(649, 26)
        Me.Label33.TabIndex = 99
        Me.Label33.Text = "用意されたマウスボタン等の「数が少ない」などの場合や、ボタンが複数あっても「使" & _
    "い分けがしにくい」というような場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ひとつのボタンで機能を分ける「ダブルク" & _
    "リック」を使いますが、それ以外では、なるだけ「１クリック」で設定されるようお" & _
    "薦めします。"
        '
        'Label_miliSecAreaCarpet
        '
        Me.Label_miliSecAreaCarpet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSecAreaCarpet.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSecAreaCarpet.Location = New System.Drawing.Point(680, 291)
        Me.Label_miliSecAreaCarpet.Name = "Label_miliSecAreaCarpet"
        Me.Label_miliSecAreaCarpet.Size = New System.Drawing.Size(59, 18)
        Me.Label_miliSecAreaCarpet.TabIndex = 98
        Me.Label_miliSecAreaCarpet.Text = "0"
        Me.Label_miliSecAreaCarpet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(479, 291)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(198, 16)
        Me.Label64.TabIndex = 97
        Me.Label64.Text = "救出用カーペットの点滅の１拍"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(738, 292)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(22, 15)
        Me.Label165.TabIndex = 96
        Me.Label165.Text = "秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ControlDoubleClick
        '
        Me.Label_ControlDoubleClick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ControlDoubleClick.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ControlDoubleClick.Location = New System.Drawing.Point(680, 380)
        Me.Label_ControlDoubleClick.Name = "Label_ControlDoubleClick"
        Me.Label_ControlDoubleClick.Size = New System.Drawing.Size(59, 18)
        Me.Label_ControlDoubleClick.TabIndex = 82
        Me.Label_ControlDoubleClick.Text = "0"
        Me.Label_ControlDoubleClick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_miliSecUFO
        '
        Me.Label_miliSecUFO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_miliSecUFO.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_miliSecUFO.Location = New System.Drawing.Point(680, 333)
        Me.Label_miliSecUFO.Name = "Label_miliSecUFO"
        Me.Label_miliSecUFO.Size = New System.Drawing.Size(59, 18)
        Me.Label_miliSecUFO.TabIndex = 95
        Me.Label_miliSecUFO.Text = "0"
        Me.Label_miliSecUFO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
