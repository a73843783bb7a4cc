<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMacro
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerMiliSec = New System.Windows.Forms.Timer(Me.components)
        Me.TimerNanoSec = New System.Windows.Forms.Timer(Me.components)
        Me.LabelMacroStartSW = New System.Windows.Forms.Label()
        Me.MMTimerDoubleClick = New UFOcursor.CalmeDor.Utilities.MultimediaTimer()
        Me.TimerMiliSecDX = New UFOcursor.CalmeDor.Utilities.MultimediaTimer()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(284, 263)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'LabelMacroStartSW
        '
        Me.LabelMacroStartSW.AutoSize = True
        Me.LabelMacroStartSW.Location = New System.Drawing.Point(140, 175)
        Me.LabelMacroStartSW.Name = "LabelMacroStartSW"
        Me.LabelMacroStartSW.Size = New System.Drawing.Size(104, 12)
        Me.LabelMacroStartSW.TabIndex = 1
        Me.LabelMacroStartSW.Text = "LabelMacroStartSW"
        Me.LabelMacroStartSW.Visible = False
        '
        'MMTimerDoubleClick
        '
        Me.MMTimerDoubleClick.SynchronizingObject = Me
        '
        'TimerMiliSecDX
        '
        Me.TimerMiliSecDX.SynchronizingObject = Me
        '
        'FormMacro
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(284, 263)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMacroStartSW)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMacro"
        Me.Opacity = 0.5R
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerMiliSec As System.Windows.Forms.Timer
    Friend WithEvents TimerNanoSec As System.Windows.Forms.Timer
    Friend WithEvents LabelMacroStartSW As System.Windows.Forms.Label
    Friend WithEvents MMTimerDoubleClick As UFOcursor.CalmeDor.Utilities.MultimediaTimer
    Friend WithEvents TimerMiliSecDX As UFOcursor.CalmeDor.Utilities.MultimediaTimer
End Class
