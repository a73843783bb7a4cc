<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogKanjiSyousuuten
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.RB45 = New System.Windows.Forms.RadioButton
        Me.RB40 = New System.Windows.Forms.RadioButton
        Me.RB35 = New System.Windows.Forms.RadioButton
        Me.RB30 = New System.Windows.Forms.RadioButton
        Me.RB44 = New System.Windows.Forms.RadioButton
        Me.RB39 = New System.Windows.Forms.RadioButton
        Me.RB34 = New System.Windows.Forms.RadioButton
        Me.RB29 = New System.Windows.Forms.RadioButton
        Me.RB43 = New System.Windows.Forms.RadioButton
        Me.RB38 = New System.Windows.Forms.RadioButton
        Me.RB33 = New System.Windows.Forms.RadioButton
        Me.RB28 = New System.Windows.Forms.RadioButton
        Me.RB37 = New System.Windows.Forms.RadioButton
        Me.RB42 = New System.Windows.Forms.RadioButton
        Me.RB32 = New System.Windows.Forms.RadioButton
        Me.RB27 = New System.Windows.Forms.RadioButton
        Me.RB41 = New System.Windows.Forms.RadioButton
        Me.RB36 = New System.Windows.Forms.RadioButton
        Me.RB31 = New System.Windows.Forms.RadioButton
        Me.RB26 = New System.Windows.Forms.RadioButton
        Me.RB24 = New System.Windows.Forms.RadioButton
        Me.RB25 = New System.Windows.Forms.RadioButton
        Me.RB23 = New System.Windows.Forms.RadioButton
        Me.RB22 = New System.Windows.Forms.RadioButton
        Me.RB21 = New System.Windows.Forms.RadioButton
        Me.RB99 = New System.Windows.Forms.RadioButton
        Me.RB17 = New System.Windows.Forms.RadioButton
        Me.RB19 = New System.Windows.Forms.RadioButton
        Me.RB14 = New System.Windows.Forms.RadioButton
        Me.RB18 = New System.Windows.Forms.RadioButton
        Me.RB16 = New System.Windows.Forms.RadioButton
        Me.RB20 = New System.Windows.Forms.RadioButton
        Me.RB15 = New System.Windows.Forms.RadioButton
        Me.RB13 = New System.Windows.Forms.RadioButton
        Me.RB01 = New System.Windows.Forms.RadioButton
        Me.RB12 = New System.Windows.Forms.RadioButton
        Me.RB06 = New System.Windows.Forms.RadioButton
        Me.RB07 = New System.Windows.Forms.RadioButton
        Me.RB09 = New System.Windows.Forms.RadioButton
        Me.RB04 = New System.Windows.Forms.RadioButton
        Me.RB08 = New System.Windows.Forms.RadioButton
        Me.RB11 = New System.Windows.Forms.RadioButton
        Me.RB05 = New System.Windows.Forms.RadioButton
        Me.RB02 = New System.Windows.Forms.RadioButton
        Me.RB10 = New System.Windows.Forms.RadioButton
        Me.RB03 = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label747 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Orange
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RB45, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RB40, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RB35, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RB30, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RB44, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RB39, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RB34, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RB29, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RB43, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RB38, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RB33, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RB28, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RB37, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RB42, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RB32, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RB27, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RB41, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RB36, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RB31, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RB26, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RB24, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RB25, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RB23, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RB22, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RB21, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RB99, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.RB17, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RB19, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RB14, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RB18, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RB16, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RB20, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RB15, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RB13, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RB01, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB12, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RB06, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RB07, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RB09, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RB04, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB08, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RB11, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RB05, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB02, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RB10, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RB03, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox1, 3, 10)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 20)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 10, 10, 25)
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.09091!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(238, 342)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'RB45
        '
        Me.RB45.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB45.AutoSize = True
        Me.RB45.BackColor = System.Drawing.Color.Goldenrod
        Me.RB45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB45.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB45.Location = New System.Drawing.Point(182, 226)
        Me.RB45.Margin = New System.Windows.Forms.Padding(0)
        Me.RB45.Name = "RB45"
        Me.RB45.Size = New System.Drawing.Size(46, 27)
        Me.RB45.TabIndex = 59
        Me.RB45.Text = "辆"
        Me.RB45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB45.UseVisualStyleBackColor = False
        '
        'RB40
        '
        Me.RB40.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB40.AutoSize = True
        Me.RB40.BackColor = System.Drawing.Color.Goldenrod
        Me.RB40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB40.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB40.Location = New System.Drawing.Point(182, 199)
        Me.RB40.Margin = New System.Windows.Forms.Padding(0)
        Me.RB40.Name = "RB40"
        Me.RB40.Size = New System.Drawing.Size(46, 27)
        Me.RB40.TabIndex = 58
        Me.RB40.Text = "兩"
        Me.RB40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB40.UseVisualStyleBackColor = False
        '
        'RB35
        '
        Me.RB35.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB35.AutoSize = True
        Me.RB35.BackColor = System.Drawing.Color.Goldenrod
        Me.RB35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB35.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB35.Location = New System.Drawing.Point(182, 172)
        Me.RB35.Margin = New System.Windows.Forms.Padding(0)
        Me.RB35.Name = "RB35"
        Me.RB35.Size = New System.Drawing.Size(46, 27)
        Me.RB35.TabIndex = 57
        Me.RB35.Text = "两"
        Me.RB35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB35.UseVisualStyleBackColor = False
        '
        'RB30
        '
        Me.RB30.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB30.AutoSize = True
        Me.RB30.BackColor = System.Drawing.Color.Goldenrod
        Me.RB30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB30.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB30.Location = New System.Drawing.Point(182, 145)
        Me.RB30.Margin = New System.Windows.Forms.Padding(0)
        Me.RB30.Name = "RB30"
        Me.RB30.Size = New System.Drawing.Size(46, 27)
        Me.RB30.TabIndex = 56
        Me.RB30.Text = "両"
        Me.RB30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB30.UseVisualStyleBackColor = False
        '
        'RB44
        '
        Me.RB44.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB44.AutoSize = True
        Me.RB44.BackColor = System.Drawing.Color.Goldenrod
        Me.RB44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB44.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB44.Location = New System.Drawing.Point(139, 226)
        Me.RB44.Margin = New System.Windows.Forms.Padding(0)
        Me.RB44.Name = "RB44"
        Me.RB44.Size = New System.Drawing.Size(43, 27)
        Me.RB44.TabIndex = 54
        Me.RB44.Text = "把"
        Me.RB44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB44.UseVisualStyleBackColor = False
        '
        'RB39
        '
        Me.RB39.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB39.AutoSize = True
        Me.RB39.BackColor = System.Drawing.Color.Goldenrod
        Me.RB39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB39.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB39.Location = New System.Drawing.Point(139, 199)
        Me.RB39.Margin = New System.Windows.Forms.Padding(0)
        Me.RB39.Name = "RB39"
        Me.RB39.Size = New System.Drawing.Size(43, 27)
        Me.RB39.TabIndex = 53
        Me.RB39.Text = "张"
        Me.RB39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB39.UseVisualStyleBackColor = False
        '
        'RB34
        '
        Me.RB34.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB34.AutoSize = True
        Me.RB34.BackColor = System.Drawing.Color.Goldenrod
        Me.RB34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB34.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB34.Location = New System.Drawing.Point(139, 172)
        Me.RB34.Margin = New System.Windows.Forms.Padding(0)
        Me.RB34.Name = "RB34"
        Me.RB34.Size = New System.Drawing.Size(43, 27)
        Me.RB34.TabIndex = 52
        Me.RB34.Text = "斗"
        Me.RB34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB34.UseVisualStyleBackColor = False
        '
        'RB29
        '
        Me.RB29.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB29.AutoSize = True
        Me.RB29.BackColor = System.Drawing.Color.Goldenrod
        Me.RB29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB29.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB29.Location = New System.Drawing.Point(139, 145)
        Me.RB29.Margin = New System.Windows.Forms.Padding(0)
        Me.RB29.Name = "RB29"
        Me.RB29.Size = New System.Drawing.Size(43, 27)
        Me.RB29.TabIndex = 51
        Me.RB29.Text = "升"
        Me.RB29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB29.UseVisualStyleBackColor = False
        '
        'RB43
        '
        Me.RB43.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB43.AutoSize = True
        Me.RB43.BackColor = System.Drawing.Color.Goldenrod
        Me.RB43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB43.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB43.Location = New System.Drawing.Point(96, 226)
        Me.RB43.Margin = New System.Windows.Forms.Padding(0)
        Me.RB43.Name = "RB43"
        Me.RB43.Size = New System.Drawing.Size(43, 27)
        Me.RB43.TabIndex = 49
        Me.RB43.Text = "㎎"
        Me.RB43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB43.UseVisualStyleBackColor = False
        '
        'RB38
        '
        Me.RB38.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB38.AutoSize = True
        Me.RB38.BackColor = System.Drawing.Color.Goldenrod
        Me.RB38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB38.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB38.Location = New System.Drawing.Point(96, 199)
        Me.RB38.Margin = New System.Windows.Forms.Padding(0)
        Me.RB38.Name = "RB38"
        Me.RB38.Size = New System.Drawing.Size(43, 27)
        Me.RB38.TabIndex = 48
        Me.RB38.Text = "㎗"
        Me.RB38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB38.UseVisualStyleBackColor = False
        '
        'RB33
        '
        Me.RB33.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB33.AutoSize = True
        Me.RB33.BackColor = System.Drawing.Color.Goldenrod
        Me.RB33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB33.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB33.Location = New System.Drawing.Point(96, 172)
        Me.RB33.Margin = New System.Windows.Forms.Padding(0)
        Me.RB33.Name = "RB33"
        Me.RB33.Size = New System.Drawing.Size(43, 27)
        Me.RB33.TabIndex = 47
        Me.RB33.Text = "㎖"
        Me.RB33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB33.UseVisualStyleBackColor = False
        '
        'RB28
        '
        Me.RB28.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB28.AutoSize = True
        Me.RB28.BackColor = System.Drawing.Color.Goldenrod
        Me.RB28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB28.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB28.Location = New System.Drawing.Point(96, 145)
        Me.RB28.Margin = New System.Windows.Forms.Padding(0)
        Me.RB28.Name = "RB28"
        Me.RB28.Size = New System.Drawing.Size(43, 27)
        Me.RB28.TabIndex = 46
        Me.RB28.Text = "㏄"
        Me.RB28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB28.UseVisualStyleBackColor = False
        '
        'RB37
        '
        Me.RB37.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB37.AutoSize = True
        Me.RB37.BackColor = System.Drawing.Color.Goldenrod
        Me.RB37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB37.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB37.Location = New System.Drawing.Point(53, 199)
        Me.RB37.Margin = New System.Windows.Forms.Padding(0)
        Me.RB37.Name = "RB37"
        Me.RB37.Size = New System.Drawing.Size(43, 27)
        Me.RB37.TabIndex = 45
        Me.RB37.Text = "ℓ"
        Me.RB37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB37.UseVisualStyleBackColor = False
        '
        'RB42
        '
        Me.RB42.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB42.AutoSize = True
        Me.RB42.BackColor = System.Drawing.Color.Goldenrod
        Me.RB42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB42.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB42.Location = New System.Drawing.Point(53, 226)
        Me.RB42.Margin = New System.Windows.Forms.Padding(0)
        Me.RB42.Name = "RB42"
        Me.RB42.Size = New System.Drawing.Size(43, 27)
        Me.RB42.TabIndex = 43
        Me.RB42.Text = "ｇ"
        Me.RB42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB42.UseVisualStyleBackColor = False
        '
        'RB32
        '
        Me.RB32.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB32.AutoSize = True
        Me.RB32.BackColor = System.Drawing.Color.Goldenrod
        Me.RB32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB32.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB32.Location = New System.Drawing.Point(53, 172)
        Me.RB32.Margin = New System.Windows.Forms.Padding(0)
        Me.RB32.Name = "RB32"
        Me.RB32.Size = New System.Drawing.Size(43, 27)
        Me.RB32.TabIndex = 42
        Me.RB32.Text = "㎥"
        Me.RB32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB32.UseVisualStyleBackColor = False
        '
        'RB27
        '
        Me.RB27.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB27.AutoSize = True
        Me.RB27.BackColor = System.Drawing.Color.Goldenrod
        Me.RB27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB27.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB27.Location = New System.Drawing.Point(53, 145)
        Me.RB27.Margin = New System.Windows.Forms.Padding(0)
        Me.RB27.Name = "RB27"
        Me.RB27.Size = New System.Drawing.Size(43, 27)
        Me.RB27.TabIndex = 41
        Me.RB27.Text = "㎡"
        Me.RB27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB27.UseVisualStyleBackColor = False
        '
        'RB41
        '
        Me.RB41.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB41.AutoSize = True
        Me.RB41.BackColor = System.Drawing.Color.Goldenrod
        Me.RB41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB41.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB41.Location = New System.Drawing.Point(10, 226)
        Me.RB41.Margin = New System.Windows.Forms.Padding(0)
        Me.RB41.Name = "RB41"
        Me.RB41.Size = New System.Drawing.Size(43, 27)
        Me.RB41.TabIndex = 39
        Me.RB41.Text = "㎏"
        Me.RB41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB41.UseVisualStyleBackColor = False
        '
        'RB36
        '
        Me.RB36.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB36.AutoSize = True
        Me.RB36.BackColor = System.Drawing.Color.Goldenrod
        Me.RB36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB36.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB36.Location = New System.Drawing.Point(10, 199)
        Me.RB36.Margin = New System.Windows.Forms.Padding(0)
        Me.RB36.Name = "RB36"
        Me.RB36.Size = New System.Drawing.Size(43, 27)
        Me.RB36.TabIndex = 38
        Me.RB36.Text = "㎘"
        Me.RB36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB36.UseVisualStyleBackColor = False
        '
        'RB31
        '
        Me.RB31.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB31.AutoSize = True
        Me.RB31.BackColor = System.Drawing.Color.Goldenrod
        Me.RB31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB31.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB31.Location = New System.Drawing.Point(10, 172)
        Me.RB31.Margin = New System.Windows.Forms.Padding(0)
        Me.RB31.Name = "RB31"
        Me.RB31.Size = New System.Drawing.Size(43, 27)
        Me.RB31.TabIndex = 37
        Me.RB31.Text = "㎤"
        Me.RB31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB31.UseVisualStyleBackColor = False
        '
        'RB26
        '
        Me.RB26.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB26.AutoSize = True
        Me.RB26.BackColor = System.Drawing.Color.Goldenrod
        Me.RB26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB26.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB26.Location = New System.Drawing.Point(10, 145)
        Me.RB26.Margin = New System.Windows.Forms.Padding(0)
        Me.RB26.Name = "RB26"
        Me.RB26.Size = New System.Drawing.Size(43, 27)
        Me.RB26.TabIndex = 36
        Me.RB26.Text = "㎠"
        Me.RB26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB26.UseVisualStyleBackColor = False
        '
        'RB24
        '
        Me.RB24.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB24.AutoSize = True
        Me.RB24.BackColor = System.Drawing.Color.Goldenrod
        Me.RB24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB24.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB24.Location = New System.Drawing.Point(139, 118)
        Me.RB24.Margin = New System.Windows.Forms.Padding(0)
        Me.RB24.Name = "RB24"
        Me.RB24.Size = New System.Drawing.Size(43, 27)
        Me.RB24.TabIndex = 35
        Me.RB24.Text = "丈"
        Me.RB24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB24.UseVisualStyleBackColor = False
        '
        'RB25
        '
        Me.RB25.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB25.AutoSize = True
        Me.RB25.BackColor = System.Drawing.Color.Goldenrod
        Me.RB25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB25.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB25.Location = New System.Drawing.Point(182, 118)
        Me.RB25.Margin = New System.Windows.Forms.Padding(0)
        Me.RB25.Name = "RB25"
        Me.RB25.Size = New System.Drawing.Size(46, 27)
        Me.RB25.TabIndex = 34
        Me.RB25.Text = "斤"
        Me.RB25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB25.UseVisualStyleBackColor = False
        '
        'RB23
        '
        Me.RB23.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB23.AutoSize = True
        Me.RB23.BackColor = System.Drawing.Color.Goldenrod
        Me.RB23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB23.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB23.Location = New System.Drawing.Point(96, 118)
        Me.RB23.Margin = New System.Windows.Forms.Padding(0)
        Me.RB23.Name = "RB23"
        Me.RB23.Size = New System.Drawing.Size(43, 27)
        Me.RB23.TabIndex = 33
        Me.RB23.Text = "ヶ"
        Me.RB23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB23.UseVisualStyleBackColor = False
        '
        'RB22
        '
        Me.RB22.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB22.AutoSize = True
        Me.RB22.BackColor = System.Drawing.Color.Goldenrod
        Me.RB22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB22.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB22.Location = New System.Drawing.Point(53, 118)
        Me.RB22.Margin = New System.Windows.Forms.Padding(0)
        Me.RB22.Name = "RB22"
        Me.RB22.Size = New System.Drawing.Size(43, 27)
        Me.RB22.TabIndex = 32
        Me.RB22.Text = "㎜"
        Me.RB22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB22.UseVisualStyleBackColor = False
        '
        'RB21
        '
        Me.RB21.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB21.AutoSize = True
        Me.RB21.BackColor = System.Drawing.Color.Goldenrod
        Me.RB21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB21.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB21.Location = New System.Drawing.Point(10, 118)
        Me.RB21.Margin = New System.Windows.Forms.Padding(0)
        Me.RB21.Name = "RB21"
        Me.RB21.Size = New System.Drawing.Size(43, 27)
        Me.RB21.TabIndex = 31
        Me.RB21.Text = "㎝"
        Me.RB21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB21.UseVisualStyleBackColor = False
        '
        'RB99
        '
        Me.RB99.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB99.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TableLayoutPanel1.SetColumnSpan(Me.RB99, 5)
        Me.RB99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB99.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB99.Location = New System.Drawing.Point(10, 253)
        Me.RB99.Margin = New System.Windows.Forms.Padding(0)
        Me.RB99.Name = "RB99"
        Me.RB99.Size = New System.Drawing.Size(218, 27)
        Me.RB99.TabIndex = 29
        Me.RB99.Text = "メートル"
        Me.RB99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB99.UseVisualStyleBackColor = False
        '
        'RB17
        '
        Me.RB17.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB17.AutoSize = True
        Me.RB17.BackColor = System.Drawing.Color.Goldenrod
        Me.RB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB17.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB17.Location = New System.Drawing.Point(53, 91)
        Me.RB17.Margin = New System.Windows.Forms.Padding(0)
        Me.RB17.Name = "RB17"
        Me.RB17.Size = New System.Drawing.Size(43, 27)
        Me.RB17.TabIndex = 28
        Me.RB17.Text = "ｍ"
        Me.RB17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB17.UseVisualStyleBackColor = False
        '
        'RB19
        '
        Me.RB19.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB19.AutoSize = True
        Me.RB19.BackColor = System.Drawing.Color.Goldenrod
        Me.RB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB19.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB19.Location = New System.Drawing.Point(139, 91)
        Me.RB19.Margin = New System.Windows.Forms.Padding(0)
        Me.RB19.Name = "RB19"
        Me.RB19.Size = New System.Drawing.Size(43, 27)
        Me.RB19.TabIndex = 27
        Me.RB19.Text = "寸"
        Me.RB19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB19.UseVisualStyleBackColor = False
        '
        'RB14
        '
        Me.RB14.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB14.AutoSize = True
        Me.RB14.BackColor = System.Drawing.Color.Goldenrod
        Me.RB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB14.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB14.Location = New System.Drawing.Point(139, 64)
        Me.RB14.Margin = New System.Windows.Forms.Padding(0)
        Me.RB14.Name = "RB14"
        Me.RB14.Size = New System.Drawing.Size(43, 27)
        Me.RB14.TabIndex = 26
        Me.RB14.Text = "個"
        Me.RB14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB14.UseVisualStyleBackColor = False
        '
        'RB18
        '
        Me.RB18.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB18.AutoSize = True
        Me.RB18.BackColor = System.Drawing.Color.Goldenrod
        Me.RB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB18.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB18.Location = New System.Drawing.Point(96, 91)
        Me.RB18.Margin = New System.Windows.Forms.Padding(0)
        Me.RB18.Name = "RB18"
        Me.RB18.Size = New System.Drawing.Size(43, 27)
        Me.RB18.TabIndex = 25
        Me.RB18.Text = "个"
        Me.RB18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB18.UseVisualStyleBackColor = False
        '
        'RB16
        '
        Me.RB16.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB16.AutoSize = True
        Me.RB16.BackColor = System.Drawing.Color.Goldenrod
        Me.RB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB16.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB16.Location = New System.Drawing.Point(10, 91)
        Me.RB16.Margin = New System.Windows.Forms.Padding(0)
        Me.RB16.Name = "RB16"
        Me.RB16.Size = New System.Drawing.Size(43, 27)
        Me.RB16.TabIndex = 24
        Me.RB16.Text = "㎞"
        Me.RB16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB16.UseVisualStyleBackColor = False
        '
        'RB20
        '
        Me.RB20.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB20.AutoSize = True
        Me.RB20.BackColor = System.Drawing.Color.Goldenrod
        Me.RB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB20.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB20.Location = New System.Drawing.Point(182, 91)
        Me.RB20.Margin = New System.Windows.Forms.Padding(0)
        Me.RB20.Name = "RB20"
        Me.RB20.Size = New System.Drawing.Size(46, 27)
        Me.RB20.TabIndex = 23
        Me.RB20.Text = "貫"
        Me.RB20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB20.UseVisualStyleBackColor = False
        '
        'RB15
        '
        Me.RB15.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB15.AutoSize = True
        Me.RB15.BackColor = System.Drawing.Color.Goldenrod
        Me.RB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB15.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB15.Location = New System.Drawing.Point(182, 64)
        Me.RB15.Margin = New System.Windows.Forms.Padding(0)
        Me.RB15.Name = "RB15"
        Me.RB15.Size = New System.Drawing.Size(46, 27)
        Me.RB15.TabIndex = 22
        Me.RB15.Text = "尺"
        Me.RB15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB15.UseVisualStyleBackColor = False
        '
        'RB13
        '
        Me.RB13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB13.AutoSize = True
        Me.RB13.BackColor = System.Drawing.Color.Goldenrod
        Me.RB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB13.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB13.Location = New System.Drawing.Point(96, 64)
        Me.RB13.Margin = New System.Windows.Forms.Padding(0)
        Me.RB13.Name = "RB13"
        Me.RB13.Size = New System.Drawing.Size(43, 27)
        Me.RB13.TabIndex = 21
        Me.RB13.Text = "、"
        Me.RB13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB13, "[、] =読点")
        Me.RB13.UseVisualStyleBackColor = False
        '
        'RB01
        '
        Me.RB01.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB01.AutoSize = True
        Me.RB01.BackColor = System.Drawing.Color.Peru
        Me.RB01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB01.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB01.Location = New System.Drawing.Point(10, 10)
        Me.RB01.Margin = New System.Windows.Forms.Padding(0)
        Me.RB01.Name = "RB01"
        Me.RB01.Size = New System.Drawing.Size(43, 27)
        Me.RB01.TabIndex = 20
        Me.RB01.Text = "緡"
        Me.RB01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB01, "[緡] =通貨単位の漢字「圓」(元)の 広東語における口語体表記「蚊」の別表記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RB01.UseVisualStyleBackColor = False
        '
        'RB12
        '
        Me.RB12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB12.AutoSize = True
        Me.RB12.BackColor = System.Drawing.Color.Goldenrod
        Me.RB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB12.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB12.Location = New System.Drawing.Point(53, 64)
        Me.RB12.Margin = New System.Windows.Forms.Padding(0)
        Me.RB12.Name = "RB12"
        Me.RB12.Size = New System.Drawing.Size(43, 27)
        Me.RB12.TabIndex = 19
        Me.RB12.Text = "。"
        Me.RB12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB12, "[。] =句点")
        Me.RB12.UseVisualStyleBackColor = False
        '
        'RB06
        '
        Me.RB06.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB06.AutoSize = True
        Me.RB06.BackColor = System.Drawing.Color.Peru
        Me.RB06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB06.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB06.Location = New System.Drawing.Point(10, 37)
        Me.RB06.Margin = New System.Windows.Forms.Padding(0)
        Me.RB06.Name = "RB06"
        Me.RB06.Size = New System.Drawing.Size(43, 27)
        Me.RB06.TabIndex = 18
        Me.RB06.Text = "銅"
        Me.RB06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB06, "[銅] =ベトナムの通貨単位「ドン」の漢字表記")
        Me.RB06.UseVisualStyleBackColor = False
        '
        'RB07
        '
        Me.RB07.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB07.AutoSize = True
        Me.RB07.BackColor = System.Drawing.Color.Peru
        Me.RB07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB07.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB07.Location = New System.Drawing.Point(53, 37)
        Me.RB07.Margin = New System.Windows.Forms.Padding(0)
        Me.RB07.Name = "RB07"
        Me.RB07.Size = New System.Drawing.Size(43, 27)
        Me.RB07.TabIndex = 17
        Me.RB07.Text = "圜"
        Me.RB07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB07, "[圜] =通貨単位の漢字「圓」(ウォン)の 朝鮮語における別表記(ファン)")
        Me.RB07.UseVisualStyleBackColor = False
        '
        'RB09
        '
        Me.RB09.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB09.AutoSize = True
        Me.RB09.BackColor = System.Drawing.Color.Peru
        Me.RB09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB09.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB09.Location = New System.Drawing.Point(139, 37)
        Me.RB09.Margin = New System.Windows.Forms.Padding(0)
        Me.RB09.Name = "RB09"
        Me.RB09.Size = New System.Drawing.Size(43, 27)
        Me.RB09.TabIndex = 16
        Me.RB09.Text = "鈫"
        Me.RB09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB09, "[鈫] =通貨単位の漢字「圓」(元)の 広東語における口語体表記「蚊」の別表記")
        Me.RB09.UseVisualStyleBackColor = False
        '
        'RB04
        '
        Me.RB04.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB04.AutoSize = True
        Me.RB04.BackColor = System.Drawing.Color.Peru
        Me.RB04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB04.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB04.Location = New System.Drawing.Point(139, 10)
        Me.RB04.Margin = New System.Windows.Forms.Padding(0)
        Me.RB04.Name = "RB04"
        Me.RB04.Size = New System.Drawing.Size(43, 27)
        Me.RB04.TabIndex = 15
        Me.RB04.Text = "蚊"
        Me.RB04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB04, "[蚊] =通貨単位の漢字「圓」(元)の 広東語における口語体表記")
        Me.RB04.UseVisualStyleBackColor = False
        '
        'RB08
        '
        Me.RB08.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB08.AutoSize = True
        Me.RB08.BackColor = System.Drawing.Color.Peru
        Me.RB08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB08.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB08.Location = New System.Drawing.Point(96, 37)
        Me.RB08.Margin = New System.Windows.Forms.Padding(0)
        Me.RB08.Name = "RB08"
        Me.RB08.Size = New System.Drawing.Size(43, 27)
        Me.RB08.TabIndex = 14
        Me.RB08.Text = "园"
        Me.RB08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB08, "[园] =通貨単位の漢字「圓」(圆) の古い略字体、通貨単位「元」の元字")
        Me.RB08.UseVisualStyleBackColor = False
        '
        'RB11
        '
        Me.RB11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB11.AutoSize = True
        Me.RB11.BackColor = System.Drawing.Color.Goldenrod
        Me.RB11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB11.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB11.Location = New System.Drawing.Point(10, 64)
        Me.RB11.Margin = New System.Windows.Forms.Padding(0)
        Me.RB11.Name = "RB11"
        Me.RB11.Size = New System.Drawing.Size(43, 27)
        Me.RB11.TabIndex = 13
        Me.RB11.Text = ","
        Me.RB11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB11, "[,] =コンマ(カンマ)")
        Me.RB11.UseVisualStyleBackColor = False
        '
        'RB05
        '
        Me.RB05.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB05.AutoSize = True
        Me.RB05.BackColor = System.Drawing.Color.Peru
        Me.RB05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB05.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB05.Location = New System.Drawing.Point(182, 10)
        Me.RB05.Margin = New System.Windows.Forms.Padding(0)
        Me.RB05.Name = "RB05"
        Me.RB05.Size = New System.Drawing.Size(46, 27)
        Me.RB05.TabIndex = 12
        Me.RB05.Text = "塊"
        Me.RB05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB05, "[塊] =通貨単位の漢字「元」の 中国語(普通話/北京語)における口語体表記")
        Me.RB05.UseVisualStyleBackColor = False
        '
        'RB02
        '
        Me.RB02.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB02.AutoSize = True
        Me.RB02.BackColor = System.Drawing.Color.Peru
        Me.RB02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB02.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB02.Location = New System.Drawing.Point(53, 10)
        Me.RB02.Margin = New System.Windows.Forms.Padding(0)
        Me.RB02.Name = "RB02"
        Me.RB02.Size = New System.Drawing.Size(43, 27)
        Me.RB02.TabIndex = 11
        Me.RB02.Text = "箍"
        Me.RB02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB02, "[箍] =通貨単位の漢字「圓」の 台湾語における口語体表記")
        Me.RB02.UseVisualStyleBackColor = False
        '
        'RB10
        '
        Me.RB10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB10.AutoSize = True
        Me.RB10.BackColor = System.Drawing.Color.Peru
        Me.RB10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB10.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB10.Location = New System.Drawing.Point(182, 37)
        Me.RB10.Margin = New System.Windows.Forms.Padding(0)
        Me.RB10.Name = "RB10"
        Me.RB10.Size = New System.Drawing.Size(46, 27)
        Me.RB10.TabIndex = 10
        Me.RB10.Text = "块"
        Me.RB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB10, "[块] =通貨単位の漢字「元」の 中国語(普通話/北京語)における口語体表記「塊」の簡体字")
        Me.RB10.UseVisualStyleBackColor = False
        '
        'RB03
        '
        Me.RB03.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB03.AutoSize = True
        Me.RB03.BackColor = System.Drawing.Color.Peru
        Me.RB03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB03.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB03.Location = New System.Drawing.Point(96, 10)
        Me.RB03.Margin = New System.Windows.Forms.Padding(0)
        Me.RB03.Name = "RB03"
        Me.RB03.Size = New System.Drawing.Size(43, 27)
        Me.RB03.TabIndex = 9
        Me.RB03.Text = "圆"
        Me.RB03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.RB03, "[圆] =通貨単位の漢字「圓」の簡体字")
        Me.RB03.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.TextBox1, 3)
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("SimHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(10, 280)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(129, 25)
        Me.TextBox1.TabIndex = 30
        Me.TextBox1.Text = "メートル"
        '
        'ComboBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ComboBox1, 2)
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DropDownHeight = 300
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 80
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Font = New System.Drawing.Font("Quivira", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"", "人", "名", "組", "番", "版", "件", "位", "点", "品", "国", "回", "球", "曲", "拍", "着", "足", "匹", "頭", "羽", "尾", "台", "基", "隻", "機", "脚"})
        Me.ComboBox1.Location = New System.Drawing.Point(139, 280)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(89, 36)
        Me.ComboBox1.TabIndex = 61
        Me.ToolTip2.SetToolTip(Me.ComboBox1, "さらに他の候補を選べます。")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 30000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label747, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(238, 362)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.BackColor = System.Drawing.Color.DarkOrange
        Me.Label747.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label747.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label747.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label747.Location = New System.Drawing.Point(0, 0)
        Me.Label747.Margin = New System.Windows.Forms.Padding(0)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(238, 20)
        Me.Label747.TabIndex = 1
        Me.Label747.Text = "小数点　単位　通貨"
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DialogKanjiSyousuuten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(238, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog7"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RB05 As System.Windows.Forms.RadioButton
    Friend WithEvents RB02 As System.Windows.Forms.RadioButton
    Friend WithEvents RB10 As System.Windows.Forms.RadioButton
    Friend WithEvents RB03 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents RB08 As System.Windows.Forms.RadioButton
    Friend WithEvents RB11 As System.Windows.Forms.RadioButton
    Friend WithEvents RB09 As System.Windows.Forms.RadioButton
    Friend WithEvents RB04 As System.Windows.Forms.RadioButton
    Friend WithEvents RB06 As System.Windows.Forms.RadioButton
    Friend WithEvents RB07 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents RB12 As System.Windows.Forms.RadioButton
    Friend WithEvents RB01 As System.Windows.Forms.RadioButton
    Friend WithEvents RB99 As System.Windows.Forms.RadioButton
    Friend WithEvents RB17 As System.Windows.Forms.RadioButton
    Friend WithEvents RB19 As System.Windows.Forms.RadioButton
    Friend WithEvents RB14 As System.Windows.Forms.RadioButton
    Friend WithEvents RB18 As System.Windows.Forms.RadioButton
    Friend WithEvents RB16 As System.Windows.Forms.RadioButton
    Friend WithEvents RB20 As System.Windows.Forms.RadioButton
    Friend WithEvents RB15 As System.Windows.Forms.RadioButton
    Friend WithEvents RB13 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RB24 As System.Windows.Forms.RadioButton
    Friend WithEvents RB25 As System.Windows.Forms.RadioButton
    Friend WithEvents RB23 As System.Windows.Forms.RadioButton
    Friend WithEvents RB22 As System.Windows.Forms.RadioButton
    Friend WithEvents RB21 As System.Windows.Forms.RadioButton
    Friend WithEvents RB31 As System.Windows.Forms.RadioButton
    Friend WithEvents RB26 As System.Windows.Forms.RadioButton
    Friend WithEvents RB45 As System.Windows.Forms.RadioButton
    Friend WithEvents RB40 As System.Windows.Forms.RadioButton
    Friend WithEvents RB35 As System.Windows.Forms.RadioButton
    Friend WithEvents RB30 As System.Windows.Forms.RadioButton
    Friend WithEvents RB44 As System.Windows.Forms.RadioButton
    Friend WithEvents RB39 As System.Windows.Forms.RadioButton
    Friend WithEvents RB34 As System.Windows.Forms.RadioButton
    Friend WithEvents RB29 As System.Windows.Forms.RadioButton
    Friend WithEvents RB43 As System.Windows.Forms.RadioButton
    Friend WithEvents RB38 As System.Windows.Forms.RadioButton
    Friend WithEvents RB33 As System.Windows.Forms.RadioButton
    Friend WithEvents RB28 As System.Windows.Forms.RadioButton
    Friend WithEvents RB37 As System.Windows.Forms.RadioButton
    Friend WithEvents RB42 As System.Windows.Forms.RadioButton
    Friend WithEvents RB32 As System.Windows.Forms.RadioButton
    Friend WithEvents RB27 As System.Windows.Forms.RadioButton
    Friend WithEvents RB41 As System.Windows.Forms.RadioButton
    Friend WithEvents RB36 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
