Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel38 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBxL03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL04 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL009 As System.Windows.Forms.Label
    Friend WithEvents LBxL008 As System.Windows.Forms.Label
    Friend WithEvents LBxL007 As System.Windows.Forms.Label
    Friend WithEvents LBxL006 As System.Windows.Forms.Label
    Friend WithEvents LBxL005 As System.Windows.Forms.Label
    Friend WithEvents LBxL004 As System.Windows.Forms.Label
    Friend WithEvents LBxL003 As System.Windows.Forms.Label
    Friend WithEvents LBxL002 As System.Windows.Forms.Label
    Friend WithEvents LBxL001 As System.Windows.Forms.Label
    Friend WithEvents RBxL00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL05 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL06 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL07 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL28 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL08 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL09 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL11 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL12 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL29 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL13 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL18 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL27 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL31 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL17 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL16 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL15 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL14 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL000 As System.Windows.Forms.Label
    Friend WithEvents LBxL180 As System.Windows.Forms.Label
    Friend WithEvents LBxL181 As System.Windows.Forms.Label
    Friend WithEvents LBxL182 As System.Windows.Forms.Label
    Friend WithEvents LBxL183 As System.Windows.Forms.Label

End Class
