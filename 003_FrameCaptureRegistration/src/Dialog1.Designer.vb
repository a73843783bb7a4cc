<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.TextBoxDesc = New System.Windows.Forms.TextBox()
        Me.RadioButtonYouten = New System.Windows.Forms.RadioButton()
        Me.RadioButtonReadMe = New System.Windows.Forms.RadioButton()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxDesc
        '
        Me.TextBoxDesc.Location = New System.Drawing.Point(12, 38)
        Me.TextBoxDesc.Multiline = True
        Me.TextBoxDesc.Name = "TextBoxDesc"
        Me.TextBoxDesc.ReadOnly = True
        Me.TextBoxDesc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDesc.Size = New System.Drawing.Size(460, 250)
        Me.TextBoxDesc.TabIndex = 0
        '
        'RadioButtonYouten
        '
        Me.RadioButtonYouten.AutoSize = True
        Me.RadioButtonYouten.Location = New System.Drawing.Point(12, 12)
        Me.RadioButtonYouten.Name = "RadioButtonYouten"
        Me.RadioButtonYouten.TabIndex = 1
        Me.RadioButtonYouten.Text = "要点"
        '
        'RadioButtonReadMe
        '
        Me.RadioButtonReadMe.AutoSize = True
        Me.RadioButtonReadMe.Location = New System.Drawing.Point(120, 12)
        Me.RadioButtonReadMe.Name = "RadioButtonReadMe"
        Me.RadioButtonReadMe.TabIndex = 2
        Me.RadioButtonReadMe.Text = "ReadMe"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(397, 296)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(484, 331)
        Me.Controls.Add(Me.TextBoxDesc)
        Me.Controls.Add(Me.RadioButtonYouten)
        Me.Controls.Add(Me.RadioButtonReadMe)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxDesc As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonYouten As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonReadMe As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button As System.Windows.Forms.Button

End Class
