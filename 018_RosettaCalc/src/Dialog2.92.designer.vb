Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL550 As System.Windows.Forms.Label
    Friend WithEvents LBxL549 As System.Windows.Forms.Label
    Friend WithEvents LBxL548 As System.Windows.Forms.Label
    Friend WithEvents LBxL547 As System.Windows.Forms.Label
    Friend WithEvents LBxL546 As System.Windows.Forms.Label
    Friend WithEvents LBxL545 As System.Windows.Forms.Label
    Friend WithEvents LBxL544 As System.Windows.Forms.Label
    Friend WithEvents LBxL543 As System.Windows.Forms.Label
    Friend WithEvents LBxL542 As System.Windows.Forms.Label
    Friend WithEvents LBxL541 As System.Windows.Forms.Label
    Friend WithEvents LBxL540 As System.Windows.Forms.Label
    Friend WithEvents RBxL55 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL54 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_M As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_O As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_N As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_M As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_M As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm3_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm4_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm4_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBknH_L As System.Windows.Forms.RadioButton
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents RBknG_6 As System.Windows.Forms.RadioButton

End Class
