Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBrt4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt0 As System.Windows.Forms.RadioButton
    Friend WithEvents CbxRoman3 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel164 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel217 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBrg0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrg1 As System.Windows.Forms.RadioButton
    Friend WithEvents CbxRoman4 As System.Windows.Forms.CheckBox
    Friend WithEvents RBrx5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcrd1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcp12 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrg2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBam02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx6 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel216 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel219 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgtg3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgtg2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgtg0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgtg1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGothic1 As System.Windows.Forms.Label
    Friend WithEvents RBgtg4 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonCalcDigitsChange As System.Windows.Forms.Button
    Friend WithEvents LabelDispColor As System.Windows.Forms.Label
    Friend WithEvents LabelTextColor As System.Windows.Forms.Label
    Friend WithEvents LabelBaseColor As System.Windows.Forms.Label
    Friend WithEvents LabelFlameColor As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSetteiToolTip As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCopySafe As System.Windows.Forms.CheckBox
    Friend WithEvents CbxHebrewGeresh As System.Windows.Forms.CheckBox
    Friend WithEvents LabelHebrew3 As System.Windows.Forms.Label
End Class
