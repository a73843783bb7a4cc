<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUFOcursor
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

        '''''''''''''''''''''''''''''''''''''''''UFOcursor''''''''''''''''''''''''''''''''''''''''''
        Me.components = New System.ComponentModel.Container()
        Me.LabelGiji = New System.Windows.Forms.Label()
        Me.Timer2_nanoSec = New System.Windows.Forms.Timer(Me.components)
        Me.MMTimerDoubleClick = New HongliangSoft.Utilities.MultimediaTimer()
        Me.SuspendLayout()
        '''''''''''''''''''''LabelGiji'''''''''''''''''''''
        Me.LabelGiji.BackColor = System.Drawing.Color.Lime
        Me.LabelGiji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGiji.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelGiji.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGiji.Location = New System.Drawing.Point(0, 0)
        Me.LabelGiji.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGiji.Name = "LabelGiji"
        Me.LabelGiji.Size = New System.Drawing.Size(50, 50)
        Me.LabelGiji.TabIndex = 1
        Me.LabelGiji.Tag = "↖"
        Me.LabelGiji.Text = "↸"
        Me.LabelGiji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''''''''''''''MMTimerDoubleClick'''''''''''''''
        Me.MMTimerDoubleClick.SynchronizingObject = Me
        '''''''''''''''''''''FormUFOcursor'''''''''''''''''''''
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelGiji)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ClientSize = New System.Drawing.Size(50, 50)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormUFOcursor"
        Me.Opacity = 0.75R
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelGiji As System.Windows.Forms.Label
    Friend WithEvents Timer2_nanoSec As System.Windows.Forms.Timer
    Friend WithEvents MMTimerDoubleClick As HongliangSoft.Utilities.MultimediaTimer
End Class
