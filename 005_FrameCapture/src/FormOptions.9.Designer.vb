Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonMyOwnSize As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFrameHINT As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDiagPicHINT As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel28 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel29 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel30 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxThreeMins As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonLargeSize As System.Windows.Forms.Button
    Friend WithEvents ButtonInitRGBplus As System.Windows.Forms.Button
    Friend WithEvents ButtonResetALL As System.Windows.Forms.Button
    Friend WithEvents ButtonInitRGB As System.Windows.Forms.Button
    Friend WithEvents ButtonInitBCS As System.Windows.Forms.Button
    Friend WithEvents ButtonResetBCS As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSimul09 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonInitAGS As System.Windows.Forms.Button
    Friend WithEvents ButtonResetAGS As System.Windows.Forms.Button
    Friend WithEvents CheckBoxColorChange As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoReSize As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel32 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrackBar_tgtA As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_tgtA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ButtonTateYoko As System.Windows.Forms.Button
    Friend WithEvents ButtonFileSize As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonSimul08 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel31 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrackBarJOSUU As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownJOSUU As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel33 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButtonJoWAY3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonJoWAY2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonJoWAY1 As System.Windows.Forms.RadioButton
    Private WithEvents TimerAttatch As New System.Windows.Forms.Timer
End Class
