<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogBrailleAdd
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogBrailleAdd))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel124 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBADeleteAll = New System.Windows.Forms.Button()
        Me.ButtonBAInitialize = New System.Windows.Forms.Button()
        Me.ButtonRowDeleteDGV = New System.Windows.Forms.Button()
        Me.ButtonRowAddDGV = New System.Windows.Forms.Button()
        Me.DataGridViewBA = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel124.SuspendLayout()
        CType(Me.DataGridViewBA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(1006, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(74, 24)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(1086, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(74, 24)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'TableLayoutPanel124
        '
        Me.TableLayoutPanel124.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel124.ColumnCount = 6
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel124.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonBADeleteAll, 1, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonBAInitialize, 0, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonRowDeleteDGV, 3, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.ButtonRowAddDGV, 4, 1)
        Me.TableLayoutPanel124.Controls.Add(Me.DataGridViewBA, 0, 2)
        Me.TableLayoutPanel124.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel124.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel124.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel124.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel124.Name = "TableLayoutPanel124"
        Me.TableLayoutPanel124.RowCount = 3
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel124.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel124.Size = New System.Drawing.Size(1163, 500)
        Me.TableLayoutPanel124.TabIndex = 48
        '
        'ButtonBADeleteAll
        '
        Me.ButtonBADeleteAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBADeleteAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBADeleteAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBADeleteAll.ForeColor = System.Drawing.Color.Red
        Me.ButtonBADeleteAll.Location = New System.Drawing.Point(72, 1)
        Me.ButtonBADeleteAll.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBADeleteAll.Name = "ButtonBADeleteAll"
        Me.ButtonBADeleteAll.Size = New System.Drawing.Size(70, 20)
        Me.ButtonBADeleteAll.TabIndex = 58
        Me.ButtonBADeleteAll.Text = "全消去"
        Me.ToolTip1.SetToolTip(Me.ButtonBADeleteAll, "音節変化の対応表の内容をすべて消去し、空白の１行だけにします。")
        Me.ButtonBADeleteAll.UseVisualStyleBackColor = False
        '
        'ButtonBAInitialize
        '
        Me.ButtonBAInitialize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonBAInitialize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBAInitialize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonBAInitialize.ForeColor = System.Drawing.Color.LimeGreen
        Me.ButtonBAInitialize.Location = New System.Drawing.Point(1, 1)
        Me.ButtonBAInitialize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonBAInitialize.Name = "ButtonBAInitialize"
        Me.ButtonBAInitialize.Size = New System.Drawing.Size(70, 20)
        Me.ButtonBAInitialize.TabIndex = 57
        Me.ButtonBAInitialize.Text = "全初期化"
        Me.ToolTip1.SetToolTip(Me.ButtonBAInitialize, "音節変化の対応表を、インストール直後の状態に戻します。")
        Me.ButtonBAInitialize.UseVisualStyleBackColor = False
        '
        'ButtonRowDeleteDGV
        '
        Me.ButtonRowDeleteDGV.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonRowDeleteDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRowDeleteDGV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRowDeleteDGV.ForeColor = System.Drawing.Color.Red
        Me.ButtonRowDeleteDGV.Location = New System.Drawing.Point(1020, 22)
        Me.ButtonRowDeleteDGV.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRowDeleteDGV.Name = "ButtonRowDeleteDGV"
        Me.ButtonRowDeleteDGV.Size = New System.Drawing.Size(70, 20)
        Me.ButtonRowDeleteDGV.TabIndex = 55
        Me.ButtonRowDeleteDGV.Text = "行削除"
        Me.ToolTip1.SetToolTip(Me.ButtonRowDeleteDGV, "音節変化の対応表の、赤いカーソルがある１行分を、削除します。")
        Me.ButtonRowDeleteDGV.UseVisualStyleBackColor = False
        '
        'ButtonRowAddDGV
        '
        Me.ButtonRowAddDGV.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonRowAddDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonRowAddDGV.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRowAddDGV.ForeColor = System.Drawing.Color.LimeGreen
        Me.ButtonRowAddDGV.Location = New System.Drawing.Point(1091, 22)
        Me.ButtonRowAddDGV.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonRowAddDGV.Name = "ButtonRowAddDGV"
        Me.ButtonRowAddDGV.Size = New System.Drawing.Size(70, 20)
        Me.ButtonRowAddDGV.TabIndex = 54
        Me.ButtonRowAddDGV.Text = "行追加"
        Me.ToolTip1.SetToolTip(Me.ButtonRowAddDGV, "音節変化の対応表の末尾に、空白の１行を追加します。")
        Me.ButtonRowAddDGV.UseVisualStyleBackColor = False
        '
        'DataGridViewBA
        '
        Me.DataGridViewBA.AllowDrop = True
        Me.DataGridViewBA.AllowUserToAddRows = False
        Me.DataGridViewBA.AllowUserToDeleteRows = False
        Me.DataGridViewBA.AllowUserToResizeRows = False
        Me.DataGridViewBA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewBA.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewBA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewBA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel124.SetColumnSpan(Me.DataGridViewBA, 5)
        Me.DataGridViewBA.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Red
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewBA.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewBA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewBA.Location = New System.Drawing.Point(1, 43)
        Me.DataGridViewBA.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewBA.MultiSelect = False
        Me.DataGridViewBA.Name = "DataGridViewBA"
        Me.DataGridViewBA.RowHeadersVisible = False
        Me.DataGridViewBA.RowTemplate.Height = 21
        Me.DataGridViewBA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridViewBA.Size = New System.Drawing.Size(1160, 456)
        Me.DataGridViewBA.TabIndex = 20
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCopy, Me.ToolStripMenuItemPaste})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 48)
        '
        'ToolStripMenuItemCopy
        '
        Me.ToolStripMenuItemCopy.Name = "ToolStripMenuItemCopy"
        Me.ToolStripMenuItemCopy.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItemCopy.Text = "コピー"
        '
        'ToolStripMenuItemPaste
        '
        Me.ToolStripMenuItemPaste.Name = "ToolStripMenuItemPaste"
        Me.ToolStripMenuItemPaste.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItemPaste.Text = "貼り付け"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.TableLayoutPanel124.SetColumnSpan(Me.Button1, 3)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(143, 1)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(0, 0, 140, 0)
        Me.Button1.Size = New System.Drawing.Size(1018, 20)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "点字数字・後続語の音節変化（日本語）"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel124.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(4, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(140, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(1012, 20)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "点字数字に次の語が続く場合に、先行する数値に応じた読みの音節変化に対応します。　　▲＝濁点　○＝半濁点"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 500)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1163, 30)
        Me.TableLayoutPanel2.TabIndex = 50
        '
        'DialogBrailleAdd
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1163, 530)
        Me.Controls.Add(Me.TableLayoutPanel124)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogBrailleAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RosettaCalc　点字数字・後続語の音節変化（日本語）"
        Me.TableLayoutPanel124.ResumeLayout(False)
        Me.TableLayoutPanel124.PerformLayout()
        CType(Me.DataGridViewBA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel124 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridViewBA As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonRowDeleteDGV As System.Windows.Forms.Button
    Friend WithEvents ButtonRowAddDGV As System.Windows.Forms.Button
    Friend WithEvents ButtonBAInitialize As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonBADeleteAll As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPaste As System.Windows.Forms.ToolStripMenuItem
End Class
