<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.設定完了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.楕円形ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.四角形ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WYL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WRD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WBL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WBK = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WNV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_WGL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_WWH = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.その他の色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.文字ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.対象選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中央へ移動ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スクリーン中央ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.作業領域中央ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メイン画面の中央ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Panel_L = New System.Windows.Forms.Panel()
        Me.Panel_R = New System.Windows.Forms.Panel()
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定完了ToolStripMenuItem, Me.ToolStripSeparator2, Me.楕円形ToolStripMenuItem, Me.四角形ToolStripMenuItem, Me.ToolStripSeparator3, Me.色ToolStripMenuItem, Me.文字ToolStripMenuItem, Me.線ToolStripMenuItem, Me.ToolStripSeparator4, Me.対象選択ToolStripMenuItem, Me.中央へ移動ToolStripMenuItem, Me.ToolStripSeparator1, Me.元に戻すToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 226)
        '
        '設定完了ToolStripMenuItem
        '
        Me.設定完了ToolStripMenuItem.Name = "設定完了ToolStripMenuItem"
        Me.設定完了ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.設定完了ToolStripMenuItem.Text = "設定完了"
        Me.設定完了ToolStripMenuItem.ToolTipText = "設定完了"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"　メイン画面の窓枠の位置と大きさを"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"　簡易パネルの現在の位置と大きさに設定します。"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(133, 6)
        '
        '楕円形ToolStripMenuItem
        '
        Me.楕円形ToolStripMenuItem.Name = "楕円形ToolStripMenuItem"
        Me.楕円形ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.楕円形ToolStripMenuItem.Text = "楕円形"
        '
        '四角形ToolStripMenuItem
        '
        Me.四角形ToolStripMenuItem.Name = "四角形ToolStripMenuItem"
        Me.四角形ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.四角形ToolStripMenuItem.Text = "四角形"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(133, 6)
        '
        '色ToolStripMenuItem
        '
        Me.色ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_WYL, Me.ToolStripSeparator5, Me.ToolStripMenuItem_WRD, Me.ToolStripMenuItem_WGR, Me.ToolStripMenuItem_WBL, Me.ToolStripSeparator6, Me.ToolStripMenuItem_WBK, Me.ToolStripMenuItem_WNV, Me.ToolStripMenuItem_WGD, Me.ToolStripMenuItem_WGL, Me.ToolStripSeparator7, Me.ToolStripMenuItem_WWH, Me.ToolStripSeparator8, Me.その他の色ToolStripMenuItem})
        Me.色ToolStripMenuItem.Name = "色ToolStripMenuItem"
        Me.色ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.色ToolStripMenuItem.Text = "色"
        '
        'ToolStripMenuItem_WYL
        '
        Me.ToolStripMenuItem_WYL.Name = "ToolStripMenuItem_WYL"
        Me.ToolStripMenuItem_WYL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Y),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WYL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WYL.Text = "黄色"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WRD
        '
        Me.ToolStripMenuItem_WRD.Name = "ToolStripMenuItem_WRD"
        Me.ToolStripMenuItem_WRD.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WRD.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WRD.Text = "赤"
        '
        'ToolStripMenuItem_WGR
        '
        Me.ToolStripMenuItem_WGR.Name = "ToolStripMenuItem_WGR"
        Me.ToolStripMenuItem_WGR.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.G),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGR.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGR.Text = "緑"
        '
        'ToolStripMenuItem_WBL
        '
        Me.ToolStripMenuItem_WBL.Name = "ToolStripMenuItem_WBL"
        Me.ToolStripMenuItem_WBL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WBL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WBL.Text = "青"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WBK
        '
        Me.ToolStripMenuItem_WBK.Name = "ToolStripMenuItem_WBK"
        Me.ToolStripMenuItem_WBK.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WBK.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WBK.Text = "黒"
        '
        'ToolStripMenuItem_WNV
        '
        Me.ToolStripMenuItem_WNV.Name = "ToolStripMenuItem_WNV"
        Me.ToolStripMenuItem_WNV.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WNV.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WNV.Text = "濃紺"
        '
        'ToolStripMenuItem_WGD
        '
        Me.ToolStripMenuItem_WGD.Name = "ToolStripMenuItem_WGD"
        Me.ToolStripMenuItem_WGD.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGD.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGD.Text = "灰色 (暗)"
        '
        'ToolStripMenuItem_WGL
        '
        Me.ToolStripMenuItem_WGL.Name = "ToolStripMenuItem_WGL"
        Me.ToolStripMenuItem_WGL.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WGL.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WGL.Text = "灰色 (明)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(166, 6)
        '
        'ToolStripMenuItem_WWH
        '
        Me.ToolStripMenuItem_WWH.Name = "ToolStripMenuItem_WWH"
        Me.ToolStripMenuItem_WWH.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_WWH.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem_WWH.Text = "白"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(166, 6)
        '
        'その他の色ToolStripMenuItem
        '
        Me.その他の色ToolStripMenuItem.Name = "その他の色ToolStripMenuItem"
        Me.その他の色ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.その他の色ToolStripMenuItem.Text = "その他の色"
        '
        '文字ToolStripMenuItem
        '
        Me.文字ToolStripMenuItem.Name = "文字ToolStripMenuItem"
        Me.文字ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.文字ToolStripMenuItem.Text = "文字"
        '
        '線ToolStripMenuItem
        '
        Me.線ToolStripMenuItem.Name = "線ToolStripMenuItem"
        Me.線ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.線ToolStripMenuItem.Text = "線"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(133, 6)
        '
        '対象選択ToolStripMenuItem
        '
        Me.対象選択ToolStripMenuItem.Name = "対象選択ToolStripMenuItem"
        Me.対象選択ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.対象選択ToolStripMenuItem.Text = "対象選択"
        '
        '中央へ移動ToolStripMenuItem
        '
        Me.中央へ移動ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.スクリーン中央ToolStripMenuItem, Me.作業領域中央ToolStripMenuItem, Me.メイン画面の中央ToolStripMenuItem})
        Me.中央へ移動ToolStripMenuItem.Name = "中央へ移動ToolStripMenuItem"
        Me.中央へ移動ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.中央へ移動ToolStripMenuItem.Text = "中央へ移動"
        '
        'スクリーン中央ToolStripMenuItem
        '
        Me.スクリーン中央ToolStripMenuItem.Name = "スクリーン中央ToolStripMenuItem"
        Me.スクリーン中央ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.スクリーン中央ToolStripMenuItem.Text = "スクリーン中央"
        '
        '作業領域中央ToolStripMenuItem
        '
        Me.作業領域中央ToolStripMenuItem.Name = "作業領域中央ToolStripMenuItem"
        Me.作業領域中央ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.作業領域中央ToolStripMenuItem.Text = "作業領域中央"
        '
        'メイン画面の中央ToolStripMenuItem
        '
        Me.メイン画面の中央ToolStripMenuItem.Name = "メイン画面の中央ToolStripMenuItem"
        Me.メイン画面の中央ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.メイン画面の中央ToolStripMenuItem.Text = "メイン画面の中央"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        Me.元に戻すToolStripMenuItem.ToolTipText = "元に戻す"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"　簡易パネルが今回表示された時点の"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"　位置と大きさに戻します。"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(284, 284)
        Me.Label1.TabIndex = 1
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_L
        '
        Me.Panel_L.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_L.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_L.Location = New System.Drawing.Point(0, 0)
        Me.Panel_L.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_L.Name = "Panel_L"
        Me.Panel_L.Size = New System.Drawing.Size(7, 284)
        Me.Panel_L.TabIndex = 16
        '
        'Panel_R
        '
        Me.Panel_R.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_R.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_R.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_R.Location = New System.Drawing.Point(277, 0)
        Me.Panel_R.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_R.Name = "Panel_R"
        Me.Panel_R.Size = New System.Drawing.Size(7, 284)
        Me.Panel_R.TabIndex = 17
        '
        'Panel_B
        '
        Me.Panel_B.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_B.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel_B.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_B.Location = New System.Drawing.Point(7, 277)
        Me.Panel_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(270, 7)
        Me.Panel_B.TabIndex = 19
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 284)
        Me.ControlBox = false
        Me.Controls.Add(Me.Panel_B)
        Me.Controls.Add(Me.Panel_R)
        Me.Controls.Add(Me.Panel_L)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.MinimumSize = new System.Drawing.Size(20, 20)
        Me.Name = "Form2"
        Me.Opacity = 0.9R
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = true
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 設定完了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元に戻すToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文字ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 線ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 楕円形ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 四角形ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 対象選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WYL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WRD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WBL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WBK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WNV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WWH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents その他の色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel_L As System.Windows.Forms.Panel
    Friend WithEvents Panel_R As System.Windows.Forms.Panel
    Friend WithEvents Panel_B As System.Windows.Forms.Panel
    Friend WithEvents 中央へ移動ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents スクリーン中央ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 作業領域中央ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メイン画面の中央ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
