Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBarm As System.Windows.Forms.Label
    Friend WithEvents RBegy As System.Windows.Forms.RadioButton
    Friend WithEvents CBarm As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMuryouTaisuu As System.Windows.Forms.Label
    Friend WithEvents RBknS_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknU_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_G As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmD_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmO_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmI_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmW_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmV_2 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkc7 As System.Windows.Forms.Label
    Friend WithEvents LBkc8 As System.Windows.Forms.Label
    Friend WithEvents CBkc8 As System.Windows.Forms.CheckBox
    Friend WithEvents RBkmQ_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel102 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgg01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgg00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGeorgian2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel113 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBa30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBa31 As System.Windows.Forms.RadioButton
    Friend WithEvents RBa12 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel112 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBa10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBa11 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel108 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBa00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBa01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAbjad1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel103 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBa20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBa21 As System.Windows.Forms.RadioButton
    Friend WithEvents RBh00 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel120 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBh11 As System.Windows.Forms.RadioButton
    Friend WithEvents RBh10 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel119 As System.Windows.Forms.TableLayoutPanel
End Class
