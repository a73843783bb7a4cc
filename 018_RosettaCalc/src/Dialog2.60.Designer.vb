Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL192 As System.Windows.Forms.Label
    Friend WithEvents LBxL193 As System.Windows.Forms.Label
    Friend WithEvents LBxL194 As System.Windows.Forms.Label
    Friend WithEvents RBxL19 As System.Windows.Forms.RadioButton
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
    Friend WithEvents LBxL213 As System.Windows.Forms.Label
    Friend WithEvents LBxL214 As System.Windows.Forms.Label
    Friend WithEvents LBxL229 As System.Windows.Forms.Label
    Friend WithEvents LBxL228 As System.Windows.Forms.Label
    Friend WithEvents LBxL227 As System.Windows.Forms.Label
    Friend WithEvents LBxL226 As System.Windows.Forms.Label
    Friend WithEvents LBxL225 As System.Windows.Forms.Label
    Friend WithEvents LBxL224 As System.Windows.Forms.Label
    Friend WithEvents LBxL223 As System.Windows.Forms.Label
    Friend WithEvents LBxL222 As System.Windows.Forms.Label
End Class
