Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknI_L As System.Windows.Forms.RadioButton
    Friend WithEvents RBknI_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBknR_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_3 As System.Windows.Forms.RadioButton
    Friend WithEvents BAnN1 As System.Windows.Forms.Button
    Friend WithEvents CAnN1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBmk1 As System.Windows.Forms.CheckBox
    Friend WithEvents RBnN1 As System.Windows.Forms.RadioButton
    Friend WithEvents CBXmk1 As System.Windows.Forms.ComboBox
    Friend WithEvents BTNmrk As System.Windows.Forms.Button
    Friend WithEvents BTNbodh3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel197 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel198 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBhg32 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg31 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelHieroglyphs3 As System.Windows.Forms.Label
    Friend WithEvents ButtonHieroglyphs As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel199 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel202 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBbr12 As System.Windows.Forms.RadioButton
    Friend WithEvents RBbr10 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel201 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelBraille1 As System.Windows.Forms.Label
    Friend WithEvents LabelBraille3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel200 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBbr01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBbr00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelBraille2 As System.Windows.Forms.Label
    Friend WithEvents ButtonBraille As System.Windows.Forms.Button
    Friend WithEvents CBXmk2 As System.Windows.Forms.ComboBox
    Friend WithEvents CBmk2 As System.Windows.Forms.CheckBox
    Friend WithEvents BAnN2 As System.Windows.Forms.Button
    Friend WithEvents CAnN2 As System.Windows.Forms.CheckBox
    Friend WithEvents RBnN2 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel204 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelCuneiforms3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel205 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBcf21 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf20 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel206 As System.Windows.Forms.TableLayoutPanel
End Class
