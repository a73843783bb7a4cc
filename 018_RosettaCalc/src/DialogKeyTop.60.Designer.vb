Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx474 As System.Windows.Forms.Label
    Friend WithEvents LBxx473 As System.Windows.Forms.Label
    Friend WithEvents LBxx472 As System.Windows.Forms.Label
    Friend WithEvents LBxx471 As System.Windows.Forms.Label
    Friend WithEvents RBxx54 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx53 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx52 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx51 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx50 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx49 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx58 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx57 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx56 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx55 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx64 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx63 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx62 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx61 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx59 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx65 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx67 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx66 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx71 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx70 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx69 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx68 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx490 As System.Windows.Forms.Label
    Friend WithEvents LBxx489 As System.Windows.Forms.Label
    Friend WithEvents LBxx488 As System.Windows.Forms.Label
    Friend WithEvents LBxx487 As System.Windows.Forms.Label
    Friend WithEvents LBxx486 As System.Windows.Forms.Label
    Friend WithEvents LBxx485 As System.Windows.Forms.Label
    Friend WithEvents LBxx484 As System.Windows.Forms.Label
    Friend WithEvents LBxx483 As System.Windows.Forms.Label
    Friend WithEvents LBxx482 As System.Windows.Forms.Label
    Friend WithEvents LBxx481 As System.Windows.Forms.Label
    Friend WithEvents LBxx500 As System.Windows.Forms.Label
End Class
