Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonMBR4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBR4.Location = New System.Drawing.Point(46, 46)
        Me.ButtonMBR4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBR4.Name = "ButtonMBR4"
        Me.ButtonMBR4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBR4.TabIndex = 5
        Me.ButtonMBR4.TabStop = False
        Me.ButtonMBR4.Text = "↘"
        Me.ToolTip1.SetToolTip(Me.ButtonMBR4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBR4.UseVisualStyleBackColor = True
        '
        'ButtonMRT4
        '
        Me.ButtonMRT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMRT4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMRT4.Location = New System.Drawing.Point(46, 23)
        Me.ButtonMRT4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMRT4.Name = "ButtonMRT4"
        Me.ButtonMRT4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMRT4.TabIndex = 4
        Me.ButtonMRT4.TabStop = False
        Me.ButtonMRT4.Text = "→"
        Me.ToolTip1.SetToolTip(Me.ButtonMRT4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMRT4.UseVisualStyleBackColor = True
        '
        'ButtonMTR4
        '
        Me.ButtonMTR4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTR4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTR4.Location = New System.Drawing.Point(46, 0)
        Me.ButtonMTR4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTR4.Name = "ButtonMTR4"
        Me.ButtonMTR4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTR4.TabIndex = 3
        Me.ButtonMTR4.TabStop = False
        Me.ButtonMTR4.Text = "↗"
        Me.ToolTip1.SetToolTip(Me.ButtonMTR4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTR4.UseVisualStyleBackColor = True
        '
        'ButtonMTL4
        '
        Me.ButtonMTL4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTL4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTL4.Location = New System.Drawing.Point(0, 0)
        Me.ButtonMTL4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTL4.Name = "ButtonMTL4"
        Me.ButtonMTL4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTL4.TabIndex = 1
        Me.ButtonMTL4.Text = "↖"
        Me.ToolTip1.SetToolTip(Me.ButtonMTL4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTL4.UseVisualStyleBackColor = True
        '
        'ButtonMLF4
        '
        Me.ButtonMLF4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMLF4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMLF4.Location = New System.Drawing.Point(0, 23)
        Me.ButtonMLF4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMLF4.Name = "ButtonMLF4"
        Me.ButtonMLF4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMLF4.TabIndex = 8
        Me.ButtonMLF4.TabStop = False
        Me.ButtonMLF4.Text = "←"
        Me.ToolTip1.SetToolTip(Me.ButtonMLF4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMLF4.UseVisualStyleBackColor = True
        '
        'ButtonMBL4
        '
        Me.ButtonMBL4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBL4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBL4.Location = New System.Drawing.Point(0, 46)
        Me.ButtonMBL4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBL4.Name = "ButtonMBL4"
        Me.ButtonMBL4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBL4.TabIndex = 7
        Me.ButtonMBL4.TabStop = False
        Me.ButtonMBL4.Text = "↙"
        Me.ToolTip1.SetToolTip(Me.ButtonMBL4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBL4.UseVisualStyleBackColor = True
        '
        'ButtonMTP4
        '
        Me.ButtonMTP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMTP4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMTP4.Location = New System.Drawing.Point(23, 0)
        Me.ButtonMTP4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMTP4.Name = "ButtonMTP4"
        Me.ButtonMTP4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMTP4.TabIndex = 2
        Me.ButtonMTP4.TabStop = False
        Me.ButtonMTP4.Text = "↑"
        Me.ToolTip1.SetToolTip(Me.ButtonMTP4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMTP4.UseVisualStyleBackColor = True
        '
        'ButtonMBT4
        '
        Me.ButtonMBT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonMBT4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMBT4.Location = New System.Drawing.Point(23, 46)
        Me.ButtonMBT4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonMBT4.Name = "ButtonMBT4"
        Me.ButtonMBT4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonMBT4.TabIndex = 6
        Me.ButtonMBT4.TabStop = False
        Me.ButtonMBT4.Text = "↓"
        Me.ToolTip1.SetToolTip(Me.ButtonMBT4, "全体を１ピクセルずつ、各方向へ移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キーボードの矢印キーでも間欠的に移動できま" & _
                "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大まかに移動するにはタイトルバーをドラッグします。")
        Me.ButtonMBT4.UseVisualStyleBackColor = True
        '
        'ButtonTargetScope4
        '
        Me.TableLayoutPanel_RT.SetColumnSpan(Me.ButtonTargetScope4, 2)
        Me.ButtonTargetScope4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTargetScope4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTargetScope4.Location = New System.Drawing.Point(5, 76)
        Me.ButtonTargetScope4.Margin = New System.Windows.Forms.Padding(3, 0, 2, 1)
        Me.ButtonTargetScope4.Name = "ButtonTargetScope4"
        Me.ButtonTargetScope4.Size = New System.Drawing.Size(69, 34)
        Me.ButtonTargetScope4.TabIndex = 2
        Me.ButtonTargetScope4.Text = "照準を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.ToolTip1.SetToolTip(Me.ButtonTargetScope4, "位置決め用に、十字線による格子状のグリッドを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "枠のボタン位置に頼るよりも正確に、中央の位置合わせ" & _
                "ができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もう一度押せば消去できます。撮影時には消去しておくと良いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) _
                & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体の移動にも追従します。サイズ変更時はチラつきますので" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一旦消去して、サイズ変更後に再度表示すると良" & _
                "いでしょう。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示がズレた場合も一旦消去後の再表示で正確性が回復します。")
        Me.ButtonTargetScope4.UseVisualStyleBackColor = True
        '
        'RB_tif4
        '
        Me.RB_tif4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_tif4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_tif4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_tif4.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_tif4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_tif4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_tif4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_tif4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RB_tif4.Location = New System.Drawing.Point(0, 80)
        Me.RB_tif4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_tif4.Name = "RB_tif4"
        Me.RB_tif4.Size = New System.Drawing.Size(69, 20)
        Me.RB_tif4.TabIndex = 4
        Me.RB_tif4.Text = "TIFF"
        Me.RB_tif4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_tif4, "画像ファイルの保存形式を、TIFF形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有" & _
                "効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIFFは可逆圧縮の画像形式です。ファイルサイズはこの中で２番目に大きくな" & _
                "ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "高機能な" & _
                "形式ですが、対応ソフトがやや少ない傾向があります。")
        Me.RB_tif4.UseVisualStyleBackColor = False
        '
        'RB_png4
        '
        Me.RB_png4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_png4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_png4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_png4.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_png4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_png4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_png4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_png4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RB_png4.Location = New System.Drawing.Point(0, 60)
        Me.RB_png4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_png4.Name = "RB_png4"
        Me.RB_png4.Size = New System.Drawing.Size(69, 20)
        Me.RB_png4.TabIndex = 3
        Me.RB_png4.Text = "PNG"
        Me.RB_png4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_png4, "画像ファイルの保存形式を、PNG形式で保存します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "形式は保存時点の指定になります。保存前なら撮影後に変更しても有" & _
                "効です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PNGは可逆圧縮の画像形式です。ファイルサイズはこの中での３番目になります" & _
                "。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルカラー対応で、色数は1,677万色(16,777,216=256x256x256:R,G,B)です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "劣化しませんが、J" & _
                "PEGほどには圧縮されません。")
        Me.RB_png4.UseVisualStyleBackColor = False
        '
        'RB_jpg4
        '
        Me.RB_jpg4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_jpg4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_jpg4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_jpg4.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_jpg4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_jpg4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_jpg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_jpg4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RB_jpg4.Location = New System.Drawing.Point(0, 40)
        Me.RB_jpg4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_jpg4.Name = "RB_jpg4"
        Me.RB_jpg4.Size = New System.Drawing.Size(69, 20)
        Me.RB_jpg4.TabIndex = 2
        Me.RB_jpg4.Text = "JPEG"
        Me.RB_jpg4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_jpg4, resources.GetString("RB_jpg4.ToolTip"))
        Me.RB_jpg4.UseVisualStyleBackColor = False
        '
        'RB_gif4
        '
        Me.RB_gif4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_gif4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_gif4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_gif4.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_gif4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_gif4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_gif4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_gif4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RB_gif4.Location = New System.Drawing.Point(0, 20)
        Me.RB_gif4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_gif4.Name = "RB_gif4"
        Me.RB_gif4.Size = New System.Drawing.Size(69, 20)
        Me.RB_gif4.TabIndex = 1
        Me.RB_gif4.Text = "GIF"
        Me.RB_gif4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_gif4, resources.GetString("RB_gif4.ToolTip"))
        Me.RB_gif4.UseVisualStyleBackColor = False
        '
        'RB_bmp4
        '
        Me.RB_bmp4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_bmp4.Checked = True
        Me.RB_bmp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RB_bmp4.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RB_bmp4.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RB_bmp4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Info
        Me.RB_bmp4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.RB_bmp4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RB_bmp4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RB_bmp4.Location = New System.Drawing.Point(0, 0)
        Me.RB_bmp4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_bmp4.Name = "RB_bmp4"
        Me.RB_bmp4.Size = New System.Drawing.Size(69, 20)
        Me.RB_bmp4.TabIndex = 0
        Me.RB_bmp4.TabStop = True
        Me.RB_bmp4.Text = "BMP"
        Me.RB_bmp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.RB_bmp4, resources.GetString("RB_bmp4.ToolTip"))
        Me.RB_bmp4.UseVisualStyleBackColor = False
        '
        'ButtonOpenFolder4
        '
        Me.ButtonOpenFolder4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOpenFolder4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenFolder4.Location = New System.Drawing.Point(5, 48)
        Me.ButtonOpenFolder4.Margin = New System.Windows.Forms.Padding(5, 0, 0, 1)
        Me.ButtonOpenFolder4.Name = "ButtonOpenFolder4"
        Me.ButtonOpenFolder4.Size = New System.Drawing.Size(33, 23)
        Me.ButtonOpenFolder4.TabIndex = 10
        Me.ButtonOpenFolder4.TabStop = False
        Me.ButtonOpenFolder4.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.ButtonOpenFolder4, "開く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　保存先のフォルダを、エクスプローラ形式で開きます。")
        Me.ButtonOpenFolder4.UseVisualStyleBackColor = True
        '
        'ButtonSaveFolder4
        '
        Me.TableLayoutPanel_RB2.SetColumnSpan(Me.ButtonSaveFolder4, 2)
        Me.ButtonSaveFolder4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSaveFolder4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSaveFolder4.Location = New System.Drawing.Point(5, 24)
        Me.ButtonSaveFolder4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 1)
        Me.ButtonSaveFolder4.Name = "ButtonSaveFolder4"
        Me.ButtonSaveFolder4.Size = New System.Drawing.Size(70, 23)
        Me.ButtonSaveFolder4.TabIndex = 9
        Me.ButtonSaveFolder4.TabStop = False
        Me.ButtonSaveFolder4.Text = "保存先"
        Me.ToolTip1.SetToolTip(Me.ButtonSaveFolder4, "保存先" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　画像ファイルを保存する場所（フォルダ）を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ファ" & _
                "イルはそのフォルダ内に「先頭名（＆連番）.bmp」のように保存されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番は使わずにファイル名（先頭名）を個別に変えることもできますが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は、自" & _
                "動連番化しておくと便利です。")
        Me.ButtonSaveFolder4.UseVisualStyleBackColor = True
        '
        'NumericUpDownKeta4
        '
        Me.NumericUpDownKeta4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownKeta4.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownKeta4.Location = New System.Drawing.Point(5, 95)
        Me.NumericUpDownKeta4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownKeta4.Name = "NumericUpDownKeta4"
        Me.NumericUpDownKeta4.Size = New System.Drawing.Size(34, 19)
        Me.NumericUpDownKeta4.TabIndex = 6
        Me.NumericUpDownKeta4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownKeta4, "ファイル名に付ける連番の桁数を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影・保存する場合は 自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) _
                & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１桁など少ない桁数では簡単に重複する可能性があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "なお、個別にファイル名を設定するなどで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連番が不要な場合は、桁数をゼロに設定してください。")
        Me.NumericUpDownKeta4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'TextBoxFileName4
        '
        Me.TextBoxFileName4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFileName4.Location = New System.Drawing.Point(5, 51)
        Me.TextBoxFileName4.Name = "TextBoxFileName4"
        Me.TextBoxFileName4.Size = New System.Drawing.Size(71, 19)
        Me.TextBoxFileName4.TabIndex = 4
        Me.TextBoxFileName4.Text = "FileName"
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName4, "保存する際の、ファイル名（の先頭部分）を入力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄に連番がある場合には、" & _
                "この欄の文字列に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　次の欄の連番とを合わせてファイル名とします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "拡張子は上段で選択済みの画像ファ" & _
                "イル種別となります。")
        '
        'TextBoxNumbering4
        '
        Me.TextBoxNumbering4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumbering4.Location = New System.Drawing.Point(5, 73)
        Me.TextBoxNumbering4.Name = "TextBoxNumbering4"
        Me.TextBoxNumbering4.Size = New System.Drawing.Size(71, 19)
        Me.TextBoxNumbering4.TabIndex = 5
        Me.TextBoxNumbering4.Text = "000"
        Me.ToolTip1.SetToolTip(Me.TextBoxNumbering4, "ファイル名に付ける連番の開始番号を指定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数枚を続けて撮影する場合は自動連番が便利です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "連番の桁数は、次の欄で指定します。")
        '
        'NumericUpDownSec2
        '
        Me.NumericUpDownSec2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSec2.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownSec2.Location = New System.Drawing.Point(452, 57)
        Me.NumericUpDownSec2.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownSec2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSec2.Name = "NumericUpDownSec2"
        Me.NumericUpDownSec2.Size = New System.Drawing.Size(36, 19)
        Me.NumericUpDownSec2.TabIndex = 7
        Me.NumericUpDownSec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSec2, "タイマー撮影をおこなう場合の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実際の撮影がおこなわれるまでの時間を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "秒数で指定します。")
        Me.NumericUpDownSec2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownSec4
        '
        Me.NumericUpDownSec4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSec4.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownSec4.Location = New System.Drawing.Point(41, 95)
        Me.NumericUpDownSec4.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownSec4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSec4.Name = "NumericUpDownSec4"
        Me.NumericUpDownSec4.Size = New System.Drawing.Size(34, 19)
        Me.NumericUpDownSec4.TabIndex = 7
        Me.NumericUpDownSec4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSec4, "タイマー撮影をおこなう場合の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実際の撮影がおこなわれるまでの時間を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "秒数で指定します。")
        Me.NumericUpDownSec4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownSec3
        '
        Me.NumericUpDownSec3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownSec3.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownSec3.Location = New System.Drawing.Point(42, 95)
        Me.NumericUpDownSec3.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDownSec3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSec3.Name = "NumericUpDownSec3"
        Me.NumericUpDownSec3.Size = New System.Drawing.Size(34, 19)
        Me.NumericUpDownSec3.TabIndex = 7
        Me.NumericUpDownSec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSec3, "タイマー撮影をおこなう場合の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実際の撮影がおこなわれるまでの時間を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "秒数で指定します。")
        Me.NumericUpDownSec3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBoxCursor2
        '
        Me.CheckBoxCursor2.AutoSize = True
        Me.CheckBoxCursor2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBoxCursor2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxCursor2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCursor2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxCursor2.Location = New System.Drawing.Point(78, 43)
        Me.CheckBoxCursor2.Margin = New System.Windows.Forms.Padding(2, 3, 0, 0)
        Me.CheckBoxCursor2.Name = "CheckBoxCursor2"
        Me.CheckBoxCursor2.Size = New System.Drawing.Size(33, 32)
        Me.CheckBoxCursor2.TabIndex = 3
        Me.CheckBoxCursor2.TabStop = False
        Me.CheckBoxCursor2.Tag = "3"
        Me.CheckBoxCursor2.Text = "追加"
        Me.CheckBoxCursor2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxCursor2, "[ポインタ追加]　　マウスのポインタ（システムカーソル）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に追加する場合は、こ" & _
                "こにチェックを入れておきます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 の際のみ、右に表示中のポインタが 追加されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（背景色などの状況により、色や位置などが若" & _
                "干異なる場合があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポインタの種類は 右の画像をクリックして 選択肢から簡単に変更できます。")
        Me.CheckBoxCursor2.UseVisualStyleBackColor = True
        '
        'CheckBoxCursor3
        '
        Me.CheckBoxCursor3.AutoSize = True
        Me.CheckBoxCursor3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBoxCursor3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCursor3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxCursor3.Location = New System.Drawing.Point(6, 114)
        Me.CheckBoxCursor3.Margin = New System.Windows.Forms.Padding(4, 3, 0, 4)
        Me.CheckBoxCursor3.Name = "CheckBoxCursor3"
        Me.CheckBoxCursor3.Size = New System.Drawing.Size(33, 32)
        Me.CheckBoxCursor3.TabIndex = 3
        Me.CheckBoxCursor3.TabStop = False
        Me.CheckBoxCursor3.Tag = "3"
        Me.CheckBoxCursor3.Text = "追加"
        Me.CheckBoxCursor3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxCursor3, "[ポインタ追加]　　マウスのポインタ（システムカーソル）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に追加する場合は、こ" & _
                "こにチェックを入れておきます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 の際のみ、右に表示中のポインタが 追加されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（背景色などの状況により、色や位置などが若" & _
                "干異なる場合があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポインタの種類は 右の画像をクリックして 選択肢から簡単に変更できます。")
        Me.CheckBoxCursor3.UseVisualStyleBackColor = True
        '
        'CheckBoxCursor4
        '
        Me.CheckBoxCursor4.AutoSize = True
        Me.CheckBoxCursor4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBoxCursor4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxCursor4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxCursor4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxCursor4.Location = New System.Drawing.Point(6, 114)
        Me.CheckBoxCursor4.Margin = New System.Windows.Forms.Padding(4, 3, 0, 4)
        Me.CheckBoxCursor4.Name = "CheckBoxCursor4"
        Me.CheckBoxCursor4.Size = New System.Drawing.Size(33, 32)
        Me.CheckBoxCursor4.TabIndex = 3
        Me.CheckBoxCursor4.TabStop = False
        Me.CheckBoxCursor4.Tag = "3"
        Me.CheckBoxCursor4.Text = "追加"
        Me.CheckBoxCursor4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxCursor4, "[ポインタ追加]　　マウスのポインタ（システムカーソル）を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "撮影画像に追加する場合は、こ" & _
                "こにチェックを入れておきます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 の際のみ、右に表示中のポインタが 追加されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（背景色などの状況により、色や位置などが若" & _
                "干異なる場合があります。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポインタの種類は 右の画像をクリックして 選択肢から簡単に変更できます。")
        Me.CheckBoxCursor4.UseVisualStyleBackColor = True
        '
        'LabelCursor2
        '
        Me.LabelCursor2.AutoSize = True
        Me.LabelCursor2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCursor2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCursor2.Location = New System.Drawing.Point(111, 40)
        Me.LabelCursor2.Margin = New System.Windows.Forms.Padding(0, 0, 4, 0)
        Me.LabelCursor2.Name = "LabelCursor2"
        Me.LabelCursor2.Size = New System.Drawing.Size(35, 35)
        Me.LabelCursor2.TabIndex = 4
        Me.LabelCursor2.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.LabelCursor2, "[選択中の追加ポインタ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 用のマウスポインタ（システムカー" & _
                "ソル）は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると 選択肢が表示されて 簡単に変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色" & _
                "が緑色　→　追加有効" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色が灰色　→　追加無効")
        '
        'LabelCursor3
        '
        Me.LabelCursor3.AutoSize = True
        Me.LabelCursor3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCursor3.Location = New System.Drawing.Point(39, 111)
        Me.LabelCursor3.Margin = New System.Windows.Forms.Padding(0, 0, 2, 4)
        Me.LabelCursor3.Name = "LabelCursor3"
        Me.LabelCursor3.Size = New System.Drawing.Size(35, 35)
        Me.LabelCursor3.TabIndex = 4
        Me.LabelCursor3.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.LabelCursor3, "[選択中の追加ポインタ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 用のマウスポインタ（システムカー" & _
                "ソル）は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると 選択肢が表示されて 簡単に変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色" & _
                "が緑色　→　追加有効" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色が灰色　→　追加無効")
        '
        'LabelCursor4
        '
        Me.LabelCursor4.AutoSize = True
        Me.LabelCursor4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCursor4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelCursor4.Location = New System.Drawing.Point(39, 111)
        Me.LabelCursor4.Margin = New System.Windows.Forms.Padding(0, 0, 2, 4)
        Me.LabelCursor4.Name = "LabelCursor4"
        Me.LabelCursor4.Size = New System.Drawing.Size(35, 35)
        Me.LabelCursor4.TabIndex = 4
        Me.LabelCursor4.Tag = "3"
        Me.ToolTip1.SetToolTip(Me.LabelCursor4, "[選択中の追加ポインタ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全画面 または タイマー撮影 用のマウスポインタ（システムカー" & _
                "ソル）は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックすると 選択肢が表示されて 簡単に変更できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色" & _
                "が緑色　→　追加有効" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　背景色が灰色　→　追加無効")
        '
        'CheckBoxFullScreen4
        '
        Me.CheckBoxFullScreen4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxFullScreen4.AutoSize = True
        Me.CheckBoxFullScreen4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxFullScreen4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFullScreen4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Magenta
        Me.CheckBoxFullScreen4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxFullScreen4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFullScreen4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxFullScreen4.Location = New System.Drawing.Point(1, 115)
        Me.CheckBoxFullScreen4.Margin = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.CheckBoxFullScreen4.Name = "CheckBoxFullScreen4"
        Me.CheckBoxFullScreen4.Size = New System.Drawing.Size(37, 21)
        Me.CheckBoxFullScreen4.TabIndex = 13
        Me.CheckBoxFullScreen4.TabStop = False
        Me.CheckBoxFullScreen4.Tag = ""
        Me.CheckBoxFullScreen4.Text = "全体"
        Me.CheckBoxFullScreen4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFullScreen4, resources.GetString("CheckBoxFullScreen4.ToolTip"))
        Me.CheckBoxFullScreen4.UseVisualStyleBackColor = True
        '
        'CheckBoxFullScreen3
        '
        Me.CheckBoxFullScreen3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxFullScreen3.AutoSize = True
        Me.CheckBoxFullScreen3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxFullScreen3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFullScreen3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Magenta
        Me.CheckBoxFullScreen3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxFullScreen3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFullScreen3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxFullScreen3.Location = New System.Drawing.Point(1, 115)
        Me.CheckBoxFullScreen3.Margin = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.CheckBoxFullScreen3.Name = "CheckBoxFullScreen3"
        Me.CheckBoxFullScreen3.Size = New System.Drawing.Size(37, 21)
        Me.CheckBoxFullScreen3.TabIndex = 13
        Me.CheckBoxFullScreen3.TabStop = False
        Me.CheckBoxFullScreen3.Tag = ""
        Me.CheckBoxFullScreen3.Text = "全体"
        Me.CheckBoxFullScreen3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFullScreen3, resources.GetString("CheckBoxFullScreen3.ToolTip"))
        Me.CheckBoxFullScreen3.UseVisualStyleBackColor = True
        '
        'CheckBoxFullScreen2
        '
        Me.CheckBoxFullScreen2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxFullScreen2.AutoSize = True
        Me.CheckBoxFullScreen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxFullScreen2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBoxFullScreen2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Magenta
        Me.CheckBoxFullScreen2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxFullScreen2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxFullScreen2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBoxFullScreen2.Location = New System.Drawing.Point(80, 37)
        Me.CheckBoxFullScreen2.Margin = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.CheckBoxFullScreen2.Name = "CheckBoxFullScreen2"
        Me.CheckBoxFullScreen2.Size = New System.Drawing.Size(40, 21)
        Me.CheckBoxFullScreen2.TabIndex = 13
        Me.CheckBoxFullScreen2.TabStop = False
        Me.CheckBoxFullScreen2.Tag = ""
        Me.CheckBoxFullScreen2.Text = "全体"
        Me.CheckBoxFullScreen2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CheckBoxFullScreen2, resources.GetString("CheckBoxFullScreen2.ToolTip"))
        Me.CheckBoxFullScreen2.UseVisualStyleBackColor = True
        '
        'ButtonShutter3
        '
        Me.TableLayoutPanel_LB.SetColumnSpan(Me.ButtonShutter3, 2)
        Me.ButtonShutter3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonShutter3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonShutter3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShutter3.Location = New System.Drawing.Point(0, 84)
        Me.ButtonShutter3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonShutter3.Name = "ButtonShutter3"
        Me.ButtonShutter3.Size = New System.Drawing.Size(80, 30)
        Me.ButtonShutter3.TabIndex = 12
        Me.ButtonShutter3.Text = "撮影"
        Me.ToolTip1.SetToolTip(Me.ButtonShutter3, resources.GetString("ButtonShutter3.ToolTip"))
        Me.ButtonShutter3.UseVisualStyleBackColor = True
        '
        'ButtonShutter4
        '
        Me.TableLayoutPanel_RB.SetColumnSpan(Me.ButtonShutter4, 2)
        Me.ButtonShutter4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonShutter4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonShutter4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShutter4.Location = New System.Drawing.Point(0, 84)
        Me.ButtonShutter4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonShutter4.Name = "ButtonShutter4"
        Me.ButtonShutter4.Size = New System.Drawing.Size(80, 30)
        Me.ButtonShutter4.TabIndex = 12
        Me.ButtonShutter4.Text = "撮影"
        Me.ToolTip1.SetToolTip(Me.ButtonShutter4, resources.GetString("ButtonShutter4.ToolTip"))
        Me.ButtonShutter4.UseVisualStyleBackColor = True
        '
        'ButtonShutter2
        '
        Me.TableLayoutPanel_TR.SetColumnSpan(Me.ButtonShutter2, 2)
        Me.ButtonShutter2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonShutter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonShutter2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShutter2.Location = New System.Drawing.Point(79, 6)
        Me.ButtonShutter2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonShutter2.Name = "ButtonShutter2"
        Me.ButtonShutter2.Size = New System.Drawing.Size(87, 30)
        Me.ButtonShutter2.TabIndex = 12
        Me.ButtonShutter2.Text = "撮影"
        Me.ToolTip1.SetToolTip(Me.ButtonShutter2, resources.GetString("ButtonShutter2.ToolTip"))
        Me.ButtonShutter2.UseVisualStyleBackColor = True
        '
        'ButtonCTR2
        '
        Me.ButtonCTR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCTR2.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCTR2.Location = New System.Drawing.Point(23, 23)
        Me.ButtonCTR2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCTR2.Name = "ButtonCTR2"
        Me.ButtonCTR2.Size = New System.Drawing.Size(23, 23)
        Me.ButtonCTR2.TabIndex = 9
        Me.ButtonCTR2.TabStop = False
        Me.ButtonCTR2.Text = "□"
        Me.ToolTip1.SetToolTip(Me.ButtonCTR2, "中央へ移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　撮影対象域がお使いのディスプレイの中央になるよう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　全体を移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（移動先の位置の詳細はオプション画面で選択できます。）")
        Me.ButtonCTR2.UseVisualStyleBackColor = True
        '
        'ButtonCTR3
        '
        Me.ButtonCTR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCTR3.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCTR3.Location = New System.Drawing.Point(23, 23)
        Me.ButtonCTR3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCTR3.Name = "ButtonCTR3"
        Me.ButtonCTR3.Size = New System.Drawing.Size(23, 23)
        Me.ButtonCTR3.TabIndex = 9
        Me.ButtonCTR3.TabStop = False
        Me.ButtonCTR3.Text = "□"
        Me.ToolTip1.SetToolTip(Me.ButtonCTR3, "中央へ移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　撮影対象域がお使いのディスプレイの中央になるよう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　全体を移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（移動先の位置の詳細はオプション画面で選択できます。）")
        Me.ButtonCTR3.UseVisualStyleBackColor = True
        '
        'ButtonCTR4
        '
        Me.ButtonCTR4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCTR4.Font = New System.Drawing.Font("Quivira", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCTR4.Location = New System.Drawing.Point(23, 23)
        Me.ButtonCTR4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCTR4.Name = "ButtonCTR4"
        Me.ButtonCTR4.Size = New System.Drawing.Size(23, 23)
        Me.ButtonCTR4.TabIndex = 9
        Me.ButtonCTR4.TabStop = False
        Me.ButtonCTR4.Text = "□"
        Me.ToolTip1.SetToolTip(Me.ButtonCTR4, "中央へ移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　撮影対象域がお使いのディスプレイの中央になるよう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　全体を移動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（移動先の位置の詳細はオプション画面で選択できます。）")
        Me.ButtonCTR4.UseVisualStyleBackColor = True
        '
        'ButtonOption4
        '
        Me.TableLayoutPanel_RB2.SetColumnSpan(Me.ButtonOption4, 2)
        Me.ButtonOption4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOption4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOption4.Location = New System.Drawing.Point(5, 0)
        Me.ButtonOption4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 1)
        Me.ButtonOption4.Name = "ButtonOption4"
        Me.ButtonOption4.Size = New System.Drawing.Size(70, 23)
        Me.ButtonOption4.TabIndex = 8
        Me.ButtonOption4.Text = "オプション"
        Me.ToolTip1.SetToolTip(Me.ButtonOption4, "オプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプション機能の画面を表示して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　各種の設定または調整等をおこないます。")
        Me.ButtonOption4.UseVisualStyleBackColor = True
        '
        'ButtonOption2
        '
        Me.TableLayoutPanel_TR2.SetColumnSpan(Me.ButtonOption2, 2)
        Me.ButtonOption2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOption2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOption2.Location = New System.Drawing.Point(3, 0)
        Me.ButtonOption2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 1)
        Me.ButtonOption2.Name = "ButtonOption2"
        Me.ButtonOption2.Size = New System.Drawing.Size(70, 23)
        Me.ButtonOption2.TabIndex = 8
        Me.ButtonOption2.Text = "オプション"
        Me.ToolTip1.SetToolTip(Me.ButtonOption2, "オプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプション機能の画面を表示して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　各種の設定または調整等をおこないます。")
        Me.ButtonOption2.UseVisualStyleBackColor = True
        '
        'ButtonOption3
        '
        Me.TableLayoutPanel_LB2.SetColumnSpan(Me.ButtonOption3, 2)
        Me.ButtonOption3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOption3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOption3.Location = New System.Drawing.Point(5, 0)
        Me.ButtonOption3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 1)
        Me.ButtonOption3.Name = "ButtonOption3"
        Me.ButtonOption3.Size = New System.Drawing.Size(70, 23)
        Me.ButtonOption3.TabIndex = 8
        Me.ButtonOption3.Text = "オプション"
        Me.ToolTip1.SetToolTip(Me.ButtonOption3, "オプション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプション機能の画面を表示して" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "　各種の設定または調整等をおこないます。")
        Me.ButtonOption3.UseVisualStyleBackColor = True
        '
        'ButtonDiagPic4
        '
        Me.ButtonDiagPic4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDiagPic4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDiagPic4.Location = New System.Drawing.Point(38, 48)
        Me.ButtonDiagPic4.Margin = New System.Windows.Forms.Padding(0, 0, 5, 1)
        Me.ButtonDiagPic4.Name = "ButtonDiagPic4"
        Me.ButtonDiagPic4.Size = New System.Drawing.Size(37, 23)
        Me.ButtonDiagPic4.TabIndex = 11
        Me.ButtonDiagPic4.TabStop = False
        Me.ButtonDiagPic4.Text = "確認"
        Me.ToolTip1.SetToolTip(Me.ButtonDiagPic4, "確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面を再表示できます。")
        Me.ButtonDiagPic4.UseVisualStyleBackColor = True
        '
        'ButtonDiagPic3
        '
        Me.ButtonDiagPic3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDiagPic3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDiagPic3.Location = New System.Drawing.Point(38, 48)
        Me.ButtonDiagPic3.Margin = New System.Windows.Forms.Padding(0, 0, 5, 1)
        Me.ButtonDiagPic3.Name = "ButtonDiagPic3"
        Me.ButtonDiagPic3.Size = New System.Drawing.Size(37, 23)
        Me.ButtonDiagPic3.TabIndex = 11
        Me.ButtonDiagPic3.TabStop = False
        Me.ButtonDiagPic3.Text = "確認"
        Me.ToolTip1.SetToolTip(Me.ButtonDiagPic3, "確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面を再表示できます。")
        Me.ButtonDiagPic3.UseVisualStyleBackColor = True
        '
        'ButtonDiagPic2
        '
        Me.ButtonDiagPic2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDiagPic2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDiagPic2.Location = New System.Drawing.Point(36, 48)
        Me.ButtonDiagPic2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 1)
        Me.ButtonDiagPic2.Name = "ButtonDiagPic2"
        Me.ButtonDiagPic2.Size = New System.Drawing.Size(37, 23)
        Me.ButtonDiagPic2.TabIndex = 11
        Me.ButtonDiagPic2.TabStop = False
        Me.ButtonDiagPic2.Text = "確認"
        Me.ToolTip1.SetToolTip(Me.ButtonDiagPic2, "確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　確認画面を再表示できます。")
        Me.ButtonDiagPic2.UseVisualStyleBackColor = True
        '
        'LabelFolderPath2
        '
        Me.LabelFolderPath2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFolderPath2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFolderPath2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFolderPath2.Location = New System.Drawing.Point(221, 34)
        Me.LabelFolderPath2.Name = "LabelFolderPath2"
        Me.LabelFolderPath2.Size = New System.Drawing.Size(267, 19)
        Me.LabelFolderPath2.TabIndex = 18
        Me.LabelFolderPath2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelFolderPath2, "画像ファイルの保存先となるフォルダ（パス）を表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "フォルダパスは正しく入力される必要があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先が実在しなければ、保存はできません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックするか、「保存先」ボタンから表示される画面で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォルダの" &
                "階層構造をマウスで選べば、簡単・確実に設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先として新しくフォルダを設けることも可能です。")
        '
        'LabelFolderPath3
        '
        Me.LabelFolderPath3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelFolderPath3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFolderPath3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFolderPath3.Location = New System.Drawing.Point(5, 29)
        Me.LabelFolderPath3.Name = "LabelFolderPath3"
        Me.LabelFolderPath3.Size = New System.Drawing.Size(71, 19)
        Me.LabelFolderPath3.TabIndex = 18
        Me.LabelFolderPath3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelFolderPath3, "画像ファイルの保存先となるフォルダ（パス）を表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "フォルダパスは正しく入力される必要があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先が実在しなければ、保存はできません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックするか、「保存先」ボタンから表示される画面で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォルダの" &
                "階層構造をマウスで選べば、簡単・確実に設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先として新しくフォルダを設けることも可能です。")
        '
        'LabelFolderPath4
        '
        Me.LabelFolderPath4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelFolderPath4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFolderPath4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFolderPath4.Location = New System.Drawing.Point(5, 29)
        Me.LabelFolderPath4.Name = "LabelFolderPath4"
        Me.LabelFolderPath4.Size = New System.Drawing.Size(71, 19)
        Me.LabelFolderPath4.TabIndex = 18
        Me.LabelFolderPath4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelFolderPath4, "画像ファイルの保存先となるフォルダ（パス）を表示しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "フォルダパスは正しく入力される必要があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先が実在しなければ、保存はできません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここをクリックするか、「保存先」ボタンから表示される画面で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フォルダの" &
                "階層構造をマウスで選べば、簡単・確実に設定できます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存先として新しくフォルダを設けることも可能です。")
        '
        'ButtonExTimer2
        '
        Me.ButtonExTimer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExTimer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExTimer2.Location = New System.Drawing.Point(120, 36)
        Me.ButtonExTimer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonExTimer2.Name = "ButtonExTimer2"
        Me.ButtonExTimer2.Size = New System.Drawing.Size(46, 23)
        Me.ButtonExTimer2.TabIndex = 14
        Me.ButtonExTimer2.TabStop = False
        Me.ButtonExTimer2.Text = "Timer"
        Me.ToolTip1.SetToolTip(Me.ButtonExTimer2, resources.GetString("ButtonExTimer2.ToolTip"))
        Me.ButtonExTimer2.UseVisualStyleBackColor = True
        '
        'ButtonExTimer3
        '
        Me.ButtonExTimer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExTimer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExTimer3.Location = New System.Drawing.Point(38, 114)
        Me.ButtonExTimer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonExTimer3.Name = "ButtonExTimer3"
        Me.ButtonExTimer3.Size = New System.Drawing.Size(42, 23)
        Me.ButtonExTimer3.TabIndex = 14
        Me.ButtonExTimer3.TabStop = False
        Me.ButtonExTimer3.Text = "Timer"
        Me.ToolTip1.SetToolTip(Me.ButtonExTimer3, resources.GetString("ButtonExTimer3.ToolTip"))
        Me.ButtonExTimer3.UseVisualStyleBackColor = True
        '
        'ButtonExTimer4
        '
        Me.ButtonExTimer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExTimer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExTimer4.Location = New System.Drawing.Point(38, 114)
        Me.ButtonExTimer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonExTimer4.Name = "ButtonExTimer4"
        Me.ButtonExTimer4.Size = New System.Drawing.Size(42, 23)
        Me.ButtonExTimer4.TabIndex = 14
        Me.ButtonExTimer4.TabStop = False
        Me.ButtonExTimer4.Text = "Timer"
        Me.ToolTip1.SetToolTip(Me.ButtonExTimer4, resources.GetString("ButtonExTimer4.ToolTip"))
        Me.ButtonExTimer4.UseVisualStyleBackColor = True
        '
        'Label_ControlMaximize
        '
        Me.Label_ControlMaximize.AutoSize = True
        Me.Label_ControlMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_ControlMaximize.Location = New System.Drawing.Point(768, 0)
        Me.Label_ControlMaximize.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Label_ControlMaximize.Name = "Label_ControlMaximize"
        Me.Label_ControlMaximize.Padding = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Label_ControlMaximize.Size = New System.Drawing.Size(22, 20)
        Me.Label_ControlMaximize.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Label_ControlMaximize, "最大化")
        '
        'Label_ControlMinimize
        '
        Me.Label_ControlMinimize.AutoSize = True
        Me.Label_ControlMinimize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ControlMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
