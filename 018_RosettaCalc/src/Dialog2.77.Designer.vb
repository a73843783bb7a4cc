Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents BAk04 As System.Windows.Forms.Button
    Friend WithEvents BAk03 As System.Windows.Forms.Button
    Friend WithEvents BAk02 As System.Windows.Forms.Button
    Friend WithEvents BAk01 As System.Windows.Forms.Button
    Friend WithEvents BAx05 As System.Windows.Forms.Button
    Friend WithEvents BAx04 As System.Windows.Forms.Button
    Friend WithEvents BAx03 As System.Windows.Forms.Button
    Friend WithEvents BAx02 As System.Windows.Forms.Button
    Friend WithEvents BAx01 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel124 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAddDeleteAll As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonDicInitialize As System.Windows.Forms.Button
    Friend WithEvents ButtonDicDeleteAll As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAllAdd2 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCyrillic As System.Windows.Forms.Button
    Friend WithEvents LBcyr As System.Windows.Forms.Label
    Friend WithEvents BTNcyr As System.Windows.Forms.Button
    Friend WithEvents CBcyr As System.Windows.Forms.CheckBox
    Friend WithEvents RBmay As System.Windows.Forms.RadioButton
    Friend WithEvents BAmay As System.Windows.Forms.Button
    Friend WithEvents CAmay As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDicRecovery As System.Windows.Forms.Button
    Friend WithEvents LBxp7 As System.Windows.Forms.Label
    Friend WithEvents RBxp7 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxp5 As System.Windows.Forms.Label
    Friend WithEvents RBxp5 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxp8 As System.Windows.Forms.Label
    Friend WithEvents RBxp8 As System.Windows.Forms.RadioButton
End Class
