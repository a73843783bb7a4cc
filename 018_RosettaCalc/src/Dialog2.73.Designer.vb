Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBh01 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel125 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgA1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgA0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGreekAttic1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel126 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBg41 As System.Windows.Forms.RadioButton
    Friend WithEvents RBg40 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGreekIonian6 As System.Windows.Forms.Label
    Friend WithEvents LabelGreekIonian5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel127 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgI1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgI0 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNgez As System.Windows.Forms.Button
    Friend WithEvents CAetr As System.Windows.Forms.CheckBox
    Friend WithEvents LBgez As System.Windows.Forms.Label
    Friend WithEvents CBgez As System.Windows.Forms.CheckBox
    Friend WithEvents RBetr As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSyoGengo As System.Windows.Forms.Button
    Friend WithEvents ButtonKanji As System.Windows.Forms.Button
    Friend WithEvents ButtonGeorgian As System.Windows.Forms.Button
    Friend WithEvents ButtonAbjad As System.Windows.Forms.Button
    Friend WithEvents ButtonRoman As System.Windows.Forms.Button
    Friend WithEvents ButtonGreek As System.Windows.Forms.Button
    Friend WithEvents ButtonHebrew As System.Windows.Forms.Button
    Friend WithEvents ButtonGeez As System.Windows.Forms.Button
    Friend WithEvents ButtonArmenian As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel114 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkm1_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents RBkm0_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm1_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm0_9 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmp6 As System.Windows.Forms.Label
    Friend WithEvents RBkS6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknG_Z As System.Windows.Forms.RadioButton
End Class
