Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL366 As System.Windows.Forms.Label
    Friend WithEvents LBxL367 As System.Windows.Forms.Label
    Friend WithEvents LBxL368 As System.Windows.Forms.Label
    Friend WithEvents LabelSeparatorRed As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Rbtn4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonSelectionFontCopy As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewNB As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonSelectionCharsCopy As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DataGridViewSC As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButtonInput As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSelect As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxSetteiToolTip As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Rbtn8 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn7 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn6 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LBxx399 As System.Windows.Forms.Label
    Friend WithEvents LBxx398 As System.Windows.Forms.Label
    Friend WithEvents LBxx397 As System.Windows.Forms.Label
    Friend WithEvents LBxx396 As System.Windows.Forms.Label
    Friend WithEvents LBxx395 As System.Windows.Forms.Label
    Friend WithEvents LBxx394 As System.Windows.Forms.Label
    Friend WithEvents LBxx393 As System.Windows.Forms.Label
    Friend WithEvents LBxx392 As System.Windows.Forms.Label
    Friend WithEvents LBxx391 As System.Windows.Forms.Label
    Friend WithEvents LBxx390 As System.Windows.Forms.Label
    Friend WithEvents RBxx39 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx419 As System.Windows.Forms.Label

End Class
