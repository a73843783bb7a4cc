Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkc4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkc6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkc8 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel72 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknN_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknN_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel71 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknM_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknM_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel70 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknL_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknL_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label733 As System.Windows.Forms.Label
    Friend WithEvents RBknJ_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel74 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknO_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknO_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel73 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents Label763 As System.Windows.Forms.Label
    Friend WithEvents Label762 As System.Windows.Forms.Label
    Friend WithEvents Label761 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel75 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknP_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknP_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknP_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel77 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmA_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel76 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknQ_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel100 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label786 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel104 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmX_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmX_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label787 As System.Windows.Forms.Label
End Class
