Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknB_A As System.Windows.Forms.RadioButton
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents RBknD_D As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_D As System.Windows.Forms.RadioButton
    Friend WithEvents LBkc0 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel65 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel66 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LBk2 As System.Windows.Forms.Label
    Friend WithEvents LBk4 As System.Windows.Forms.Label
    Friend WithEvents LBk3 As System.Windows.Forms.Label
    Friend WithEvents LBk5 As System.Windows.Forms.Label
    Friend WithEvents LBk1 As System.Windows.Forms.Label
    Friend WithEvents RBk5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBk4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBk3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBk2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBk1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmp0 As System.Windows.Forms.Label
    Friend WithEvents RBkS0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm3_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm4_C As System.Windows.Forms.RadioButton
    Friend WithEvents LBkc1 As System.Windows.Forms.Label
    Friend WithEvents CBkc1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBkc0 As System.Windows.Forms.CheckBox
    Friend WithEvents LBkc4 As System.Windows.Forms.Label
    Friend WithEvents CBkc4 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel69 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
