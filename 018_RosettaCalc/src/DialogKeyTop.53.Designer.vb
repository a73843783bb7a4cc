Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL030 As System.Windows.Forms.Label
    Friend WithEvents LBxL031 As System.Windows.Forms.Label
    Friend WithEvents LBxL032 As System.Windows.Forms.Label
    Friend WithEvents LBxL033 As System.Windows.Forms.Label
    Friend WithEvents LBxL034 As System.Windows.Forms.Label
    Friend WithEvents LBxL035 As System.Windows.Forms.Label
    Friend WithEvents LBxL036 As System.Windows.Forms.Label
    Friend WithEvents LBxL037 As System.Windows.Forms.Label
    Friend WithEvents LBxL038 As System.Windows.Forms.Label
    Friend WithEvents LBxL039 As System.Windows.Forms.Label
    Friend WithEvents LBxL010 As System.Windows.Forms.Label
    Friend WithEvents LBxL011 As System.Windows.Forms.Label
    Friend WithEvents LBxL012 As System.Windows.Forms.Label
    Friend WithEvents LBxL013 As System.Windows.Forms.Label
    Friend WithEvents LBxL014 As System.Windows.Forms.Label
    Friend WithEvents LBxL015 As System.Windows.Forms.Label
    Friend WithEvents LBxL016 As System.Windows.Forms.Label
    Friend WithEvents LBxL017 As System.Windows.Forms.Label
    Friend WithEvents LBxL018 As System.Windows.Forms.Label
    Friend WithEvents LBxL019 As System.Windows.Forms.Label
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
    Friend WithEvents RBxL03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL04 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL05 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL06 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL07 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL28 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL08 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL09 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL11 As System.Windows.Forms.RadioButton
End Class
