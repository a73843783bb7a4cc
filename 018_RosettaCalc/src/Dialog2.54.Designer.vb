Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxc5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxc6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxc1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxc2 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LBxc2 As System.Windows.Forms.Label
    Friend WithEvents LBxc1 As System.Windows.Forms.Label
    Friend WithEvents LBxc6 As System.Windows.Forms.Label
    Friend WithEvents LBxc5 As System.Windows.Forms.Label
    Friend WithEvents LBxc3 As System.Windows.Forms.Label
    Friend WithEvents LBxc0 As System.Windows.Forms.Label
    Friend WithEvents RBkn1_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel36 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LBxp9 As System.Windows.Forms.Label
    Friend WithEvents LBxp4 As System.Windows.Forms.Label
    Friend WithEvents LBxp3 As System.Windows.Forms.Label
    Friend WithEvents LBxp2 As System.Windows.Forms.Label
    Friend WithEvents LBxp1 As System.Windows.Forms.Label
    Friend WithEvents LBxp0 As System.Windows.Forms.Label
    Friend WithEvents RBxp0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxp1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxp2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxp3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxp4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxp9 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel37 As System.Windows.Forms.TableLayoutPanel

End Class
