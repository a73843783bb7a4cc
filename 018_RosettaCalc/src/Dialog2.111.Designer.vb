Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBkt7 As System.Windows.Forms.Label
    Friend WithEvents LBkt6 As System.Windows.Forms.Label
    Friend WithEvents LBkt5 As System.Windows.Forms.Label
    Friend WithEvents LBkt4 As System.Windows.Forms.Label
    Friend WithEvents LBkt3 As System.Windows.Forms.Label
    Friend WithEvents LBkt2 As System.Windows.Forms.Label
    Friend WithEvents LBkt1 As System.Windows.Forms.Label
    Friend WithEvents LabelKatapayadi3 As System.Windows.Forms.Label
    Friend WithEvents RBcrd3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcrd2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBg14 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL659 As System.Windows.Forms.Label
    Friend WithEvents LBxL658 As System.Windows.Forms.Label
    Friend WithEvents LBxL657 As System.Windows.Forms.Label
    Friend WithEvents LBxL656 As System.Windows.Forms.Label
    Friend WithEvents LBxL655 As System.Windows.Forms.Label
    Friend WithEvents LBxL654 As System.Windows.Forms.Label
    Friend WithEvents LBxL653 As System.Windows.Forms.Label
    Friend WithEvents LBxL652 As System.Windows.Forms.Label
    Friend WithEvents LBxL651 As System.Windows.Forms.Label
    Friend WithEvents LBxL650 As System.Windows.Forms.Label
    Friend WithEvents RBxL65 As System.Windows.Forms.RadioButton
    Friend WithEvents RBlv80 As System.Windows.Forms.RadioButton
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel128 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_UDdecimal As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel169 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmB_3 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxFastCalc As System.Windows.Forms.CheckBox
    Friend WithEvents RBkm9_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm8_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm7_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm6_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm5_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknF_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmU_dummy As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmU_9 As System.Windows.Forms.RadioButton
End Class
