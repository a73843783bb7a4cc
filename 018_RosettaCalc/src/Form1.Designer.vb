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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel_DentakuDisp = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_display0 = New System.Windows.Forms.Label()
        Me.Label_displayC = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_dentakuKeys = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_Settei = New System.Windows.Forms.Button()
        Me.Button_KeyTop = New System.Windows.Forms.Button()
        Me.Button_StringEditor = New System.Windows.Forms.Button()
        Me.LabelParamWork = New System.Windows.Forms.Label()
        Me.LabelBG = New System.Windows.Forms.Label()
        Me.TableLayoutPanel_DentakuDisp.SuspendLayout()
        Me.TableLayoutPanel_dentakuKeys.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_DentakuDisp
        '
        Me.TableLayoutPanel_DentakuDisp.BackColor = System.Drawing.Color.Honeydew
        Me.TableLayoutPanel_DentakuDisp.ColumnCount = 1
        Me.TableLayoutPanel_DentakuDisp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_DentakuDisp.Controls.Add(Me.Label_display0, 0, 0)
        Me.TableLayoutPanel_DentakuDisp.Controls.Add(Me.Label_displayC, 0, 1)
        Me.TableLayoutPanel_DentakuDisp.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_DentakuDisp.Name = "TableLayoutPanel_DentakuDisp"
        Me.TableLayoutPanel_DentakuDisp.RowCount = 2
        Me.TableLayoutPanel_DentakuDisp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_DentakuDisp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_DentakuDisp.Size = New System.Drawing.Size(384, 80)
        Me.TableLayoutPanel_DentakuDisp.TabIndex = 0
        '
        'Label_display0
        '
        Me.Label_display0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_display0.Font = New System.Drawing.Font("MS UI Gothic", 15.75!)
        Me.Label_display0.ForeColor = System.Drawing.Color.Black
        Me.Label_display0.Name = "Label_display0"
        Me.Label_display0.Text = "0"
        Me.Label_display0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_displayC
        '
        Me.Label_displayC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_displayC.Font = New System.Drawing.Font("MS UI Gothic", 15.75!)
        Me.Label_displayC.ForeColor = System.Drawing.Color.Black
        Me.Label_displayC.Name = "Label_displayC"
        Me.Label_displayC.Text = "〇"
        Me.Label_displayC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel_dentakuKeys
        '
        Me.TableLayoutPanel_dentakuKeys.BackColor = System.Drawing.Color.DimGray
        Me.TableLayoutPanel_dentakuKeys.ColumnCount = 3
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.TableLayoutPanel_dentakuKeys.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.Button_Settei, 0, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.Button_KeyTop, 1, 0)
        Me.TableLayoutPanel_dentakuKeys.Controls.Add(Me.Button_StringEditor, 2, 0)
        Me.TableLayoutPanel_dentakuKeys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_dentakuKeys.Name = "TableLayoutPanel_dentakuKeys"
        Me.TableLayoutPanel_dentakuKeys.RowCount = 1
        Me.TableLayoutPanel_dentakuKeys.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_dentakuKeys.TabIndex = 1
        '
        'Button_Settei
        '
        Me.Button_Settei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Settei.Name = "Button_Settei"
        Me.Button_Settei.Text = "設定"
        Me.Button_Settei.UseVisualStyleBackColor = True
        '
        'Button_KeyTop
        '
        Me.Button_KeyTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_KeyTop.Name = "Button_KeyTop"
        Me.Button_KeyTop.Text = "キートップ"
        Me.Button_KeyTop.UseVisualStyleBackColor = True
        '
        'Button_StringEditor
        '
        Me.Button_StringEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_StringEditor.Name = "Button_StringEditor"
        Me.Button_StringEditor.Text = "文字列編集"
        Me.Button_StringEditor.UseVisualStyleBackColor = True
        '
        'LabelParamWork
        '
        Me.LabelParamWork.Name = "LabelParamWork"
        Me.LabelParamWork.Visible = False
        '
        'LabelBG
        '
        Me.LabelBG.Name = "LabelBG"
        Me.LabelBG.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 160)
        Me.Controls.Add(Me.TableLayoutPanel_dentakuKeys)
        Me.Controls.Add(Me.TableLayoutPanel_DentakuDisp)
        Me.Controls.Add(Me.LabelParamWork)
        Me.Controls.Add(Me.LabelBG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RosettaCalc"
        Me.TableLayoutPanel_DentakuDisp.ResumeLayout(False)
        Me.TableLayoutPanel_dentakuKeys.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel_DentakuDisp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_display0 As System.Windows.Forms.Label
    Friend WithEvents Label_displayC As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_dentakuKeys As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_Settei As System.Windows.Forms.Button
    Friend WithEvents Button_KeyTop As System.Windows.Forms.Button
    Friend WithEvents Button_StringEditor As System.Windows.Forms.Button
    Friend WithEvents LabelParamWork As System.Windows.Forms.Label
    Friend WithEvents LabelBG As System.Windows.Forms.Label

End Class
