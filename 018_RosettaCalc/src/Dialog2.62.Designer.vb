Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBx5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel56 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn1_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_C As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel57 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel58 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknF_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknF_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknE_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_A As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm3_A As System.Windows.Forms.RadioButton
    Friend WithEvents Label729 As System.Windows.Forms.Label
    Friend WithEvents RBknD_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_A As System.Windows.Forms.RadioButton
End Class
