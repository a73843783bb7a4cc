Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkn2_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn0_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknA_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknB_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknC_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknD_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknD_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkm4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkm3_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkm2_2 As System.Windows.Forms.RadioButton

End Class
