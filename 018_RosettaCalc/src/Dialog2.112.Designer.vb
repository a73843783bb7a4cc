Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkmU_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknE_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknE_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknE_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents ButtonGaijiLink As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel43 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddRecovery As System.Windows.Forms.Button
    Friend WithEvents RBep03 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel160 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CBcf04 As System.Windows.Forms.CheckBox
    Friend WithEvents CBcf03 As System.Windows.Forms.CheckBox
    Friend WithEvents CBcf02 As System.Windows.Forms.CheckBox
    Friend WithEvents CBcf01 As System.Windows.Forms.CheckBox
    Friend WithEvents CBcf00 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCuneiforms4 As System.Windows.Forms.Label
    Friend WithEvents RBcf23 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf22 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf15 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf24 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel242 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CBcf05 As System.Windows.Forms.CheckBox
    Friend WithEvents rbdOcta11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadix4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadix3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadix2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadix5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadix1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbCmplH As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel311 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbCmplB As System.Windows.Forms.RadioButton
End Class
