<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUFOscanner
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
        Me.LabelGiji = New System.Windows.Forms.Label()
        Me.Timer2_nanoSec = New System.Windows.Forms.Timer(Me.components)
        Me.LabelSW = New System.Windows.Forms.Label()
        Me.Timer1_miliSec = New System.Windows.Forms.Timer(Me.components)
        Me.MMTimerDoubleClick = New UFOcursor.CalmeDor.Utilities.MultimediaTimer()
        Me.Timer1_miliSecDX = New UFOcursor.CalmeDor.Utilities.MultimediaTimer()
        Me.SuspendLayout()
        '
        'LabelGiji
        '
        Me.LabelGiji.BackColor = System.Drawing.Color.Gold
        Me.LabelGiji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGiji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGiji.Location = New System.Drawing.Point(0, 0)
        Me.LabelGiji.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGiji.Name = "LabelGiji"
        Me.LabelGiji.Size = New System.Drawing.Size(10, 10)
        Me.LabelGiji.TabIndex = 0
        '
        'LabelSW
        '
        Me.LabelSW.AutoSize = True
        Me.LabelSW.Location = New System.Drawing.Point(31, 48)
        Me.LabelSW.Name = "LabelSW"
        Me.LabelSW.Size = New System.Drawing.Size(48, 12)
        Me.LabelSW.TabIndex = 1
        Me.LabelSW.Text = "LabelSW"
        Me.LabelSW.Visible = False
        '
        'MMTimerDoubleClick
        '
        Me.MMTimerDoubleClick.SynchronizingObject = Me
        '
        'Timer1_miliSecDX
        '
        Me.Timer1_miliSecDX.SynchronizingObject = Me
        '
        'FormUFOscanner
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(10, 10)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelGiji)
        Me.Controls.Add(Me.LabelSW)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormUFOscanner"
        Me.Opacity = 0.75
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelGiji As System.Windows.Forms.Label
    Friend WithEvents Timer2_nanoSec As System.Windows.Forms.Timer
    Friend WithEvents LabelSW As System.Windows.Forms.Label
    Friend WithEvents Timer1_miliSec As System.Windows.Forms.Timer
    Friend WithEvents MMTimerDoubleClick As UFOcursor.CalmeDor.Utilities.MultimediaTimer
    Friend WithEvents Timer1_miliSecDX As UFOcursor.CalmeDor.Utilities.MultimediaTimer
End Class
