<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogWP3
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBoxKukaku = New System.Windows.Forms.ComboBox
        Me.DataGridViewWP3 = New System.Windows.Forms.DataGridView
        Me.ColumnNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnText = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonWP3Initialize = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewWP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBoxKukaku, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewWP3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonWP3Initialize, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(400, 560)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "入力番号の区画"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxKukaku
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ComboBoxKukaku, 2)
        Me.ComboBoxKukaku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxKukaku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKukaku.Items.AddRange(New Object() {"000 - 099", "100 - 199", "200 - 299", "300 - 399", "400 - 499", "500 - 599", "600 - 699", "700 - 799", "800 - 899", "900 - 999"})
        Me.ComboBoxKukaku.Name = "ComboBoxKukaku"
        Me.ComboBoxKukaku.TabIndex = 1
        '
        'DataGridViewWP3
        '
        Me.DataGridViewWP3.AllowUserToAddRows = False
        Me.DataGridViewWP3.AllowUserToDeleteRows = False
        Me.DataGridViewWP3.AutoGenerateColumns = False
        Me.DataGridViewWP3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewWP3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNumber, Me.ColumnText})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridViewWP3, 3)
        Me.DataGridViewWP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewWP3.Name = "DataGridViewWP3"
        Me.DataGridViewWP3.RowHeadersVisible = False
        Me.DataGridViewWP3.TabIndex = 2
        '
        'ColumnNumber
        '
        Me.ColumnNumber.DataPropertyName = "入力番号"
        Me.ColumnNumber.FillWeight = 25.0!
        Me.ColumnNumber.HeaderText = "入力番号"
        Me.ColumnNumber.Name = "ColumnNumber"
        Me.ColumnNumber.ReadOnly = True
        Me.ColumnNumber.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnText
        '
        Me.ColumnText.DataPropertyName = "文字列"
        Me.ColumnText.FillWeight = 75.0!
        Me.ColumnText.HeaderText = "文字列"
        Me.ColumnText.Name = "ColumnText"
        Me.ColumnText.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonWP3Initialize
        '
        Me.ButtonWP3Initialize.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ButtonWP3Initialize.Name = "ButtonWP3Initialize"
        Me.ButtonWP3Initialize.Size = New System.Drawing.Size(90, 26)
        Me.ButtonWP3Initialize.TabIndex = 3
        Me.ButtonWP3Initialize.Text = "リセット"
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "キャンセル"
        '
        'DialogWP3
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(400, 560)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogWP3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マッピング（３桁入力）の設定"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridViewWP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxKukaku As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewWP3 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonWP3Initialize As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
