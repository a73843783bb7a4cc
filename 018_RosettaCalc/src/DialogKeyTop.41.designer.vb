Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxx10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx09 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx08 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx07 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx06 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx059 As System.Windows.Forms.Label
    Friend WithEvents LBxx058 As System.Windows.Forms.Label
    Friend WithEvents LBxx057 As System.Windows.Forms.Label
    Friend WithEvents LBxx056 As System.Windows.Forms.Label
    Friend WithEvents LBxx055 As System.Windows.Forms.Label
    Friend WithEvents LBxx054 As System.Windows.Forms.Label
    Friend WithEvents LBxx053 As System.Windows.Forms.Label
    Friend WithEvents LBxx052 As System.Windows.Forms.Label
    Friend WithEvents LBxx051 As System.Windows.Forms.Label
    Friend WithEvents LBxx050 As System.Windows.Forms.Label
    Friend WithEvents LBxx049 As System.Windows.Forms.Label
    Friend WithEvents LBxx048 As System.Windows.Forms.Label
    Friend WithEvents LBxx047 As System.Windows.Forms.Label
    Friend WithEvents LBxx046 As System.Windows.Forms.Label
    Friend WithEvents LBxx045 As System.Windows.Forms.Label
    Friend WithEvents LBxx044 As System.Windows.Forms.Label
    Friend WithEvents LBxx043 As System.Windows.Forms.Label
    Friend WithEvents LBxx042 As System.Windows.Forms.Label
    Friend WithEvents LBxx041 As System.Windows.Forms.Label
    Friend WithEvents LBxx040 As System.Windows.Forms.Label
    Friend WithEvents LBxx039 As System.Windows.Forms.Label
    Friend WithEvents LBxx038 As System.Windows.Forms.Label
    Friend WithEvents LBxx037 As System.Windows.Forms.Label
    Friend WithEvents LBxx036 As System.Windows.Forms.Label
    Friend WithEvents LBxx035 As System.Windows.Forms.Label
    Friend WithEvents LBxx034 As System.Windows.Forms.Label
    Friend WithEvents LBxx033 As System.Windows.Forms.Label
    Friend WithEvents LBxx032 As System.Windows.Forms.Label
    Friend WithEvents LBxx031 As System.Windows.Forms.Label
    Friend WithEvents LBxx030 As System.Windows.Forms.Label
    Friend WithEvents LBxx029 As System.Windows.Forms.Label
    Friend WithEvents LBxx028 As System.Windows.Forms.Label
    Friend WithEvents LBxx027 As System.Windows.Forms.Label
    Friend WithEvents LBxx026 As System.Windows.Forms.Label
    Friend WithEvents LBxx025 As System.Windows.Forms.Label
    Friend WithEvents LBxx024 As System.Windows.Forms.Label
    Friend WithEvents LBxx023 As System.Windows.Forms.Label
End Class
