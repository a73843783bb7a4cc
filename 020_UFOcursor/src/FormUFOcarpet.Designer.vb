<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUFOcarpet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Labelsw = New System.Windows.Forms.Label()
        Me.Timer1miliSec = New System.Windows.Forms.Timer(Me.components)
        Me.LabelSpeedMeter = New System.Windows.Forms.Label()
        Me.Label_Message = New System.Windows.Forms.Label()
        Me.MMTimerDoubleClick = New UFOcursor.HongliangSoft.Utilities.MultimediaTimer()
        Me.Timer1miliSecDX = New UFOcursor.HongliangSoft.Utilities.MultimediaTimer()
        Me.SuspendLayout()
        '
        'Labelsw
        '
        Me.Labelsw.BackColor = System.Drawing.Color.DimGray
        Me.Labelsw.ForeColor = System.Drawing.Color.DimGray
        Me.Labelsw.Location = New System.Drawing.Point(50, 50)
        Me.Labelsw.Name = "Labelsw"
        Me.Labelsw.Size = New System.Drawing.Size(46, 12)
        Me.Labelsw.TabIndex = 0
        Me.Labelsw.Text = "Labelsw"
        Me.Labelsw.Visible = False
        '
        'Timer1miliSec
        '
        '
        'LabelSpeedMeter
        '
        Me.LabelSpeedMeter.AutoSize = True
        Me.LabelSpeedMeter.BackColor = System.Drawing.Color.Transparent
        Me.LabelSpeedMeter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSpeedMeter.ForeColor = System.Drawing.Color.Red
        Me.LabelSpeedMeter.Location = New System.Drawing.Point(1, 1)
        Me.LabelSpeedMeter.Name = "LabelSpeedMeter"
        Me.LabelSpeedMeter.Size = New System.Drawing.Size(17, 15)
        Me.LabelSpeedMeter.TabIndex = 1
        Me.LabelSpeedMeter.Text = "█"
        '
        'Label_Message
        '
        Me.Label_Message.AutoSize = True
        Me.Label_Message.BackColor = System.Drawing.Color.Transparent
        Me.Label_Message.ForeColor = System.Drawing.Color.Cyan
        Me.Label_Message.Location = New System.Drawing.Point(49, 9)
        Me.Label_Message.Name = "Label_Message"
        Me.Label_Message.Size = New System.Drawing.Size(63, 12)
        Me.Label_Message.TabIndex = 2
        Me.Label_Message.Text = "1.選択=左１"
        Me.Label_Message.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'MMTimerDoubleClick
        '
        Me.MMTimerDoubleClick.SynchronizingObject = Me
        '
        'Timer1miliSecDX
        '
        Me.Timer1miliSecDX.SynchronizingObject = Me
        '
        'FormUFOcarpet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(284, 263)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelSpeedMeter)
        Me.Controls.Add(Me.Label_Message)
        Me.Controls.Add(Me.Labelsw)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormUFOcarpet"
        Me.Opacity = 0.3R
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Labelsw As System.Windows.Forms.Label
    Friend WithEvents Timer1miliSec As System.Windows.Forms.Timer
    Friend WithEvents LabelSpeedMeter As Label
    Friend WithEvents Label_Message As Label
    Friend WithEvents MMTimerDoubleClick As HongliangSoft.Utilities.MultimediaTimer
    Friend WithEvents Timer1miliSecDX As HongliangSoft.Utilities.MultimediaTimer
End Class
