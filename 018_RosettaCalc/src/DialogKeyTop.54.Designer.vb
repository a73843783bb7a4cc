Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents RBxL20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL21 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL22 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL23 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL24 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL195 As System.Windows.Forms.Label
    Friend WithEvents LBxL196 As System.Windows.Forms.Label
    Friend WithEvents LBxL197 As System.Windows.Forms.Label
    Friend WithEvents LBxL198 As System.Windows.Forms.Label
    Friend WithEvents LBxL199 As System.Windows.Forms.Label
    Friend WithEvents LBxL209 As System.Windows.Forms.Label
    Friend WithEvents LBxL208 As System.Windows.Forms.Label
    Friend WithEvents LBxL207 As System.Windows.Forms.Label
    Friend WithEvents LBxL206 As System.Windows.Forms.Label
    Friend WithEvents LBxL205 As System.Windows.Forms.Label
    Friend WithEvents LBxL204 As System.Windows.Forms.Label
    Friend WithEvents LBxL203 As System.Windows.Forms.Label
    Friend WithEvents LBxL202 As System.Windows.Forms.Label
    Friend WithEvents LBxL201 As System.Windows.Forms.Label
    Friend WithEvents LBxL200 As System.Windows.Forms.Label
    Friend WithEvents LBxL219 As System.Windows.Forms.Label
    Friend WithEvents LBxL218 As System.Windows.Forms.Label
    Friend WithEvents LBxL217 As System.Windows.Forms.Label
    Friend WithEvents LBxL216 As System.Windows.Forms.Label
    Friend WithEvents LBxL210 As System.Windows.Forms.Label
    Friend WithEvents LBxL211 As System.Windows.Forms.Label
    Friend WithEvents LBxL215 As System.Windows.Forms.Label
    Friend WithEvents LBxL212 As System.Windows.Forms.Label
End Class
