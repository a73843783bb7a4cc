<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.LabelSerialNumber = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.RadioButton2 = New System.Windows.Forms.RadioButton()
    Me.RadioButton1 = New System.Windows.Forms.RadioButton()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.LabelLabel = New System.Windows.Forms.Label()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.LabelActive = New System.Windows.Forms.Label()
    Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
    Me.ButtonCancel = New System.Windows.Forms.Button()
    Me.ButtonOK = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.TableLayoutPanel2.SuspendLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.TableLayoutPanel5.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TableLayoutPanel2
    '
    Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.TableLayoutPanel2.ColumnCount = 4
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
    Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 2, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
    Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 2)
    Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 0, 0)
    Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
    Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
    Me.TableLayoutPanel2.RowCount = 3
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(508, 367)
    Me.TableLayoutPanel2.TabIndex = 13
    '
    'PictureBox2
    '
    Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PictureBox2.Image = My.Resources.Resources.FrameCapture60
    Me.PictureBox2.InitialImage = My.Resources.Resources.FrameCapture60
    Me.PictureBox2.Location = New System.Drawing.Point(446, 1)
    Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
    Me.PictureBox2.TabIndex = 20
    Me.PictureBox2.TabStop = False
    Me.ToolTip1.SetToolTip(Me.PictureBox2, "ここをクリックすると、ご利用の Webブラウザを使って" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当アプリ本体の概要ペー" & _
        "ジを表示します。")
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Indigo
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.Label1.Location = New System.Drawing.Point(62, 1)
    Me.Label1.Margin = New System.Windows.Forms.Padding(0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(383, 60)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "********** の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アクティベーション（有効化）をおこない" & _
        "ます。"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.SystemColors.Control
    Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 3)
    Me.Panel1.Controls.Add(Me.Label6)
    Me.Panel1.Controls.Add(Me.LabelSerialNumber)
    Me.Panel1.Controls.Add(Me.Label5)
    Me.Panel1.Controls.Add(Me.Label3)
    Me.Panel1.Controls.Add(Me.Label2)
    Me.Panel1.Controls.Add(Me.RadioButton2)
    Me.Panel1.Controls.Add(Me.RadioButton1)
    Me.Panel1.Controls.Add(Me.TextBox1)
    Me.Panel1.Controls.Add(Me.Button1)
    Me.Panel1.Controls.Add(Me.LabelLabel)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(1, 62)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(505, 263)
    Me.Panel1.TabIndex = 17
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label6.Location = New System.Drawing.Point(25, 28)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(308, 18)
    Me.Label6.TabIndex = 29
    Me.Label6.Text = "当アプリ固有の「シリアル番号」は、次のとおりです。"
    '
    'LabelSerialNumber
    '
    Me.LabelSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LabelSerialNumber.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelSerialNumber.Location = New System.Drawing.Point(28, 46)
    Me.LabelSerialNumber.Name = "LabelSerialNumber"
    Me.LabelSerialNumber.Size = New System.Drawing.Size(450, 29)
    Me.LabelSerialNumber.TabIndex = 28
    Me.LabelSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label5.Location = New System.Drawing.Point(39, 187)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(404, 18)
    Me.Label5.TabIndex = 27
    Me.Label5.Text = "保存していただいた「登録キー」を選択して［ＯＫ］を押してください。"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label3.Location = New System.Drawing.Point(72, 131)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(388, 36)
    Me.Label3.TabIndex = 26
    Me.Label3.Text = "この処理をおこなうには、事前に購入した「登録キー」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ダウンロードして わかりやすい場" & _
        "所へ 保存しておくことが必要です。"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label2.Location = New System.Drawing.Point(25, 87)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(392, 36)
    Me.Label2.TabIndex = 25
    Me.Label2.Text = "ここでは、アクティベーション（有効化）の処理をおこない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "シェアウェア登録していただいた当アプリの、" & _
        "利用期限を解除します。"
    '
    'RadioButton2
    '
    Me.RadioButton2.AutoSize = True
    Me.RadioButton2.Location = New System.Drawing.Point(206, 212)
    Me.RadioButton2.Name = "RadioButton2"
    Me.RadioButton2.Size = New System.Drawing.Size(125, 16)
    Me.RadioButton2.TabIndex = 24
    Me.RadioButton2.Text = "「ダウンロード」フォルダ"
    Me.RadioButton2.UseVisualStyleBackColor = True
    '
    'RadioButton1
    '
    Me.RadioButton1.AutoSize = True
    Me.RadioButton1.Checked = True
    Me.RadioButton1.Location = New System.Drawing.Point(53, 212)
    Me.RadioButton1.Name = "RadioButton1"
    Me.RadioButton1.Size = New System.Drawing.Size(122, 16)
    Me.RadioButton1.TabIndex = 23
    Me.RadioButton1.TabStop = True
    Me.RadioButton1.Text = "「ドキュメント」フォルダ"
    Me.RadioButton1.UseVisualStyleBackColor = True
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(49, 231)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(300, 19)
    Me.TextBox1.TabIndex = 22
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(355, 229)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(107, 23)
    Me.Button1.TabIndex = 21
    Me.Button1.Text = "登録キーを選択"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'LabelLabel
    '
    Me.LabelLabel.AutoSize = True
    Me.LabelLabel.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelLabel.Location = New System.Drawing.Point(12, 9)
    Me.LabelLabel.Name = "LabelLabel"
    Me.LabelLabel.Size = New System.Drawing.Size(315, 18)
    Me.LabelLabel.TabIndex = 19
    Me.LabelLabel.Text = "【 ***** 】をご登録いただき、ありがとうございます。"
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.SystemColors.Control
    Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 3)
    Me.Panel2.Controls.Add(Me.LabelActive)
    Me.Panel2.Controls.Add(Me.TableLayoutPanel5)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel2.Location = New System.Drawing.Point(1, 326)
    Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(505, 40)
    Me.Panel2.TabIndex = 18
    '
    'LabelActive
    '
    Me.LabelActive.AutoSize = True
    Me.LabelActive.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelActive.Location = New System.Drawing.Point(39, 3)
    Me.LabelActive.Name = "LabelActive"
    Me.LabelActive.Size = New System.Drawing.Size(260, 36)
    Me.LabelActive.TabIndex = 28
    Me.LabelActive.Text = "当アプリの登録キーが選択されました。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［ＯＫ］を押すと有効化の処理を開始します。"
    '
    'TableLayoutPanel5
    '
    Me.TableLayoutPanel5.ColumnCount = 2
    Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel5.Controls.Add(Me.ButtonCancel, 1, 0)
    Me.TableLayoutPanel5.Controls.Add(Me.ButtonOK, 0, 0)
    Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Right
    Me.TableLayoutPanel5.Location = New System.Drawing.Point(324, 0)
    Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
    Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
    Me.TableLayoutPanel5.RowCount = 1
    Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel5.Size = New System.Drawing.Size(181, 40)
    Me.TableLayoutPanel5.TabIndex = 16
    '
    'ButtonCancel
    '
    Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.ButtonCancel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonCancel.Location = New System.Drawing.Point(93, 3)
    Me.ButtonCancel.Name = "ButtonCancel"
    Me.ButtonCancel.Size = New System.Drawing.Size(85, 34)
    Me.ButtonCancel.TabIndex = 1
    Me.ButtonCancel.Text = "キャンセル"
    Me.ToolTip1.SetToolTip(Me.ButtonCancel, "アクティベーションの中止")
    '
    'ButtonOK
    '
    Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ButtonOK.Location = New System.Drawing.Point(3, 3)
    Me.ButtonOK.Name = "ButtonOK"
    Me.ButtonOK.Size = New System.Drawing.Size(84, 34)
    Me.ButtonOK.TabIndex = 0
    Me.ButtonOK.Text = "ＯＫ"
    Me.ToolTip1.SetToolTip(Me.ButtonOK, "アクティベーション（有効化）の開始")
    '
    'PictureBox1
    '
    Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PictureBox1.Image = My.Resources.Resources.Activation60
    Me.PictureBox1.InitialImage = My.Resources.Resources.Activation60
    Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
    Me.PictureBox1.TabIndex = 19
    Me.PictureBox1.TabStop = False
    Me.ToolTip1.SetToolTip(Me.PictureBox1, "ここをクリックすると、ご利用の Webブラウザを使って" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当方サイト内「有効化 Activation」の説" & _
        "明ページを開きます。")
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    '
    'Form1
    '
    Me.AcceptButton = Me.ButtonOK
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.ButtonCancel
    Me.ClientSize = New System.Drawing.Size(508, 367)
    Me.Controls.Add(Me.TableLayoutPanel2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Activation : ********** の有効化ツール（利用期限の解除）"
    Me.TopMost = True
    Me.TableLayoutPanel2.ResumeLayout(False)
    Me.TableLayoutPanel2.PerformLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.Panel2.PerformLayout()
    Me.TableLayoutPanel5.ResumeLayout(False)
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents ButtonCancel As System.Windows.Forms.Button
  Friend WithEvents ButtonOK As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents LabelLabel As System.Windows.Forms.Label
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelSerialNumber As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelActive As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
