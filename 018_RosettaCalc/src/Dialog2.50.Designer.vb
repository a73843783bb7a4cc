Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknI_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknI_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn9_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn8_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn5_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn6_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn3_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkn2_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_1 As System.Windows.Forms.RadioButton
End Class
