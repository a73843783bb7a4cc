<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogCursors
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogCursors))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton28, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton27, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton26, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton25, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton24, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton23, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton22, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton21, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton20, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton19, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton18, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton17, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton16, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton15, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton14, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton13, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton12, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton11, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton10, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton9, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton8, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton7, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton6, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton5, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton4, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(589, 307)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 7)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(583, 15)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "（最終的な撮影画像では、色や位置などが若干異なる場合があります。）"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioButton28
        '
        Me.RadioButton28.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton28.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton28.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton28.Location = New System.Drawing.Point(504, 227)
        Me.RadioButton28.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton28.Size = New System.Drawing.Size(85, 58)
        Me.RadioButton28.TabIndex = 27
        Me.RadioButton28.Text = "RadioButton28"
        Me.RadioButton28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton27.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton27.Location = New System.Drawing.Point(420, 227)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton27.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton27.TabIndex = 26
        Me.RadioButton27.Text = "RadioButton27"
        Me.RadioButton27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton26.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton26.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton26.Location = New System.Drawing.Point(336, 227)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton26.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton26.TabIndex = 25
        Me.RadioButton26.Text = "RadioButton26"
        Me.RadioButton26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton25.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton25.Location = New System.Drawing.Point(252, 227)
        Me.RadioButton25.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton25.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton25.TabIndex = 24
        Me.RadioButton25.Text = "RadioButton25"
        Me.RadioButton25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton24.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton24.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton24.Location = New System.Drawing.Point(168, 227)
        Me.RadioButton24.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton24.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton24.TabIndex = 23
        Me.RadioButton24.Text = "RadioButton24"
        Me.RadioButton24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton23.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton23.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton23.Location = New System.Drawing.Point(84, 227)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton23.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton23.TabIndex = 22
        Me.RadioButton23.Text = "RadioButton23"
        Me.RadioButton23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton22.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton22.Location = New System.Drawing.Point(0, 227)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton22.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton22.TabIndex = 21
        Me.RadioButton22.Text = "RadioButton22"
        Me.RadioButton22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton21.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton21.Location = New System.Drawing.Point(504, 169)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton21.Size = New System.Drawing.Size(85, 58)
        Me.RadioButton21.TabIndex = 20
        Me.RadioButton21.Text = "RadioButton21"
        Me.RadioButton21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton20.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton20.Location = New System.Drawing.Point(420, 169)
        Me.RadioButton20.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton20.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton20.TabIndex = 19
        Me.RadioButton20.Text = "RadioButton20"
        Me.RadioButton20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton19.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton19.Location = New System.Drawing.Point(336, 169)
        Me.RadioButton19.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton19.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton19.TabIndex = 18
        Me.RadioButton19.Text = "RadioButton19"
        Me.RadioButton19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton18.Location = New System.Drawing.Point(252, 169)
        Me.RadioButton18.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton18.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton18.TabIndex = 17
        Me.RadioButton18.Text = "RadioButton18"
        Me.RadioButton18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton17.Location = New System.Drawing.Point(168, 169)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton17.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton17.TabIndex = 16
        Me.RadioButton17.Text = "RadioButton17"
        Me.RadioButton17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton16.Location = New System.Drawing.Point(84, 169)
        Me.RadioButton16.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton16.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton16.TabIndex = 15
        Me.RadioButton16.Text = "RadioButton16"
        Me.RadioButton16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton15.Location = New System.Drawing.Point(0, 169)
        Me.RadioButton15.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton15.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton15.TabIndex = 14
        Me.RadioButton15.Text = "RadioButton15"
        Me.RadioButton15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton14.Location = New System.Drawing.Point(504, 111)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton14.Size = New System.Drawing.Size(85, 58)
        Me.RadioButton14.TabIndex = 13
        Me.RadioButton14.Text = "RadioButton14"
        Me.RadioButton14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton13.Location = New System.Drawing.Point(420, 111)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton13.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton13.TabIndex = 12
        Me.RadioButton13.Text = "RadioButton13"
        Me.RadioButton13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton12.Location = New System.Drawing.Point(336, 111)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton12.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton12.TabIndex = 11
        Me.RadioButton12.Text = "RadioButton12"
        Me.RadioButton12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton11.Location = New System.Drawing.Point(252, 111)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton11.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton11.TabIndex = 10
        Me.RadioButton11.Text = "RadioButton11"
        Me.RadioButton11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton10.Location = New System.Drawing.Point(168, 111)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton10.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.Text = "RadioButton10"
        Me.RadioButton10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton9.Location = New System.Drawing.Point(84, 111)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton9.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.Text = "RadioButton9"
        Me.RadioButton9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton8.Location = New System.Drawing.Point(0, 111)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton8.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "RadioButton8"
        Me.RadioButton8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton7.Location = New System.Drawing.Point(504, 53)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton7.Size = New System.Drawing.Size(85, 58)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton6.Location = New System.Drawing.Point(420, 53)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton6.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton5.Location = New System.Drawing.Point(336, 53)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton5.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton4.Location = New System.Drawing.Point(252, 53)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton4.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton3.Location = New System.Drawing.Point(168, 53)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton3.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton2.Location = New System.Drawing.Point(84, 53)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton2.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Yellow
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton1.Location = New System.Drawing.Point(0, 53)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.RadioButton1.Size = New System.Drawing.Size(84, 58)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 7)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Label1.Size = New System.Drawing.Size(583, 18)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "全画面 または タイマー撮影 の際に 追加するポインタの種類は、あらかじめ以下から選んでおきます。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel1.SetColumnSpan(Me.CheckBox1, 4)
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox1.Location = New System.Drawing.Point(252, 36)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(334, 17)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "当画面内の各ボタン上で、ポインタを実際に変化させて動作確認"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 7)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(583, 22)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "ボタンを押すか、マウスポインタが当画面から出ると、選択は終了します。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'DialogCursors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 307)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogCursors"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "追加用 マウスポインタ（システムカーソル）形状選択"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
