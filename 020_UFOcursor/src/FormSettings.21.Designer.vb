Partial Class FormSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxSoundArea As System.Windows.Forms.CheckBox
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonMacroSampleBackImage10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMacroSampleBackImage8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMacroSampleBackImage7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_SelectedAreaSW As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_ClickDepth2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_MovingLimitCarpet As System.Windows.Forms.CheckBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ClickMouseUP As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSoundCursor As System.Windows.Forms.CheckBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSoundArea2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AreaModeSW As System.Windows.Forms.CheckBox
End Class
