Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel189 As TableLayoutPanel
    Friend WithEvents CheckBoxBOH1 As CheckBox
    Friend WithEvents CheckBoxHyoujiButton As CheckBox
    Friend WithEvents CbxBrailleReadWrite As CheckBox
    Friend WithEvents CbxBrailleLanguage As CheckBox
    Friend WithEvents RBbr11 As RadioButton
    Friend WithEvents ButtonBrailleAdd2 As Button
    Friend WithEvents ButtonBrailleAdd1 As Button
    Friend WithEvents ButtonUserDicLineAdd As Button
    Friend WithEvents ButtonUserDicLineDelete As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBoxUserDicFont As ComboBox
    Friend WithEvents TableLayoutPanel191 As TableLayoutPanel
    Friend WithEvents CBkcP2 As CheckBox
    Friend WithEvents ButtonBrailleMan1 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItemCopy As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPaste As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCut As ToolStripMenuItem
    Friend WithEvents BTN3WP1 As Button
    Friend WithEvents BTN3WP2 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TableLayoutPanel224 As TableLayoutPanel
    Friend WithEvents RBkm9_2 As RadioButton
    Friend WithEvents RBkm9_1 As RadioButton
    Friend WithEvents TableLayoutPanel223 As TableLayoutPanel
    Friend WithEvents RBkm8_2 As RadioButton
    Friend WithEvents RBkm8_1 As RadioButton
    Friend WithEvents TableLayoutPanel222 As TableLayoutPanel
    Friend WithEvents RBkm7_2 As RadioButton
    Friend WithEvents RBkm7_1 As RadioButton
    Friend WithEvents TableLayoutPanel221 As TableLayoutPanel
    Friend WithEvents RBkm6_2 As RadioButton
    Friend WithEvents RBkm6_1 As RadioButton
    Friend WithEvents Label16 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TableLayoutPanel220 As TableLayoutPanel
    Friend WithEvents RBkm5_2 As RadioButton
    Friend WithEvents RBkm5_1 As RadioButton
    Friend WithEvents Label47 As Label
End Class
