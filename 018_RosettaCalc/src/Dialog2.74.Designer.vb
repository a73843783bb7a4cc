Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknF_Z As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmpA As System.Windows.Forms.Label
    Friend WithEvents RBkSA As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmpG As System.Windows.Forms.Label
    Friend WithEvents RBkSG As System.Windows.Forms.RadioButton
    Friend WithEvents RBknH_9 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkc9 As System.Windows.Forms.Label
    Friend WithEvents CBkc9 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel115 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkd5 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmpC As System.Windows.Forms.Label
    Friend WithEvents RBkSC As System.Windows.Forms.RadioButton
    Friend WithEvents RBknH_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknI_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_8 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkcC As System.Windows.Forms.Label
    Friend WithEvents CBkcC As System.Windows.Forms.CheckBox
    Friend WithEvents LBkcB As System.Windows.Forms.Label
    Friend WithEvents LBkcA As System.Windows.Forms.Label
    Friend WithEvents CBkcB As System.Windows.Forms.CheckBox
    Friend WithEvents CBkcA As System.Windows.Forms.CheckBox
    Friend WithEvents RBkd9x As System.Windows.Forms.RadioButton
    Friend WithEvents RBkd7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents RBkd6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkd8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmT_D As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmT_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmT_3 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkcX As System.Windows.Forms.Label
    Friend WithEvents CBkcX As System.Windows.Forms.CheckBox
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents LabelTagFontName As System.Windows.Forms.Label
    Friend WithEvents ButtonADD As System.Windows.Forms.Button
    Friend WithEvents RBkmW_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknK_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknJ_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknH_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknP_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel129 As System.Windows.Forms.TableLayoutPanel

End Class
