<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogPicture
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelFrame = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.LabelITP = New System.Windows.Forms.Label()
        Me.ButtonFore = New System.Windows.Forms.Button()
        Me.TextBoxFileName = New System.Windows.Forms.TextBox()
        Me.ComboBoxKAKUCHO = New System.Windows.Forms.ComboBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonDuplex = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonClearAll = New System.Windows.Forms.Button()
        Me.ComboBoxAdjust = New System.Windows.Forms.ComboBox()
        Me.CheckBoxColorChange = New System.Windows.Forms.CheckBox()
        Me.CheckBoxThreeMinutes = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoReSize = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelFrame.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelFrame
        '
        Me.PanelFrame.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelFrame.Controls.Add(Me.PictureBox1)
        Me.PanelFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFrame.Name = "PanelFrame"
        Me.PanelFrame.Padding = New System.Windows.Forms.Padding(4)
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonBack, Me.LabelITP, Me.ButtonFore, Me.TextBoxFileName, Me.ComboBoxKAKUCHO, Me.ButtonSave, Me.ButtonCopy, Me.ButtonDuplex, Me.ButtonDelete, Me.ButtonClearAll, Me.ComboBoxAdjust, Me.CheckBoxColorChange, Me.CheckBoxThreeMinutes, Me.CheckBoxAutoReSize})
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'ButtonBack
        '
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(30, 23)
        Me.ButtonBack.Text = "◀"
        Me.ToolTip1.SetToolTip(Me.ButtonBack, "前の画像")
        '
        'LabelITP
        '
        Me.LabelITP.Name = "LabelITP"
        Me.LabelITP.Size = New System.Drawing.Size(60, 23)
        Me.LabelITP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonFore
        '
        Me.ButtonFore.Name = "ButtonFore"
        Me.ButtonFore.Size = New System.Drawing.Size(30, 23)
        Me.ButtonFore.Text = "▶"
        Me.ToolTip1.SetToolTip(Me.ButtonFore, "次の画像")
        '
        'TextBoxFileName
        '
        Me.TextBoxFileName.Name = "TextBoxFileName"
        Me.TextBoxFileName.ReadOnly = True
        Me.TextBoxFileName.Size = New System.Drawing.Size(120, 19)
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName, "保存するファイル名（先頭名＋連番）")
        '
        'ComboBoxKAKUCHO
        '
        Me.ComboBoxKAKUCHO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKAKUCHO.Items.AddRange(New Object() {".bmp", ".gif", ".jpg", ".png", ".tif"})
        Me.ComboBoxKAKUCHO.Name = "ComboBoxKAKUCHO"
        Me.ComboBoxKAKUCHO.Size = New System.Drawing.Size(55, 20)
        Me.ToolTip1.SetToolTip(Me.ComboBoxKAKUCHO, "保存形式")
        '
        'ButtonSave
        '
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(45, 23)
        Me.ButtonSave.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.ButtonSave, "表示中の画像を、本体画面の保存先へ保存します。")
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(50, 23)
        Me.ButtonCopy.Text = "コピー"
        Me.ToolTip1.SetToolTip(Me.ButtonCopy, "表示中の画像をクリップボードへコピーします。")
        '
        'ButtonDuplex
        '
        Me.ButtonDuplex.Name = "ButtonDuplex"
        Me.ButtonDuplex.Size = New System.Drawing.Size(45, 23)
        Me.ButtonDuplex.Text = "複製"
        Me.ToolTip1.SetToolTip(Me.ButtonDuplex, "表示中の画像を複製します。")
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(45, 23)
        Me.ButtonDelete.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete, "表示中の画像を確認画面から削除します。")
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.Size = New System.Drawing.Size(60, 23)
        Me.ButtonClearAll.Text = "全削除"
        Me.ToolTip1.SetToolTip(Me.ButtonClearAll, "確認画面のすべての画像を削除します。")
        '
        'ComboBoxAdjust
        '
        Me.ComboBoxAdjust.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAdjust.Items.AddRange(New Object() {"無変換", "明るさ", "コントラスト", "彩度", "セピア", "ネガ", "RGB補正", "RGB調整", "RGB減色", "白黒/係数", "白黒/方式"})
        Me.ComboBoxAdjust.Name = "ComboBoxAdjust"
        Me.ComboBoxAdjust.Size = New System.Drawing.Size(100, 20)
        Me.ToolTip1.SetToolTip(Me.ComboBoxAdjust, "画質調整" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプション画面の調整値を使って、表示中の画像を調整した複製を作ります。")
        '
        'CheckBoxColorChange
        '
        Me.CheckBoxColorChange.Name = "CheckBoxColorChange"
        Me.CheckBoxColorChange.Size = New System.Drawing.Size(60, 23)
        Me.CheckBoxColorChange.Text = "枠色"
        Me.CheckBoxColorChange.ThreeState = True
        Me.ToolTip1.SetToolTip(Me.CheckBoxColorChange, "[枠色]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "☑：グレー５色を１秒おきに切替　■：RGB系７色を１秒おきに切替　☐：単色")
        '
        'CheckBoxThreeMinutes
        '
        Me.CheckBoxThreeMinutes.Name = "CheckBoxThreeMinutes"
        Me.CheckBoxThreeMinutes.Size = New System.Drawing.Size(80, 23)
        Me.CheckBoxThreeMinutes.Text = "自動消去"
        Me.ToolTip1.SetToolTip(Me.CheckBoxThreeMinutes, "[自動消去]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オプションで設定した時間が過ぎると、確認画面を閉じます。")
        '
        'CheckBoxAutoReSize
        '
        Me.CheckBoxAutoReSize.Name = "CheckBoxAutoReSize"
        Me.CheckBoxAutoReSize.Size = New System.Drawing.Size(95, 23)
        Me.CheckBoxAutoReSize.Text = "自動リサイズ"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoReSize, "[自動リサイズ]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　表示中の画像サイズに合わせて、確認画面の外枠サイズを変更します。")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'DialogPicture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.PanelFrame)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.MinimizeBox = False
        Me.Name = "DialogPicture"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "確認画面"
        Me.TopMost = True
        Me.PanelFrame.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelFrame As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents LabelITP As System.Windows.Forms.Label
    Friend WithEvents ButtonFore As System.Windows.Forms.Button
    Friend WithEvents TextBoxFileName As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxKAKUCHO As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents ButtonDuplex As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonClearAll As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAdjust As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxColorChange As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxThreeMinutes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoReSize As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
