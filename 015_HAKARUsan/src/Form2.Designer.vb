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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_Tanni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_H = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_D = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Teigi = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Tanni, Me.Column_H, Me.Column_W, Me.Column_D})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.TabIndex = 0
        '
        'Column_Tanni
        '
        Me.Column_Tanni.HeaderText = "単位"
        Me.Column_Tanni.Name = "Column_Tanni"
        '
        'Column_H
        '
        Me.Column_H.HeaderText = "縦"
        Me.Column_H.Name = "Column_H"
        '
        'Column_W
        '
        Me.Column_W.HeaderText = "横"
        Me.Column_W.Name = "Column_W"
        '
        'Column_D
        '
        Me.Column_D.HeaderText = "対角線"
        Me.Column_D.Name = "Column_D"
        '
        'Button_Teigi
        '
        Me.Button_Teigi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_Teigi.Name = "Button_Teigi"
        Me.Button_Teigi.TabIndex = 1
        Me.Button_Teigi.Text = "定規"
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(420, 200)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_Teigi)
        Me.Name = "Form2"
        Me.Text = "換算表"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column_Tanni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_H As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_W As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_D As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_Teigi As System.Windows.Forms.Button

End Class
